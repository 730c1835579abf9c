''' <summary>
''' A drop-off receipt: who dropped the packages off and when, the packages (Items, 1-based, of _DropOff_ReceiptItem)
''' and the store's drop-off disclaimer. DropOff_Receipt_HTML mails it.
''' </summary>
Public Class _DropOff_Receipt

    Public Name As String = String.Empty
    Public DropOffDate As Date
    Public Items As New Collection
    Public Disclaimer As String = String.Empty

End Class

Public Class _DropOff_ReceiptItem

    Public Carrer As String = String.Empty
    Public TrackingNumb As String = String.Empty
    Public Notes As String = String.Empty
    Public PackagingFee As Double

End Class
