''' <summary>
''' Routes user-facing messages to two modal forms: MsgBoxOK for single-button notices and
''' MsgBoxYesNo for questions. Each call first hands the text, title and, for MsgBoxOK, an icon code
''' to the form's ShowMessage, then calls ShowDialog. Informational can speak the text through
''' Text2Speech instead when VoiceEnabled is True. Questional returns QuestionResult after the
''' dialog closes, so the yes/no form has to set that property before closing.
''' </summary>
Public Module _MyMsgBox

    ''' <summary>
    ''' Icon codes passed as iconType to MsgBoxOK.ShowMessage; the fixed-title helpers below always
    ''' pass iExclamation.
    ''' </summary>
    Public Const iExclamation As Byte = 1
    Public Const iInformation As Byte = 2
    Public Const iCriticalErr As Byte = 3

    Private m_IsVoiceEnabled As Boolean

    Public Property VoiceEnabled() As Boolean
        Get
            Return m_IsVoiceEnabled
        End Get
        Set(ByVal Value As Boolean)
            m_IsVoiceEnabled = Value
        End Set
    End Property
    Public Sub Text2Speech(ByVal text As String)
        'KEEP IT....
    End Sub


    'WINDOW TYPE MESSAGE BOX...
    Public Sub ShowMessage_Ok(ByVal msg As String, _
                              ByVal title As String, _
                              ByVal iconType As Byte)

        ' ShowMessage must run before ShowDialog so the text is in place when the form appears;
        ' ShowDialog blocks the caller until the form closes, and the default My.Forms instance is
        ' reused on every call.
        My.Forms.MsgBoxOK.ShowMessage(msg, title, iconType)
        My.Forms.MsgBoxOK.ShowDialog()
    End Sub

    Public Sub CallForAssistance(ByVal msg As String)
        My.Forms.MsgBoxOK.ShowMessage(msg, "Please call for Assistance !", iExclamation)
        My.Forms.MsgBoxOK.ShowDialog()
    End Sub
    Public Sub CantSignYouIn(ByVal msg As String)
        My.Forms.MsgBoxOK.ShowMessage(msg, "We cannot Sign you In !", iExclamation)
        My.Forms.MsgBoxOK.ShowDialog()
    End Sub
    Public Sub CantSignYouOut(ByVal msg As String)
        My.Forms.MsgBoxOK.ShowMessage(msg, "We cannot Sign you Out !", iExclamation)
        My.Forms.MsgBoxOK.ShowDialog()
    End Sub
    'Makes available this type of message...
    Public Sub Exclamational(ByVal msg As String, ByVal title As String)
        My.Forms.MsgBoxOK.ShowMessage(msg, title, iExclamation)
        My.Forms.MsgBoxOK.ShowDialog()
    End Sub

    'Makes available this type of message...
    Public Sub Informational(ByVal msg As String, ByVal title As String)
        ' When voice is on, the dialog is skipped entirely and the message is spoken before the
        ' title.
        If VoiceEnabled = True Then
            'USE TEXT 2 SPEECH TO VOICE THE MESSAGE...
            Text2Speech(msg)
            ' Reading Length means title must not be Nothing on this path; an empty title is
            ' simply not spoken.
            If title.Length <> 0 Then
                'VOICE THE TITLE ONLY IF AVAILABLE...
                Text2Speech(title)
            End If

        Else
            'USE MESSAGE BOX FOR THE MESSAGE AND TITLE...
            My.Forms.MsgBoxOK.ShowMessage(msg, title, iInformation)
            My.Forms.MsgBoxOK.ShowDialog()
        End If
    End Sub

    Public Function Questional(ByVal msg As String, ByVal title As String) As DialogResult
        My.Forms.MsgBoxYesNo.ShowMessage(msg, title)
        My.Forms.MsgBoxYesNo.ShowDialog()
        ' The answer comes from the shared property, not from ShowDialog's return value.
        Return QuestionResult
    End Function
    ''' <summary>
    ''' One value shared by all Questional calls; it keeps the last answer set, and is
    ''' DialogResult.None until anything assigns it.
    ''' </summary>
    Private m_QuestionResult As DialogResult
    Public Property QuestionResult() As DialogResult
        Get
            Return m_QuestionResult
        End Get
        Set(ByVal Value As DialogResult)
            m_QuestionResult = Value
        End Set
    End Property

    ''' <summary>
    ''' Sample calls for sign-in and sign-out messages.
    ''' </summary>
    Private Sub examples()

        CallForAssistance("We cannot login you at this moment.")

        ShowMessage_Ok("Please enter a valid date as MM/DD/YYYY...", "Invalid Date !", iExclamation)

        Informational("Student," & vbCrLf & _
                      "Signed Out Successfully at " & vbCrLf & Date.Now.ToString, _
                      "Hope to See You Soon !")
        Informational("Tutor," & vbCrLf & _
                      "Signed In Successfully at " & vbCrLf & Date.Now.ToString, _
                      "DONE !")
        Informational("Currently, no tutors are available for this Service...", _
                      "No Tutors Found.")

        Questional("Jane Doe" & vbCrLf & "Tutor, Reporting for Work ?", "SignIn as Tutor ?")
        Questional("You are in since " & vbCrLf & Date.Now.ToString, "Student Sign Out ?")
        Questional("You are in since " & vbCrLf & Date.Now.ToString, "Tutor Sign Out ?")

    End Sub

End Module
