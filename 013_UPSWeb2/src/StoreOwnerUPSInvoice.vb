''' <summary>
''' Plain holder for one invoice's number, date, currency, amount and control ID.
''' </summary>
Public Class StoreOwnerUPSInvoice
    Public InvoiceNumber As String
    Public InvoiceDate As Date
    Public CurrencyCode As String
    Public InvoiceAmount As Double
    Public ControlID As String
End Class
