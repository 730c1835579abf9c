Imports System.Data.OleDb
Imports System.IO
Imports CommonCode
Imports CommonShip
Imports DbCode

''' <summary>
''' 007's database jobs through its own calls, each on fresh database files (the Jet stand-in makes a
''' missing file with DbSchema.sql).
''' </summary>
Public Class DbCodeTests
    Implements IDisposable

    ''' <summary>
    ''' Runs each data-access module against new database files in this instance's own temp folder,
    ''' named by a GUID. Each test sets a module's shared path2db to a new file, writes rows through
    ''' the module's calls or through raw SQL, and reads them back through the module's readers.
    ''' Path and connections are shared module state, so Dispose closes every connection before
    ''' deleting the folder and clears BACKEND_DRIVES. Readers handed back ByRef are closed by the
    ''' test, through CloseDataReader, Close_dreader or Close.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "DbCode.Tests", Guid.NewGuid.ToString("N"))

    Private Function NewDb(ByVal name As String) As String
        Return Path.Combine(folder, name)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Connections are closed before the folder is deleted, because a database file still held
        ' open may block the delete.
        _Connection.CloseAllConnections()
        ' Clearing BACKEND_DRIVES keeps one test's drive mapping from moving the next test's
        ' database path.
        Environment.SetEnvironmentVariable("BACKEND_DRIVES", Nothing)
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub Contacts_AddUpdateReadDelete()
        ' Each module keeps its database path in a shared path2db field, so every test sets it
        ' before the module's first call.
        RaldeViaDb.path2db = NewDb("RaldeVia.mdb")
        ' The last name holds a single quote, so the insert and the later search must escape it.
        ' Tel is given as ten bare digits.
        Dim added As New _baseContact With {.CompanyName = "Acme", .FName = "Ann", .LName = "O'Lee", .Country = "Canada",
                                            .Tel = "5551234567", .Residential = True, .UniqueID = "U-1"}
        Assert.True(RaldeViaDb.Contacts_AddNew(added))
        ' Contacts_AddNew rewrites Tel on the object itself: the ten digits become groups of 3, 3
        ' and 4 joined by dashes.
        Assert.Equal("555-123-4567", added.Tel)
        ' This lookup fills added.ContactID, which the update, the reads and the delete below all
        ' need.
        Assert.True(RaldeViaDb.Contacts_GetContactID(added))

        ' With the company name blank, the stored company name reads back as "last, first", as the
        ' assertion on read.CompanyName shows.
        added.CompanyName = String.Empty
        added.Residential = False
        Assert.True(RaldeViaDb.Contacts_Update(added))

        Dim read As New _baseContact With {.ContactID = added.ContactID}
        Assert.True(RaldeViaDb.Contacts_GetAddress(read))
        Assert.Equal("O'Lee, Ann", read.CompanyName)
        Assert.Equal("555-123-4567", read.Tel)
        Assert.False(read.Residential)
        Assert.Equal("Canada", read.Country)
        Dim dreader As OleDbDataReader = Nothing
        ' The search text is lower case and holds a quote; the call must still succeed. The reader
        ' it opens is closed at once.
        Assert.True(RaldeViaDb.Contacts_GetCompanyNames("o'l", dreader))
        _Connection.CloseDataReader(dreader)
        ' A contact moved home is no longer international.
        added.Country = "United States"
        Assert.True(RaldeViaDb.Contacts_Update(added))
        ' The by-ID overload hands back an open reader; AndAlso skips Read when the lookup failed.
        Assert.True(RaldeViaDb.Contacts_GetAddress(added.ContactID, dreader) AndAlso dreader.Read())
        Assert.False(CBool(dreader("International")))
        _Connection.CloseDataReader(dreader)

        Assert.True(RaldeViaDb.Contacts_Delete(added.ContactID))
        ' A second delete of the same ID returns False, so the result tells whether a row was
        ' removed. The count comes back as a Long.
        Assert.False(RaldeViaDb.Contacts_Delete(added.ContactID))
        Assert.Equal(0L, RaldeViaDb.Contacts_GetContactsCount())
    End Sub

    <Fact>
    Public Sub Setup_AndSetup2_ReadWhatWasSaved_AtTheWindowsPathCallersPass()
        ' With BACKEND_DRIVES set, the drive-letter path below is placed under this folder.
        ' c:\RaldeVia\RaldeVia.mdb ends up as folder/c/raldevia/raldevia.mdb, in lower case, as
        ' checked after the writes.
        Environment.SetEnvironmentVariable("BACKEND_DRIVES", folder)
        RaldeViaDb.path2db = "c:\RaldeVia\RaldeVia.mdb"
        Dim upd As New sqlUpdate
        ' The first call starts the Setup statement; the table and condition given to the three
        ' later calls are not used.
        upd.Qry_UPDATE("Name", "Ship Shop", upd.TXT_, True, False, "Setup", "[ID] > 0", 1)
        upd.Qry_UPDATE("CouponText", "10% off", upd.TXT_, False, False, "UNITS", "VLUID <> 0", 1)
        upd.Qry_UPDATE("ABButton1", "Front Door", upd.TXT_, False, False, "UNITS", "VLUID <> 0", 1)
        Assert.True(RaldeViaDb.execute_cmd(upd.Qry_UPDATE("ABButton2", "Ring", upd.TXT_, False, True, "UNITS", "VLUID <> 0", 1)))
        ' A new first call on the same builder starts a separate statement, this time for Setup2.
        upd.Qry_UPDATE("SMTPServerName", "127.0.0.1", upd.TXT_, True, False, "Setup2", "ID > 0", 1)
        ' With NUM_, True.ToString is written as -1, which reads back as True below.
        upd.Qry_UPDATE("SMTPServerEncrypted", True.ToString, upd.NUM_, False, False, "UNITS", "VLUID <> 0", 1)
        Assert.True(RaldeViaDb.execute_cmd(upd.Qry_UPDATE("SMTPServerPort", "2525", upd.NUM_, False, True, "UNITS", "VLUID <> 0", 1)))
        Assert.True(File.Exists(Path.Combine(folder, "c", "raldevia", "raldevia.mdb")))

        Dim owner As New _baseContact
        Assert.True(RaldeViaDb.Setup_GetAddress_StoreOwner(owner))
        Assert.Equal("Ship Shop", owner.CompanyName)
        ' Country is never written here, yet the owner's address comes back with this country.
        Assert.Equal("United States", owner.Country)
        Assert.Equal("10% off", RaldeViaDb.Setup_GetInvoiceCupons())
        Dim location As String = Nothing, instructions As String = Nothing
        Assert.True(RaldeViaDb.Setup_GetPickUpInfo_forEndicia(location, instructions))
        ' The pickup location and the instructions are the ABButton1 and ABButton2 columns.
        Assert.Equal("Front Door|Ring", location & "|" & instructions)

        Dim dreader As OleDbDataReader = Nothing
        Assert.True(RaldeViaDb.Setup2_GetSMTP_Settings(dreader))
        Assert.Equal("127.0.0.1", dreader("SMTPServerName"))
        Assert.Equal(2525, CInt(dreader("SMTPServerPort")))
        Assert.True(CBool(dreader("SMTPServerEncrypted")))
        ' SMTPEmailCopy was never written, and it reads as False.
        Assert.False(CBool(dreader("SMTPEmailCopy")))
        RaldeViaDb.Close_dreader(dreader)
    End Sub

    <Fact>
    Public Sub CarrierSetup_LoadsJoinedTables_AndSavesTheirChanges()
        RaldeviaSetupDb.path2db = NewDb("RaldeviaSetup.mdb")
        ' IDs count from 1 in a fresh file, so the numbers below refer to rows in insert order.
        ' Carrier 2 is disabled, and carrier 3 gets the packaging value and both declared values.
        For Each sql As String In {"INSERT INTO Carriers (CarrierName, Disabled, [3rdPartyIns]) VALUES ('FedEx', False, False)",
                                   "INSERT INTO Carriers (CarrierName, Disabled) VALUES ('Gone', True)",
                                   "INSERT INTO CarrierServiceTypes (ServiceTypeName) VALUES ('Air')",
                                   "INSERT INTO CarrierServices (CarrierID, ServiceName, ServiceTypeID, ServiceCode) VALUES (1, 'Priority', 1, 'P1')",
                                   "INSERT INTO CarrierServices (CarrierID, ServiceName, ServiceTypeID) VALUES (2, 'Old', 1)",
                                   "INSERT INTO CarrierSettings (SettingName) VALUES ('Account')",
                                   "INSERT INTO CarrierSetupValues (CarrierID, SettingID, SettingValue) VALUES (1, 1, '123')",
                                   "INSERT INTO Carriers (CarrierName, Disabled, [3rdPartyIns]) VALUES ('UPS', False, False)",
                                   "INSERT INTO PackagingItems (SettingName) VALUES ('Box')",
                                   "INSERT INTO CarrierPackagingValues (CarrierID, SettingID, BaseCost, SellPrice) VALUES (3, 1, 1, 2)",
                                   "INSERT INTO InsuranceTypes (TypeName) VALUES ('Declared')",
                                   "INSERT INTO InsuranceTypes (TypeName) VALUES ('Collect')",
                                   "INSERT INTO CarrierDeclaredValues (TypeID, CarrierID, SettingID, BaseCost, SellPrice) VALUES (1, 3, 1, 1, 2)",
                                   "INSERT INTO CarrierDeclaredValues (TypeID, CarrierID, SettingID, BaseCost, SellPrice) VALUES (2, 3, 1, 1, 2)"}
            Assert.True(RaldeviaSetupDb.Execute_cmd(sql))
        Next
        ' Each load fills the module's table of that name, and Get_DataTable hands back that table
        ' object. Later loads refill the same object, which is why the reads after the save go
        ' through the same references.
        Assert.True(RaldeviaSetupDb.Load_DataSet_Carriers())
        Assert.True(RaldeviaSetupDb.Load_DataSet_CarrierServices())
        Assert.True(RaldeviaSetupDb.Load_DataSet_CarrierSetupValues())
        Assert.True(RaldeviaSetupDb.Load_DataSet_CarrierPackagingValues())
        Assert.True(RaldeviaSetupDb.Load_DataSet_CarrierDeclaredValues())
        Dim carriers As DataTable = Nothing, services As DataTable = Nothing, values As DataTable = Nothing
        Dim packaging As DataTable = Nothing, declared As DataTable = Nothing
        RaldeviaSetupDb.Get_DataTable("Carriers", carriers)
        RaldeviaSetupDb.Get_DataTable("CarrierServices", services)
        RaldeviaSetupDb.Get_DataTable("CarrierSetupValues", values)
        RaldeviaSetupDb.Get_DataTable("CarrierPackagingValues", packaging)
        RaldeviaSetupDb.Get_DataTable("CarrierDeclaredValues", declared)
        ' Of the two services seeded, only the active carrier's service comes back.
        Assert.Single(services.Rows)
        ' The service row carries columns joined from its carrier and its service type.
        Assert.Equal("FedEx|Priority|Air", String.Join("|", services.Rows(0)("CarrierName"), services.Rows(0)("ServiceName"), services.Rows(0)("ServiceTypeName")))

        carriers.Rows(0)("3rdPartyIns") = True
        services.Rows(0)("ServiceCode") = "P2"
        values.Rows(0)("SettingValue") = "456"
        packaging.Rows(0)("SellPrice") = 2.5
        ' Only the declared value of insurance type 1 changes. Type 2 is left alone to show that
        ' an unedited row keeps its price.
        declared.Select("TypeID = 1")(0)("SellPrice") = 4
        ' The edits mark the data as modified; saving writes them and clears that flag.
        Assert.True(RaldeviaSetupDb.IsModified_SetupData())
        Assert.True(RaldeviaSetupDb.Save_DataSetChanges())
        Assert.False(RaldeviaSetupDb.IsModified_SetupData())

        Dim dreader As OleDbDataReader = Nothing
        Assert.True(RaldeviaSetupDb.Carriers_Load(dreader))
        Assert.True(dreader.Read())
        Assert.Equal("FedEx|Priority", dreader("CarrierName") & "|" & dreader("ServiceName"))
        dreader.Close()
        Assert.True(RaldeviaSetupDb.Load_DataSet_CarrierServices())
        Assert.True(RaldeviaSetupDb.Load_DataSet_CarrierSetupValues())
        ' After reloading the carriers, the edited flag shows as saved on the first row, while the
        ' other row read keeps False.
        Assert.True(RaldeviaSetupDb.Load_DataSet_Carriers())
        Assert.Equal("P2|456|True|False", String.Join("|", services.Rows(0)("ServiceCode"), values.Rows(0)("SettingValue"),
                                                      carriers.Rows(0)("3rdPartyIns"), carriers.Rows(1)("3rdPartyIns")))
        ' A packaging price and a declared value of one insurance type are saved; the other type's value stays.
        Assert.True(RaldeviaSetupDb.Load_DataSet_CarrierPackagingValues())
        Assert.True(RaldeviaSetupDb.Load_DataSet_CarrierDeclaredValues())
        Assert.Equal("2.5|4|2", String.Join("|", packaging.Rows(0)("SellPrice"), declared.Select("TypeID = 1")(0)("SellPrice"),
                                            declared.Select("TypeID = 2")(0)("SellPrice")))
    End Sub

    <Fact>
    Public Sub DropOff_FindsPackages_ByTrackingNo_AndByManifestDate()
        RaldeVia_DropOffPackagesDb.path2db = NewDb("DropOff.mdb")
        Dim rows As Integer
        ' Each array holds one package: tracking number, carrier, ground flag and customer name.
        For Each p As String() In {New String() {"1Z1", "UPS", "True", "Bob"}, New String() {"1Z2", "UPS", "True", "Al"}, New String() {"77", "FedEx", "False", "Al"}}
            ' A new builder is made per package, so each pass through the loop builds exactly one
            ' INSERT.
            Dim ins As New sqlINSERT
            ins.Qry_INSERT("TrackingNo", p(0), ins.TXT_, True, False, "DropOff_Packages", 1)
            ins.Qry_INSERT("CarrierName", p(1), ins.TXT_, False, False, "SORZHLP", 1)
            ins.Qry_INSERT("IsGround", p(2), ins.NUM_, False, False, "SORZHLP", 1)
            ins.Qry_INSERT("CustomerName", p(3), ins.TXT_, False, False, "SORZHLP", 1)
            ' Execute returns the affected row count through its ByRef argument, which must be one
            ' per insert.
            Assert.True(RaldeVia_DropOffPackagesDb.Execute(ins.Qry_INSERT("ManifestDate", _Convert.Date2String(Today), ins.DTE_, False, True, "SORZHLP", 1), rows))
            Assert.Equal(1, rows)
        Next

        Assert.True(RaldeVia_DropOffPackagesDb.IsExist_TrackingNo("1Z2"))
        Assert.False(RaldeVia_DropOffPackagesDb.IsExist_TrackingNo("1Z3"))
        ' Every row carries today's manifest date, so today counts as closed and yesterday does
        ' not.
        Assert.True(RaldeVia_DropOffPackagesDb.IsManifest_ClosedForTheDay(Today, "UPS"))
        Assert.False(RaldeVia_DropOffPackagesDb.IsManifest_ClosedForTheDay(Today.AddDays(-1), "UPS"))
        ' The third argument is matched against IsGround: the non-ground row is found with False
        ' and not with True.
        Assert.True(RaldeVia_DropOffPackagesDb.IsManifest_ClosedForTheDay(Today, "FedEx", False))
        Assert.False(RaldeVia_DropOffPackagesDb.IsManifest_ClosedForTheDay(Today, "FedEx", True))
        ' Where dates read day first, the manifest's day is still the same day.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Assert.True(RaldeVia_DropOffPackagesDb.IsManifest_ClosedForTheDay(Today, "UPS"))
        Finally
            ' The culture is restored in Finally, so a failed assert cannot leave this thread
            ' reading dates day first.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try

        Dim dreader As OleDbDataReader = Nothing
        ' Customer names come back once each and sorted: the name used twice appears once, ahead
        ' of the other.
        Assert.True(RaldeVia_DropOffPackagesDb.Read_CustomerNames(dreader))
        Dim names As New List(Of String)
        Do While dreader.Read
            names.Add(dreader("CustomerName"))
        Loop
        RaldeVia_DropOffPackagesDb.Close_dreader(dreader)
        Assert.Equal({"Al", "Bob"}, names)
    End Sub

    <Fact>
    Public Sub TicketRite_InsertsAPerson_AndReadsItBack()
        TicketRiteDb.path2db = NewDb("TicketRite.mdb")
        ' Each lookup table gets ID 1 in the fresh file, and the Person row refers to those IDs.
        ' The imperial height holds a single quote doubled for SQL and a double quote doubled for
        ' Visual Basic.
        For Each sql As String In {"INSERT INTO Height (HeightMetric, HeightImperial) VALUES ('170 cm', '5''7""')",
                                   "INSERT INTO Weight (WeightMetric, WeightMetricRange) VALUES (70, '65-75 kg')",
                                   "INSERT INTO Gender (GenderName) VALUES ('F')",
                                   "INSERT INTO SkillType (SkillTypeName) VALUES ('Expert')",
                                   "INSERT INTO Person (ContactID, HeightID, WeightID, GenderID, SkillTypeID) VALUES (7, 1, 1, 1, 1)"}
            Assert.True(TicketRiteDb.Execute(sql))
        Next
        ' IsExist_PersonIdID yields the new row's ID, which Update_PersonIdID needs in order to
        ' change that row.
        Assert.True(TicketRiteDb.Insert_PersonIdID(7, "License", "D123", "d123.png"))
        Dim personIdID As Long
        Assert.True(TicketRiteDb.IsExist_PersonIdID(7, personIdID))
        Assert.True(TicketRiteDb.Update_PersonIdID(7, personIdID, "License", "D124", "d124.png"))

        Dim dreader As OleDbDataReader = Nothing
        Assert.True(TicketRiteDb.Get_PersonID(7, dreader))
        Assert.True(dreader.Read())
        Assert.Equal("D124|d124.png", dreader("PersonIdNumber") & "|" & dreader("PersonIdImageFileName"))
        dreader.Close()
        ' Get_Person joins the person to its height, weight, gender and skill rows through the IDs
        ' seeded above.
        Assert.True(TicketRiteDb.Get_Person(7, dreader))
        Assert.True(dreader.Read())
        Assert.Equal("7|170 cm|5'7""|65-75 kg|F|Expert", String.Join("|", dreader("ContactID"), dreader("HeightMetric"),
                     dreader("HeightImperial"), dreader("WeightMetricRange"), dreader("GenderName"), dreader("SkillTypeName")))
        dreader.Close()
        ' A contact ID with no person row makes Get_Person return False.
        Assert.False(TicketRiteDb.Get_Person(8, dreader))
        dreader.Close()
    End Sub

    <Fact>
    Public Sub ZipCodes_GiveTheCitiesOfAZip_InOrder()
        ZipCodesDb.path2db = NewDb("ZipCodes.mdb")
        Dim rows As Integer, err As String = String.Empty
        ' _Connection.ExecuteCommand is called directly with the database type and path; this
        ' single INSERT adds three rows.
        Assert.True(_Connection.ExecuteCommand(_Connection._ACCESS_DB, ZipCodesDb.path2db,
                    "INSERT INTO ZipCodes (ZIP, City, ST) VALUES ('10001', 'New York', 'NY'), ('10001', 'Manhattan', 'NY'), ('90210', 'Beverly Hills', 'CA')", rows, err))
        Dim dreader As OleDbDataReader = Nothing
        Assert.True(ZipCodesDb.GetCityState("10001", dreader))
        Dim cities As New List(Of String)
        Do While dreader.Read
            cities.Add(dreader("City") & ", " & dreader("ST"))
        Loop
        dreader.Close()
        ' Cities come back ordered by name, not in insert order.
        Assert.Equal({"Manhattan, NY", "New York, NY"}, cities)
        Assert.False(ZipCodesDb.GetCityState("00000", dreader))
        dreader.Close()
    End Sub

End Class
