''' <summary>
''' Displays a message dialog: ShowMessage copies the title into the window caption and title label,
''' puts the message in its label, and sizes that label's font by message length, so a 131-character
''' message gets regular 12-point text while 130 or fewer characters get bold 15.75-point, keeping
''' the label's font family. An iconType of 1, 2 or 3 shows the exclamation, information or critical
''' image, and any other value leaves the icon unchanged. The OK button sets DialogResult.OK and
''' closes the form.
''' </summary>
Friend Class MsgBoxOK

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Close the dialog
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Public Sub ShowMessage(ByVal msg As String, ByVal title As String, ByVal iconType As Byte)
        Try

            Me.Text = title ' - changes the header
            lblTitle.Text = title ' - changes the text in Label control
            lblMsg.Text = msg ' - changes the text in Label control

            Dim MyFont As System.Drawing.Font
            Dim size As Single
            Dim style As System.Drawing.FontStyle = New System.Drawing.FontStyle
            style = lblMsg.Font.Style

            If msg.Length > 130 Then
                style = FontStyle.Regular
                size = 12
            Else
                style = FontStyle.Bold
                size = 15.75
            End If

            MyFont = New System.Drawing.Font(lblMsg.Font.FontFamily, size, style)
            lblMsg.Font = MyFont

            Select Case iconType
                Case 1
                    Me.DialogIcon.Image = My.Resources.Exclamation_Icon
                Case 2
                    Me.DialogIcon.Image = My.Resources.Information_Icon
                Case 3
                    Me.DialogIcon.Image = My.Resources.Critical_Icon
            End Select
        Catch ex As Exception
        End Try


    End Sub

End Class
