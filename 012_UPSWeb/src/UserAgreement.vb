' Shows the agreement text and records the user's accept or decline choice in
' _UPSWeb.IsUserAgreementAccepted before closing. The read checkbox enables or disables both
' choice buttons, and Print sends the agreement text to a printer.
Imports CommonCode._Printer
Imports System.Drawing.Printing

Public Class UserAgreement

    Private Sub UserAgreement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Places the caret at the start of the agreement text.
        Me.txtAgreement.SelectionStart = 0
    End Sub

    Private Sub cmdAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccept.Click
        ' The choice is stored on _UPSWeb before closing, so it outlives this form.
        _UPSWeb.IsUserAgreementAccepted = True
        Me.Close()
    End Sub

    Private Sub cmdDecline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDecline.Click
        _UPSWeb.IsUserAgreementAccepted = False
        Me.Close()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim Printer As New _PrintText(Me.txtAgreement.Text)
            Printer.Print()
        Catch ex As Exception
            ' A print failure is shown as a message, so the form stays open for a choice.
            Call CommonCode._MsgBox.ErrorMessage(ex.Message, "Failed to print UPS Agreement...", "")
        End Try
    End Sub

    Private Sub chkReadAgreement_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkReadAgreement.CheckedChanged
        ' Both buttons follow the checkbox, so unchecking it disables them again.
        Me.cmdAccept.Enabled = Me.chkReadAgreement.Checked
        Me.cmdDecline.Enabled = Me.chkReadAgreement.Checked
    End Sub
End Class
