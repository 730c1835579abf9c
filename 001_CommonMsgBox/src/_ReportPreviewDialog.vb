Public Module _ReportPreviewDialog
    Public Const REP_EMPTY As Byte = 0
    Public Const REP_PREVIEW As Byte = 1
    Public Const REP_PRINT As Byte = 2
    Public Const REP_CANCEL As Byte = 3
    Public DialogResult As Byte

    Public PrinterName As String

    Public Sub Open_ReportPreviewDialog(ByVal printernameforjob As String)
        ' Stored before ShowDialog so the printer name is already in place while the dialog is
        ' open.
        PrinterName = printernameforjob
        ReportPreviewDialog.ShowDialog()
        ' ShowDialog blocks until the dialog closes, so it is disposed only after the user has
        ' finished with it.
        ReportPreviewDialog.Dispose()
    End Sub

End Module
