' A dialog that either stores a label account ID and pass phrase in the settings database, or asks
' the label web service to change the pass phrase and then stores the new one. Load copies the
' shared credentials into the shared passPraseRequest. The text-change handlers then switch the
' form between a save mode and a change mode by comparing the boxes with that request. The Apply
' handler reads the mode from its own caption and acts on it. The LabelSize value picks which set
' of database fields is written.
Imports Microsoft.Win32
Imports System.xml
Imports System.xml.Serialization
Imports System.io
Imports CommonCode
Imports CommonCode._MsgBox
Imports CommonCode._Files
Imports CommonMsgBox._MyMsgBox
Imports DbCode.RaldeViaDb

Public Class ChangePassPhrase

    Private Sub ChangePassPhrase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Setting txtAccount and txtChangeFrom below fires their TextChanged handlers, which
            ' can already run because load_setupdata has created CertifiedIntermediary.
            If load_setupdata() Then
                txtAccount.Text = passPraseRequest.CertifiedIntermediary.AccountID
                txtChangeFrom.Text = passPraseRequest.CertifiedIntermediary.PassPhrase
                ' An empty account or phrase forces save mode. For example, account "123" with an
                ' empty phrase shows the Save Credentials layout.
                If (txtAccount.Text.Length = 0 Or txtChangeFrom.Text.Length = 0) Then cmdApply_UpdateCaption(True)
                If "DYMO Roll" = objEndiciaCredentials.LabelSize Then
                    gpbAccount.Text = "DYMO Account"
                Else
                    gpbAccount.Text = "Label Account"
                End If
            Else
                ' Without credentials, the boxes are blanked and Apply is disabled, so only Exit
                ' remains usable.
                txtAccount.Text = String.Empty
                txtChangeFrom.Text = String.Empty
                cmdApply.Enabled = False
                ShowMessage_Ok("Failed to read Endicia Setup data from IntegrationSettings database table.", "Endicia Label Server™", 1)
            End If

            txtChangeTo.Text = String.Empty

        Catch ex As Exception
            ErrorMessage(ex, "Failed to load Endicia Change Pass Phrase form...", "")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces CertifiedIntermediary with a new object and fills it, plus RequesterID, from
    ''' objEndiciaCredentials. Returns False and warns when those credentials are Nothing.
    ''' </summary>
    Private Function load_setupdata() As Boolean

        If objEndiciaCredentials IsNot Nothing Then
            passPraseRequest.CertifiedIntermediary = New EwsLabelService.CertifiedIntermediary
            passPraseRequest.CertifiedIntermediary.AccountID = objEndiciaCredentials.AccountID
            passPraseRequest.CertifiedIntermediary.PassPhrase = objEndiciaCredentials.PassPhrase
            passPraseRequest.RequesterID = objEndiciaCredentials.RequesterID
            Return True
        Else
            Exclamational("Failed to load Endicia Account credentials!", "Can't Login!")
        End If

        Return False

    End Function

    Private Function save_EndiciaCredentials() As Boolean

        ' Only the string returned by the last Qry_UPDATE call is passed to execute_cmd. The
        ' earlier calls are made on the same sqlUpdate object, and their return values are
        ' dropped.
        Dim sql As New sqlUpdate
        Dim strSELECT_setupdata As String
        sql.Qry_UPDATE("ABButton5", "lsrp", sql.TXT_, True, False, "Setup", "[ID] > 0", 1)
        sql.Qry_UPDATE("ABButton4", txtChangeFrom.Text, sql.TXT_, False, False, "UNITS", "VLUID <> 0", 1)
        strSELECT_setupdata = sql.Qry_UPDATE("ABButton3", txtAccount.Text, sql.TXT_, False, True, "UNITS", "VLUID <> 0", 1)

        Return execute_cmd(strSELECT_setupdata)

    End Function

    Private Function save_PassPhrase(ByVal phrase As String) As Boolean

        Dim sql As New sqlUpdate
        Dim strSELECT_setupdata As String
        strSELECT_setupdata = sql.Qry_UPDATE("ABButton4", phrase, sql.TXT_, True, True, "Setup", "[ID] > 0", 1)

        Return execute_cmd(strSELECT_setupdata)

    End Function

    ''' <summary>
    ''' Same pattern as save_EndiciaCredentials, but it writes the field pair used when LabelSize is
    ''' "DYMO Roll".
    ''' </summary>
    Private Function save_EndiciaCredentials_DYMO() As Boolean

        Dim sql As New sqlUpdate
        Dim strSELECT_setupdata As String
        sql.Qry_UPDATE("Endicia_PassPhrase2", txtChangeFrom.Text, sql.TXT_, True, False, "Setup2", "[ID] > 0", 1)
        strSELECT_setupdata = sql.Qry_UPDATE("Endicia_AccountID2", txtAccount.Text, sql.TXT_, False, True, "UNITS", "VLUID <> 0", 1)

        Return execute_cmd(strSELECT_setupdata)

    End Function

    Private Function save_PassPhrase_DYMO(ByVal phrase As String) As Boolean

        Dim sql As New sqlUpdate
        Dim strSELECT_setupdata As String
        strSELECT_setupdata = sql.Qry_UPDATE("Endicia_PassPhrase2", phrase, sql.TXT_, True, True, "Setup2", "[ID] > 0", 1)

        Return execute_cmd(strSELECT_setupdata)

    End Function

    Private Function request_ChangePassPhrase(ByVal changepass As EwsLabelService.ChangePassPhraseRequest) As Boolean

        Dim bOK As Boolean = False

        Try

            ' Logging is skipped when a no_xml.txt file exists in hold_XMLdirpath.
            If Not _Files.IsFileExist(String.Format("{0}\no_xml.txt", hold_XMLdirpath), False) Then
                Dim xml As New Xml.XmlDocument
                xml.LoadXml(serializeShipRequest2string(changepass))
                ' Both pass phrase elements are blanked in the logged copy only, so neither phrase
                ' is written to the request file. The object sent to the service is not changed.
                For Each node As XmlNode In xml.SelectNodes("//*[local-name()='PassPhrase' or local-name()='NewPassPhrase']")
                    node.InnerText = String.Empty
                Next
                Save_XMLfile(xml, "ChangePassPhrase_request.xml")
            End If

            bOK = response_ChangePassPhrase(changepass)

        Catch ex As System.Web.Services.Protocols.SoapException
            ErrorMessage(If(ex.Detail?.LastChild?.InnerText, ex.Message), ex.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a Change Pass Phrase request...", "")
        End Try

        Return bOK

    End Function

    ''' <summary>
    ''' Sends the request to the web service, optionally logs the reply, and shows any ErrorMessage
    ''' the reply carries. It succeeds only when Status is 0, so a reply can show a message and
    ''' still count as success.
    ''' </summary>
    Private Function response_ChangePassPhrase(ByVal request As EwsLabelService.ChangePassPhraseRequest) As Boolean

        Dim bOK As Boolean = False

        Try
            Dim response As New EwsLabelService.ChangePassPhraseRequestResponse
            Dim liveServiceDataCertification As New EwsLabelService.EwsLabelService
            response = liveServiceDataCertification.ChangePassPhrase(request)

            If Not _Files.IsFileExist(String.Format("{0}\no_xml.txt", hold_XMLdirpath), False) Then
                Dim xml As New Xml.XmlDocument
                xml.LoadXml(serializeShipRequest2string(response))
                Save_XMLfile(xml, "ChangePassPhrase_response.xml")
            End If

            If Not IsNothing(response.ErrorMessage) Then Exclamational(response.ErrorMessage, "Endicia Label Server™")
            bOK = response.Status = 0

        Catch ex As System.Web.Services.Protocols.SoapException
            ErrorMessage(If(ex.Detail?.LastChild?.InnerText, ex.Message), ex.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response to Change Pass Phrase request...", "")
        End Try

        Return bOK

    End Function

    ''' <summary>
    ''' Both overloads serialize with XmlSerializer into a string, used only to build the logged XML
    ''' files.
    ''' </summary>
    Private Function serializeShipRequest2string(ByVal obj As EwsLabelService.ChangePassPhraseRequest) As String
        Dim s As XmlSerializer = New XmlSerializer(GetType(EwsLabelService.ChangePassPhraseRequest))
        Dim fs As StringWriter = New StringWriter
        s.Serialize(fs, obj)
        serializeShipRequest2string = fs.ToString
        fs.Close()
    End Function

    Private Function serializeShipRequest2string(ByVal obj As EwsLabelService.ChangePassPhraseRequestResponse) As String
        Dim s As XmlSerializer = New XmlSerializer(GetType(EwsLabelService.ChangePassPhraseRequestResponse))
        Dim fs As StringWriter = New StringWriter
        s.Serialize(fs, obj)
        serializeShipRequest2string = fs.ToString
        fs.Close()
    End Function

    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click

        Try

            ' Apply is disabled while the work runs so a second click cannot start it again. Both
            ' exit paths turn it back on.
            cmdApply.Enabled = False
            Dim bOK As Boolean = False

            ' The mode is read back from the caption set by cmdApply_UpdateCaption, so the two
            ' caption strings must stay identical.
            If cmdApply.Text = "Save Credentials" Then
                If objEndiciaCredentials.LabelSize = "DYMO Roll" Then
                    bOK = save_EndiciaCredentials_DYMO()
                Else
                    bOK = save_EndiciaCredentials()
                End If
                If bOK Then
                    ' After a successful save, the boxes' values go back into the shared request
                    ' before the form closes.
                    passPraseRequest.CertifiedIntermediary.AccountID = txtAccount.Text
                    passPraseRequest.NewPassPhrase = txtChangeFrom.Text
                    Informational("Account and Pass Phrase were saved Successfully!", "RaldeVia Software Inc.")
                    Close()
                End If
            Else
                ' The current time, as text, serves as the request ID.
                passPraseRequest.RequestID = CStr(Date.Now)
                passPraseRequest.CertifiedIntermediary.AccountID = txtAccount.Text
                passPraseRequest.NewPassPhrase = txtChangeTo.Text
                If request_ChangePassPhrase(passPraseRequest) Then
                    ' The service has already accepted the new phrase, so the in-memory copy is
                    ' updated before the box. The TextChanged check then compares against the new
                    ' value.
                    passPraseRequest.CertifiedIntermediary.PassPhrase = passPraseRequest.NewPassPhrase
                    txtChangeFrom.Text = passPraseRequest.NewPassPhrase
                    ' Save mode is forced so that, if the database write below fails, the form
                    ' stays open and the new phrase can be saved with Save Credentials.
                    cmdApply_UpdateCaption(True)
                    If objEndiciaCredentials.LabelSize = "DYMO Roll" Then
                        bOK = save_PassPhrase_DYMO(passPraseRequest.NewPassPhrase)
                    Else
                        bOK = save_PassPhrase(passPraseRequest.NewPassPhrase)
                    End If
                    If bOK Then
                        Informational("New Pass Phrase was changed Successfully!", "Endicia Label Server™")
                        Close()
                    End If
                End If
            End If

            cmdApply.Enabled = True
            Exit Sub

        Catch ex As Exception
            ErrorMessage(ex, "Failed to apply Endicia Change Pass Phrase...", "")
            cmdApply.Enabled = True
        End Try

    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Exit writes the boxes back into the shared request. The guard covers a failed load,
        ' where CertifiedIntermediary was never created.
        If passPraseRequest.CertifiedIntermediary IsNot Nothing Then passPraseRequest.CertifiedIntermediary.AccountID = txtAccount.Text
        passPraseRequest.NewPassPhrase = txtChangeFrom.Text
        Close()
    End Sub

    Private Sub txtChangeFrom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChangeFrom.TextChanged
        ' TextChanged also fires when Text is set by the designer or by Load. The guard skips
        ' those calls until CertifiedIntermediary exists. Save mode is chosen when the phrase or
        ' the account is empty or differs from the stored one.
        If Not (passPraseRequest Is Nothing OrElse passPraseRequest.CertifiedIntermediary Is Nothing) Then cmdApply_UpdateCaption(CBool(passPraseRequest.CertifiedIntermediary.PassPhrase <> txtChangeFrom.Text Or txtChangeFrom.Text.Length = 0 Or passPraseRequest.CertifiedIntermediary.AccountID <> txtAccount.Text Or txtAccount.Text.Length = 0))
    End Sub

    ''' <summary>
    ''' Account edits reuse the same check. With stored phrase "abc", typing "abd" switches to save
    ''' mode, and typing "abc" back with a matching account returns to change mode.
    ''' </summary>
    Private Sub txtAccount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccount.TextChanged
        txtChangeFrom_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' True shows the save layout and hides the new-phrase box. False shows the change layout with
    ''' that box visible.
    ''' </summary>
    Private Sub cmdApply_UpdateCaption(ByVal is2save As Boolean)
        If is2save Then
            Text = "Account Setup"
            cmdApply.Text = "Save Credentials"
            gpbAccount.Text = "Enter Account:"
            gpbPassPhrase.Text = "The Pass Phrase for your account:"
            lblChangeFrom.Text = "Enter Pass Phrase:"
        Else
            gpbAccount.Text = "Account:"
            cmdApply.Text = "Change Pass Phrase"
            gpbPassPhrase.Text = "Change the Pass Phrase for your account:"
            lblChangeFrom.Text = "Change from:"
        End If
        lblChangeTo.Visible = Not is2save
        txtChangeTo.Visible = Not is2save
    End Sub

End Class
