''' <summary>
''' A point-of-sale receipt: the invoice's lines (Items, 1-based, of _POS_ReceiptItem) and payments (Payments, of
''' _POS_ReceiptPayment), and the store's receipt texts. Receipt_HTML reads it from the store database by InvoiceNo
''' and mails it.
''' </summary>
Public Class _POS_Receipt

    Public InvoiceNo As Long
    Public Items As New Collection
    Public Payments As New Collection
    Public Disclaimer As String = String.Empty
    Public Coupons As String = String.Empty
    ''' <summary>
    ''' One character a printed part, in the receipt's order (disclaimer, coupons): "0" leaves that part out.
    ''' </summary>
    Public OnOffOptions As String = String.Empty

End Class

Public Class _POS_ReceiptItem

    Public SKU As String = String.Empty
    Public Desc As String = String.Empty
    Public UnitPrice As Double
    Public Qty As Double
    Public ExtPrice As Double
    ''' <summary>
    ''' The line's tax: its sales taxes (STax, STax1, STax2, STax3) added up.
    ''' </summary>
    Public Tax As Double

End Class

Public Class _POS_ReceiptPayment

    Public AcctName As String = String.Empty
    Public SalesRep As String = String.Empty
    Public PaidOn As Date
    Public CardName As String = String.Empty
    Public CheckNum As String = String.Empty
    Public Payment As String = String.Empty
    Public Paid As Double

End Class
