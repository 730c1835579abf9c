''' <summary>
''' Shows a shipping address beside a carrier-verified version of it, highlights the fields that
''' differ, and lets the user either resubmit the address or apply the verified one. Loading fills
''' both panels from _FedExWeb.original and _FedExWeb.verified and lists any verification codes.
''' Resubmitting copies the original panel back into _FedExWeb.original, then runs the FedEx
''' validation or the Endicia Dial-A-Zip request and refills the verified panel. The caption of
''' cmdResubmit decides which service runs next. Applying writes the verified fields into
''' _FedExWeb.original and raises _FedExWeb.isSaveVerifiedAddress before closing.
''' </summary>
Public Class AddressValidation
    Public path2save As String
    ''' <summary>
    ''' True only while the Load handler runs; the Finally block resets it even when loading throws.
    ''' </summary>
    Private isFormLoading As Boolean


    Private Sub AddressValidation_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        isFormLoading = True
        Try
            ' Clearing first resets every highlight colour that compare_Addresses may have set
            ' earlier.
            clear_OriginalAddress()
            clear_VerifiedAddress()

            picEndicia.Visible = False
            picFedEx.Visible = True
            ' Either address may be Nothing; its panel then stays blank and no comparison is made.
            If Not _FedExWeb.original Is Nothing Then
                read_OriginalAddress(_FedExWeb.original)
            End If
            If Not _FedExWeb.verified Is Nothing Then
                read_VerifiedAddress(_FedExWeb.verified)
                ' A US address gets the Dial-A-Zip caption, so the first resubmit goes to Endicia;
                ' any other country resubmits to FedEx.
                Select Case _FedExWeb.verified.CountryCode
                    Case "US"
                        cmdResubmit.Text = "Dial-A-Zip"
                    Case Else
                        cmdResubmit.Text = "Resubmit"
                End Select
                ' Codes are listed only when the list exists and holds at least one entry.
                If Not _FedExWeb.verifiedcodes Is Nothing Then
                    If 0 < _FedExWeb.verifiedcodes.Count Then
                        read_VerifiedCodes_FedEx()
                    End If
                End If
            End If
        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex, "Failed to load FedEx " & Me.Text & " form...", "")
        Finally
            isFormLoading = False
        End Try
    End Sub

    Private Sub clear_OriginalAddress()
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
        chkOriginalResidential.BackColor = SystemColors.Control
    End Sub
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
    ''' <summary>
    ''' Always returns True, and no caller here checks the result.
    ''' </summary>
    Private Function read_OriginalAddress(obj As CommonShip._baseContact) As Boolean
        With obj
            txtOriginalAddr1.Text = .Addr1
            txtOriginalAddr2.Text = .Addr2
            txtOriginalCity.Text = .City
            txtOriginalState.Text = .State
            txtOriginalZip.Text = .Zip
            chkOriginalResidential.Checked = .Residential
        End With
        Return True
    End Function
    Private Function read_VerifiedAddress(obj As CommonShip._baseContact) As Boolean
        With obj
            ' Proper case turns "123 MAIN ST" into "123 Main St"; compare_Addresses ignores case,
            ' so this change alone never highlights a field.
            txtVerifiedAddr1.Text = StrConv(.Addr1, VbStrConv.ProperCase)
            txtVerifiedAddr2.Text = StrConv(.Addr2, VbStrConv.ProperCase)
            txtVerifiedCity.Text = StrConv(.City, VbStrConv.ProperCase)
            txtVerifiedState.Text = .State
            txtVerifiedZip.Text = .Zip
            chkVerifiedResidential.Checked = .Residential
        End With
        ' Runs after the verified panel is filled and compares it with whatever the original panel
        ' shows at that moment.
        compare_Addresses()
        Return True
    End Function
    Private Function read_VerifiedCodes_FedEx() As Boolean
        lblVerificationCodes.Text = String.Empty
        For cnt As Integer = 0 To (_FedExWeb.verifiedcodes.Count - 1)
            ' Each code gets a number starting at 1 and is followed by a blank line, so two codes
            ' A and B read "(1) A", blank, "(2) B", blank.
            lblVerificationCodes.Text &= String.Format("({0}) {1}{2}{2}", cnt + 1, _FedExWeb.verifiedcodes.Item(cnt), Environment.NewLine)
        Next
        Return True
    End Function
    Private Function read_VerifiedCodes_Endicia() As Boolean
        lblVerificationCodes.Text = String.Empty
        For cnt As Integer = 0 To (EndiciaWeb._EndiciaWeb.verifiedcodes.Count - 1)
            lblVerificationCodes.Text &= String.Format("({0}) {1}{2}{2}", cnt + 1, EndiciaWeb._EndiciaWeb.verifiedcodes.Item(cnt), Environment.NewLine)
        Next
        Return True
    End Function
    Private Sub compare_Addresses()
        ' This is the highlight colour for verified fields that differ from the original.
        Dim clr As Color = ColorTranslator.FromHtml("#FFFFC0")

        ' Each field is compared in upper case, so "Main St" and "MAIN ST" count as equal. Colours
        ' are only set here; clear_VerifiedAddress resets them.
        If txtVerifiedAddr1.Text.ToUpper <> txtOriginalAddr1.Text.ToUpper Then txtVerifiedAddr1.BackColor = clr
        If txtVerifiedAddr2.Text.ToUpper <> txtOriginalAddr2.Text.ToUpper Then txtVerifiedAddr2.BackColor = clr
        If txtVerifiedCity.Text.ToUpper <> txtOriginalCity.Text.ToUpper Then txtVerifiedCity.BackColor = clr
        If txtVerifiedState.Text.ToUpper <> txtOriginalState.Text.ToUpper Then txtVerifiedState.BackColor = clr
        If txtVerifiedZip.Text.ToUpper <> txtOriginalZip.Text.ToUpper Then txtVerifiedZip.BackColor = clr
        If chkVerifiedResidential.Checked <> chkOriginalResidential.Checked Then chkVerifiedResidential.BackColor = clr
    End Sub

    Private Sub cmdResubmit_Click(sender As System.Object, e As System.EventArgs) Handles cmdResubmit.Click
        Try
            ' Edits typed into the original panel are stored first, so the request checks the
            ' address as the user corrected it.
            With _FedExWeb.original
                .Addr1 = txtOriginalAddr1.Text
                .Addr2 = txtOriginalAddr2.Text
                .City = txtOriginalCity.Text
                .State = txtOriginalState.Text
                .Zip = txtOriginalZip.Text
                .Residential = chkOriginalResidential.Checked
            End With

            ' The verified panel is cleared and Apply is disabled so that a failed request cannot
            ' leave stale results ready to apply.
            clear_VerifiedAddress()
            cmdApply.Enabled = False

            If cmdResubmit.Text = "Dial-A-Zip" Then
                picEndicia.Visible = True
                picFedEx.Visible = False
                ' Dial-A-Zip is used only when the caption reads exactly "Dial-A-Zip"; "FedEx
                ' Verify" and "Resubmit" both go to the FedEx branch.
                If EndiciaWeb._EndiciaWeb.Request_DialAZip(FedEx_Data2XML.Path_SaveDocXML, _FedExWeb.original) Then
                    read_VerifiedAddress(EndiciaWeb._EndiciaWeb.verified)
                    read_VerifiedCodes_Endicia()
                    cmdApply.Enabled = True
                End If
            Else
                picEndicia.Visible = False
                picFedEx.Visible = True
                If _FedExWeb.Request_AddressValidation(_FedExWeb.original) Then
                    read_VerifiedAddress(_FedExWeb.verified)
                    read_VerifiedCodes_FedEx()
                    cmdApply.Enabled = True
                End If
            End If

            ' For US addresses the caption swaps after each click. A Dial-A-Zip run sets it to
            ' "FedEx Verify", and the next FedEx run sets it back to "Dial-A-Zip". The country is
            ' read from the FedEx result on both paths.
            Select Case _FedExWeb.verified.CountryCode
                Case "US"
                    If cmdResubmit.Text = "Dial-A-Zip" Then
                        cmdResubmit.Text = "FedEx Verify"
                    Else
                        cmdResubmit.Text = "Dial-A-Zip"
                    End If
                Case Else
                    cmdResubmit.Text = "Resubmit"
            End Select

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex, "Failed to resubmit...", "")
        End Try
    End Sub

    Private Sub cmdApply_Click(sender As System.Object, e As System.EventArgs) Handles cmdApply.Click
        Try
            ' The verified text boxes are copied as they stand, including their proper-case text
            ' and any edits the user made there.
            With _FedExWeb.original
                .Addr1 = txtVerifiedAddr1.Text
                .Addr2 = txtVerifiedAddr2.Text
                .City = txtVerifiedCity.Text
                .State = txtVerifiedState.Text
                .Zip = txtVerifiedZip.Text
                .Residential = chkVerifiedResidential.Checked
            End With
            ' Raising this flag tells the code outside this form to save the applied address.
            _FedExWeb.isSaveVerifiedAddress = True

            Me.Close()
        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex, "Failed to save...", "")
        End Try
    End Sub

    Private Sub cmdExit_Click(sender As System.Object, e As System.EventArgs) Handles cmdExit.Click
        ' Closing here leaves isSaveVerifiedAddress unchanged. Any edits already written to
        ' _FedExWeb.original by a resubmit stay there.
        Me.Close()
    End Sub


End Class
