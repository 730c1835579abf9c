''' <summary>
''' Dialog that shows receipt text and either prints it to the printer named in the text box's Tag
''' or closes without printing.
''' </summary>
Public Class Preview

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Print_FromText(Me.txtPreview.Text, CType(Me.txtPreview.Tag, String))
            ' If printing throws, this close is skipped, so the preview stays open behind the
            ' error message.
            Me.Close()
        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex, "Failed to print receipt from the preview...", "")
        End Try

    End Sub
End Class
