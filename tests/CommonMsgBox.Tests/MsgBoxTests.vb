Imports CommonMsgBox

''' <summary>001's message boxes and printer dialog, as 003 and 009 call them.</summary>
Public Class MsgBoxTests

    ''' <summary>
    ''' Checks the message boxes and the report preview dialog by calling UI.OnForm before each call
    ''' that shows a form, giving the form name, an optional action on that form and a button name.
    ''' Each test then asserts on what the action read and on the results kept in
    ''' _ReportPreviewDialog. ShownTitle does this for OK boxes: it reads lblTitle, answers with
    ''' OK_Button and asserts that UI.Pending is zero after the call. The printer tests read the
    ''' shared DialogResult and PrinterName fields once Open_ReportPreviewDialog returns.
    ''' </summary>
    Private Function ShownTitle(ByVal show As Action) As String
        Dim title As String = Nothing
        UI.OnForm("MsgBoxOK", Sub(f) title = UI.Find(Of Label)(f, "lblTitle").Text, "OK_Button")
        show()
        Assert.Equal(0, UI.Pending)
        Return title
    End Function

    <Fact>
    Public Sub OkBoxes_ShowTheirTitle_AndCloseOnOk()
        Assert.Equal("Title", ShownTitle(Sub() _MyMsgBox.ShowMessage_Ok("Hello", "Title", _MyMsgBox.iCriticalErr)))
        Assert.Equal("Careful", ShownTitle(Sub() _MyMsgBox.Exclamational("Hello", "Careful")))
        Assert.Equal("Done", ShownTitle(Sub() _MyMsgBox.Informational("Hello", "Done")))
        Assert.Equal("Please call for Assistance !", ShownTitle(Sub() _MyMsgBox.CallForAssistance("Hello")))
        Assert.Equal("We cannot Sign you In !", ShownTitle(Sub() _MyMsgBox.CantSignYouIn("Hello")))
        Assert.Equal("We cannot Sign you Out !", ShownTitle(Sub() _MyMsgBox.CantSignYouOut("Hello")))
    End Sub

    <Fact>
    Public Sub Questional_ReturnsTheButtonClicked()
        UI.OnForm("MsgBoxYesNo", "cmdYes")
        Assert.Equal(System.Windows.Forms.DialogResult.Yes, _MyMsgBox.Questional("Sure?", "Question"))
        UI.OnForm("MsgBoxYesNo", "cmdNo")
        Assert.Equal(System.Windows.Forms.DialogResult.No, _MyMsgBox.Questional("Sure?", "Question"))
    End Sub

    <Fact>
    Public Sub ReportPreviewDialog_ListsPrinters_AndKeepsTheChoice()
        Dim listed As New List(Of String)
        UI.OnForm("ReportPreviewDialog", Sub(f) listed.AddRange(UI.Find(Of ComboBox)(f, "cmbPrinterName").Items.Cast(Of String)), "cmdPrint")
        ' When an empty printer name is passed in, the chosen printer comes back as the default
        ' printer.
        _ReportPreviewDialog.Open_ReportPreviewDialog("")
        Assert.Contains("PDF", listed)
        Assert.Equal(_ReportPreviewDialog.REP_PRINT, _ReportPreviewDialog.DialogResult)
        Assert.Equal(CommonCode._Printers.Get_DefaultPrinter(), _ReportPreviewDialog.PrinterName)

        UI.OnForm("ReportPreviewDialog", "cmdPreview")
        _ReportPreviewDialog.Open_ReportPreviewDialog("PDF")
        Assert.Equal(_ReportPreviewDialog.REP_PREVIEW, _ReportPreviewDialog.DialogResult)
        Assert.Equal("PDF", _ReportPreviewDialog.PrinterName)

        UI.OnForm("ReportPreviewDialog", "cmdCancel")
        _ReportPreviewDialog.Open_ReportPreviewDialog("PDF")
        Assert.Equal(_ReportPreviewDialog.REP_CANCEL, _ReportPreviewDialog.DialogResult)
        ' Cancel leaves PrinterName empty, although a printer name was passed in.
        Assert.Equal("", _ReportPreviewDialog.PrinterName)
    End Sub

    <Fact>
    Public Sub ReportPreviewDialog_RefusesAPrinterThatIsGone()
        ' This one call meets two forms: an OK box and the dialog itself. The dialog's printer box
        ' then shows empty text instead of the unknown name.
        UI.OnForm("MsgBoxOK", "OK_Button")
        UI.OnForm("ReportPreviewDialog", Sub(f) Assert.Equal("", UI.Find(Of ComboBox)(f, "cmbPrinterName").Text), "cmdCancel")
        _ReportPreviewDialog.Open_ReportPreviewDialog("No Such Printer")
        Assert.Equal(0, UI.Pending)
    End Sub

End Class
