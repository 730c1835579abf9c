Imports CommonCode
Imports CommonMsgBox
Imports EmailNotification

''' <summary>
''' The package center: the clerk finds the mailbox, adds each package that came for it, then saves
''' them and e-mails its holders the package notice listing them.
''' </summary>
Public Class PackageProcessingCenter

    ''' <summary>The mailbox found, 0 while none is.</summary>
    Private mailboxNo As Long
    ''' <summary>
    ''' The packages added since the last successful Find. They are saved together and listed in
    ''' each notice, and clear_Form replaces the list.
    ''' </summary>
    Private packages As New List(Of _EmailMboxPackageItem)

    ''' <summary>
    ''' Returns the form to its no-mailbox state. Disabling grbPackage means no package can be added
    ''' until a Find succeeds. txtMailboxNo, cmbCarrier and txtLocation keep their text.
    ''' </summary>
    Private Sub clear_Form()
        mailboxNo = 0
        ' A new list rather than Clear, so a notice still holding the old list keeps its packages.
        packages = New List(Of _EmailMboxPackageItem)
        lvPackages.Items.Clear()
        lblHolderName.Text = String.Empty
        txtTrackingNo.Text = String.Empty
        txtNotes.Text = String.Empty
        grbPackage.Enabled = False
    End Sub

    Private Sub PackageProcessingCenter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            clear_Form()
            txtMailboxNo.Select()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load " & Me.Name & " form...", "")
        End Try
    End Sub

    Private Sub cmdFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFind.Click
        Try
            Dim holderName As String = String.Empty
            ' Packages added for another mailbox are dropped when a new one is looked up.
            clear_Form()
            ' Val reads the leading number, so "105" and " 105abc" both give 105 and "abc" gives
            ' 0. When the box is refused, IsActive_Mailbox has already told the clerk why, and
            ' mailboxNo stays 0.
            If _MailboxPackage.IsActive_Mailbox(CLng(Val(txtMailboxNo.Text)), holderName) Then
                mailboxNo = CLng(Val(txtMailboxNo.Text))
                lblHolderName.Text = holderName
                grbPackage.Enabled = True
                txtTrackingNo.Select()
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to find the mailbox...", "")
        End Try
    End Sub

    Private Sub cmdAddPackage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddPackage.Click
        Try
            ' Trimmed, so a tracking number of only spaces counts as missing; it is stored trimmed
            ' too.
            If 0 = txtTrackingNo.Text.Trim.Length Then
                _MyMsgBox.Exclamational("Enter Tracking Number.", "Required Field !")
                Return
            End If
            Dim item As New _EmailMboxPackageItem
            item.Carrier = cmbCarrier.Text
            item.TrackingNo = txtTrackingNo.Text.Trim
            item.Notes = txtNotes.Text
            item.Location = txtLocation.Text
            packages.Add(item)
            ' The row's values are Carrier, TrackingNo, Notes, Location, in the order of the list
            ' view's columns.
            lvPackages.Items.Add(New ListViewItem(New String() {item.Carrier, item.TrackingNo, item.Notes, item.Location}))
            ' Carrier and location stay for the next package of the same delivery.
            txtTrackingNo.Text = String.Empty
            txtNotes.Text = String.Empty
            txtTrackingNo.Select()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to add the package...", "")
        End Try
    End Sub

    Private Sub cmdSaveAndEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveAndEmail.Click
        Try
            ' Also catches a Find that failed, since mailboxNo is then still 0.
            If 0 = mailboxNo OrElse 0 = packages.Count Then
                _MyMsgBox.Informational("Find the mailbox and add the packages that came for it.", "No Packages!")
                Return
            End If
            Me.Cursor = Cursors.WaitCursor
            ' When Save_Packages returns False, the form is left unchanged with its packages still
            ' listed.
            If _MailboxPackage.Save_Packages(mailboxNo, packages) Then
                Dim notices As Collection = Nothing
                ' This message stays when Get_PackageNotices finds no holder name with an e-mail
                ' address.
                Dim msg As String = "Packages were saved. No email address is on file for Mailbox #" & mailboxNo.ToString & "."
                If _MailboxPackage.Get_PackageNotices(mailboxNo, packages, notices) Then
                    msg = "Packages were saved and the box holder was emailed."
                    For Each notice As _EmailMboxPackageItems In notices
                        ' A failed send is never undone by a later success. With two holders, if
                        ' the first fails and the second succeeds, the message is still "not
                        ' emailed".
                        If Not _MailboxPackage.Email_PackageNotice(notice) Then msg = "Packages were saved; the box holder was not emailed."
                    Next
                End If
                _MyMsgBox.Informational(msg, "Saved!")
                ' The form is cleared only after a save, so the next mailbox starts empty.
                clear_Form()
                txtMailboxNo.Select()
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to save and email the packages...", "")
        Finally
            ' Runs on every exit, including the early Return before the wait cursor was set.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
