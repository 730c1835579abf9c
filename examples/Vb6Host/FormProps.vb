''' <summary>
''' The front end's settings of the address entry form it asks for; ShipAddressEntry reads them
''' late-bound (Caption, the form's title).
''' </summary>
Public Class FormProps
    Public Caption As String = String.Empty
End Class
