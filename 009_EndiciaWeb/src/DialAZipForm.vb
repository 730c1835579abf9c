' Shows an address before and after Dial-A-Zip verification side by side and lets the user accept
' or retry the result, exchanging all data through the shared _EndiciaWeb members original,
' verified and verifiedcodes. On load both panels are blanked and then filled from whichever of
' those objects exist, and filling the verified panel also highlights the fields that differ from
' the original. Resubmit writes the edited original fields back into _EndiciaWeb.original, sends
' them through Request_DialAZip and refreshes the verified panel and codes on success. Apply
' copies the verified fields into _EndiciaWeb.original and raises isSaveVerifiedAddress before
' closing, while Exit closes without raising it.
Imports CommonCode._MsgBox
Imports DbCode._DBConnection
Imports DbCode._SQL_Statement
Imports CommonCode._Windows

Public Class DialAZipForm

#Region "Variable declarations"
    ''' <summary>
    ''' Handed unchanged to _EndiciaWeb.Request_DialAZip on resubmit, so the caller should set it
    ''' before the form is used.
    ''' </summary>
    Public path2save As String
    Private isFormLoading As Boolean
#End Region

    Private Sub DialAZipForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.isFormLoading = True

        ' Clearing first gives every field a default text and colour, so any address object that
        ' is Nothing simply leaves its panel empty.
        Try
            clear_OriginalAddress()
            clear_VerifiedAddress()

            If Not _EndiciaWeb.original Is Nothing Then
                read_OriginalAddress()
            End If

            If Not _EndiciaWeb.verified Is Nothing Then
                read_VerifiedAddress()

                ' Codes are shown only alongside a verified address, and only when at least one
                ' code exists.
                If Not _EndiciaWeb.verifiedcodes Is Nothing AndAlso _
                    0 < _EndiciaWeb.verifiedcodes.Count Then

                    read_VerifiedCodes()
                End If
            End If

        Catch ex As Exception
            ErrorMessage(ex, "Failed to load Endicia " & Me.Text & " form...", "")
        Finally
            ' Runs whether or not loading failed.
            Me.isFormLoading = False
        End Try
    End Sub

#Region "Cleaing routines"
    ''' <summary>
    ''' Clear original address
    ''' </summary>
    Private Sub clear_OriginalAddress()
        ' Each BackColor is reset as well as the text, because compare_Addresses only ever sets
        ' the highlight and never removes it.
        txtOriginalAddr1.Text = String.Empty
        txtOriginalAddr1.BackColor = SystemColors.Window

        txtOriginalAddr2.Text = String.Empty
        txtOriginalAddr2.BackColor = SystemColors.Window

        txtOriginalCity.Text = String.Empty
        txtOriginalCity.BackColor = SystemColors.Window

        txtOriginalState.Text = String.Empty
        txtOriginalState.BackColor = SystemColors.Window

        txtOriginalZip.Text = String.Empty
        txtOriginalZip.BackColor = SystemColors.Window

        chkOriginalResidential.Checked = False
        chkOriginalResidential.BackColor = System.Drawing.SystemColors.Control
    End Sub

    ''' <summary>
    ''' Clear verified address
    ''' </summary>
    Private Sub clear_VerifiedAddress()
        txtVerifiedAddr1.Text = String.Empty
        txtVerifiedAddr1.BackColor = SystemColors.Window

        txtVerifiedAddr2.Text = String.Empty
        txtVerifiedAddr2.BackColor = SystemColors.Window

        txtVerifiedCity.Text = String.Empty
        txtVerifiedCity.BackColor = SystemColors.Window

        txtVerifiedState.Text = String.Empty
        txtVerifiedState.BackColor = SystemColors.Window

        txtVerifiedZip.Text = String.Empty
        txtVerifiedZip.BackColor = SystemColors.Window

        chkVerifiedResidential.Checked = False
        chkVerifiedResidential.BackColor = SystemColors.Control
    End Sub
#End Region

