' Collects a FedEx and a USPS tracking number in a small form. Every text change re-runs a length
' check, which relabels the exit button "Continue" or "Exit". Pressing Enter in either box closes
' the form only when that check passes.
Imports CommonCode

Public Class ScanTrackingNo

    ''' <summary>
    ''' Clears both boxes so the button starts as "Exit", and puts the cursor in the FedEx box
    ''' first.
    ''' </summary>
    Private Sub ScanTrackingNo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With Me
                .txtFedExTackingNo.Text = String.Empty
                .txtUSPSTrackingNo.Text = String.Empty
                _Controls.SetFoucus(.txtFedExTackingNo)
            End With
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load GXG Air Waybill form...", "")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Closes whatever the caption reads, so the button sets no distinct outcome itself.
        Me.Close()
    End Sub

    Private Sub txtFedExTackingNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFedExTackingNo.KeyDown
        If e.KeyCode = Keys.Enter AndAlso Me.isOk2Continue Then
            Me.Close()
        End If
    End Sub

    Private Sub txtFedExTackingNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFedExTackingNo.TextChanged
        Try
            ' Called only to refresh the button caption, so the returned flag is discarded here.
            Call Me.isOk2Continue()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtUSPSTrackingNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUSPSTrackingNo.KeyDown
        If e.KeyCode = Keys.Enter AndAlso Me.isOk2Continue Then
            Me.Close()
        End If
    End Sub

    Private Sub txtUSPSTrackingNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSPSTrackingNo.TextChanged
        Try
            Call Me.isOk2Continue()
        Catch ex As Exception

        End Try
    End Sub

    Private Function isOk2Continue() As Boolean
        Dim _ok As Boolean = True
        ' Both minimums must hold, so a 12-character FedEx entry paired with a 9-character USPS
        ' entry still fails because 9 < 10.
        If Me.txtFedExTackingNo.Text.Length < 12 OrElse Me.txtUSPSTrackingNo.Text.Length < 10 Then
            _ok = False
        End If
        If _ok Then
            Me.cmdExit.Text = "Continue"
        Else
            Me.cmdExit.Text = "Exit"
        End If
        isOk2Continue = _ok
    End Function

End Class
