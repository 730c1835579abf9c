' Lets the user add money to an Endicia postage account through the EwsLabelService web service
' and shows the account's postage and ascending balances. On load, the shared
' objEndiciaCredentials are copied into two class-level requests, one for recredit and one for
' account status. The status request is sent at once to fill the balance labels, and the Apply
' button later sends the recredit request with the typed amount. Unless a no_xml.txt marker file
' exists in hold_XMLdirpath, each request and response is serialized and saved as XML, with the
' request passphrase blanked. Both service calls count as successful only when the returned Status
' is 0.
Imports System.Web
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Web.Services.Protocols
Imports CommonCode._Files
Imports CommonCode._MsgBox
Imports CommonMsgBox._MyMsgBox

Public Class BuyingPostage

    ''' <summary>
    ''' Built once by load_setupdata and reused on every Apply click; each click refreshes only
    ''' RequestID, AccountID and RecreditAmount, keeping the PassPhrase and RequesterID set at load.
    ''' </summary>
    Private request As New EwsLabelService.RecreditRequest
    Private Sub BuyingPostage_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        request = Nothing
    End Sub


    Private Sub BuyingPostage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The balance labels start blank and are filled only if the status call returns Status
            ' 0 with account data.
            lblPostageBalance.Text = String.Empty
            lblAscendingBalance.Text = String.Empty

            If load_setupdata() Then
                txtAccount.Text = request.CertifiedIntermediary.AccountID
                ' Shows the last amount added as the default, without thousands separators (Val reads them
                ' as the end of the number).
                txtAmountToAdd.Text = My.Settings.LastPostageAmountAdded.ToString("F2")

                ' The status call is made only after the recredit credentials loaded, so a
                ' missing-credentials warning is shown once rather than twice.
                If load_setupdata2accrequest() Then
                    ' Stamped with the current time just before sending, as cmdApply_Click does
                    ' for the recredit request.
                    accstatus.RequestID = DateTime.Now
                    request_AccountStatus(accstatus)
                End If
            Else
                ' Without credentials the form stays open but Apply is disabled, so no request
                ' with an empty CertifiedIntermediary can be sent.
                txtAccount.Text = String.Empty
                txtAmountToAdd.Text = String.Empty

                lblAmountToAdd.Text = "Failed to read Endicia Setup data..."
                cmdApply.Enabled = False
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to load Buying Postage form...", "")
        End Try
    End Sub

    Private Function load_setupdata() As Boolean
        ' Returns False after warning the user when no shared credentials exist; otherwise a fresh
        ' CertifiedIntermediary replaces any earlier one on the request.
        If Not objEndiciaCredentials Is Nothing Then
            request.CertifiedIntermediary = New EwsLabelService.CertifiedIntermediary
            request.CertifiedIntermediary.AccountID = objEndiciaCredentials.AccountID
            request.CertifiedIntermediary.PassPhrase = objEndiciaCredentials.PassPhrase
            request.RequesterID = objEndiciaCredentials.RequesterID

            Return True
        End If

        Exclamational("Failed to load Endicia Account credentials!", "Can't Login!")
        Return False
    End Function


