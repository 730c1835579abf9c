Imports ReceiptPrinting

''' <summary>
''' 006's Test form and receipt calls, printing to the CUPS queue "CITIZEN CT-S2000" (cups-pdf: PDFs in ~/PDF),
''' and ThermalPrinting's raw jobs to the queue "Thermal" (each job's bytes in $BACKEND_THERMALDIR, .ci/services).
''' </summary>
Public Class ReceiptPrintingTests

    ''' <summary>
    ''' The cups-pdf queue that turns each receipt into a PDF in ~/PDF.
    ''' </summary>
    Private Const RECEIPT_PRINTER As String = "CITIZEN CT-S2000"

    ''' <summary>The text of the first PDF printed after since that holds marker (waits for CUPS). Markers are upper case:
    ''' the font sets "ff" as one ligature, which pdftotext does not read back.</summary>
    Private Function PrintedPdf(ByVal since As Date, ByVal marker As String) As String
        ' Polls up to 60 times, 500 ms apart (about 30 s), reading PDFs written from one second
        ' before since. It returns an empty string when none holds the marker, so the caller's
        ' Contains fails.
        Dim dir As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        For i As Integer = 1 To 60
            If IO.Directory.Exists(dir) Then
                ' Several new PDFs may be present from other prints; the marker picks the one this
                ' test made.
                For Each pdf In New IO.DirectoryInfo(dir).GetFiles("*.pdf").Where(Function(f) f.LastWriteTime >= since.AddSeconds(-1))
                    Dim text As String = PdfText(pdf.FullName)
                    If text.Contains(marker) Then Return text
                Next
            End If
            Threading.Thread.Sleep(500)
        Next
        Return ""
    End Function

    Private Function PdfText(ByVal path As String) As String
        ' The "-" argument sends the text to standard output, and the path is quoted for spaces.
        ' Output is read to its end before waiting, so a full pipe cannot stall pdftotext.
        Using p = Process.Start(New ProcessStartInfo("pdftotext", """" & path & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return text
        End Using
    End Function

    Private Function ThermalJobs() As String()
        Dim dir As String = If(Environment.GetEnvironmentVariable("BACKEND_THERMALDIR"), "/tmp/backend-thermal")
        Return IO.Directory.GetFiles(dir, "Thermal-*.prn")
    End Function

    ''' <summary>The bytes of the raw job that the thermal queue wrote beside the known ones (waits for CUPS).</summary>
    Private Function NewThermalJob(ByVal known As String()) As Byte()
        For i As Integer = 1 To 60
            ' A job counts as new when its name is not in the snapshot taken before sending; the
            ' first such file is taken.
            Dim job As String = ThermalJobs().Except(known).FirstOrDefault()
            If job IsNot Nothing Then Return IO.File.ReadAllBytes(job)
            Threading.Thread.Sleep(500)
        Next
        Return Nothing
    End Function

    ''' <summary>Shows the Test form, clicks its button, closes the form.</summary>
    Private Sub ClickOnTest(ByVal buttonName As String, Optional ByVal text As String = "")
        Using f As New Test
            ' Shown modeless, so the click runs at once on the test thread; any modal window it
            ' opens is met by steps queued beforehand.
            f.Show()
            UI.Find(Of TextBox)(f, "TextBox1").Text = text
            UI.Find(Of Button)(f, buttonName).PerformClick()
            f.Close()
        End Using
    End Sub

    ''' <summary>Puts the file that Print File and Preview File read (C:\RaldeVia\Receipts\Closing Drawer.txt, under
    ''' the working directory with MONO_IOMAP=all) into a new working directory.</summary>
    Private Sub WriteClosingDrawer(ByVal text As String)
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "receipt-tests-" & Guid.NewGuid().ToString("N"))
        ' The C: part stays as a folder name beneath the new directory; making that directory
        ' current lets the receipt code's fixed path find the file.
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "C:/RaldeVia/Receipts"))
        IO.File.WriteAllText(IO.Path.Combine(dir, "C:/RaldeVia/Receipts/Closing Drawer.txt"), text)
        Environment.CurrentDirectory = dir
    End Sub

    <Fact>
    Public Sub PrintText_PrintsTheTextBox_OnTheReceiptPrinter()
        ' Upper case, per the ligature note; eight GUID characters keep this print apart from
        ' others in ~/PDF.
        Dim marker As String = "Text " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper
        ' Taken before the click, so the PDF that the click produces is written after it.
        Dim since As Date = Date.Now
        ClickOnTest("Button1", "Sales Receipt" & vbCrLf & marker)
        Dim printed As String = PrintedPdf(since, marker)
        Assert.Contains("Sales Receipt", printed)
    End Sub

    <Fact>
    Public Sub PrintFile_PrintsTheClosingDrawerFile()
        Dim marker As String = "Drawer " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper
        WriteClosingDrawer("Closing Drawer" & vbCrLf & marker)
        Dim since As Date = Date.Now
        ClickOnTest("Button2")
        Assert.Contains("Closing Drawer", PrintedPdf(since, marker))
    End Sub

    <Fact>
    Public Sub PrintFile_WithoutTheFile_SaysSo_AndLeavesTheDefaultPrinter()
        ' A directory with no C:/RaldeVia folder beneath it, so the closing-drawer file cannot be
        ' read.
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        ' Read before the click, so the test can show that the failed print leaves the default
        ' printer as it was.
        Dim defaultPrinter As String = CommonCode._Printers.Get_DefaultPrinter()
        Dim shown As String = Nothing
        ' The message box's button has no name, so it is found by its text, OK.
        UI.OnForm("MessageBoxForm", Sub(f) shown = f.Text, "OK")
        ClickOnTest("Button2")
        Assert.Equal(0, UI.Pending)
        Assert.Equal("Failed to read file...", shown)
        Assert.Equal(defaultPrinter, CommonCode._Printers.Get_DefaultPrinter())
    End Sub

    <Fact>
    Public Sub PreviewFile_ShowsTheFile_AndItsPrintButtonPrintsIt()
        Dim marker As String = "Preview " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper
        WriteClosingDrawer("Closing Drawer" & vbCrLf & marker)
        Dim shown As String = Nothing
        UI.OnForm("Preview", Sub(f) shown = UI.Find(Of TextBox)(f, "txtPreview").Text, "cmdPrint")
        Dim since As Date = Date.Now
        ClickOnTest("cmdPreview")
        Assert.Equal(0, UI.Pending)
        Assert.Contains(marker, shown)
        Assert.Contains("Closing Drawer", PrintedPdf(since, marker))
    End Sub

    <Fact>
    Public Sub DirectPrint_PrintsTheSampleReceipt()
        Dim since As Date = Date.Now
        ClickOnTest("cmdDirectPrint")
        ' The sample receipt has no marker of its own, so it is found by its "Item# " text.
        Dim printed As String = PrintedPdf(since, "Item# ")
        Assert.Contains("Sales Receipt", printed)
        Assert.Contains("JD(s)", printed)
    End Sub

    <Fact>
    Public Sub PrinterSetup_ListsThePrinters_AndApplyKeepsTheChoice()
        Dim listed As New List(Of String)
        UI.OnForm("PrinterSetup", Sub(f)
                                      Dim cmb = UI.Find(Of ComboBox)(f, "cmbReceiptPrinter")
                                      listed.AddRange(cmb.Items.Cast(Of String))
                                      cmb.Text = RECEIPT_PRINTER
                                      ' Typed as text; the job below holds it as the number 2.
                                      UI.Find(Of TextBox)(f, "txtReceiptCopies").Text = "2"
                                  End Sub, "cmdApply")
        ClickOnTest("cmdPrinterSetup")
        Assert.Equal(0, UI.Pending)
        Assert.Contains(RECEIPT_PRINTER, listed)
        Assert.Contains("Thermal", listed)
        With _PrinterSetup.job
            Assert.True(.IsApplySettings)
            Assert.Equal(RECEIPT_PRINTER, .ReceiptPrinter_Name)
            Assert.Equal(2, .ReceiptPrinter_Copies)
            Assert.False(.LaserPrinter_Enabled)
        End With
    End Sub

    <Fact>
    Public Sub ThermalFile_ReachesTheQueue_Unchanged()
        ' Arbitrary bytes, a zero byte among them, compared byte for byte, so any change on the
        ' way to the queue fails the test.
        Dim bytes As Byte() = {&H1B, &H40, &H52, &H61, &H77, &H0, &HFF, &HD, &HA, &H1D, &H56, &H0}
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(file, bytes)
        ' A snapshot of the existing jobs, taken before sending, so NewThermalJob can tell which
        ' one is new.
        Dim known As String() = ThermalJobs()
        Assert.True(ThermalPrinting.RawPrinterHelper.SendFileToPrinter("Thermal", file))
        Assert.Equal(bytes, NewThermalJob(known))
    End Sub

    <Fact>
    Public Sub ThermalText_ReachesTheQueue_AsAnsiBytes()
        Dim known As String() = ThermalJobs()
        Assert.True(ThermalPrinting.RawPrinterHelper.SendStringToPrinter("Thermal", ChrW(27) & "@Total " & ChrW(&HE9) & ChrW(&H20AC) & vbLf))
        ' Eleven characters become eleven bytes, the two non-ASCII ones one byte each.
        Assert.Equal(New Byte() {27, 64, 84, 111, 116, 97, 108, 32, &HE9, &H80, 10}, NewThermalJob(known))
    End Sub

    <Fact>
    Public Sub Thermal_UnknownPrinter_Throws()
        ' Any exception type passes, as long as its message names the printer.
        Dim ex = Assert.ThrowsAny(Of Exception)(Function() ThermalPrinting.RawPrinterHelper.SendStringToPrinter("No_Such_Printer", "x"))
        Assert.Contains("No_Such_Printer", ex.Message)
    End Sub

End Class
