Friend Class MsgBoxYesNo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmdYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYes.Click
        ' The answer reaches the caller through QuestionResult, not through this form's
        ' DialogResult.
        _MyMsgBox.QuestionResult = Windows.Forms.DialogResult.Yes

        Me.Close()
    End Sub

    Private Sub cmdNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNo.Click
        _MyMsgBox.QuestionResult = Windows.Forms.DialogResult.No

        Me.Close()
    End Sub

    ''' <summary>
    ''' Title goes to both the window caption and lblTitle; messages over 130 characters get smaller
    ''' regular type so they fit lblMsg.
    ''' </summary>
    Public Sub ShowMessage(ByVal msg As String, ByVal title As String)
        Try
            Me.Text = title
            lblTitle.Text = title
            lblMsg.Text = msg

            'Font Style of the message:Bold or Regular
            Dim myFont As Font
            Dim myFontSize As Single
            Dim myFontStyle As FontStyle = New FontStyle
            myFontStyle = lblMsg.Font.Style

            ' A Nothing msg throws here, so the message keeps the designer font.
            If msg.Length > 130 Then
                myFontStyle = FontStyle.Regular
                myFontSize = 12
            Else
                myFontStyle = FontStyle.Bold
                myFontSize = 15.75
            End If
            'Apply the Font Style and Font Size to the message
            myFont = New Font(lblMsg.Font.FontFamily, myFontSize, myFontStyle)
            lblMsg.Font = myFont
        Catch ex As Exception
        End Try
    End Sub
End Class
