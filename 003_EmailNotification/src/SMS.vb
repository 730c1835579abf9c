' Lets the user enter a cell number and a carrier's SMS gateway domain, then sends a test
' notification by email to number@domain to confirm that texts arrive. On load the carrier list is
' filled with _CellCarrierNumberDomain items and the last saved carrier, domain and number are
' restored from My.Settings. The notification template is taken from the item selected on the
' EmailSetup form. Choosing a carrier copies its domain into the domain box, and typing the number
' reformats it with a growing dash mask. Sending checks the fields, saves them, builds the message
' from the EmailSetup server fields and the template with its keywords replaced, and closes the
' form on success.
Imports CommonCode
Imports CommonCode._Controls
Imports CommonCode._Files
Imports CommonCode._MsgBox
Imports CommonCode._Email
Imports CommonMsgBox._MyMsgBox
Imports System.Net.Mail
Imports System.Math
Imports System.Text

Public Class SMS

#Region " Load Form "

    Private listCellCarrierDomain As New List(Of _CellCarrierNumberDomain)
    ''' <summary>
    ''' Notification template picked on EmailSetup when this form loads; its file name and subject
    ''' feed the test message.
    ''' </summary>
    Private notifyobj As _NotificationObject

    ''' <summary>
    ''' Empties the carrier list before it is refilled, so reopening the form does not add the
    ''' carriers a second time.
    ''' </summary>
    Private Sub clear_Form()
        cmbCellCarrier.Items.Clear()
        cmbCellCarrier.Text = String.Empty
        txtCellPhone.Text = String.Empty
        txtCellDomain.Text = String.Empty
    End Sub

    Private Sub SMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            clear_Form()
            load_CellProviders()
            ' The domain is restored after the carrier, so any domain filled in by selecting the
            ' carrier gives way to the saved value.
            cmbCellCarrier.Text = My.Settings.CellCarrier
            txtCellDomain.Text = My.Settings.CellDomain
            txtCellPhone.Text = My.Settings.CellNumber
            ' Needs EmailSetup to have a _NotificationObject selected in cmbFileName; with no
            ' selection notifyobj is Nothing, and reading its subject later raises an error that
            ' the send handler reports.
            notifyobj = CType(EmailSetup.cmbFileName.SelectedItem, _NotificationObject)
            cmbCellCarrier.Select()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to open SMS form...")
        End Try
    End Sub

    ''' <summary>
    ''' Each item pairs a carrier name shown in the list with the gateway domain appended to the ten
    ''' digit number to form the SMS email address.
    ''' </summary>
    Private Sub load_CellProviders()
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("AT&T", "@txt.att.net"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Verizon", "@vtext.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("T - Mobile", "@tmomail.net"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Sprint", "@messaging.sprintpcs.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Alltel", "@message.alltel.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("BellSouth Mobility", "@blsdcs.net"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Blue Sky Frog", "@blueskyfrog.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Boost Mobile", "@myboostmobile.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Cellular South", "@csouth1.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Cellular One West", "@mycellone.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Cellular One", "@mobile.celloneusa.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Cincinnati Bell", "@gocbw.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Centennial Wireless", "@cwemail.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Cincinnati Bell", "@gocbw.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Cricket Wireless", "@sms.mycricket.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Edge Wireless", "@sms.edgewireless.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Einstein PCS", "@einsteinsms.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Metro PCS", "@mymetropcs.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Nextel", "@messaging.nextel.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Orange", "@orange.net"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Pagenet", "@pagenet.pagenet.ca"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("PCS Rogers", "@pcs.rogers.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Powertel", "@voicestream.net"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Rogers", "@pcs.rogers.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Suncom", "@tms.suncom.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Telus", "@msg.telus.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Qwest", "@qwestmp.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Virgin Mobile Canada", "@vmobile.ca"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("U.S. Cellular", "@email.uscc.net"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Virgin Mobile UK", "@vxtras.com"))
        cmbCellCarrier.Items.Add(creat_CarrierDomainObject("Virgin Mobile USA", "@vmobl.com"))
    End Sub

    ''' <summary>
    ''' Builds one list item; CellNumber is left unset because the number lives in txtCellPhone and
    ''' My.Settings.
    ''' </summary>
    Private Function creat_CarrierDomainObject(ByVal carrier As String, ByVal domain As String) As _CellCarrierNumberDomain
        creat_CarrierDomainObject = New _CellCarrierNumberDomain()
        With creat_CarrierDomainObject
            .CellCarrier = carrier
            .CellDomain = domain
        End With
    End Function

#End Region

#Region " Send SMS "

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdSendSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendSMS.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Only a number with exactly ten digits once dashes are removed goes on, for example
            ' 555-123-4567 becomes 5551234567; any other length returns without a message.
            If 10 = Replace(txtCellPhone.Text, "-", "").Length Then
                If 0 = cmbCellCarrier.Text.Length Then
                    Exclamational("Select Cell Phone Carrier.", "Required Field !")
                    Return
                End If

                If 0 = txtCellDomain.Text.Length Then
                    Exclamational("Enter Cell Phone Domain.", "Required Field !")
                    Return
                End If

                ' Settings are saved before the test send, so the entered values persist even if
                ' sending fails or returns False.
                With My.Settings
                    'save settings
                    .CellCarrier = cmbCellCarrier.Text
                    .CellDomain = txtCellDomain.Text
                    ' The number is stored without dashes, the same form used in the recipient
                    ' address.
                    .CellNumber = Replace(txtCellPhone.Text, "-", "")
                    .Save()
                    'test send SMS
                    If test_SendSMS(notifyobj) Then
                        Informational("SMS was sent successfully!", "Check Your Cell Phone!")
                        Me.Close()
                    End If
                End With

            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to send SMS...")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the template file is read and Send_Notification reports success;
    ''' exceptions propagate to cmdSendSMS_Click, which shows them.
    ''' </summary>
    Private Function test_SendSMS(ByVal item As _NotificationObject) As Boolean
        test_SendSMS = False
        Dim es As New _MySMTP_MailObject
        With es
            .UserName = EmailSetup.txtUserName.Text
            .UserPassword = EmailSetup.txtPassword.Text
            .Server = EmailSetup.txtServer.Text
            ' Val reads leading digits and gives 0 for text with none, so a blank port becomes 0
            ' rather than raising an error.
            .Port = CInt(Val(EmailSetup.txtPort.Text))
            .EmailSet.From = New MailAddress(EmailSetup.txtUserName.Text)
            .EmailSet.To.Add(String.Format("{0}{1}", Replace(txtCellPhone.Text, "-", ""), txtCellDomain.Text))
            .EmailSet.IsBodyHtml = True
            .EmailSet.Subject = item.EmailSubject
            .EmailSet.Priority = MailPriority.High
            ' The file name comes from notifyobj rather than item; both are the same object when
            ' called from cmdSendSMS_Click.
            If ReadFile_ToEnd(_EmailSetup.NotificationsFolder & "\" & notifyobj.FileName, True, .EmailSet.Body) Then
                replace_KeyWords(.EmailSet.Body)
                test_SendSMS = Send_Notification(es)
            End If
        End With
    End Function

    ''' <summary>
    ''' Fills the customer, package and tracking keywords with fixed sample values and the store
    ''' keywords with the owner details in _EmailSetup; String.Replace is case-sensitive, so a
    ''' keyword must match exactly to be filled.
    ''' </summary>
    Private Sub replace_KeyWords(ByRef txtEmailBody As String)
        'replace keywords
        txtEmailBody = txtEmailBody.Replace("%Customer%", "Joe Smith")
        txtEmailBody = txtEmailBody.Replace("%Packages#%", "2 packages")
        Dim strTracking As New StringBuilder
        strTracking.AppendLine(" 1. UPS: tracking number is 1Z298423984293")
        strTracking.AppendLine(" note: goes here")
        strTracking.AppendLine(" 2. UPS: tracking number is 1Z298423984087")
        strTracking.AppendLine(" location: shelf 3")
        txtEmailBody = txtEmailBody.Replace("%Carrier: Tracking#%", strTracking.ToString)
        'note: these keywords are unique to EmailSetup
        txtEmailBody = txtEmailBody.Replace("%StoreOwnerName%", _EmailSetup.StoreOwner.FNameLName)
        txtEmailBody = txtEmailBody.Replace("%StoreName%", _EmailSetup.StoreOwner.CompanyName)
        Dim txtAddress As New StringBuilder
        txtAddress.AppendLine(_EmailSetup.StoreOwner.Addr1)
        ' The second address line is added only when it is not empty, so a missing Addr2 leaves no
        ' blank line.
        If "" <> _EmailSetup.StoreOwner.Addr2 Then txtAddress.AppendLine(_EmailSetup.StoreOwner.Addr2)
        txtAddress.AppendLine(_EmailSetup.StoreOwner.CityStateZip)
        txtEmailBody = txtEmailBody.Replace("%StoreAddress%", txtAddress.ToString)
        txtEmailBody = txtEmailBody.Replace("%StorePhone%", _EmailSetup.StoreOwner.Tel)
    End Sub

#End Region

#Region " Populate Domain "

    Private Sub cmbCellCarrier_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCellCarrier.SelectedIndexChanged
        Try
            ' When the selection is cleared SelectedItem is Nothing, and the domain box keeps its
            ' current text.
            If Not IsNothing(cmbCellCarrier.SelectedItem) Then
                With CType(cmbCellCarrier.SelectedItem, _CellCarrierNumberDomain)
                    txtCellDomain.Text = .CellDomain
                End With
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to populate Domain...")
        End Try
    End Sub

#End Region

#Region " Cell Phone "

    ''' <summary>
    ''' Reapplies the mask on every edit so the dash layout follows the number of digits typed.
    ''' </summary>
    Private Sub txtCellPhone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCellPhone.TextChanged
        Get_PhoneMask_USA(txtCellPhone)
    End Sub

    ''' <summary>
    ''' Picks a mask one digit longer than the current digit count so the next keystroke fits, with
    ''' dashes after the third and sixth digits; at 10 or more digits no case matches and the last
    ''' mask stays.
    ''' </summary>
    Public Function Get_PhoneMask_USA(ByRef phone As MaskedTextBox) As Boolean
        Try
            Select Case phone.Text.Replace("-", "").Length
                ' Up to two digits need no dashes, so the mask is removed.
                Case 0, 1, 2 : phone.Mask = ""
                Case 3 : phone.Mask = "###-#"
                    ' The third digit brings in a dash, so the caret moves to position 4, past the
                    ' dash, for the next digit; position 7 does the same after the sixth digit.
                    phone.SelectionStart = 4
                Case 4 : phone.Mask = "###-##"
                Case 5 : phone.Mask = "###-###"
                Case 6 : phone.Mask = "###-###-#"
                    phone.SelectionStart = 7
                Case 7 : phone.Mask = "###-###-##"
                Case 8 : phone.Mask = "###-###-###"
                Case 9 : phone.Mask = "###-###-####"
            End Select
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

End Class
