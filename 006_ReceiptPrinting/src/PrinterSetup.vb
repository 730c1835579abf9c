' Lets the user pick a printer and copy count for each of three printer kinds (laser, receipt,
' label) for the print job held in the shared _PrinterSetup.job. On load, the form copies the
' job's enabled flags, printer names and copy counts into the controls, and fills each enabled
' combo with the installed printers. Apply writes the controls back into that job and closes the
' form. IsApplySettings is cleared on load and on Exit and set only by Apply, so after the form
' closes it shows whether the edits were applied.
Imports CommonCode

Imports DbCode

Public Class PrinterSetup

    Private Sub PrinterSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            With New With {.job = _PrinterSetup.job}
                ' Clearing the flag first means that closing the form any way other than Apply
                ' leaves it False.
                .job.IsApplySettings = False

                lblPrintJob.Text = String.Format("Choose printers for {0} job:", .job.JobName)

                grbLaser.Enabled = .job.LaserPrinter_Enabled
                grbReceipt.Enabled = .job.ReceiptPrinter_Enabled
                grbLabel.Enabled = .job.LabelPrinter_Enabled


                If .job.LaserPrinter_Enabled = True Then
                    ' An empty name or a zero copy count both display as (none). For example, a
                    ' named printer with 0 copies still shows (none), which matches what the combo
                    ' handlers produce when (none) is picked.
                    If (String.Empty = .job.LaserPrinter_Name) Or (0 = .job.LaserPrinter_Copies) Then
                        cmbLaserPrinter.Text = "(none)"
                    Else
                        cmbLaserPrinter.Text = .job.LaserPrinter_Name

                    End If
                    Add_AvailablePrinterNames(cmbLaserPrinter)
                    cmbLaserPrinter.Items.Add("(none)")
                    txtLaserCopies.Text = .job.LaserPrinter_Copies.ToString
                Else
                    ' A disabled group only shows (none). Its combo list is not filled and its
                    ' copies box keeps its designer value.
                    cmbLaserPrinter.Text = "(none)"

                End If


                If .job.ReceiptPrinter_Enabled = True Then
                    If (String.Empty = .job.ReceiptPrinter_Name) Or (0 = .job.ReceiptPrinter_Copies) Then
                        cmbReceiptPrinter.Text = "(none)"
                    Else
                        cmbReceiptPrinter.Text = .job.ReceiptPrinter_Name

                    End If

                    Add_AvailablePrinterNames(cmbReceiptPrinter)
                    cmbReceiptPrinter.Items.Add("(none)")
                    txtReceiptCopies.Text = .job.ReceiptPrinter_Copies.ToString
                Else
                    cmbReceiptPrinter.Text = "(none)"

                End If


                If .job.LabelPrinter_Enabled = True Then
                    If (String.Empty = .job.LabelPrinter_Name) Or (0 = .job.LabelPrinter_Copies) Then
                        cmbLabelPrinter.Text = "(none)"
                    Else
                        cmbLabelPrinter.Text = .job.LabelPrinter_Name

                    End If

                    Add_AvailablePrinterNames(cmbLabelPrinter)
                    cmbLabelPrinter.Items.Add("(none)")
                    txtLabelCopies.Text = .job.LabelPrinter_Copies.ToString
                Else
                    cmbLabelPrinter.Text = "(none)"

                End If

            End With
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load " + Me.Name + " form...", "")
        End Try
        

    End Sub


    ''' <summary>
    ''' Rebuilds the list with (none) first, then each installed printer name in the order the
    ''' system reports them. It always returns True.
    ''' </summary>
    Private Function Add_AvailablePrinterNames(ByRef cmb As ComboBox) As Boolean

        cmb.Items.Clear()
        cmb.Items.Add("(none)")

        For i As Integer = 0 To Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
            cmb.Items.Add(Drawing.Printing.PrinterSettings.InstalledPrinters(i))
        Next
        Return True
    End Function

    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click

        Try

            With _PrinterSetup.job
                ' The enabled flags come from the group boxes, which Load set from the job, so
                ' they go back unchanged.
                .LaserPrinter_Enabled = grbLaser.Enabled
                ' Val reads only the leading number of the text. For example, "2 copies" gives 2,
                ' while empty or non-numeric text gives 0.
                .LaserPrinter_Copies = Val(txtLaserCopies.Text)
                ' Choosing (none) stores that literal text as the printer name.
                .LaserPrinter_Name = cmbLaserPrinter.Text

                .ReceiptPrinter_Enabled = grbReceipt.Enabled
                .ReceiptPrinter_Copies = Val(txtReceiptCopies.Text)
                .ReceiptPrinter_Name = cmbReceiptPrinter.Text

                .LabelPrinter_Enabled = grbLabel.Enabled
                .LabelPrinter_Copies = Val(txtLabelCopies.Text)
                .LabelPrinter_Name = cmbLabelPrinter.Text

                .IsApplySettings = True

            End With


            Me.Close()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to apply printer job Settings...", "")
        End Try


    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Discards the edits. The job's printer fields are left as they were and only the flag is
        ' cleared.
        _PrinterSetup.job.IsApplySettings = False
        Me.Close()
    End Sub

    Private Sub cmbLabelPrinter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLabelPrinter.SelectedIndexChanged

        ' Picking (none) forces a zero copy count, so the job reloads as (none). Either way, focus
        ' then moves to the copies box.
        If cmbLabelPrinter.Text = "(none)" Then
            txtLabelCopies.Text = "0"
        End If
        txtLabelCopies.Select()

    End Sub

    Private Sub cmbLaserPrinter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLaserPrinter.SelectedIndexChanged

        If cmbLaserPrinter.Text = "(none)" Then
            txtLaserCopies.Text = "0"
        End If
        txtLaserCopies.Select()

    End Sub

    Private Sub cmbReceiptPrinter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbReceiptPrinter.SelectedIndexChanged

        If cmbReceiptPrinter.Text = "(none)" Then
            txtReceiptCopies.Text = "0"
        End If
        txtReceiptCopies.Select()

    End Sub

End Class
