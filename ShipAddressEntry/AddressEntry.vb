Imports System.Data.OleDb
Imports CommonCode
Imports CommonShip
Imports DbCode
Imports FedExWeb

''' <summary>
''' A contact's fields for editing. A typed ZIP fills city and state from the zip code database; a
''' company picked from the list loads that contact. OK checks the address with FedEx when the
''' Gateway was given a FedEx setup, saves the contact and closes with DialogResult.OK.
''' </summary>
Public Class AddressEntry

#Region "Variable declarations"
    ''' <summary>The contact shown; OK writes the fields into it. Set by _AddressEntry.</summary>
    Public contact As _baseContact
    ''' <summary>The host's form settings (late-bound): Caption is the form's title.</summary>
    Public frmprops As Object
    ''' <summary>The contact being edited: 0 for a new one, else the one read or picked.</summary>
    Private contactID As Long
    ''' <summary>ID and company name of each contact, in the order of cmbCompanyName's list.</summary>
    Private companies As List(Of _baseContact)
    Private isFormLoading As Boolean
#End Region

    Private Sub AddressEntry_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isFormLoading = True
        Try
            If frmprops IsNot Nothing Then
                Me.Text = frmprops.Caption
            End If
            load_Countries()
            load_CompanyNames()
            read_Contact(contact)
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load " & Me.Text & " form...", "")
        Finally
            isFormLoading = False
        End Try
    End Sub

#Region "Reading routines"
    Private Sub load_Countries()
        Dim dreader As OleDbDataReader = Nothing
        cmbCountry.Items.Clear()
        If RaldeViaDb.CountryLookup_GetCountry(dreader) Then
            Do While dreader.Read
                cmbCountry.Items.Add(_Convert.Null2DefaultValue(dreader("Lookup"), ""))
            Loop
        End If
        _Connection.CloseDataReader(dreader)
    End Sub

    Private Sub load_CompanyNames()
        companies = New List(Of _baseContact)
        cmbCompanyName.Items.Clear()
        If RaldeViaDb.Contacts_GetCompanyNames(companies) Then
            For Each obj As _baseContact In companies
                cmbCompanyName.Items.Add(obj.CompanyName)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Shows obj; an empty country shows as United States, the Contacts table's default.
    ''' </summary>
    Private Sub read_Contact(ByVal obj As _baseContact)
        With obj
            contactID = .ContactID
            cmbCompanyName.Text = .CompanyName
            txtFName.Text = .FName
            txtLName.Text = .LName
            txtAddr1.Text = .Addr1
            txtAddr2.Text = .Addr2
            cmbCity.Items.Clear()
            cmbCity.Text = .City
            txtState.Text = .State
            txtZip.Text = .Zip
            If String.Empty = .Country Then
                cmbCountry.Text = "United States"
            Else
                cmbCountry.Text = .Country
            End If
            txtTel.Text = .Tel
            txtFax.Text = .Fax
            txtEmail.Text = .Email
            chkResidential.Checked = .Residential
        End With
    End Sub

    ''' <summary>
    ''' The cities of the ZIP in the city list, the first one shown, and its state. An unknown ZIP
    ''' leaves city and state as they are. False when the ZIP is unknown.
    ''' </summary>
    Private Function read_CityState(ByVal zipcode As String) As Boolean
        Dim dreader As OleDbDataReader = Nothing
        read_CityState = ZipCodesDb.GetCityState(zipcode, dreader)
        If read_CityState Then
            cmbCity.Items.Clear()
            Do While dreader.Read
                cmbCity.Items.Add(_Convert.Null2DefaultValue(dreader("City"), ""))
                If 1 = cmbCity.Items.Count Then
                    txtState.Text = _Convert.Null2DefaultValue(dreader("ST"), "")
                End If
            Loop
            cmbCity.SelectedIndex = 0
        End If
        _Connection.CloseDataReader(dreader)
    End Function
#End Region

#Region "Saving routines"
    Private Sub write_Contact(ByRef obj As _baseContact)
        With obj
            .ContactID = contactID
            .CompanyName = Trim(cmbCompanyName.Text)
            .FName = Trim(txtFName.Text)
            .LName = Trim(txtLName.Text)
            .Addr1 = Trim(txtAddr1.Text)
            .Addr2 = Trim(txtAddr2.Text)
            .City = Trim(cmbCity.Text)
            .State = Trim(txtState.Text)
            .Zip = Trim(txtZip.Text)
            .Country = Trim(cmbCountry.Text)
            If "United States" = .Country Then
                .CountryCode = "US"
            End If
            .Tel = Trim(txtTel.Text)
            .Fax = Trim(txtFax.Text)
            .Email = Trim(txtEmail.Text)
            .Residential = chkResidential.Checked
        End With
    End Sub

    ''' <summary>
    ''' Updates the contact when it has an ID; else adds it, under a new UniqueID when it has none,
    ''' and reads back the ID it got.
    ''' </summary>
    Private Function save_Contact(ByRef obj As _baseContact) As Boolean
        If 0 < obj.ContactID Then
            save_Contact = RaldeViaDb.Contacts_Update(obj)
        Else
            If String.Empty = obj.UniqueID Then
                obj.UniqueID = Guid.NewGuid.ToString
            End If
            save_Contact = RaldeViaDb.Contacts_AddNew(obj) AndAlso RaldeViaDb.Contacts_GetContactID(obj)
        End If
    End Function
#End Region

    Private Sub txtZip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZip.TextChanged
        If isFormLoading Then Exit Sub
        Try
            ' Looked up once the five digits are typed; a ZIP+4 keeps what they found.
            If 5 = Trim(txtZip.Text).Length Then
                read_CityState(Trim(txtZip.Text))
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to look up the zip code...", "")
        End Try
    End Sub

    Private Sub cmbCompanyName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCompanyName.SelectedIndexChanged
        If isFormLoading OrElse 0 > cmbCompanyName.SelectedIndex Then Exit Sub
        isFormLoading = True
        Try
            Dim obj As New _baseContact
            obj.ContactID = companies(cmbCompanyName.SelectedIndex).ContactID
            If RaldeViaDb.Contacts_GetAddress(obj) Then
                read_Contact(obj)
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to read the contact...", "")
        Finally
            isFormLoading = False
        End Try
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            write_Contact(contact)
            ' The Gateway hands a FedEx setup over to FedEx_Data2XML; the address the user keeps in
            ' FedEx's Address Validation form is written back into contact.
            If String.Empty <> FedEx_Data2XML.Client_MeterNumber Then
                _FedExWeb.Submit_AddressValidation(contact)
            End If
            If save_Contact(contact) Then
                Me.DialogResult = DialogResult.OK
            Else
                _MsgBox.ErrorMessage("The contact was not found in the database.", "Failed to save the contact...", "")
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to save the contact...", "")
        End Try
    End Sub

End Class
