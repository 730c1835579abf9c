' Shows the status of an Endicia account in a form. On load it copies the shared credentials into
' one account status request, sends it to the label web service and fills the balance, status and
' device labels from the reply. The Apply button reuses the same request with the account typed by
' the user and a new request ID. Unless a no_xml.txt marker file exists in the XML folder, the
' request (with its passphrase masked) and the response are serialized and saved as XML files. Web
' service errors and other failures are reported through the shared error message routine rather
' than raised.
Imports CommonMsgBox._MyMsgBox
Imports CommonCode._MsgBox
Imports CommonCode._Files
Imports EndiciaWeb._EndiciaWeb

Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO

Public Class AccountStatus

#Region "Declarations"
    ''' <summary>
    ''' Form-wide request built by load_setupdata and reused for every call, then released when the
    ''' form closes.
    ''' </summary>
    Dim request As New EwsLabelService.AccountStatusRequest
#End Region

    Private Sub AccountStatus_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        request = Nothing
    End Sub

    Private Sub AccountStatus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblPostageBalance.Text = String.Empty
            lblAscendingBalance.Text = String.Empty
            lblAccountDeviceID.Text = String.Empty
            lblAccountStatus.Text = String.Empty

            txtAccount.Text = String.Empty

            ' Without credentials no request is sent and Apply is disabled, so the click handler
            ' never runs with an unset CertifiedIntermediary.
            If load_setupdata() Then
                txtAccount.Text = request.CertifiedIntermediary.AccountID
                ' The request ID is refreshed from the current time before each send.
                request.RequestID = Date.Now
                request_AccountStatus(request)
            Else
                cmdApply.Enabled = False
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to load " & Name & " form...", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the shared credential object exists, after copying its account ID,
    ''' passphrase and requester ID into the request.
    ''' </summary>
    Private Function load_setupdata() As Boolean
        If objEndiciaCredentials IsNot Nothing Then
            request.CertifiedIntermediary = New EwsLabelService.CertifiedIntermediary
            request.CertifiedIntermediary.AccountID = objEndiciaCredentials.AccountID
            request.CertifiedIntermediary.PassPhrase = objEndiciaCredentials.PassPhrase
            request.RequesterID = objEndiciaCredentials.RequesterID
            Return True
        Else
            Exclamational("Failed to load Endicia Account credentials!", "Can't Login!")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Optionally logs the request as XML, then hands it to response_AccountStatus and returns that
    ''' result, or False if anything throws first.
    ''' </summary>
    Private Function request_AccountStatus(ByVal request As EwsLabelService.AccountStatusRequest) As Boolean
        Dim status As Boolean = False
        Try

            'serialize obj to XmlDocument
            If Not IsFileExist(String.Format("{0}\no_xml.txt", hold_XMLdirpath), False) Then
                Dim xmlReq As New XmlDocument
                Dim passPhrase As String = Nothing
                ' The passphrase is replaced with asterisks only while the logged copy is
                ' serialized. The Finally block restores it even if serialization fails, so the
                ' web call still sends the real value.
                If request.CertifiedIntermediary IsNot Nothing Then
                    passPhrase = request.CertifiedIntermediary.PassPhrase
                    request.CertifiedIntermediary.PassPhrase = "********"
                End If
                Try
                    xmlReq.LoadXml(serializeShipRequest2string(request))
                Finally
                    If request.CertifiedIntermediary IsNot Nothing Then request.CertifiedIntermediary.PassPhrase = passPhrase
                End Try

                'save File
                Save_XMLfile(xmlReq, "AccountStatus_request.xml")
            End If

            'get Response
            status = response_AccountStatus(request)

        Catch ex As Web.Services.Protocols.SoapException
            ' Uses the text of the last element in the SOAP fault detail, or the exception message
            ' when the detail or its last child is missing.
            ErrorMessage(If(ex.Detail?.LastChild?.InnerText, ex.Message), ex.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a Account Status request...", "")
        End Try
        Return status
    End Function

    ''' <summary>
    ''' Calls GetAccountStatus, optionally logs the reply, updates the labels and returns True when
    ''' the reply's Status is 0.
    ''' </summary>
    Private Function response_AccountStatus(ByVal request As EwsLabelService.AccountStatusRequest) As Boolean
        Dim status As Boolean = False
        Try
            Dim response As New EwsLabelService.AccountStatusResponse
            Dim WebService As New EwsLabelService.EwsLabelService

            response = WebService.GetAccountStatus(request)

            If Not IsFileExist(String.Format("{0}\no_xml.txt", hold_XMLdirpath), False) Then
                'create response XML
                Dim xmlResp As New XmlDocument
                xmlResp.LoadXml(serializeShipRequest2string(response))

                'save File
                Save_XMLfile(xmlResp, "AccountStatus_response.xml")
            End If

            ' Labels are filled only for a zero status with intermediary data. Otherwise they keep
            ' their previous text, such as the values from an earlier successful call. Balances
            ' use the current culture's currency format.
            If response.Status = 0 AndAlso response.CertifiedIntermediary IsNot Nothing Then
                lblPostageBalance.Text = response.CertifiedIntermediary.PostageBalance.ToString("C")
                lblAscendingBalance.Text = response.CertifiedIntermediary.AscendingBalance.ToString("C")
                lblAccountStatus.Text = response.CertifiedIntermediary.AccountStatus
                lblAccountDeviceID.Text = response.CertifiedIntermediary.DeviceID
            End If

            ' Error text from the service is shown whenever present, even with a zero status. The
            ' label is not cleared when the reply carries none.
            If Not IsNothing(response.ErrorMessage) Then lblErrorMsg.Text = response.ErrorMessage
            status = (response.Status = 0)
        Catch ex As Web.Services.Protocols.SoapException
            ErrorMessage(If(ex.Detail?.LastChild?.InnerText, ex.Message), ex.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response to Account Status request...", "")
        End Try
        Return status
    End Function

    ''' <summary>
    ''' Serializes the request into an XML string for LoadXml. The overload below does the same for
    ''' the response type.
    ''' </summary>
    Private Function serializeShipRequest2string(ByVal obj As EwsLabelService.AccountStatusRequest) As String
        Dim xmlSerializer As New XmlSerializer(GetType(EwsLabelService.AccountStatusRequest))
        Dim textWriter As New StringWriter()
        xmlSerializer.Serialize(textWriter, obj)
        Dim xmlOutput As String = textWriter.ToString
        textWriter.Close()

        Return xmlOutput
    End Function

    Private Function serializeShipRequest2string(ByVal obj As EwsLabelService.AccountStatusResponse) As String
        Dim xmlSerializer As New XmlSerializer(GetType(EwsLabelService.AccountStatusResponse))
        Dim textWriter As New StringWriter()
        xmlSerializer.Serialize(textWriter, obj)
        Dim xmlOutput As String = textWriter.ToString
        textWriter.Close()

        Return xmlOutput
    End Function

    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        Try
            ' The button is disabled during the call. Because request_AccountStatus catches its
            ' own errors, the line that re-enables it is still reached when the call fails.
            cmdApply.Enabled = False
            request.RequestID = Date.Now
            ' Sends the account ID typed in the box instead of the one from the credentials, while
            ' keeping the stored passphrase and requester ID.
            request.CertifiedIntermediary.AccountID = txtAccount.Text

            request_AccountStatus(request)

            cmdApply.Enabled = True
        Catch ex As Exception
            ErrorMessage(ex, "Failed to add money to your account...", "")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
