Imports CommonCode

Public Class ReportPreviewDialog

#Region " REPORT PREVIEW FORM "

    ''' <summary>
    ''' Fills the printer list, shows the system default in the status bar, and preselects the
    ''' stored printer if it is still installed; otherwise the form stays open with no printer
    ''' chosen.
    ''' </summary>
    Private Sub ReportPreviewDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Load All Available Printers
            load_AllAvailablePrinters()

            'Load System Default Printer Name
            StBar.Items(1).Text = _Printers.Get_DefaultPrinter()
            ' Items(1) is txtDefaultPrinter. No stored name means no earlier choice, so the system
            ' default is offered.
            If String.Empty = _ReportPreviewDialog.PrinterName Then
                'The Print Dialog should showup in front of you with this System Default Printer filled in
                cmbPrinterName.Text = StBar.Items(1).Text
            Else
                'Check this is a Valid Printer name
                If _Printers.IsValid_PrinterName(_ReportPreviewDialog.PrinterName) Then
                    cmbPrinterName.Text = _ReportPreviewDialog.PrinterName
                Else
                    ' Left empty so Preview and Print refuse to close until a printer is picked.
                    cmbPrinterName.Text = String.Empty
                    _MyMsgBox.Exclamational(_ReportPreviewDialog.PrinterName & " was deleted from this computer!", "Select a Different Printer!")
                    'Do Nothing - but do not close this window
                End If
            End If

        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load " & Me.Name & " form...", "")
        End Try
    End Sub

    ''' <summary>
    ''' Clears first so reloading does not duplicate entries; always returns True.
    ''' </summary>
    Private Function load_AllAvailablePrinters() As Boolean
        'Purpose: Load All Available Printers on the Computer
        cmbPrinterName.Items.Clear()
        'Get all the Printers Installed on this System
        Dim i As Integer = 0
        For i = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
            'Add the Installed Printers to this Combo Box list
            cmbPrinterName.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters(i))
        Next
        Return True
    End Function

    Private Sub cmdPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPreview.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            'Make sure a Printer is selected in the ComboBox
            If String.Empty = cmbPrinterName.Text Then
                _MyMsgBox.Exclamational("Select a printer from the drop-down list!", "Printer Required!")
                'Do Nothing - but do not close this window
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            'Set Value used in Property
            _ReportPreviewDialog.DialogResult = DialogResultButton.PrintPreview
            ' This is the same PrinterName that Load reads, so the next opening preselects this
            ' printer.
            _ReportPreviewDialog.PrinterName = cmbPrinterName.Text
            Me.Close()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load Report Preview form...", "")
        End Try
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            'Make sure a Printer is selected in the ComboBox
            If String.Empty = cmbPrinterName.Text Then
                _MyMsgBox.Exclamational("Select a printer from the drop-down list!", "Printer Required!")
                'Do Nothing - but do not close this window
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            'Set Value used in Property
            _ReportPreviewDialog.DialogResult = DialogResultButton.PrintReport
            ' Print differs from Preview only in the stored DialogResultButton.
            _ReportPreviewDialog.PrinterName = cmbPrinterName.Text
            Me.Close()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to print the Report...", "")
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            'Set Value used in Property
            _ReportPreviewDialog.DialogResult = DialogResultButton.CancelPrint
            ' Clearing the name makes the next opening fall back to the system default.
            _ReportPreviewDialog.PrinterName = String.Empty

            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
