''' <summary>
''' Flat holder for one shipment's recipient, carrier, tracking number, body and location.
''' </summary>
Public Class _EmailPackage
    Public CustomerName As String

    Public EmailTo As String
    Public Carrier As String
    Public TrackingNo As String
    Public HTMLBody As String

    Public Notes As String
    Public Location As String

End Class
