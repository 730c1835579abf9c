Imports System.Data.OleDb
Imports CommonCode
Imports CommonMsgBox
Imports DbCode

''' <summary>
''' The box holders of the store's mailboxes; the one picked is e-mailed the letter notice.
''' </summary>
Public Class EmailBoxHolder

    ''' <summary>
    ''' A failure while loading the list is shown as an error message instead of propagating out of
    ''' the Load event.
    ''' </summary>
    Private Sub EmailBoxHolder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            load_BoxHolders()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load " & Me.Name & " form...", "")
        End Try
    End Sub

    Private Sub load_BoxHolders()
        ' Mailbox_GetNameList hands back the reader in dreader, and rows are read only when that
        ' call returns True.
        Dim dreader As OleDbDataReader = Nothing
        lvBoxHolders.Items.Clear()
        If RaldeViaDb.Mailbox_GetNameList(dreader) Then
            While dreader.Read()
                ' The columns are box number, name and e-mail. Null values become 0 or "", so each
                ' item always has the three sub-items that the click handler reads by index.
                lvBoxHolders.Items.Add(New ListViewItem(New String() { _
                    _Convert.Null2DefaultValue(dreader.Item("MboxNo"), 0).ToString, _
                    _Convert.Null2DefaultValue(dreader.Item("MboxName"), ""), _
                    _Convert.Null2DefaultValue(dreader.Item("MboxEmail"), "")}))
            End While
        End If
        ' Called whether or not the lookup returned True, so it may receive a reader that is still
        ' Nothing.
        _Connection.CloseDataReader(dreader)
    End Sub

    Private Sub cmdEmailLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEmailLetter.Click
        Try
            ' Without a selection, the handler only tells the user and returns.
            If 0 = lvBoxHolders.SelectedItems.Count Then
                _MyMsgBox.Informational("Select the box holder to email.", "Select Box Holder!")
                Return
            End If
            Dim item As ListViewItem = lvBoxHolders.SelectedItems(0)
            Dim holderName As String = String.Empty
            ' An empty e-mail column (a Null in the database) gives a warning and sends nothing.
            If String.Empty = item.SubItems(2).Text Then
                _MyMsgBox.Exclamational("No email address is on file for " & item.SubItems(1).Text & ".", "No Email Address!")
            ElseIf _MailboxPackage.IsActive_Mailbox(CLng(item.Text), holderName) Then
                Me.Cursor = Cursors.WaitCursor
                If _MailboxPackage.Email_LetterNotice(item.SubItems(1).Text, item.SubItems(2).Text) Then
                    _MyMsgBox.Informational("Email was sent successfully!", "Sent!")
                End If
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to email the box holder...", "")
        Finally
            ' Runs on every path, including the early Return and any exception, so the wait cursor
            ' never stays on.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
