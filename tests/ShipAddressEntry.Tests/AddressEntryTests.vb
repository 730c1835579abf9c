Imports System.IO
Imports CommonCode
Imports CommonShip
Imports DbCode
Imports FedExWeb

''' <summary>The host's form settings, as the front end hands them to the Gateway.</summary>
Public Class FormProps
    ''' <summary>
    ''' The caption becomes the form's title, "Ship To" in the first test; one test passes Nothing
    ''' in place of this object.
    ''' </summary>
    Public Caption As String = "Ship To"
End Class

''' <summary>
''' The Gateway's address entry call, _AddressEntry.AddressEntry_ShowForm, on a store database holding
''' one contact and two countries and a zip code database of three ZIPs; the form is filled and closed
''' as a user would.
''' </summary>
<Collection("FedEx")>
Public Class AddressEntryTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh folder per test instance holds both databases; Dispose deletes it.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "ShipAddressEntry.Tests", Guid.NewGuid.ToString("N"))
    Private ReadOnly path2db As String = Path.Combine(folder, "RaldeVia.mdb")
    Private ReadOnly path2zip As String = Path.Combine(folder, "ZipCodes.mdb")
    ''' <summary>
    ''' The one stored contact. The constructor adds it and fills in its ContactID, which the edit,
    ''' cancel and pick tests reuse.
    ''' </summary>
    Private ReadOnly stored As New _baseContact With {.CompanyName = "Utica Print", .FName = "Ann", .LName = "Lee", .Addr1 = "200 Genesee St",
                                                      .City = "Utica", .State = "NY", .Zip = "13502", .Country = "United States", .Tel = "315-555-0101"}

    Public Sub New()
        Dim rows As Integer, err As String = String.Empty
        RaldeViaDb.path2db = path2db
        Assert.True(RaldeViaDb.Contacts_AddNew(stored))
        ' Fills stored.ContactID from the row just added.
        Assert.True(RaldeViaDb.Contacts_GetContactID(stored))
        ' Two countries for the country list; the first test shows the form opening on United
        ' States.
        Assert.True(_Connection.ExecuteCommand(_Connection._ACCESS_DB, path2db, "INSERT INTO CountryLookup (Lookup) VALUES ('United States'), ('Canada')", rows, err))
        ' ZIP 10001 appears twice with two cities, so the lookup test sees a list; 13502 lets a
        ' new contact's city and state come from its ZIP.
        Assert.True(_Connection.ExecuteCommand(_Connection._ACCESS_DB, path2zip,
                    "INSERT INTO ZipCodes (ZIP, City, ST) VALUES ('13502', 'Utica', 'NY'), ('10001', 'New York', 'NY'), ('10001', 'Manhattan', 'NY')", rows, err))
        ' Tests start with no FedEx meter number. Only the last test connects a setup, and Dispose
        ' clears the number again so it cannot carry into the next test.
        FedEx_Data2XML.Client_MeterNumber = String.Empty
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        UI.Reset()
        FedEx_Data2XML.Client_MeterNumber = String.Empty
        ' Connections close before the folder is deleted, so no handle holds the database files.
        _Connection.CloseAllConnections()
        Directory.Delete(folder, True)
    End Sub

    Private Shared Sub Type(ByVal f As Form, ByVal name As String, ByVal text As String)
        ' Text is set directly; the ZIP tests show the form reacting to that as it does to typing,
        ' filling the city list from it.
        UI.Find(Of Control)(f, name).Text = text
    End Sub

    Private Shared Function Text(ByVal f As Form, ByVal name As String) As String
        Return UI.Find(Of Control)(f, name).Text
    End Function

    Private Function Saved(ByVal contactID As Long) As _baseContact
        ' Reads the row back from the database by ID, apart from the object the form filled.
        Dim obj As New _baseContact With {.ContactID = contactID}
        Assert.True(RaldeViaDb.Contacts_GetAddress(obj))
        Return obj
    End Function

    <Fact>
    Public Sub NewContact_IsAddedAndReturnedWithItsID()
        Dim contact As New _baseContact
        Dim title As String = Nothing, country As String = Nothing
        UI.OnForm("AddressEntry", Sub(f)
                                      title = f.Text
                                      country = Text(f, "cmbCountry")
                                      Type(f, "cmbCompanyName", "Shipping Co.")
                                      Type(f, "txtFName", "Jane")
                                      Type(f, "txtLName", "Doe")
                                      Type(f, "txtAddr1", "300 Example St")
                                      Type(f, "txtZip", "13502")
                                      Type(f, "txtTel", "3155550102")
                                  End Sub, "cmdOK")
        Assert.True(_AddressEntry.AddressEntry_ShowForm(New FormProps, path2db, path2zip, contact))
        Assert.Equal(0, UI.Pending)
        Assert.Equal({"Ship To", "United States"}, {title, country})
        ' A new ID shows that no stored row was overwritten.
        Assert.NotEqual(stored.ContactID, contact.ContactID)
        Dim row = Saved(contact.ContactID)
        Assert.Equal({"Shipping Co.", "Jane", "300 Example St", "Utica", "NY", "13502", "315-555-0102"},
                     {row.CompanyName, row.FName, row.Addr1, row.City, row.State, row.Zip, row.Tel})
        Assert.Equal("315-555-0102", contact.Tel)
        Assert.Equal(2L, RaldeViaDb.Contacts_GetContactsCount())
    End Sub

    <Fact>
    Public Sub EditedContact_IsUpdated()
        ' Passing the stored ContactID makes the form open on that contact and update its row.
        Dim contact As New _baseContact With {.ContactID = stored.ContactID, .CompanyName = stored.CompanyName, .FName = stored.FName, .LName = stored.LName,
                                              .Addr1 = stored.Addr1, .City = stored.City, .State = stored.State, .Zip = stored.Zip, .Country = stored.Country}
        Dim shown As String = Nothing
        UI.OnForm("AddressEntry", Sub(f)
                                      shown = Text(f, "txtAddr1")
                                      Type(f, "txtAddr1", "1 Bleecker St")
                                      Type(f, "txtAddr2", "Suite 2")
                                  End Sub, "cmdOK")
        Assert.True(_AddressEntry.AddressEntry_ShowForm(New FormProps, path2db, path2zip, contact))
        Assert.Equal("200 Genesee St", shown)
        Assert.Equal(stored.ContactID, contact.ContactID)
        Dim row = Saved(stored.ContactID)
        Assert.Equal({"1 Bleecker St", "Suite 2", "Utica"}, {row.Addr1, row.Addr2, row.City})
        ' Still one row: the edit updated the contact rather than adding one.
        Assert.Equal(1L, RaldeViaDb.Contacts_GetContactsCount())
    End Sub

    <Fact>
    Public Sub ZipLookup_ListsTheCitiesOfTheZip_AndFillsTheFirstAndItsState()
        Dim contact As New _baseContact With {.CompanyName = "Acme"}
        Dim cities As String() = Nothing
        UI.OnForm("AddressEntry", Sub(f)
                                      Type(f, "txtZip", "10001")
                                      cities = UI.Find(Of ComboBox)(f, "cmbCity").Items.Cast(Of String).ToArray()
                                  End Sub, "cmdOK")
        ' Nothing for the form settings, and the form still opens.
        Assert.True(_AddressEntry.AddressEntry_ShowForm(Nothing, path2db, path2zip, contact))
        ' The cities come sorted; the first one, Manhattan, is filled in along with its state.
        Assert.Equal({"Manhattan", "New York"}, cities)
        Assert.Equal({"Manhattan", "NY", "10001"}, {contact.City, contact.State, contact.Zip})
    End Sub

    <Fact>
    Public Sub UnknownZip_KeepsTheCityAndStateTyped()
        Dim contact As New _baseContact With {.CompanyName = "Acme"}
        UI.OnForm("AddressEntry", Sub(f)
                                      ' 62701 is not in the ZIP database, so the typed city and
                                      ' state stay.
                                      Type(f, "cmbCity", "Springfield")
                                      Type(f, "txtState", "IL")
                                      Type(f, "txtZip", "62701")
                                  End Sub, "cmdOK")
        Assert.True(_AddressEntry.AddressEntry_ShowForm(New FormProps, path2db, path2zip, contact))
        ' The call gave the new contact its ContactID, which is used here to read the row.
        Dim row = Saved(contact.ContactID)
        Assert.Equal({"Springfield", "IL", "62701"}, {row.City, row.State, row.Zip})
    End Sub

    <Fact>
    Public Sub Cancel_ReturnsFalse_AndLeavesTheContactAndTheTable()
        Dim contact As New _baseContact With {.ContactID = stored.ContactID, .CompanyName = stored.CompanyName, .Addr1 = stored.Addr1}
        ' Cancel is clicked after an edit: the call returns False, and neither the object nor the
        ' row takes the new address.
        UI.OnForm("AddressEntry", Sub(f) Type(f, "txtAddr1", "1 Other St"), "cmdCancel")
        Assert.False(_AddressEntry.AddressEntry_ShowForm(New FormProps, path2db, path2zip, contact))
        Assert.Equal(0, UI.Pending)
        Assert.Equal("200 Genesee St", contact.Addr1)
        Assert.Equal("200 Genesee St", Saved(stored.ContactID).Addr1)
    End Sub

    <Fact>
    Public Sub PickedCompany_IsLoaded_AndOKUpdatesIt()
        Dim contact As New _baseContact
        Dim shown As String() = Nothing
        UI.OnForm("AddressEntry", Sub(f)
                                      ' Index 0 is the only stored company. Picking it loads its
                                      ' fields, and OK then updates that contact rather than
                                      ' adding one.
                                      UI.Find(Of ComboBox)(f, "cmbCompanyName").SelectedIndex = 0
                                      shown = {Text(f, "txtFName"), Text(f, "txtAddr1"), Text(f, "cmbCity"), Text(f, "txtTel")}
                                      Type(f, "txtEmail", "ann@utica.example")
                                  End Sub, "cmdOK")
        Assert.True(_AddressEntry.AddressEntry_ShowForm(New FormProps, path2db, path2zip, contact))
        Assert.Equal({"Ann", "200 Genesee St", "Utica", "315-555-0101"}, shown)
        Assert.Equal(stored.ContactID, contact.ContactID)
        Assert.Equal("ann@utica.example", Saved(stored.ContactID).Email)
        Assert.Equal(1L, RaldeViaDb.Contacts_GetContactsCount())
    End Sub

    <Fact>
    Public Sub WithAFedExSetup_OKSavesTheAddressKeptInFedExsValidation()
        ' The setup read as the Gateway does before it opens the form (FedExWeb.Tests' Sample).
        Sample.Connect(New FedExSetup)
        ' OK opens the validation window, which the second queued step meets. Apply keeps the
        ' validated address, written back with Street shortened to St and the state in upper case.
        Dim contact As New _baseContact With {.CompanyName = "Shipping Co."}
        UI.OnForm("AddressEntry", Sub(f)
                                      Type(f, "txtAddr1", "300 Example Street")
                                      Type(f, "cmbCity", "Alameda")
                                      Type(f, "txtState", "ca")
                                      Type(f, "txtZip", "94501")
                                  End Sub, "cmdOK")
        UI.OnForm("AddressValidation", "cmdApply")
        Assert.True(_AddressEntry.AddressEntry_ShowForm(New FormProps, path2db, path2zip, contact))
        Assert.Equal(0, UI.Pending)
        Dim row = Saved(contact.ContactID)
        Assert.Equal({"300 Example St", "Alameda", "CA", "94501"}, {row.Addr1, row.City, row.State, row.Zip})
    End Sub

End Class
