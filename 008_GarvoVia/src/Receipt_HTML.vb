Imports System.Data.OleDb
Imports System.Net
Imports System.Net.Mail
Imports System.Text
Imports CommonCode
Imports DbCode

''' <summary>
''' The point-of-sale receipt as an HTML e-mail: the invoice's lines, totals and payments with the store's disclaimer
''' and coupons, read from the store database (RaldeViaDb.path2db, set by the caller) and sent with the store's SMTP
''' settings to each address of emailTo. Errors go back to the caller.
''' </summary>
Public Module Receipt_HTML

    ''' <summary>
    ''' Reads the invoice, then mails it. When Read_Receipt_FromDb returns False, nothing is sent
    ''' and the function's result stays at its default, False.
    ''' </summary>
    Public Function Email_POS_HTMLReceipt_FromDb(ByVal invoiceNo As Long, ByVal emailTo As Object) As Boolean
        Dim receipt As New _POS_Receipt
        receipt.InvoiceNo = invoiceNo
        If Read_Receipt_FromDb(receipt) Then
            Email_POS_HTMLReceipt_FromDb = Email_POS_HTMLReceipt_FromObject(receipt, emailTo)
        End If
    End Function

    ''' <summary>
    ''' Fills receipt (a _POS_Receipt) with the lines and payments of its InvoiceNo and the store's receipt texts.
    ''' False when the invoice has no lines.
    ''' </summary>
    Public Function Read_Receipt_FromDb(ByVal receipt As Object) As Boolean
        ' receipt is late-bound, so any object with the members used here works; a missing member
        ' throws at run time to the caller.
        Dim dreader As OleDbDataReader = Nothing
        receipt.Items = New Collection
        receipt.Payments = New Collection
        ' The function's result is this call's result, and the line and payment reads below run
        ' either way.
        Read_Receipt_FromDb = RaldeViaDb.Transactions_GetInvoiceData(receipt.InvoiceNo, dreader)
        Do While dreader.Read
            Dim item As New _POS_ReceiptItem
            item.SKU = _Convert.Null2DefaultValue(dreader("SKU"), "")
            item.Desc = _Convert.Null2DefaultValue(dreader("Desc"), "")
            item.UnitPrice = _Convert.Null2DefaultValue(dreader("UnitPrice"), 0)
            item.Qty = _Convert.Null2DefaultValue(dreader("Qty"), 0)
            item.ExtPrice = _Convert.Null2DefaultValue(dreader("ExtPrice"), 0)
            ' Nulls count as 0: STax 0.50, STax1 null, STax2 0.25 and STax3 0 give a Tax of 0.75.
            item.Tax = _Convert.Null2DefaultValue(dreader("STax"), 0) + _Convert.Null2DefaultValue(dreader("STax1"), 0) + _Convert.Null2DefaultValue(dreader("STax2"), 0) + _Convert.Null2DefaultValue(dreader("STax3"), 0)
            receipt.Items.Add(item)
        Loop
        ' The reader is closed before the same variable takes the payments reader.
        RaldeViaDb.Close_dreader(dreader)

        RaldeViaDb.Payments_GetInvoiceData(receipt.InvoiceNo, dreader)
        Do While dreader.Read
            Dim payment As New _POS_ReceiptPayment
            payment.AcctName = _Convert.Null2DefaultValue(dreader("AcctName"), "")
            payment.SalesRep = _Convert.Null2DefaultValue(dreader("SalesRep"), "")
            ' Joins the date part of the Date column with the time of day of the Time column; a
            ' null Time adds midnight.
            payment.PaidOn = CDate(_Convert.Null2DefaultValue(dreader("Date"), Date.MinValue)).Date + CDate(_Convert.Null2DefaultValue(dreader("Time"), Date.MinValue)).TimeOfDay
            payment.CardName = _Convert.Null2DefaultValue(dreader("CardName"), "")
            payment.CheckNum = _Convert.Null2DefaultValue(dreader("CheckNum"), "")
            payment.Payment = _Convert.Null2DefaultValue(dreader("Payment"), "")
            payment.Paid = _Convert.Null2DefaultValue(dreader("Paid"), 0)
            receipt.Payments.Add(payment)
        Loop
        RaldeViaDb.Close_dreader(dreader)

        receipt.Disclaimer = RaldeViaDb.Setup_GetInvoiceDisclaimer()
        receipt.Coupons = RaldeViaDb.Setup_GetInvoiceCupons()
        receipt.OnOffOptions = RaldeViaDb.Setup2_GetReceiptOnOffOptions()
    End Function

    ''' <summary>
    ''' Subtotal and tax are summed from the lines, not read as stored totals. Lines of 10.00 and
    ''' 5.50 with tax 0.80 and 0.44 give 15.50, 1.24 and a Total of 16.74.
    ''' </summary>
    Public Function Email_POS_HTMLReceipt_FromObject(ByVal receipt As Object, ByVal emailTo As Object) As Boolean
        Dim html As New StringBuilder
        Dim subTotal As Double = 0
        Dim tax As Double = 0
        html.AppendLine("<html><body style=""font-family:Arial""><h2>Receipt</h2><p>Invoice # " & receipt.InvoiceNo)
        ' Collection is 1-based, so Payments(1) is the first payment. Its date, customer and sales
        ' rep head the receipt, and with no payments these lines are left out.
        If receipt.Payments.Count > 0 Then
            Dim first As _POS_ReceiptPayment = receipt.Payments(1)
            html.AppendLine("<br>" & first.PaidOn.ToString("g") & "<br>Customer: " & to_Html(first.AcctName) & "<br>Sales Rep: " & to_Html(first.SalesRep))
        End If
        html.AppendLine("</p><table><tr><th align=""left"">SKU</th><th align=""left"">Description</th><th>Qty</th><th>Price</th><th>Amount</th></tr>")
        For Each item As _POS_ReceiptItem In receipt.Items
            html.AppendLine("<tr><td>" & to_Html(item.SKU) & "</td><td>" & to_Html(item.Desc) & "</td><td align=""right"">" & item.Qty & "</td><td align=""right"">" & Format(item.UnitPrice, "0.00") & "</td><td align=""right"">" & Format(item.ExtPrice, "0.00") & "</td></tr>")
            subTotal += item.ExtPrice
            tax += item.Tax
        Next
        html.AppendLine("<tr><td colspan=""4"">Subtotal</td><td align=""right"">" & Format(subTotal, "0.00") & "</td></tr>")
        html.AppendLine("<tr><td colspan=""4"">Tax</td><td align=""right"">" & Format(tax, "0.00") & "</td></tr>")
        html.AppendLine("<tr><td colspan=""4""><b>Total</b></td><td align=""right""><b>" & Format(subTotal + tax, "0.00") & "</b></td></tr>")
        For Each payment As _POS_ReceiptPayment In receipt.Payments
            ' Trim drops the outer spaces left by empty parts, so a Cash payment with no card or
            ' check reads just Cash.
            html.AppendLine("<tr><td colspan=""4"">" & to_Html(Trim(payment.Payment & " " & payment.CardName & " " & payment.CheckNum)) & "</td><td align=""right"">" & Format(payment.Paid, "0.00") & "</td></tr>")
        Next
        html.AppendLine("</table>")
        ' Mid on a string shorter than the position gives an empty string, which is not "0", so an
        ' empty OnOffOptions prints both the disclaimer and the coupons.
        If Mid(receipt.OnOffOptions, 1, 1) <> "0" Then html.AppendLine("<p>" & to_Html(receipt.Disclaimer) & "</p>")
        If Mid(receipt.OnOffOptions, 2, 1) <> "0" Then html.AppendLine("<p>" & to_Html(receipt.Coupons) & "</p>")
        html.AppendLine("</body></html>")
        Return send_HTMLReceipt("Receipt for Invoice # " & receipt.InvoiceNo, html.ToString, emailTo)
    End Function

    ''' <summary>
    ''' Text as HTML: special characters escaped, line breaks kept.
    ''' </summary>
    Friend Function to_Html(ByVal text As String) As String
        ' Encoding comes first so the added <br> tags stay markup. CR is dropped and LF becomes
        ' <br>, so a & b, CRLF, c turns into a &amp; b<br>c.
        Return WebUtility.HtmlEncode(text).Replace(vbCr, "").Replace(vbLf, "<br>")
    End Function

    ''' <summary>
    ''' Sends html from the store's address to each address of emailTo with the store's SMTP settings. False when the
    ''' store database holds no SMTP settings; when the mail was not sent, throws its reason (_MySMTP_MailObject.ErrorMsg).
    ''' </summary>
    Friend Function send_HTMLReceipt(ByVal subject As String, ByVal html As String, ByVal emailTo As Object) As Boolean
        ' Created before the settings check so that ErrorMsg can be read after both branches.
        Dim SMTP_Set As New _MySMTP_MailObject
        Dim sd_reader As OleDbDataReader = Nothing
        Dim storeEmail As String = RaldeViaDb.Setup_GetEmailAddress()

        ' Without SMTP settings no mail is built and the result stays False; the reader is still
        ' closed below.
        If RaldeViaDb.Setup2_GetSMTP_Settings(sd_reader) Then
            With SMTP_Set
                .UserName = _Convert.Null2DefaultValue(sd_reader.Item("SMTPUserID"), "")
                .UserPassword = _Convert.Null2DefaultValue(sd_reader.Item("SMTPUserPassword"), "")
                .Server = _Convert.Null2DefaultValue(sd_reader.Item("SMTPServerName"), "")
                ' A null port becomes the text 587, and a null encryption flag becomes False.
                .Port = _Convert.Null2DefaultValue(sd_reader.Item("SMTPServerPort"), "587")
                .Encrypted = _Convert.Null2DefaultValue(sd_reader.Item("SMTPServerEncrypted"), False)
                .EmailSet.From = New MailAddress(storeEmail)
                ' emailTo is enumerated late-bound, and each element goes to To.Add as one
                ' address.
                For Each address As Object In emailTo
                    .EmailSet.To.Add(address)
                Next
                .EmailSet.IsBodyHtml = True
                .EmailSet.Subject = subject
                .EmailSet.Body = html
                send_HTMLReceipt = _Email.Send_Notification(SMTP_Set)
            End With
        End If
        RaldeViaDb.Close_dreader(sd_reader)
        ' An ArgumentException carries the mail object's message out. A failed send with an empty
        ' ErrorMsg, or missing settings, just returns False.
        If Not send_HTMLReceipt AndAlso String.Empty <> SMTP_Set.ErrorMsg Then Throw New ArgumentException(SMTP_Set.ErrorMsg)
    End Function

End Module
