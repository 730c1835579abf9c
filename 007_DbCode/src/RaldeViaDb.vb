' Wraps the database access the business layer needs against an Access file whose path is held in
' path2db, which must be set before any call. Reads go through get_dreader, which opens an
' OleDbDataReader through _Connection and raises ArgumentException with the connection's error
' text on failure, or through get_dset, which fills named tables of one module-level DataSet that
' Get_DataTable later reads back. Writes go through execute_cmd, whose result is True only when at
' least one row was affected. Methods that hand a reader back by reference leave it open for the
' caller to close. Most methods that keep the reader local close it before returning; the two
' Create_DataSet_GarvoVia variants instead pass it on to Build_DataSet.
#Region "Imports"
Imports CommonCode
#End Region

''' <summary>
''' Hides all SQL commands. It's isolated from the business layer.
''' </summary>
''' <remarks></remarks>
Public Module RaldeViaDb
    ''' <summary>
    ''' Shared DataSet that get_dset fills and Get_DataTable searches; it lives as long as the
    ''' module, so tables loaded by one caller stay visible to later callers.
    ''' </summary>
    Private dset As New DataSet
    ''' <summary>
    ''' Adapter passed along with dset to every get_dset call.
    ''' </summary>
    Private dadapter As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Setup column names for the pickup location and instructions that
    ''' Setup_GetPickUpInfo_forEndicia reads by these constants.
    ''' </summary>
    Public Const fldPickUp_Location As String = "ABButton1"
    Public Const fldPickUp_Instructions As String = "ABButton2"
    ''' <summary>
    ''' Setup2 column names for the four labor values, matching the first four columns of the
    ''' Setup2_GetPackMasterDefaults query, so a caller can index that reader by these names.
    ''' </summary>
    Public Const fldLabor_BuildUp As String = "ABHOMEINVLO"
    Public Const fldLabor_CutDown As String = "ABHOMEINVHI"
    Public Const fldLabor_Telescope As String = "ABTPID7"
    Public Const fldLabor_AddTop As String = "ABHOMEMMINVLO"
    ''' <summary>
    ''' Names under which tables are stored in dset; tblInventory and tblPackFragile are used by the
    ''' loaders here, and tblInventory and tblPackMaster also name database tables in the updates
    ''' below.
    ''' </summary>
    Public Const tblInventory As String = "Inventory"
    Public Const tblPackMaster As String = "PackMaster"
    Public Const tblPackMaterials As String = "PackMaterials"
    Public Const tblPackContents As String = "PackContents"
    Public Const tblPackFragile As String = "PackFragile"
    ''' <summary>
    ''' fldBirthday exposes the Contacts column NextContactDate under another name; fldCountry is
    ''' the Lookup column returned by CountryLookup_GetCountry.
    ''' </summary>
    Public Const fldBirthday As String = "NextContactDate"
    Public Const fldCountry As String = "Lookup"
    ''' <summary>
    ''' Path of the Access file passed to every connection call; it has no default value, so it must
    ''' be assigned before the first query.
    ''' </summary>
    Public Property path2db() As String
    ''' <summary>
    ''' Shared Contacts column list for the Contacts_GetAddress overloads, which append their own
    ''' Where clause. The setter discards its value, so only the getter's text is ever used.
    ''' </summary>
    Private Property sql2contact() As String
        Get
            Return "Select [ID], [Name], [FName], [LName], [Addr1], [Addr2], [City], [State], [Zip], [Phone], [Fax], [Residential], [International], [Country], [EMail], [NextContactDate] From Contacts"
        End Get
        Set(ByVal Value As String)

        End Set
    End Property
    ''' <summary>
    ''' Wider Contacts column list that adds account, class, statistics, dates, notes, FullAddress
    ''' and UniqueID; like sql2contact, its setter discards the value.
    ''' </summary>
    Private Property sql2fullcontact() As String
        Get
            Return "Select [ID], [AR], [Name], [FName], [LName], [Addr1], [Addr2], [City], [State], [Zip], [Phone], [Fax], [Class], [Residential], [International], [Country], [PackageCount], [ShippingVolume], [FirstDate], [LastDate], [LastContactDate], [NextContactDate], [Notes], [EMail], [FullAddress], [UniqueID] From Contacts"
        End Get
        Set(ByVal Value As String)

        End Set
    End Property
    ''' <summary>
    ''' Opens a reader for sql2exe and returns whether it has rows. With is2read True it also
    ''' advances to the first row and returns Read's result, so callers can read columns at once.
    ''' The reader comes back through dreader even when empty, and the caller must close it. A
    ''' failed open raises ArgumentException instead of returning False, so False means the query
    ''' ran but found no row.
    ''' </summary>
    Private Function get_dreader(ByVal sql2exe As String, ByRef dreader As OleDb.OleDbDataReader, Optional ByVal is2read As Boolean = False) As Boolean
        Dim errNo As String = String.Empty
        If _Connection.GetDataReader(_Connection._ACCESS_DB, path2db, sql2exe, dreader, errNo, String.Empty) Then
            get_dreader = dreader.HasRows
            If is2read Then
                get_dreader = dreader.Read
            End If
        Else
            Throw New ArgumentException(errNo)
        End If
    End Function
    ''' <summary>
    ''' Returns the first column of the first row as text, with Null turned into an empty string.
    ''' With no row, onevalue stays empty and the result is False. The reader is closed on both
    ''' paths.
    ''' </summary>
    Private Function get_dreader_onevalue(ByVal sql2exe As String, ByRef onevalue As String) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        onevalue = String.Empty
        If get_dreader(sql2exe, dreader, True) Then
            onevalue = _Convert.Null2DefaultValue(dreader(0), "")
            get_dreader_onevalue = True
        End If
        _Connection.CloseDataReader(dreader)
    End Function
    ''' <summary>
    ''' Long overload: onevalue is -1 when no row came back and 0 when the first column is Null, so
    ''' the two cases stay apart. For example, a stored 5 gives 5 and True, and an empty result
    ''' gives -1 and False.
    ''' </summary>
    Private Function get_dreader_onevalue(ByVal sql2exe As String, ByRef onevalue As Long) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        onevalue = -1
        If get_dreader(sql2exe, dreader, True) Then
            onevalue = _Convert.Null2DefaultValue(dreader(0), 0)
            get_dreader_onevalue = True
        End If
        _Connection.CloseDataReader(dreader)
    End Function
    ''' <summary>
    ''' Fills the table dtableName of the shared dset through _DataSet.Load_DataTable. A failure
    ''' raises ArgumentException only when error text came back; a failure with empty error text
    ''' just returns False.
    ''' </summary>
    Private Function get_dset(ByVal dtableName As String, ByVal sql2exe As String) As Boolean
        Dim errb As String = String.Empty
        get_dset = _DataSet.Load_DataTable(1, dtableName, path2db, sql2exe, dset, dadapter, errb, True)
        If get_dset = False AndAlso 0 < errb.Length Then
            Throw New ArgumentException(errb)
        End If
    End Function
    ''' <summary>
    ''' Runs an INSERT, UPDATE or DELETE and returns True only when recordUpdated is above zero. A
    ''' statement that matches no row, such as deleting an unknown ID, returns False without an
    ''' exception. A failed command throws ArgumentException carrying the error text.
    ''' </summary>
    Public Function execute_cmd(ByVal sql2exe As String) As Boolean
        Dim errText As String = String.Empty
        Dim recordUpdated As Integer = 0
        If _Connection.ExecuteCommand(_Connection._ACCESS_DB, path2db, sql2exe, recordUpdated, errText, String.Empty) Then
            execute_cmd = recordUpdated > 0
        Else
            Throw New ArgumentException(errText)
        End If
    End Function
    ''' <summary>
    ''' Closes the reader if it is still open, then clears the caller's variable, which ByRef makes
    ''' possible. The reader must not be Nothing, since IsClosed is read before any check.
    ''' </summary>
    Public Sub Close_dreader(ByRef dreader As OleDb.OleDbDataReader)
        If dreader.IsClosed = False Then
            dreader.Close()
        End If
        dreader = Nothing
    End Sub
    ''' <summary>
    ''' Finds a table already loaded into the shared dset by one of the Load_DataSet_* methods. If
    ''' the matching loader has not run, the result is False.
    ''' </summary>
    Public Function Get_DataTable(ByVal dtableName As String, ByRef dtable As DataTable) As Boolean
        Get_DataTable = _DataSet.IsExist_DataTable(dset, dtableName, dtable)
    End Function
    ''' <summary>
    ''' Loads five Inventory columns into dset under the name tblInventory.
    ''' </summary>
    Public Function Load_DataSet_Inventory() As Boolean
        Dim sql2exe As String = "Select SKU, Desc, Sell, Quantity, Department From Inventory"
        Load_DataSet_Inventory = get_dset(tblInventory, sql2exe)
    End Function
    ''' <summary>
    ''' Loads every PackMasterFragility column into dset under tblPackFragile;
    ''' PackMasterSetup_GetFragility runs the same query as a reader.
    ''' </summary>
    Public Function Load_DataSet_Fragility() As Boolean
        Dim sql2exe As String = "SELECT * FROM PackMasterFragility"
        Load_DataSet_Fragility = get_dset(tblPackFragile, sql2exe)
    End Function
    ''' <summary>
    ''' Selects packaging materials that have a class and are either not flagged Zero or still in
    ''' stock, adding a computed Volume of L*W*H. Rows sort by DefaultInClass, then volume, then
    ''' SKU, so within each DefaultInClass group smaller items come first. The caller chooses the
    ''' table name.
    ''' </summary>
    Public Function Load_DataSet_Inventory_PackMaterials(ByVal dtablename As String) As Boolean
        Dim sql2exe As String = "SELECT Inventory.*, (Inventory.[L]*Inventory.[W]*Inventory.[H]) as Volume FROM Inventory WHERE [MaterialsClass] <> '' And [PackagingMaterials] = True And ([Zero]=False Or ([Zero]=True And [Quantity]>0)) ORDER BY [DefaultInClass], (Inventory.[L]*Inventory.[W]*Inventory.[H]), [SKU]"
        Load_DataSet_Inventory_PackMaterials = get_dset(dtablename, sql2exe)
    End Function
    ''' <summary>
    ''' Loads all Contents rows, sorted by the Contents column in descending order, under the
    ''' caller's table name.
    ''' </summary>
    Public Function Load_DataSet_Contents(ByVal dtablename As String) As Boolean
        Dim sql2exe As String = "SELECT Contents.* FROM Contents ORDER BY [Contents] DESC"
        Load_DataSet_Contents = get_dset(dtablename, sql2exe)
    End Function
    ''' <summary>
    ''' Builds a table into the caller's DataSet from a fresh reader rather than the shared dset.
    ''' When the query has no rows it closes the reader and returns False without building a table.
    ''' Otherwise the reader goes to _DataSet.Build_DataSet, whose result is returned.
    ''' </summary>
    Public Function Create_DataSet_GarvoVia(ByVal dtablename As String, ByVal sql2exe As String, ByRef dset As DataSet) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        If get_dreader(sql2exe, dreader, False) Then
            Create_DataSet_GarvoVia = _DataSet.Build_DataSet(dtablename, dreader, dset)
        Else
            _Connection.CloseDataReader(dreader)
        End If
        dreader = Nothing
    End Function
    ''' <summary>
    ''' Unlike Create_DataSet_GarvoVia, this builds the table even when the query returns no
    ''' rows, so the caller still gets a table.
    ''' </summary>
    Public Function Create_DataSet_GarvoVia_WithEmptyTable(ByVal dtablename As String, ByVal sql2exe As String, ByRef dset As DataSet) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        ' get_dreader's result is ignored, so an empty result still reaches Build_DataSet; a
        ' connection failure still throws from inside get_dreader.
        get_dreader(sql2exe, dreader, False)
        Create_DataSet_GarvoVia_WithEmptyTable = _DataSet.Build_DataSet(dtablename, dreader, dset)
        dreader = Nothing
    End Function
    ''' <summary>
    ''' Fills objContact with the store owner's ship-from address from the first Setup row.
    ''' ContactID comes from DefaultShipFrom, and the country is looked up in Contacts through a
    ''' second reader while this one is open. An empty country falls back to United States with code
    ''' US; a found country leaves CountryCode empty. Residential is set to False. The result is
    ''' True only when a company name was read, so a Setup row with an empty Name returns False.
    ''' </summary>
    Public Function Setup_GetAddress_StoreOwner(ByRef objContact As _baseContact) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Dim sql2exe As String = "Select DefaultShipFrom, FName, LName, Name, Addr1, Addr2, City, State, Zip, Phone1, Phone2, [Email] From [Setup] Where [ID]>0"
        If get_dreader(sql2exe, dreader, False) Then
            If dreader.Read Then
                With objContact
                    .ContactID = _Convert.Null2DefaultValue(dreader("DefaultShipFrom"), "")
                    .Country = Contacts_GetCountryName(.ContactID)
                    .CountryCode = String.Empty
                    If String.Empty = .Country Then
                        .Country = "United States"
                        .CountryCode = "US"
                    End If
                    .CompanyName = _Convert.Null2DefaultValue(dreader("Name"), "")
                    .FName = _Convert.Null2DefaultValue(dreader("FName"), "")
                    .LName = _Convert.Null2DefaultValue(dreader("LName"), "")
                    .Addr1 = _Convert.Null2DefaultValue(dreader("Addr1"), "")
                    .Addr2 = _Convert.Null2DefaultValue(dreader("Addr2"), "")
                    .City = _Convert.Null2DefaultValue(dreader("City"), "")
                    .State = _Convert.Null2DefaultValue(dreader("State"), "")
                    .Zip = _Convert.Null2DefaultValue(dreader("Zip"), "")
                    .Tel = _Convert.Null2DefaultValue(dreader("Phone1"), "")
                    .Fax = _Convert.Null2DefaultValue(dreader("Phone2"), "")
                    .Residential = False
                    .Email = _Convert.Null2DefaultValue(dreader("Email"), "")
                End With
            End If
            Setup_GetAddress_StoreOwner = objContact.CompanyName.Length > 0
        End If
        dreader.Close()
    End Function
    ''' <summary>
    ''' Reads doubleboxthreshold from the first Setup row, with Null giving 0. When there is no row,
    ''' val keeps whatever the caller passed in.
    ''' </summary>
    Public Function Setup_GetDoubleBoxThreshold(ByRef val As Double) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Dim sql2exe As String = "SELECT [doubleboxthreshold] FROM [Setup] Where [ID]>0"
        Setup_GetDoubleBoxThreshold = get_dreader(sql2exe, dreader, True)
        If Setup_GetDoubleBoxThreshold Then
            val = _Convert.Null2DefaultValue(dreader(0), 0)
        End If
        _Connection.CloseDataReader(dreader)
    End Function
    ''' <summary>
    ''' countyName is cleared first, so it ends up empty both when Setup has no row and when the
    ''' value is Null.
    ''' </summary>
    Public Function Setup_GetDefaultTaxCountyName(ByRef countyName As String) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Dim sql2exe As String = "SELECT [DefaultCounty] FROM [Setup] Where [ID]>0"
        countyName = String.Empty
        Setup_GetDefaultTaxCountyName = get_dreader(sql2exe, dreader, True)
        If Setup_GetDefaultTaxCountyName Then
            countyName = _Convert.Null2DefaultValue(dreader(0), "")
        End If
        _Connection.CloseDataReader(dreader)
    End Function
    ''' <summary>
    ''' Returns the Setup Email text, or an empty string when there is no row or the value is Null.
    ''' The next two methods follow the same pattern for InvoiceStatement and CouponText.
    ''' </summary>
    Public Function Setup_GetEmailAddress() As String
        Dim Email As String = String.Empty
        Dim sql As String = "Select [Email] From [Setup] Where [ID]>0"
        Dim emailaddr As String = String.Empty
        If get_dreader_onevalue(sql, emailaddr) Then
            Email = emailaddr
        End If
        Return Email
    End Function
    Public Function Setup_GetInvoiceDisclaimer() As String
        Dim statement As String = String.Empty
        Dim sql2exe As String = "Select [InvoiceStatement] From [Setup] Where [ID]>0"
        Dim instr As String = String.Empty
        If get_dreader_onevalue(sql2exe, instr) Then
            statement = instr
        End If
        Return statement
    End Function
    Public Function Setup_GetInvoiceCupons() As String
        Dim cupon As String = String.Empty
        Dim sql2exe As String = "Select [CouponText] From [Setup] Where [ID]>0"
        Dim v As String = String.Empty
        If get_dreader_onevalue(sql2exe, v) Then
            cupon = v
        End If
        Return cupon
    End Function
    ''' <summary>
    ''' Returns True when there is no Setup row or the value is Null. Otherwise the stored text is converted
    ''' to Boolean.
    ''' </summary>
    Public Function Setup_GetShipAddressOnOffOptions() As Boolean
        Dim shipAddr As Boolean = True
        Dim sql2exe As String = "Select ShipAddress From [Setup] Where [ID]>0"
        Dim s As String = String.Empty
        ' The text is returned from a Boolean function, so VB converts it: True or False text
        ' converts directly, numeric text converts by value, and any other text raises
        ' InvalidCastException.
        If get_dreader_onevalue(sql2exe, s) AndAlso 0 < s.Length Then
            Return s
        End If
        Return shipAddr
    End Function
    ''' <summary>
    ''' Returns the ABOrigin text from Setup, or empty text when there is no row.
    ''' </summary>
    Public Function Setup_Get_DHL_ShipperNo() As String
        Dim shipperno As String = String.Empty
        Dim value As String = String.Empty
        Dim sql As String = "Select [ABOrigin] From Setup Where [ID] > 0"
        If get_dreader_onevalue(sql, value) Then
            Return value
        End If
        Return shipperno
    End Function
    ''' <summary>
    ''' Reads both pickup fields from the first Setup row through the fldPickUp_* names. When there
    ''' is no row, both ByRef strings keep their incoming values.
    ''' </summary>
    Public Function Setup_GetPickUpInfo_forEndicia(ByRef pickupLocation As String, ByRef pickupInstructions As String) As Boolean
        Dim sql2exe As String = "Select ABButton1, ABButton2 From [Setup] Where [ID]>0"
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Setup_GetPickUpInfo_forEndicia = get_dreader(sql2exe, dreader, True)
        If Setup_GetPickUpInfo_forEndicia Then
            pickupLocation = _Convert.Null2DefaultValue(dreader(fldPickUp_Location), "")
            pickupInstructions = _Convert.Null2DefaultValue(dreader(fldPickUp_Instructions), "")
        End If
        _Connection.CloseDataReader(dreader)
    End Function
    ''' <summary>
    ''' Returns the reader already positioned on the first Setup row with the four FedEx columns, so
    ''' the caller reads them directly and must close the reader.
    ''' </summary>
    Public Function Setup_GetFedExWebCredentials(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = "Select FedExPassword, FedExIOPort, FedExAccountNumber, FedExMeter From [Setup] Where [ID]>0"
        Setup_GetFedExWebCredentials = get_dreader(sql2exe, dreader, True)
    End Function
    ''' <summary>
    ''' Returns an open reader positioned on the first Setup2 row whose ID is not zero. It holds the
    ''' labor columns named by fldLabor_*, the default labor, fill and piece charge, and the three
    ''' fragility levels with their thresholds. The caller closes it.
    ''' </summary>
    Public Function Setup2_GetPackMasterDefaults(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql As String = "SELECT ABHOMEINVLO, ABHOMEINVHI, ABTPID7, ABHOMEMMINVLO, [defaultLabor], [defaultFill], [defaultPieceCharge], [fragEasy], [fragMedium], [fragHard], [threseasy], [thresmedium], [thresHard] FROM [Setup2] WHERE [ID] <> 0"
        Setup2_GetPackMasterDefaults = get_dreader(sql, dreader, True)
    End Function
    ''' <summary>
    ''' Follows the same pattern for the SMTP settings in Setup2: the reader is positioned on the
    ''' first row and must be closed by the caller.
    ''' </summary>
    Public Function Setup2_GetSMTP_Settings(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = "Select SMTPUserID, SMTPUserPassword, SMTPServerName, SMTPServerPort, SMTPServerEncrypted, SMTPEmailCopy, SMTPNotificationLog From [Setup2] Where [ID]>0"
        Setup2_GetSMTP_Settings = get_dreader(sql2exe, dreader, True)
    End Function
    ''' <summary>
    ''' Returns ReceiptOnOffOptions as raw text, empty when there is no row or the value is Null;
    ''' parsing is up to the caller.
    ''' </summary>
    Public Function Setup2_GetReceiptOnOffOptions() As String
        Dim settings As String = String.Empty
        Dim sql As String = "Select ReceiptOnOffOptions From [Setup2] Where [ID]>0"
        Dim s As String = String.Empty
        If get_dreader_onevalue(sql, s) Then
            Return s
        End If
        Return settings
    End Function
    ''' <summary>
    ''' Uses the Long overload of get_dreader_onevalue, so Null becomes 0 before
    ''' _Convert.Long2Boolean runs. A missing Setup2 row gives False.
    ''' </summary>
    Public Function Setup2_GetUPSAP_Enabled() As Boolean
        Dim sql As String = "SELECT [Enable_UPS_AP] FROM [Setup2] WHERE [ID] > 0"
        Dim s As Long
        If get_dreader_onevalue(sql, s) Then
            Return _Convert.Long2Boolean(s)
        End If
        Return False
    End Function
    ''' <summary>
    ''' Works like Setup2_GetUPSAP_Enabled, but for the Enable_FedEx_HAL column.
    ''' </summary>
    Public Function Setup2_GetFedExHAL_Enabled() As Boolean
        Dim sql As String = "SELECT [Enable_FedEx_HAL] FROM [Setup2] WHERE [ID] > 0"
        Dim s As Long
        If get_dreader_onevalue(sql, s) Then
            Return _Convert.Long2Boolean(s)
        End If
        Return False
    End Function
    ''' <summary>
    ''' Both IDs are cleared first, so they are empty when Setup2 has no row. The reader is closed
    ''' with this module's Close_dreader, which also sets it to Nothing.
    ''' </summary>
    Public Function Setup2_GetFedExHAL_IDs(ByRef locationID As String, ByRef agentID As String) As Boolean
        locationID = String.Empty
        agentID = String.Empty
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Dim sql As String = "SELECT [FedExHAL_LocationID], [FedExHAL_AgentID] FROM [Setup2] WHERE [ID] > 0"
        Setup2_GetFedExHAL_IDs = get_dreader(sql, dreader, True)
        If Setup2_GetFedExHAL_IDs Then
            locationID = _Convert.Null2DefaultValue(dreader("FedExHAL_LocationID"), "")
            agentID = _Convert.Null2DefaultValue(dreader("FedExHAL_AgentID"), "")
        End If
        Close_dreader(dreader)
    End Function
    ''' <summary>
    ''' Returns an open reader over the sql2contact columns for one ID, not yet advanced. True means
    ''' a matching contact exists; the caller calls Read and closes the reader.
    ''' </summary>
    Public Function Contacts_GetAddress(ByVal contactID As Long, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = sql2contact & " Where [ID] = " & contactID.ToString
        Contacts_GetAddress = get_dreader(sql2exe, dreader, False)
    End Function
    ''' <summary>
    ''' Runs the same lookup by exact Phone text. Single quotes are doubled so they stay inside the
    ''' SQL literal. Contacts that share a phone all appear in the reader.
    ''' </summary>
    Public Function Contacts_GetAddress(ByVal phone As String, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = sql2contact & " Where [Phone] = '" & Replace(phone, "'", "''") & "'"
        Contacts_GetAddress = get_dreader(sql2exe, dreader, False)
    End Function
    ''' <summary>
    ''' Reloads objContact from Contacts by its current ContactID, overwriting the address fields; a
    ''' Null Country becomes United States. The result is True only when a row was found and the ID
    ''' read back is above zero. With no matching row, the fields stay as they were and the result
    ''' is False.
    ''' </summary>
    Public Function Contacts_GetAddress(ByRef objContact As CommonShip._baseContact) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        If Contacts_GetAddress(objContact.ContactID, dreader) Then
            If dreader.Read Then
                With objContact
                    .ContactID = _Convert.Null2DefaultValue(dreader("ID"), "")
                    .Country = _Convert.Null2DefaultValue(dreader("Country"), "United States")
                    .CompanyName = _Convert.Null2DefaultValue(dreader("Name"), "")
                    .FName = _Convert.Null2DefaultValue(dreader("FName"), "")
                    .LName = _Convert.Null2DefaultValue(dreader("LName"), "")
                    .Addr1 = _Convert.Null2DefaultValue(dreader("Addr1"), "")
                    .Addr2 = _Convert.Null2DefaultValue(dreader("Addr2"), "")
                    .City = _Convert.Null2DefaultValue(dreader("City"), "")
                    .State = _Convert.Null2DefaultValue(dreader("State"), "")
                    .Zip = _Convert.Null2DefaultValue(dreader("Zip"), "")
                    .Tel = _Convert.Null2DefaultValue(dreader("Phone"), "")
                    .Fax = _Convert.Null2DefaultValue(dreader("Fax"), "")
                    .Residential = _Convert.Null2DefaultValue(dreader("Residential"), "")
                    .Email = _Convert.Null2DefaultValue(dreader("EMail"), "")
                End With
            End If
            Contacts_GetAddress = objContact.ContactID > 0
        End If
        dreader.Close()
    End Function
    ''' <summary>
    ''' Appends ID and Name pairs, sorted by name, to the list passed in. The list is not cleared
    ''' first, so calling twice doubles the entries. With an empty Contacts table it adds nothing
    ''' and returns False.
    ''' </summary>
    Public Function Contacts_GetCompanyNames(ByRef obj As List(Of _baseContact)) As Boolean
        Dim sql2exe As String = "Select [ID], [Name] From Contacts Order by [Name]"
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Contacts_GetCompanyNames = get_dreader(sql2exe, dreader, False)
        If Contacts_GetCompanyNames Then
            Do While dreader.Read
                Dim objContact As New _baseContact
                With objContact
                    .ContactID = _Convert.Null2DefaultValue(dreader("ID"), 0)
                    .CompanyName = _Convert.Null2DefaultValue(dreader("Name"), "")
                End With
                obj.Add(objContact)
            Loop
        End If
        _Connection.CloseDataReader(dreader)
    End Function
    ''' <summary>
    ''' Reader version of the same query, left open and not advanced for the caller.
    ''' </summary>
    Public Function Contacts_GetCompanyNames(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = "Select [ID], [Name] From Contacts Order by [Name]"
        Contacts_GetCompanyNames = get_dreader(sql2exe, dreader, False)
    End Function
    ''' <summary>
    ''' Prefix search: Like 'v%' matches names that start with v, so v = Ac matches Acme and Acorn.
    ''' Quotes in v are doubled.
    ''' </summary>
    Public Function Contacts_GetCompanyNames(ByVal v As String, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = "Select [ID], [Name] From Contacts Where [Name] Like '" & Replace(v, "'", "''") & "%' Order by [Name]"
        Contacts_GetCompanyNames = get_dreader(sql2exe, dreader, False)
    End Function
    ''' <summary>
    ''' Returns the Country text of one contact, or empty text when the contact does not exist or
    ''' the value is Null. Setup_GetAddress_StoreOwner relies on that empty result to fall back to
    ''' United States.
    ''' </summary>
    Public Function Contacts_GetCountryName(ByVal contactID As Long) As String
        Dim Country As String = String.Empty
        Dim sql As String = "Select [Country] From Contacts Where [ID] = " & contactID.ToString
        Dim v As String = String.Empty
        If get_dreader_onevalue(sql, v) Then
            Country = v
        End If
        Return Country
    End Function
    ''' <summary>
    ''' Count(ID) returns a single row even for an empty table, so the first column is read
    ''' directly. An empty table gives 0.
    ''' </summary>
    Public Function Contacts_GetContactsCount() As Long
        Dim count As Long = 0
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Dim sql As String = "Select Count(ID) From Contacts"
        If get_dreader(sql, dreader, True) Then
            count = dreader(0)
        End If
        _Connection.CloseDataReader(dreader)
        Return count
    End Function
    ''' <summary>
    ''' Builds one INSERT into Contacts through sqlINSERT. Only the first Qry_INSERT call has the
    ''' fourth argument True and passes the Contacts table. The last call has the fifth argument
    ''' True, and its returned text is what gets executed, so new fields belong before it. Name
    ''' falls back to LNameFName when there is no company, and International is written only for
    ''' countries other than United States. Class is Shipper or Consignee depending on CLASS_TYPE,
    ''' and the three date fields are set to today.
    ''' </summary>
    Public Function Contacts_AddNew(ByRef obj As CommonShip._baseContact) As Boolean
        Dim sql2exe As String = String.Empty
        Dim s As New sqlINSERT
        Dim errjunk As String = String.Empty
        With s
            .Qry_INSERT("Country", obj.Country, .TXT_, True, False, "Contacts", 1)
            If "United States" <> obj.Country Then
                .Qry_INSERT("International", Convert.ToString(True), .NUM_, False, False, "SORZHLP", 1)
            End If
            If String.Empty = obj.CompanyName Then
                .Qry_INSERT("Name", obj.LNameFName, .TXT_, False, False, "SORZHLP", 1)
            Else
                .Qry_INSERT("Name", obj.CompanyName, .TXT_, False, False, "SORZHLP", 1)
            End If
            .Qry_INSERT("FName", obj.FName, .TXT_, False, False, "SORZHLP", 1)
            .Qry_INSERT("LName", obj.LName, .TXT_, False, False, "SORZHLP", 1)
            .Qry_INSERT("Addr1", obj.Addr1, .TXT_, False, False, "SORZHLP", 1)
            .Qry_INSERT("Addr2", obj.Addr2, .TXT_, False, False, "SORZHLP", 1)
            .Qry_INSERT("City", obj.City, .TXT_, False, False, "SORZHLP", 1)
            .Qry_INSERT("State", obj.State, .TXT_, False, False, "SORZHLP", 1)
            .Qry_INSERT("Zip", obj.Zip, .TXT_, False, False, "SORZHLP", 1)
            .Qry_INSERT("FullAddress", obj.Address, .TXT_, False, False, "SORZHLP", 1)
            If obj.CLASS_TYPE = obj.TYPE_SHIPPER Then
                .Qry_INSERT("Class", "Shipper", .TXT_, False, False, "SORZHLP", 1)
            Else
                .Qry_INSERT("Class", "Consignee", .TXT_, False, False, "SORZHLP", 1)
            End If
            ' A 10-character phone or fax is reformatted and written back onto obj before it goes
            ' into the SQL. For example, 5551234567 becomes 555-123-4567. Dashes are stripped
            ' before Long.Parse, so any other non-digit character makes the parse throw.
            If 10 = obj.Tel.Length Then
                obj.Tel = String.Format("{0:###-###-####}", Long.Parse(obj.Tel.Replace("-", "")))
            End If
            If 10 = obj.Fax.Length Then
                obj.Fax = String.Format("{0:###-###-####}", Long.Parse(obj.Fax.Replace("-", "")))
            End If
            .Qry_INSERT("Phone", obj.Tel, .TXT_, False, False, "SORZHLP", 1)
            .Qry_INSERT("Fax", obj.Fax, .TXT_, False, False, "SORZHLP", 1)
            .Qry_INSERT("Residential", Convert.ToString(obj.Residential), .NUM_, False, False, "SORZHLP", 1)
            .Qry_INSERT("FirstDate", CommonCode._Convert.Date2String(Today), .DTE_, False, False, "SORZHLP", 1)
            .Qry_INSERT("LastDate", CommonCode._Convert.Date2String(Today), .DTE_, False, False, "SORZHLP", 1)
            .Qry_INSERT("LastContactDate", CommonCode._Convert.Date2String(Today), .DTE_, False, False, "SORZHLP", 1)
            .Qry_INSERT("UniqueID", obj.UniqueID, .TXT_, False, False, "SORZHLP", 1)
            sql2exe = .Qry_INSERT("EMail", obj.Email, .TXT_, False, True, "SORZHLP", 1)
            Contacts_AddNew = execute_cmd(sql2exe)
        End With
    End Function
    ''' <summary>
    ''' Builds the UPDATE the same way as Contacts_AddNew. Only the first call, with the fourth
    ''' argument True, passes the Contacts table and the [ID]= filter; the later calls pass other
    ''' table and filter arguments with that flag False. International is written as True or False
    ''' here. AR is included only when isAccount2Update is True. No date columns change;
    ''' Contacts_UpdateLastDateOfUse handles LastContactDate.
    ''' </summary>
    Public Function Contacts_Update(ByRef obj As CommonShip._baseContact, Optional ByVal isAccount2Update As Boolean = False) As Boolean
        Dim sql2exe As String = String.Empty
        Dim s As New sqlUpdate
        Dim errjunk As String = String.Empty
        With s
            .Qry_UPDATE("Country", obj.Country, .TXT_, True, False, "Contacts", "[ID]=" & obj.ContactID.ToString, 1)
            If "United States" <> obj.Country Then
                .Qry_UPDATE("International", Convert.ToString(True), .NUM_, False, False, "UNITS", "VLUID <> 0", 1)
            Else
                .Qry_UPDATE("International", Convert.ToString(False), .NUM_, False, False, "UNITS", "VLUID <> 0", 1)
            End If
            If String.Empty = obj.CompanyName Then
                .Qry_UPDATE("Name", obj.LNameFName, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            Else
                .Qry_UPDATE("Name", obj.CompanyName, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            End If
            .Qry_UPDATE("FName", obj.FName, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("LName", obj.LName, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("Addr1", obj.Addr1, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("Addr2", obj.Addr2, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("City", obj.City, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("State", obj.State, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("Zip", obj.Zip, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("FullAddress", obj.Address, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            If obj.CLASS_TYPE = obj.TYPE_SHIPPER Then
                .Qry_UPDATE("Class", "Shipper", .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            Else
                .Qry_UPDATE("Class", "Consignee", .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            End If
            If 10 = obj.Tel.Length Then
                obj.Tel = String.Format("{0:###-###-####}", Long.Parse(obj.Tel.Replace("-", "")))
            End If
            If 10 = obj.Fax.Length Then
                obj.Fax = String.Format("{0:###-###-####}", Long.Parse(obj.Fax.Replace("-", "")))
            End If
            .Qry_UPDATE("Phone", obj.Tel, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("Fax", obj.Fax, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("Residential", Convert.ToString(obj.Residential), .NUM_, False, False, "UNITS", "VLUID <> 0", 1)
            If isAccount2Update Then
                .Qry_UPDATE("AR", obj.AccountNumber, .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            End If
            sql2exe = .Qry_UPDATE("EMail", obj.Email, .TXT_, False, True, "UNITS", "VLUID <> 0", 1)
            Contacts_Update = execute_cmd(sql2exe)
        End With
    End Function
    ''' <summary>
    ''' Stamps LastContactDate with today's date for one contact. A single Qry_UPDATE call both
    ''' starts and finishes the statement, since both flags are True. An unknown ID returns False.
    ''' </summary>
    Public Function Contacts_UpdateLastDateOfUse(ByVal contactID As Long) As Boolean
        Dim isUpd As Boolean = False
        Dim s As New sqlUpdate
        Dim sql2exe As String = s.Qry_UPDATE("LastContactDate", CommonCode._Convert.Date2String(Today), s.DTE_, True, True, "Contacts", "[ID]=" & contactID.ToString, 1)
        isUpd = execute_cmd(sql2exe)
        s = Nothing
        Return isUpd
    End Function
    ''' <summary>
    ''' Deletes only the Contacts row; payments, transactions and manifest rows are removed by the
    ''' separate Contacts_Delete_* methods.
    ''' </summary>
    Public Function Contacts_Delete(ByVal contactID As Long) As Boolean
        Dim isDeleted As Boolean = False
        Dim sql2exe As String = "Delete * From Contacts Where [ID]=" & contactID.ToString
        isDeleted = execute_cmd(sql2exe)
        Return isDeleted
    End Function
    ''' <summary>
    ''' For each distinct invoice number among this contact's Cash transactions, deletes the
    ''' Payments rows for that invoice and then the contact's Transactions rows for it. The deletes
    ''' run while the reader is still open. The result is True whenever no exception occurs, even if
    ''' nothing matched.
    ''' </summary>
    Public Function Contacts_Delete_Payments(ByVal contactID As Long) As Boolean
        Dim isDeleted As Boolean = False
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Dim sql2exe As String = "Select Distinct NumericInvoiceNumber From Transactions where [AcctNum] = 'Cash' And  [SoldTo] = " & contactID.ToString
        If get_dreader(sql2exe, dreader, False) Then
            Do While dreader.Read
                sql2exe = "Delete * From Payments Where NumericInvoiceNumber = " & dreader(0).ToString
                execute_cmd(sql2exe)
                Contacts_Delete_Transactions(contactID, dreader(0).ToString)
            Loop
        End If
        _Connection.CloseDataReader(dreader)
        isDeleted = True
        Return isDeleted
    End Function
    ''' <summary>
    ''' Deletes the Transactions rows of one invoice for one contact. invoiceNo is placed into the
    ''' SQL as the text read from the numeric column.
    ''' </summary>
    Private Function Contacts_Delete_Transactions(ByVal contactID As Long, ByVal invoiceNo As String) As Boolean
        Dim isDeleted As Boolean = False
        Dim sql2exe As String = "Delete * From Transactions Where [NumericInvoiceNumber] = " & invoiceNo & " And [SoldTo] = " & contactID.ToString
        Return execute_cmd(sql2exe)
    End Function
    ''' <summary>
    ''' Removes manifest rows where the contact is the consignee (CID); the next method does the
    ''' same for the shipper column SID. Both return False when no row matched.
    ''' </summary>
    Public Function Contacts_Delete_ManifestConsignee(ByVal contactID As Long) As Boolean
        Dim sql2exe As String = "Delete * From Manifest Where CID = " & contactID.ToString
        Return execute_cmd(sql2exe)
    End Function
    Public Function Contacts_Delete_ManifestShipper(ByVal contactID As Long) As Boolean
        Dim sql2exe As String = "Delete * From Manifest Where SID = " & contactID.ToString
        Return execute_cmd(sql2exe)
    End Function
    ''' <summary>
    ''' Order By 2 sorts by the second selected column, Lookup, so countries come back
    ''' alphabetically. The reader is not advanced.
    ''' </summary>
    Public Function CountryLookup_GetCountry(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = "Select [ID], [Lookup] From CountryLookup Order By 2"
        CountryLookup_GetCountry = get_dreader(sql2exe, dreader, False)
    End Function
    ''' <summary>
    ''' Looks up the contact ID by UniqueID. When no row matches, obj.ContactID keeps the value it
    ''' had on entry and the result reflects that earlier value. A caller passing ContactID 0
    ''' therefore gets False for a missing contact.
    ''' </summary>
    Public Function Contacts_GetContactID(ByRef obj As CommonShip._baseContact) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Dim sql2exe As String = "Select [ID] From Contacts Where [UniqueID]='" & Replace(obj.UniqueID, "'", "''") & "'"
        If get_dreader(sql2exe, dreader, False) Then
            If dreader.Read Then
                obj.ContactID = dreader(0)
            End If
        End If
        Contacts_GetContactID = 0 < obj.ContactID
        _Connection.CloseDataReader(dreader)
    End Function
    ''' <summary>
    ''' Returns an unadvanced reader over one Inventory item, matched by exact SKU, including
    ''' WarningQty and Zero.
    ''' </summary>
    Public Function Inventory_GetRentItem(ByVal sku As String, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = "Select SKU, Desc, Department, Sell, Quantity, WarningQty, Zero From Inventory Where SKU = '" & Replace(sku, "'", "''") & "'"
        Inventory_GetRentItem = get_dreader(sql2exe, dreader, False)
    End Function
    ''' <summary>
    ''' Rental items are those whose MaterialsClass is exactly Rental.
    ''' </summary>
    Public Function Inventory_GetRentItems(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = "Select SKU, Desc, Sell, Quantity, Department From Inventory Where MaterialsClass = 'Rental'"
        Inventory_GetRentItems = get_dreader(sql2exe, dreader, False)
    End Function
    ''' <summary>
    ''' Sets Quantity to qty for the SKU in a single-field UPDATE. The stored value is replaced, not
    ''' increased. False means no row has that SKU.
    ''' </summary>
    Public Function Inventory_UpdateQuantity(ByVal sku As String, ByVal qty As Long) As Boolean
        Dim s As New sqlUpdate
        Dim sql2exe As String = s.Qry_UPDATE("Quantity", qty.ToString, s.NUM_, True, True, tblInventory, "SKU='" & Replace(sku, "'", "''") & "'", 1)
        Inventory_UpdateQuantity = execute_cmd(sql2exe)
        s = Nothing
    End Function
    ''' <summary>
    ''' ContentID is compared as a quoted string: content 12 gives [ContentID] = '12'. Rows come
    ''' back in ID order.
    ''' </summary>
    Public Function PackMaster_GetSKU(ByVal contentID As Long, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = "SELECT [SKU],[Department],[ExtPrice] FROM PackMaster WHERE [ContentID] = '" & contentID.ToString & "' Order by [ID]"
        PackMaster_GetSKU = get_dreader(sql2exe, dreader, False)
    End Function
    Public Function PackMaster_GetPackageDetails(ByVal contentID As Long, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = "SELECT PackMaster.* FROM PackMaster WHERE [ContentID] = '" & contentID.ToString & "' Order by [ID]"
        PackMaster_GetPackageDetails = get_dreader(sql2exe, dreader, False)
    End Function
    ''' <summary>
    ''' Returns True when at least one PackMaster row has this SKU. The reader serves only the
    ''' HasRows check and is closed right away.
    ''' </summary>
    Public Function PackMaster_IsExistSKU(ByVal SKU As String) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Dim sql As String = "Select [SKU] From PackMaster Where [SKU]='" & _Controls.Replace(SKU, "'", "''") & "'"
        PackMaster_IsExistSKU = get_dreader(sql, dreader, False)
        _Connection.CloseDataReader(dreader)
    End Function
    ''' <summary>
    ''' Updates Description and Department on the PackMaster rows with this SKU. The first call
    ''' passes tblPackMaster and the SKU filter; the second returns the SQL that is executed.
    ''' Returns False when no row has the SKU.
    ''' </summary>
    Public Function PackMaster_UpdateSKU(ByVal SKU As String, ByVal skuDesc As String, ByVal unitDepartment As String) As Boolean
        Dim sqlupd As New sqlUpdate
        Dim isUpdated As Boolean
        Dim sql2exe As String = String.Empty
        With sqlupd
            .Qry_UPDATE("Description", skuDesc, .TXT_, True, False, tblPackMaster, "[SKU]='" & _Controls.Replace(SKU, "'", "''") & "'", 1)
            sql2exe = .Qry_UPDATE("Department", unitDepartment, .TXT_, False, True, "UNITS", "VLUID <> 0", 1)
            isUpdated = execute_cmd(sql2exe)
        End With
        sqlupd = Nothing
        Return isUpdated
    End Function
    ''' <summary>
    ''' CID is compared as a number here, unlike the quoted ContentID in the PackMaster queries.
    ''' </summary>
    Public Function Contents_GetPackageDetails(ByVal contentID As Long, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = "SELECT Contents.* FROM Contents WHERE [CID] = " & contentID.ToString
        Contents_GetPackageDetails = get_dreader(sql2exe, dreader, False)
    End Function
    ''' <summary>
    ''' Finds the CID of the Contents row whose Category equals tempCID. CID is reset to 0 first, so
    ''' no match returns False with CID 0.
    ''' </summary>
    Public Function Contents_GetCID(ByVal tempCID As String, ByRef CID As Long) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        CID = 0
        Dim sql2exe As String = "Select [CID] From Contents Where Category = '" & Replace(tempCID, "'", "''") & "'"
        If get_dreader(sql2exe, dreader, True) Then
            CID = dreader(0)
        End If
        Contents_GetCID = CID > 0
        _Connection.CloseDataReader(dreader)
    End Function
    ''' <summary>
    ''' Reader counterpart of Load_DataSet_Fragility over the same table.
    ''' </summary>
    Public Function PackMasterSetup_GetFragility(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exe As String = "SELECT * FROM PackMasterFragility"
        PackMasterSetup_GetFragility = get_dreader(sql2exe, dreader, False)
    End Function
    ''' <summary>
    ''' Reads TaxRate for the county from the first matching row. taxValue starts at 0.0, so an
    ''' unknown county returns False with 0.
    ''' </summary>
    Public Function CountyTaxes_GetDefaultTaxValue_ByDefaultCounty(ByVal countyName As String, ByRef taxValue As Double) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Dim sql As String = "SELECT [TaxRate] FROM [CountyTaxes] WHERE [County] = '" & Replace(countyName, "'", "''") & "'"
        taxValue = 0.0
        CountyTaxes_GetDefaultTaxValue_ByDefaultCounty = get_dreader(sql, dreader, True)
        If CountyTaxes_GetDefaultTaxValue_ByDefaultCounty Then
            taxValue = dreader(0)
        End If
        _Connection.CloseDataReader(dreader)
    End Function
    ''' <summary>
    ''' Selects the distinct names of departments flagged Taxable; the reader is left for the
    ''' caller.
    ''' </summary>
    Public Function Departments_GetAllTaxableDepartmentNames(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql As String = "SELECT Distinct [Department] FROM [Departments] WHERE [Taxable] = True"
        Departments_GetAllTaxableDepartmentNames = get_dreader(sql, dreader, False)
    End Function
    ''' <summary>
    ''' Returns the mailbox holder's name, or empty text when the mailbox number is unknown or the
    ''' name is Null.
    ''' </summary>
    Public Function Mailbox_GetName(ByVal mailboxno As Long) As String
        Dim mailboxName As String = String.Empty
        Dim v As String = String.Empty
        Dim sql As String = "Select [Name] From Mailbox Where [MailboxNumber] = " & mailboxno.ToString
        If get_dreader_onevalue(sql, v) Then
            mailboxName = v
        End If
        Return mailboxName
    End Function
    ''' <summary>
    ''' Returns EndDate for the mailbox. An unknown mailbox gives Nothing, which for a Date is
    ''' Date.MinValue, while a Null EndDate gives today, so callers can tell the two apart.
    ''' </summary>
    Public Function Mailbox_GetExpirationDate(ByVal mailboxno As Long) As Date
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Dim expdate As Date = Nothing
        Dim sql As String = "Select [EndDate] From Mailbox Where [MailboxNumber] = " & mailboxno.ToString
        If get_dreader(sql, dreader, True) Then
            expdate = _Convert.Null2DefaultValue(dreader(0), Date.Today)
        End If
        _Connection.CloseDataReader(dreader)
        Return expdate
    End Function
    ''' <summary>
    ''' Same lookup, but also returns Rented; a Null Rented reads as False and a Null EndDate as
    ''' today. When the mailbox does not exist, both ByRef values keep their incoming contents and
    ''' the result is False.
    ''' </summary>
    Public Function Mailbox_GetExpirationDate(ByVal mailboxno As Long, ByRef expdate As Date, ByRef isRented As Boolean) As Boolean
        Dim dreader As OleDb.OleDbDataReader = Nothing
        Mailbox_GetExpirationDate = False
        Dim sql As String = "Select [EndDate], [Rented] From Mailbox Where [MailboxNumber] = " & mailboxno.ToString
        Mailbox_GetExpirationDate = get_dreader(sql, dreader, True)
        If Mailbox_GetExpirationDate Then
            isRented = _Convert.Null2DefaultValue(dreader("Rented"), False)
            expdate = _Convert.Null2DefaultValue(dreader("EndDate"), Date.Today)
        End If
        _Connection.CloseDataReader(dreader)
    End Function
    ''' <summary>
    ''' Unions two joins of MBXNamesList with Contacts. Entries with their own Name use it, and
    ''' entries with an empty Name fall back to the contact's Name, so each row carries a display
    ''' name in MboxName. Order by 2 sorts on MboxName, and Union drops exact duplicate rows. The
    ''' reader is left open and not advanced.
    ''' </summary>
    Public Function Mailbox_GetNameList(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim isExist As Boolean = False
        Dim sql As String = "SELECT MBXNamesList.MBX as MboxNo, MBXNamesList.Name as MboxName, Contacts.EMail as MboxEmail, Contacts.CellPhone, Contacts.CellDomain FROM MBXNamesList INNER JOIN Contacts ON MBXNamesList.CID = Contacts.ID Where MBXNamesList.Name <> '' Union SELECT MBXNamesList.MBX as MboxNo, Contacts.Name as MboxName, Contacts.EMail as MboxEmail, Contacts.CellPhone, Contacts.CellDomain FROM MBXNamesList INNER JOIN Contacts ON MBXNamesList.CID = Contacts.ID Where MBXNamesList.Name = '' Order by 2"
        If get_dreader(sql, dreader, False) Then
            isExist = True
        End If
        Mailbox_GetNameList = isExist
    End Function
    ''' <summary>
    ''' Same union limited to one mailbox and without the MBX column, so Order by 1 sorts on
    ''' MboxName.
    ''' </summary>
    Public Function Mailbox_GetNameList(ByVal mailboxno As Long, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim isExist As Boolean = False
        Dim sql As String = "SELECT MBXNamesList.Name as MboxName, Contacts.EMail as MboxEmail, Contacts.CellPhone, Contacts.CellDomain FROM MBXNamesList INNER JOIN Contacts ON MBXNamesList.CID = Contacts.ID WHERE MBXNamesList.MBX = " & mailboxno.ToString & " And MBXNamesList.Name <> '' Union SELECT Contacts.Name as MboxName, Contacts.EMail as MboxEmail, Contacts.CellPhone, Contacts.CellDomain FROM MBXNamesList INNER JOIN Contacts ON MBXNamesList.CID = Contacts.ID WHERE MBXNamesList.MBX = " & mailboxno.ToString & " And MBXNamesList.Name = '' Order by 1"
        If get_dreader(sql, dreader, False) Then
            isExist = True
        End If
        Mailbox_GetNameList = isExist
    End Function
    ''' <summary>
    ''' Returns the Shipper# for a service abbreviation from Master, or empty text when none
    ''' matches. Because serviceAbbr is ByVal, using it as the output variable leaves the caller's
    ''' argument unchanged.
    ''' </summary>
    Public Function Master_Get_ShipperNo(ByVal serviceAbbr As String) As String
        Dim shipperno As String = String.Empty
        Dim value As String = String.Empty
        Dim sql As String = "Select [Shipper#] From Master Where [SERVICE] = '" & Replace(serviceAbbr, "'", "''") & "'"
        If get_dreader_onevalue(sql, serviceAbbr) Then
            shipperno = serviceAbbr
        End If
        Return shipperno
    End Function
    ''' <summary>
    ''' Reader over one invoice's line items in ID order, including the four sales tax columns.
    ''' </summary>
    Public Function Transactions_GetInvoiceData(ByVal invoiceNo As Long, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql As String = "SELECT [SKU], [Desc], UnitPrice, [Qty], ExtPrice, STax, STax1, STax2, STax3 FROM Transactions Where NumericInvoiceNumber =  " & invoiceNo.ToString & " Order by [ID]"
        Return get_dreader(sql, dreader, False)
    End Function
    ''' <summary>
    ''' Reader over one invoice's payment rows in ID order, with account, card, check and amount
    ''' columns.
    ''' </summary>
    Public Function Payments_GetInvoiceData(ByVal invoiceNo As Long, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql As String = "SELECT AcctName, AcctNum, SalesRep, [Date], [Time], [CCNum], [CardName], [NameOnCheck], [CheckNum], [Paid], [Payment]  FROM Payments Where NumericInvoiceNumber =  " & invoiceNo.ToString & " Order by [ID]"
        Return get_dreader(sql, dreader, False)
    End Function
End Module
