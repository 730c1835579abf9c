' Test form whose buttons exercise the receipt-printing code in four ways: printing the text box
' contents, previewing or printing a saved receipt file, building a sample receipt line by line
' through PrinterClass, and opening the printer setup dialog. The file-based buttons set the
' reports database path before calling the Labeling helpers. The direct-print button drives one
' PrinterClass object through a fixed sequence of font, alignment, column and paper commands, and
' finishes with CutPaper and EndDoc.
Imports CommonCode.Labeling
Imports DbCode.ReportsDb
Public Class Test

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DbCode.ReportsDb.path2db = "C:\RaldeVia\Reports.mdb"
        Print_FromText(TextBox1.Text, "CITIZEN CT-S2000")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DbCode.ReportsDb.path2db = "C:\RaldeVia\Reports.mdb"
        Dim fname As String = "C:\RaldeVia\Receipts\Closing Drawer.txt"
        ' This call matches cmdPreview_Click except that the third argument is False instead of
        ' True.
        PrintPreveiw_FromFile(fname, "CITIZEN CT-S2000", False, True)
    End Sub

    Private Sub cmdPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreview.Click
        DbCode.ReportsDb.path2db = "C:\RaldeVia\Reports.mdb"
        Dim fname As String = "C:\RaldeVia\Receipts\Closing Drawer.txt"
        PrintPreveiw_FromFile(fname, "CITIZEN CT-S2000", True, True)

    End Sub

    Private Sub cmdDirectPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDirectPrint.Click
        ' The printer object is built from a printer name and the application's startup folder.
        Dim prn As New PrinterClass("CITIZEN CT-S2000", _
                                    Application.StartupPath)

        Dim i As Integer
        With prn
            .FontName = "15 cpi"
            .FeedPaper(4)
            Call .AlignCenter()
            Call .BigFont()
            .Bold = True
            Call .WriteLine("Sales Receipt")
            Call .GotoSixth(1)
            .NormalFont()
            Call .WriteChars("Date:")
            Call .WriteLine(System.DateTime.Now.ToString)
            .DrawLine()
            .FeedPaper(2)
            ' The font switches to a barcode font here for the fixed string, and then back to "15
            ' cpi" with NormalFont.
            .FontName = "CODE3OF9X1"
            .FontSize = 36
            .Bold = False
            .WriteChars("1Z1140380392635991")
            .FeedPaper(2)
            .FontName = "15 cpi"
            .NormalFont()
            .GotoSixth(1)
            .WriteChars("#")
            .GotoSixth(2)
            .WriteChars("Description")
            .GotoSixth(5)
            .WriteChars("Count")
            .GotoSixth(6)
            .WriteChars("Total")
            .WriteLine("")
            .DrawLine()
            .SmallFont()
            .Bold = False
            For i = 1 To 6
                .GotoSixth(1)
                .WriteChars(i)
                .GotoSixth(2)
                ' The multiplication happens before \, so Rnd()*100 (a Double below 100) is
                ' rounded to a whole number and divided by 1, giving 0 to 100. For example, 99.6
                ' becomes 100. The & then appends the result as text.
                .WriteChars("Item# " & Rnd() * 100 \ 1)
                .GotoSixth(5)
                .WriteChars(Rnd() * 10 \ 1)
                .GotoSixth(6)
                .WriteChars(Rnd() * 50 \ 1 & " JD(s)")
                .WriteLine("")
            Next
            .NormalFont()
            .DrawLine()
            .GotoSixth(1)
            .UnderlineOn()
            .WriteChars("Total")
            .UnderlineOff()
            .GotoSixth(6)
            .WriteChars(Rnd() * 300 \ 1 & " JD(s)")
            .CutPaper()
            .EndDoc()
        End With
        ' This drops the reference once EndDoc has finished the job.
        prn = Nothing
    End Sub

    Private Sub cmdPrinterSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrinterSetup.Click
        'Test
        _PrinterSetup.job = New _PrinterForAJob
        _PrinterSetup.job.JobName = "Print Notice"
        _PrinterSetup.job.LabelPrinter_Enabled = True
        _PrinterSetup.job.ReceiptPrinter_Enabled = True
        _PrinterSetup.Open_PrinterSetupForm()
    End Sub
End Class
