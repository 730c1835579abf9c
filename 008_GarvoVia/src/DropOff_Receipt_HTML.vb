Imports System.Text

''' <summary>
''' The drop-off receipt as an HTML e-mail: the customer, the date, each package with its packaging fee and their
''' total, and the disclaimer; sent like the point-of-sale receipt (Receipt_HTML), from the store database
''' (RaldeViaDb.path2db, set by the caller). Errors go back to the caller.
''' </summary>
Public Module DropOff_Receipt_HTML

    Public Function Email_DropOff_HTMLReceipt_FromObject(ByVal receipt As _DropOff_Receipt, ByVal emailTo As Object) As Boolean
        Dim html As New StringBuilder
        Dim fees As Double = 0
        html.AppendLine("<html><body style=""font-family:Arial""><h2>Drop Off Receipt</h2><p>" & Receipt_HTML.to_Html(receipt.Name) & "<br>" & receipt.DropOffDate.ToString("g") & "</p>")
        html.AppendLine("<table><tr><th align=""left"">Carrier</th><th align=""left"">Tracking Number</th><th align=""left"">Notes</th><th>Packaging Fee</th></tr>")
        For Each item As _DropOff_ReceiptItem In receipt.Items
            html.AppendLine("<tr><td>" & Receipt_HTML.to_Html(item.Carrer) & "</td><td>" & Receipt_HTML.to_Html(item.TrackingNumb) & "</td><td>" & Receipt_HTML.to_Html(item.Notes) & "</td><td align=""right"">" & Format(item.PackagingFee, "0.00") & "</td></tr>")
            fees += item.PackagingFee
        Next
        html.AppendLine("<tr><td colspan=""3""><b>Total</b></td><td align=""right""><b>" & Format(fees, "0.00") & "</b></td></tr></table>")
        html.AppendLine("<p>" & Receipt_HTML.to_Html(receipt.Disclaimer) & "</p></body></html>")
        Return Receipt_HTML.send_HTMLReceipt("Drop Off Receipt", html.ToString, emailTo)
    End Function

End Module
