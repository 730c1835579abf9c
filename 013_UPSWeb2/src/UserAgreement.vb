' Shows the agreement, lets the user print it, and stores the user's choice in the shared
' _UPSWeb.IsUserAgreementAccepted flag before closing.
Imports CommonCode

Public Class UserAgreement
    Private Sub UserAgreement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the caret at the start of the agreement text.
        txtAgreement.SelectionStart = 0
    End Sub

    Private Sub cmdAccept_Click(sender As Object, e As EventArgs) Handles cmdAccept.Click
        _UPSWeb.IsUserAgreementAccepted = True
        Me.Close()
    End Sub

    Private Sub cmdDecline_Click(sender As Object, e As EventArgs) Handles cmdDecline.Click
        ' Sets the flag to False explicitly, which clears any earlier acceptance.
        _UPSWeb.IsUserAgreementAccepted = False
        Me.Close()
    End Sub

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        Try
            Dim prnClass As New _Printer._PrintText(txtAgreement.Text)
            prnClass.Print()
        Catch ex As Exception
            ' A print failure is reported to the user, and the dialog stays open.
            _MsgBox.ErrorMessage(ex.Message, "Failed to print UPS Agreement...", "")
        End Try
    End Sub

    Private Sub chkReadAgreement_CheckedChanged(sender As Object, e As EventArgs) Handles chkReadAgreement.CheckedChanged
        ' Accept and Decline are enabled only while the box is ticked.
        cmdAccept.Enabled = chkReadAgreement.Checked
        cmdDecline.Enabled = chkReadAgreement.Checked
    End Sub
End Class