#Region "Reading routines"
    ''' <summary>
    ''' Read the original data
    ''' </summary>
    Private Function read_OriginalAddress() As Boolean
        With _EndiciaWeb.original
            txtOriginalAddr1.Text = .Addr1
            txtOriginalAddr2.Text = .Addr2
            txtOriginalCity.Text = .City
            txtOriginalState.Text = .State
            txtOriginalZip.Text = .Zip

            chkOriginalResidential.Checked = .Residential
        End With

        Return True
    End Function

    ''' <summary>
    ''' Read the verified data
    ''' </summary>
    Private Function read_VerifiedAddress() As Boolean
        With _EndiciaWeb.verified
            ' Street lines and city are shown in proper case, for example "123 MAIN ST" becomes
            ' "123 Main St", while state and zip keep the service's form.
            txtVerifiedAddr1.Text = StrConv(.Addr1, VbStrConv.ProperCase)
            txtVerifiedAddr2.Text = StrConv(.Addr2, VbStrConv.ProperCase)
            txtVerifiedCity.Text = StrConv(.City, VbStrConv.ProperCase)
            txtVerifiedState.Text = .State
            txtVerifiedZip.Text = .Zip

            chkVerifiedResidential.Checked = .Residential
        End With

        ' Must run after both panels are filled, since it compares the text now in the boxes.
        Me.compare_Addresses()

        Return True
    End Function

    ''' <summary>
    ''' Read the verification codes
    ''' </summary>
    Private Function read_VerifiedCodes() As Boolean
        ' The label is emptied first, so each call replaces the list instead of appending to it,
        ' and an empty collection leaves it blank.
        lblVerificationCodes.Text = String.Empty

        For ioCode As Integer = 0 To _EndiciaWeb.verifiedcodes.Count - 1
            ' Numbers codes from 1 and puts a blank line after each, so codes "X" and "Y" give
            ' "(1) X", a blank line, then "(2) Y", then a blank line.
            lblVerificationCodes.Text &= String.Format("({0}) {1}{2}{2}", ioCode + 1, _EndiciaWeb.verifiedcodes.Item(ioCode), System.Environment.NewLine)
        Next

        Return True
    End Function
#End Region

    ''' <summary>
    ''' Compare results
    ''' </summary>
    Private Sub compare_Addresses()
        ' A single colour marks every verified field that differs from the original.
        Dim colorDiff As Color = System.Drawing.ColorTranslator.FromHtml("#FFFFC0")

        'Compare address
        If txtVerifiedAddr1.Text.ToUpper <> txtOriginalAddr1.Text.ToUpper Then
            txtVerifiedAddr1.BackColor = colorDiff
        End If

        If txtVerifiedAddr2.Text.ToUpper <> txtOriginalAddr2.Text.ToUpper Then
            txtVerifiedAddr2.BackColor = colorDiff
        End If

        If txtVerifiedCity.Text.ToUpper <> txtOriginalCity.Text.ToUpper Then
            txtVerifiedCity.BackColor = colorDiff
        End If

        If txtVerifiedState.Text.ToUpper <> txtOriginalState.Text.ToUpper Then
            txtVerifiedState.BackColor = colorDiff
        End If

        If txtVerifiedZip.Text.ToUpper <> txtOriginalZip.Text.ToUpper Then
            txtVerifiedZip.BackColor = colorDiff
        End If

        'Compare residential status
        If chkVerifiedResidential.Checked <> chkOriginalResidential.Checked Then
            chkVerifiedResidential.BackColor = colorDiff
        End If
    End Sub

    Private Sub cmdResubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResubmit.Click
        Try
            'Save current edit data to the original address so we can resubmit following
            '*** if they didn't like what came back in the first place, the data is in edit boxes ***
            With _EndiciaWeb.original
                ' The original boxes are editable, so whatever the user typed there becomes the
                ' address that is sent.
                .Addr1 = txtOriginalAddr1.Text
                .Addr2 = txtOriginalAddr2.Text
                .City = txtOriginalCity.Text
                .State = txtOriginalState.Text
                .Zip = txtOriginalZip.Text
                .Residential = chkOriginalResidential.Checked
            End With

            ' Only a True result refreshes the screen; on False the verified panel keeps the
            ' previous answer and its highlights.
            If _EndiciaWeb.Request_DialAZip(path2save, _EndiciaWeb.original) Then
                'We successfully re-submitted...lets try to read the data for both original and verified address
                'to give user the opportunity to try one more time
                clear_VerifiedAddress()
                ' The verified panel is cleared first so highlights from the earlier answer do not
                ' remain on fields that now match.
                read_VerifiedAddress()

                'Clear out any existing codes...
                read_VerifiedCodes()
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to resubmit...", "")
        End Try
    End Sub

    Private Sub cmdApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        Try
            'Set background in whatever the user changed it to
            With _EndiciaWeb.original
                ' The verified boxes can be edited, so the saved address is what they show now,
                ' including the proper-casing applied when they were filled.
                .Addr1 = txtVerifiedAddr1.Text
                .Addr2 = txtVerifiedAddr2.Text
                .City = txtVerifiedCity.Text
                .State = txtVerifiedState.Text
                .Zip = txtVerifiedZip.Text
                .Residential = chkVerifiedResidential.Checked
            End With

            'Tell the outside world we want to apply these changes
            _EndiciaWeb.isSaveVerifiedAddress = True

            'Close up shop...
            Me.Close()
        Catch ex As Exception
            ErrorMessage(ex, "Failed to save...", "")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Closes without setting isSaveVerifiedAddress, so any edits on the form are not applied.
        Me.Close()
    End Sub
End Class
