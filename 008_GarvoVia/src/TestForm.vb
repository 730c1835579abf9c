' Each button handler builds its input, passes it to a report or receipt routine, and shows any
' exception message in a message box. The report handler fills a _ReportObject and picks the ODBC
' PDF, ODBC or dataset path from its data source and save-as flag. Both email handlers set
' DbCode.RaldeViaDb.path2db before sending a receipt.
Imports CommonCode
Public Class TestForm

    Private Sub cmdTestReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestReport.Click
        Try
            Dim myReportObject As New _ReportObject
            myReportObject.DatabasePath = "C:\Users\Public\Documents\My Projects\RaldeVia\RaldeVia Customers\Store001\RaldeVia.mdb"
            myReportObject.PrinterName = "\\print01.example\OfficePrinter"
            myReportObject.ReportDataSource = "ODBC"
            myReportObject.NumberOfCopies = 1
            myReportObject.IsPreviewReport = True

            myReportObject.ReportName = "PostOffice.rpt"


            myReportObject.ReportFormula = ""

            ' ReportDataSource was set to "ODBC" above, so the dataset branch runs only if that
            ' assignment changes.
            If "ODBC" = myReportObject.ReportDataSource Then
                ' Save-as is switched on here only for Invoice.rpt, together with its output path,
                ' address and database paths; with PostOffice.rpt this block is skipped.
                If myReportObject.ReportName = "Invoice.rpt" Then
                    myReportObject.IsSaveAsOnly = True
                    myReportObject.ReportSaveAsPath = "C:\RaldeVia\Receipts\Receipt.pdf"
                    myReportObject.EmailAddress = "receipts@mail.example"
                    myReportObject.GlobalDBPath = "C:\RaldeVia"
                    myReportObject.DatabasePath = "C:\RaldeVia\Raldevia.mdb"
                End If
                ' A save-as-only report goes to PDF export, and any other report goes to
                ' Execute_ODBC.
                If myReportObject.IsSaveAsOnly Then
                    _LocalReport.Execute_ODBC_ToPDF(myReportObject)
                Else
                    _LocalReport.Execute_ODBC(myReportObject)
                End If
            Else
                _LocalReport.Execute_DataSet(myReportObject)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub cmdSetupVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetupVersion.Click
        Try
            _LocalReport.InitSAPobjects()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEmail.Click
        Try
            ' The database path is set before the call because the receipt is built from the
            ' stored invoice.
            DbCode.RaldeViaDb.path2db = "H:\My Projects\RaldeVia\Raldevia.mdb"

            Dim AddressTo As New Collection
            AddressTo.Add("receipts@mail.example")
            ' Val reads leading digits, so "12abc" sends invoice 12 and non-numeric text sends 0.
            GarvoVia.Receipt_HTML.Email_POS_HTMLReceipt_FromDb(CLng(Val(txtInvoiceNo.Text)), AddressTo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdDropOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDropOff.Click
        Try
            DbCode.RaldeViaDb.path2db = "H:\My Projects\RaldeVia\Raldevia.mdb"
            Dim disclaimerFilePath As String = "c:\RaldeVia"

            Dim AddressTo As New Collection
            AddressTo.Add("receipts@mail.example")
            Dim myReceipt As New _DropOff_Receipt
            With myReceipt
                .Name = "Sample Customer"
                .DropOffDate = Date.Now()

                Dim myItem As New _DropOff_ReceiptItem
                myItem.Carrer = "UPS"
                myItem.TrackingNumb = "1Z383827468346599"
                myItem.Notes = "damaged"
                myItem.PackagingFee = 4
                .Items.Add(myItem)
                ' The same item instance is added twice, so both entries share its values.
                .Items.Add(myItem)

                ' The disclaimer text is read from a file in disclaimerFilePath into the receipt
                ' before it is emailed.
                CommonCode._Files.ReadFile_ToEnd(disclaimerFilePath & "\DropOff_Disclaimer.txt", False, .Disclaimer)
            End With
            GarvoVia.DropOff_Receipt_HTML.Email_DropOff_HTMLReceipt_FromObject(myReceipt, AddressTo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