#Region "BuyingPostage"

    Private Function request_Recredit(ByVal request As EwsLabelService.RecreditRequest) As Boolean
        Dim rc As Boolean = False

        Try
            ' The presence of no_xml.txt switches off saving of request and response XML; the
            ' service call below runs either way.
            If Not IsFileExist(String.Format("{0}\no_xml.txt", hold_XMLdirpath), False) Then
                Dim doc As New XmlDocument
                doc.LoadXml(serializeShipRequest2string(request))
                ' Only the parsed copy written to disk loses the passphrase; the request object
                ' sent to the service still carries it.
                For Each node As XmlNode In doc.GetElementsByTagName("PassPhrase")
                    node.InnerText = String.Empty
                Next
                Save_XMLfile(doc, "BuyPostage_request.xml")
            End If

            ' The service call and the label updates happen in response_Recredit, whose result
            ' flows back to cmdApply_Click.
            rc = response_Recredit(request)
        Catch se As System.Web.Services.Protocols.SoapException
            ' A SOAP fault shows the text of the last node in its detail, falling back to the
            ' exception message when the detail or its last child is absent.
            ErrorMessage(If(se.Detail?.LastChild?.InnerText, se.Message), se.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a Buy Postage request...", "")
        End Try

        Return rc
    End Function

    Private Function response_Recredit(ByVal request As EwsLabelService.RecreditRequest) As Boolean
        Dim rc As Boolean = False

        Try
            'call Endicia webservice
            Dim response As New EwsLabelService.RecreditRequestResponse
            Dim EwsLabelService As New EwsLabelService.EwsLabelService()
            response = EwsLabelService.BuyPostage(request)

            If Not IsFileExist(String.Format("{0}\no_xml.txt", hold_XMLdirpath), False) Then
                Dim doc As New XmlDocument
                doc.LoadXml(serializeShipRequest2string(response))
                Save_XMLfile(doc, "BuyPostage_response.xml")
            End If

            ' Balances are refreshed only on Status 0 with a CertifiedIntermediary present; "C"
            ' formats them as currency for the current culture.
            If response.Status = 0 Then
                If Not response.CertifiedIntermediary Is Nothing Then
                    lblPostageBalance.Text = response.CertifiedIntermediary.PostageBalance.ToString("C")
                    lblAscendingBalance.Text = response.CertifiedIntermediary.AscendingBalance.ToString("C")
                End If
            End If

            ' The service's error text is shown whenever it is present, even alongside Status 0.
            If Not IsNothing(response.ErrorMessage) Then
                Exclamational(response.ErrorMessage, "Endicia Label Server™")
            End If

            ' Any nonzero Status counts as failure, so cmdApply_Click shows no success message.
            rc = (0 = response.Status)
        Catch se As System.Web.Services.Protocols.SoapException
            ErrorMessage(If(se.Detail?.LastChild?.InnerText, se.Message), se.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response to Buy Postage request...", "")
        End Try

        Return rc
    End Function

    ''' <summary>
    ''' The overloads are chosen at compile time by the argument's type; each builds an
    ''' XmlSerializer for that exact class so the root element matches it.
    ''' </summary>
    Private Function serializeShipRequest2string(ByVal obj As EwsLabelService.RecreditRequest) As String
        Dim rc As String
        Dim xmlSerializer As XmlSerializer = New XmlSerializer(GetType(EwsLabelService.RecreditRequest))
        Dim sw As StringWriter = New StringWriter

        ' Serialize this instance into the writer
        xmlSerializer.Serialize(sw, obj)
        rc = sw.ToString
        sw.Close()

        Return rc
    End Function
    Private Function serializeShipRequest2string(ByVal obj As EwsLabelService.RecreditRequestResponse) As String
        Dim rc As String
        Dim xmlSerializer As XmlSerializer = New XmlSerializer(GetType(EwsLabelService.RecreditRequestResponse))
        Dim sw As StringWriter = New StringWriter

        ' Serialize this instance into the writer
        xmlSerializer.Serialize(sw, obj)
        rc = sw.ToString
        sw.Close()

        Return rc
    End Function
#End Region

    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        Try
            cmdApply.Enabled = False

            request.RequestID = DateTime.Now
            ' The account number is read from the text box on each click, so an edit reaches the
            ' recredit request but not the status request built at load.
            request.CertifiedIntermediary.AccountID = txtAccount.Text

            ' Val reads the leading number with a period as decimal point: "25.5" gives 25.5,
            ' "abc" gives 0. The setting is updated before sending, so it holds the typed amount
            ' even if the recredit then fails.
            My.Settings.LastPostageAmountAdded = Val(txtAmountToAdd.Text)
            ' For example, 25.5 is sent as the text "25.5".
            request.RecreditAmount = My.Settings.LastPostageAmountAdded.ToString
            If request_Recredit(request) Then
                Informational("Your account was recredited Successfully!", "Endicia Label Server™")
            End If

            ' The button stays disabled for the whole service call, so a double click cannot send
            ' two recredits.
            cmdApply.Enabled = True
        Catch ex As Exception
            ErrorMessage(ex, "Failed to add money to your account...", "")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub txtAmountToAdd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmountToAdd.TextChanged
        Try
            ' For example, "40" shows "Add $40.00 to the account" under a US culture, and text
            ' without a leading number shows an amount of zero.
            lblAmountToAdd.Text = String.Format("Add {0} to the account", Val(txtAmountToAdd.Text).ToString("C"))
        Catch ex As Exception
            ' no error message needed...we just can't convert
        End Try
    End Sub

#Region "accountstatus"
    ''' <summary>
    ''' Filled by load_setupdata2accrequest at load; the parameter of request_AccountStatus has the
    ''' same name and shadows this field inside it.
    ''' </summary>
    Private accstatus As New EwsLabelService.AccountStatusRequest
    Private Function request_AccountStatus(ByVal accstatus As EwsLabelService.AccountStatusRequest) As Boolean
        Dim rc As Boolean = False

        Try
            ' Same logging rule as the recredit request, written to separate file names.
            If Not IsFileExist(String.Format("{0}\no_xml.txt", hold_XMLdirpath), False) Then
                Dim doc As New XmlDocument
                doc.LoadXml(serializeShipRequest2string(accstatus))
                For Each node As XmlNode In doc.GetElementsByTagName("PassPhrase")
                    node.InnerText = String.Empty
                Next
                Save_XMLfile(doc, "AccountStatus_request.xml")
            End If

            rc = response_AccountStatus(accstatus)
        Catch se As System.Web.Services.Protocols.SoapException
            ErrorMessage(If(se.Detail?.LastChild?.InnerText, se.Message), se.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a Account Status request...", "")
        End Try

        Return rc
    End Function

    Private Function response_AccountStatus(ByVal accstatus As EwsLabelService.AccountStatusRequest) As Boolean
        Dim rc As Boolean = False

        Try
            'call Endicia webservice
            Dim response As New EwsLabelService.AccountStatusResponse
            Dim EwsLabelService As New EwsLabelService.EwsLabelService()
            response = EwsLabelService.GetAccountStatus(accstatus)

            If Not IsFileExist(String.Format("{0}\no_xml.txt", hold_XMLdirpath), False) Then
                Dim doc As New XmlDocument
                doc.LoadXml(serializeShipRequest2string(response))
                Save_XMLfile(doc, "AccountStatus_response.xml")
            End If

            ' Refreshes the same balance labels as response_Recredit, under the same Status and
            ' null checks.
            If response.Status = 0 Then
                If Not response.CertifiedIntermediary Is Nothing Then
                    lblPostageBalance.Text = response.CertifiedIntermediary.PostageBalance.ToString("C")
                    lblAscendingBalance.Text = response.CertifiedIntermediary.AscendingBalance.ToString("C")
                End If
            End If

            ' Unlike the recredit path, the service error goes to a label instead of a message
            ' box, so a status failure at load opens no dialog.
            If Not IsNothing(response.ErrorMessage) Then
                lblErrorMsg.Text = response.ErrorMessage
            End If

            rc = (0 = response.Status)
        Catch se As System.Web.Services.Protocols.SoapException
            ErrorMessage(If(se.Detail?.LastChild?.InnerText, se.Message), se.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response to Account Status request...", "")
        End Try

        Return rc
    End Function

    Private Function serializeShipRequest2string(ByVal obj As EwsLabelService.AccountStatusRequest) As String
        Dim rc As String
        Dim xmlSerializer As XmlSerializer = New XmlSerializer(GetType(EwsLabelService.AccountStatusRequest))
        Dim sw As StringWriter = New StringWriter

        ' Serialize this instance into the writer
        xmlSerializer.Serialize(sw, obj)
        rc = sw.ToString
        sw.Close()

        Return rc
    End Function
    Private Function serializeShipRequest2string(ByVal obj As EwsLabelService.AccountStatusResponse) As String
        Dim rc As String
        Dim xmlSerializer As XmlSerializer = New XmlSerializer(GetType(EwsLabelService.AccountStatusResponse))
        Dim sw As StringWriter = New StringWriter

        ' Serialize this instance into the writer
        xmlSerializer.Serialize(sw, obj)
        rc = sw.ToString
        sw.Close()

        Return rc
    End Function

    ''' <summary>
    ''' Mirrors load_setupdata, giving the status request its own CertifiedIntermediary holding the
    ''' same credentials.
    ''' </summary>
    Private Function load_setupdata2accrequest() As Boolean
        If Not objEndiciaCredentials Is Nothing Then
            accstatus.CertifiedIntermediary = New EwsLabelService.CertifiedIntermediary
            accstatus.CertifiedIntermediary.AccountID = objEndiciaCredentials.AccountID
            accstatus.CertifiedIntermediary.PassPhrase = objEndiciaCredentials.PassPhrase
            accstatus.RequesterID = objEndiciaCredentials.RequesterID

            Return True
        End If

        Exclamational("Failed to load Endicia Account credentials!", "Can't Login!")
        Return False
    End Function
#End Region

End Class
