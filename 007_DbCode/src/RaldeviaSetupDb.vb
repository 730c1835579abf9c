''' <summary>
''' Loads the carrier setup tables of an Access database into one shared DataSet, one DataTable per
''' query, and writes edited rows back. Each Load_DataSet_ method runs a fixed join through
''' get_dset, which stores the result under a table name. Those names later decide, in
''' Save_DataSetChanges, whether a table's rows are written by Update_Carriers or by
''' Update_CarrierSettings. path2db must be set before any call, because every query and update
''' opens the database through it. Callers read or edit tables through Get_DataTable or Get_DataSet,
''' check IsModified_SetupData, and then call Save_DataSetChanges, which accepts the saved rows so
''' they are not sent again.
''' </summary>
Public Module RaldeviaSetupDb
    ''' <summary>
    ''' Path of the database file that every reader, loader, command and update in this module
    ''' passes to the connection helpers; it is read on each call, so changing it redirects later
    ''' calls only.
    ''' </summary>
    Public Property path2db As System.String

    ''' <summary>
    ''' Shared by every Load_DataSet_ method, by the save path and by Get_DataSet, so all loaded
    ''' tables and their pending row changes live in this one instance for the module's lifetime.
    ''' </summary>
    Private dset As New System.Data.DataSet
    ''' <summary>
    ''' One adapter serves both loading and saving; each Update_ method replaces its UpdateCommand
    ''' before calling Update, so the command left on it is always the one from the most recent
    ''' update.
    ''' </summary>
    Private dadapter As New System.Data.OleDb.OleDbDataAdapter

#Region "local private classes"
    ''' <summary>
    ''' Opens a reader for the query and returns HasRows, or, when is2read is True, the result of
    ''' the first Read, which leaves the reader positioned on the first row. The reader is left open
    ''' and the caller must close it.
    ''' </summary>
    Private Function get_dreader(
                    ByVal sql2exe As String _
                    , ByRef dreader As System.Data.OleDb.OleDbDataReader _
                    , Optional ByVal is2read As Boolean = False _
                    ) As Boolean
        '''''''''''''''''
        Dim return_ As Boolean
        Dim msg2user As String = String.Empty


        ' A False result from the connection helper means the query could not run; that case
        ' becomes an exception instead of a False return, so False from this function only ever
        ' means "no rows".
        If CommonCode._Connection.GetDataReader(CommonCode._Connection._ACCESS_DB, path2db, sql2exe, dreader, msg2user, String.Empty) Then
            return_ = dreader.HasRows

            If is2read Then return_ = dreader.Read
        Else
            Throw New ArgumentException(msg2user)
        End If

        Return return_
    End Function

    ''' <summary>
    ''' Fills (or refills) the DataTable named dtableName in the shared dset with the query's rows.
    ''' The name given here is the key that Get_DataTable and Save_DataSetChanges use later.
    ''' </summary>
    Private Function get_dset(
                ByVal dtableName As String _
               , ByVal sql2exe As String _
               ) As Boolean
        '''''''''''''''
        Dim msg2user As System.String = String.Empty
        Dim return_ As Boolean
        '''''''''''''''''''
        return_ = CommonCode._DataSet.Load_DataTable(1 _
                                                    , dtableName _
                                                    , path2db _
                                                    , sql2exe _
                                                    , dset _
                                                    , dadapter _
                                                    , msg2user _
                                                    , True _
                                                    )
        ' The exception is raised only when loading failed and a message came back; a failed load
        ' with an empty message returns False without throwing.
        If Not return_ AndAlso 0 < msg2user.Length Then
            Throw New ArgumentException(msg2user)
        End If

        Return return_
    End Function

    ''' <summary>
    ''' Returns True only when the statement affected at least one row; a statement that runs but
    ''' matches nothing returns False, and a statement that cannot run throws ArgumentException with
    ''' the helper's message.
    ''' </summary>
    Public Function Execute_cmd(ByVal sql2exe As String _
                                ) As Boolean
        '''''''''''''''''
        Dim msg2user As String = String.Empty
        Dim num_ As Integer = 0
        Dim return_ As Boolean

        If CommonCode._Connection.ExecuteCommand(CommonCode._Connection._ACCESS_DB, path2db, sql2exe, num_, msg2user, String.Empty) Then
            return_ = num_ > 0
        Else
            Throw New ArgumentException(msg2user)
        End If

        Return return_
    End Function

#End Region

#Region " Public Function "
    ''' <summary>
    ''' Looks up a table already loaded into the shared dset by name and passes it back through
    ''' dtable; nothing is queried from the database, so the matching Load_DataSet_ method must have
    ''' been called first.
    ''' </summary>
    Public Function Get_DataTable(ByVal dtableName As String _
                                  , ByRef dtable As System.Data.DataTable _
                                  ) As System.Boolean
        '''''''''''''''''
        Dim return_ As Boolean

        return_ = CommonCode._DataSet.IsExist_DataTable(dset, dtableName, dtable)

        Return return_
    End Function

    ''' <summary>
    ''' Writes the command text to the debug output, then one line per parameter in the form " name
    ''' = value (DbType SourceVersion SourceColumn)", which shows which row column and row version
    ''' each placeholder is bound to.
    ''' </summary>
    Public Sub Print_Command(ByVal cmd As System.Data.IDbCommand)
        '''''''''''''''''''''''
        Dim dparam As System.Data.IDbDataParameter

        CommonCode._Debug.Print_(New String() {cmd.CommandText})
        For Each dparam In cmd.Parameters
            CommonCode._Debug.Print_(New String() {String.Format(" {0} = {1} ({2} {3} {4})" _
                                                                 , dparam.ParameterName _
                                                                 , dparam.Value _
                                                                 , dparam.DbType _
                                                                 , dparam.SourceVersion _
                                                                 , dparam.SourceColumn)})
        Next
    End Sub

    ''' <summary>
    ''' Reports whether the shared dset holds pending changes. After a successful
    ''' Save_DataSetChanges the written rows have been accepted, so they no longer count here.
    ''' </summary>
    Public Function IsModified_SetupData() As Boolean
        '''''''''''''''''
        Dim return_ As Boolean

        return_ = CommonCode._DataSet.IsModified(dset)
        Return return_
    End Function

    ''' <summary>
    ''' Returns the shared instance itself, not a copy, so edits made by the caller are the ones
    ''' Save_DataSetChanges later writes.
    ''' </summary>
    Public Function Get_DataSet() As System.Data.DataSet
        '''''''''''''''''''
        Return dset
    End Function

#End Region

#Region "TO LOAD DataTables by tableName"

    Public Function Load_DataSet_Carriers() As Boolean
        '''''''''''''''''
        Dim return_ As Boolean

        ' Loads the whole Carriers table, including disabled carriers; saving this table goes
        ' through Update_Carriers by its name.
        return_ = get_dset("Carriers" _
                           , "SELECT * FROM Carriers" _
                           )
        Return return_
    End Function

    Public Function Load_DataSet_CarrierServices() As Boolean
        '''''''''''''''''''
        Dim return_ As Boolean
        Dim sql_Command As String

        sql_Command = "SELECT Carriers.[3rdPartyIns], Carriers.CarrierName" _
                    & ", CarrierServices.CarrierID, CarrierServices.ServiceID" _
                    & ", CarrierServices.ServiceABBR, CarrierServices.ServiceName" _
                    & ", CarrierServices.ServiceCommitment, CarrierServices.ServiceZoneTable" _
                    & ", CarrierServices.AirService, CarrierServices.ServiceCode" _
                    & ", CarrierServices.ServiceTypeID, CarrierServiceTypes.ServiceTypeName" _
                    & ", CarrierServices.Disabled" _
                    & " FROM CarrierServiceTypes INNER JOIN (Carriers INNER JOIN CarrierServices" _
                    & " ON Carriers.CarrierID = CarrierServices.CarrierID)" _
                    & " ON CarrierServiceTypes.ServiceTypeID = CarrierServices.ServiceTypeID" _
                    & " WHERE Carriers.Disabled = False" _
                    & " ORDER BY CarrierServices.CarrierID, CarrierServices.ServiceOrderNo"

        ' Only services of carriers that are not disabled are included, in each carrier's
        ' ServiceOrderNo order. Disabled services are still listed, so their Disabled flag can be
        ' edited and saved through Update_Carriers.
        return_ = get_dset("CarrierServices" _
                           , sql_Command _
                           )
        Return return_
    End Function

    Public Function Load_DataSet_CarrierSetupValues() As Boolean
        Dim sql_Command As String

        ' Unlike the other setting loaders, this query has no Disabled filter, so setup values of
        ' disabled carriers are loaded as well.
        sql_Command = "SELECT CarrierSetupValues.CarrierID, Carriers.CarrierName" _
                    & ", CarrierSetupValues.SettingID, CarrierSettings.SettingName" _
                    & ", CarrierSetupValues.SettingValue, CarrierSetupValues.SettingDisabled" _
                    & ", CarrierSettings.SettingDesc" _
                    & " FROM CarrierSettings INNER JOIN (Carriers INNER JOIN CarrierSetupValues" _
                    & " ON Carriers.CarrierID = CarrierSetupValues.CarrierID)" _
                    & " ON CarrierSettings.SettingID = CarrierSetupValues.SettingID" _
                    & " ORDER BY CarrierSetupValues.CarrierID, CarrierSettings.SettingOrderNo"

        Return get_dset("CarrierSetupValues", sql_Command)
    End Function

    Public Function Load_DataSet_CarrierOnOffValues() As Boolean
        Dim sql_Command As String


        ' Joins each on/off value with its carrier and setting name, skipping disabled carriers
        ' and ordering by carrier, then SettingOrderNo.
        sql_Command = "SELECT CarrierOnOffValues.CarrierID, Carriers.CarrierName" _
                    & ", CarrierOnOffValues.SettingID, CarrierSettings.SettingName" _
                    & ", CarrierOnOffValues.SettingValue, CarrierSettings.SettingDesc" _
                    & " FROM Carriers INNER JOIN (CarrierSettings INNER JOIN CarrierOnOffValues" _
                    & " ON CarrierSettings.SettingID = CarrierOnOffValues.SettingID)" _
                    & " ON Carriers.CarrierID = CarrierOnOffValues.CarrierID" _
                    & " WHERE Carriers.Disabled = False" _
                    & " ORDER BY CarrierOnOffValues.CarrierID, CarrierSettings.SettingOrderNo"

        Return get_dset("CarrierOnOffValues", sql_Command)
    End Function

    Public Function Load_DataSet_CarrierFeeValues() As Boolean
        Dim sql_Command As String

        ' Fee rows carry BaseCost and SellPrice instead of a single SettingValue; the table name
        ' "CarrierFeeValues" makes Update_CarrierSettings write those two columns.
        sql_Command = "SELECT CarrierFeeValues.CarrierID, Carriers.CarrierName" _
                    & ", CarrierFeeValues.SettingID, CarrierSettings.SettingName" _
                    & ", CarrierFeeValues.BaseCost, CarrierFeeValues.SellPrice" _
                    & ", CarrierSettings.SettingDesc" _
                    & " FROM CarrierSettings INNER JOIN (Carriers INNER JOIN CarrierFeeValues" _
                    & " ON Carriers.CarrierID = CarrierFeeValues.CarrierID)" _
                    & " ON CarrierSettings.SettingID = CarrierFeeValues.SettingID" _
                    & " WHERE Carriers.Disabled = False" _
                    & " ORDER BY CarrierFeeValues.CarrierID, CarrierSettings.SettingOrderNo"

        Return get_dset("CarrierFeeValues", sql_Command)
    End Function

    Public Function Load_DataSet_CarrierDeclaredValues() As Boolean
        '''''''''''''''''''
        Dim sql_Command As String

        ' Only carriers without third-party insurance are included here; carriers with it are
        ' loaded by Load_DataSet_CarrierDeclaredValues_3rd. Rows are ordered by insurance type
        ' first, then by carrier and setting.
        sql_Command = "SELECT CarrierDeclaredValues.TypeID, InsuranceTypes.TypeName" _
                    & ", CarrierDeclaredValues.CarrierID, Carriers.CarrierName" _
                    & ", CarrierDeclaredValues.SettingID, CarrierSettings.SettingName" _
                    & ", CarrierDeclaredValues.BaseCost, CarrierDeclaredValues.SellPrice" _
                    & ", CarrierSettings.SettingDesc, InsuranceTypes.TypeDesc" _
                    & " FROM CarrierSettings INNER JOIN (Carriers INNER JOIN (InsuranceTypes" _
                    & " INNER JOIN CarrierDeclaredValues ON InsuranceTypes.TypeID =" _
                    & " CarrierDeclaredValues.TypeID)" _
                    & " ON Carriers.CarrierID = CarrierDeclaredValues.CarrierID)" _
                    & " ON CarrierSettings.SettingID = CarrierDeclaredValues.SettingID" _
                    & " WHERE Carriers.Disabled = False AND Carriers.[3rdPartyIns] = False" _
                    & " ORDER BY InsuranceTypes.OrderNo, CarrierDeclaredValues.CarrierID, CarrierSettings.SettingOrderNo"

        Return get_dset("CarrierDeclaredValues", sql_Command)
    End Function

    Public Function Load_DataSet_CarrierDeclaredValues_Tabs() As Boolean
        '''''''''''''''''''
        Dim sql_Command As String

        ' DISTINCT leaves one row per carrier and insurance type pair, for example two types on
        ' one carrier give two rows, however many settings each type has.
        sql_Command = "SELECT DISTINCT CarrierDeclaredValues.CarrierID, Carriers.CarrierName" _
                    & ", CarrierDeclaredValues.TypeID, InsuranceTypes.TypeName" _
                    & ", InsuranceTypes.TypeDesc, InsuranceTypes.OrderNo" _
                    & " FROM Carriers INNER JOIN (InsuranceTypes INNER JOIN CarrierDeclaredValues" _
                    & " ON InsuranceTypes.TypeID = CarrierDeclaredValues.TypeID)" _
                    & " ON Carriers.CarrierID = CarrierDeclaredValues.CarrierID" _
                    & " WHERE Carriers.Disabled = False" _
                    & " ORDER BY CarrierDeclaredValues.CarrierID, InsuranceTypes.OrderNo"

        Return get_dset("CarrierDeclaredValues_Tabs", sql_Command)
    End Function

    Public Function Load_DataSet_CarrierDeclaredValues_3rd() As Boolean
        '''''''''''''''''''
        Dim sql_Command As String

        ' The counterpart of Load_DataSet_CarrierDeclaredValues for carriers whose 3rdPartyIns
        ' flag is True, adding the insurance provider to each row and ordering by provider, then
        ' insurance type and setting.
        sql_Command = "SELECT CarrierDeclaredValues_3rd.ProviderID, InsuranceProviders.ProviderName" _
                    & ", CarrierDeclaredValues_3rd.TypeID, InsuranceTypes.TypeName" _
                    & ", CarrierDeclaredValues_3rd.CarrierID, Carriers.CarrierName" _
                    & ", CarrierDeclaredValues_3rd.SettingID, CarrierSettings.SettingName" _
                    & ", CarrierDeclaredValues_3rd.BaseCost, CarrierDeclaredValues_3rd.SellPrice" _
                    & ", CarrierSettings.SettingDesc, InsuranceProviders.ProviderDesc" _
                    & ", InsuranceTypes.TypeDesc" _
                    & " FROM Carriers INNER JOIN (InsuranceTypes INNER JOIN (InsuranceProviders" _
                    & " INNER JOIN (CarrierSettings INNER JOIN CarrierDeclaredValues_3rd" _
                    & " ON CarrierSettings.SettingID = CarrierDeclaredValues_3rd.SettingID)" _
                    & " ON InsuranceProviders.ProviderID = CarrierDeclaredValues_3rd.ProviderID)" _
                    & " ON InsuranceTypes.TypeID = CarrierDeclaredValues_3rd.TypeID)" _
                    & " ON Carriers.CarrierID = CarrierDeclaredValues_3rd.CarrierID" _
                    & " WHERE Carriers.Disabled = False AND Carriers.[3rdPartyIns] = True" _
                    & " ORDER BY CarrierDeclaredValues_3rd.ProviderID" _
                    & ", InsuranceTypes.OrderNo, CarrierSettings.SettingOrderNo"

        Return get_dset("CarrierDeclaredValues_3rd", sql_Command)
    End Function

    Public Function Load_DataSet_CarrierDeclaredValues_3rdTabs() As Boolean
        '''''''''''''''''''
        Dim sql_Command As String

        ' DISTINCT leaves one row per carrier, provider and insurance type combination. This query
        ' filters only on Disabled, not on 3rdPartyIns.
        sql_Command = "SELECT DISTINCT CarrierDeclaredValues_3rd.CarrierID, Carriers.CarrierName" _
                    & ", CarrierDeclaredValues_3rd.ProviderID, InsuranceProviders.ProviderName" _
                    & ", CarrierDeclaredValues_3rd.TypeID, InsuranceTypes.TypeName" _
                    & ", InsuranceTypes.TypeDesc, InsuranceTypes.OrderNo" _
                    & ", InsuranceProviders.ProviderDesc" _
                    & " FROM InsuranceTypes INNER JOIN (InsuranceProviders INNER JOIN (Carriers" _
                    & " INNER JOIN CarrierDeclaredValues_3rd ON Carriers.CarrierID =" _
                    & " CarrierDeclaredValues_3rd.CarrierID) ON InsuranceProviders.ProviderID =" _
                    & " CarrierDeclaredValues_3rd.ProviderID)" _
                    & " ON InsuranceTypes.TypeID = CarrierDeclaredValues_3rd.TypeID" _
                    & " WHERE Carriers.Disabled = False" _
                    & " ORDER BY CarrierDeclaredValues_3rd.CarrierID, InsuranceTypes.OrderNo"

        Return get_dset("CarrierDeclaredValues_3rdTabs", sql_Command)
    End Function

    Public Function Load_DataSet_CarrierPackagingValues() As Boolean
        Dim sql_Command As String

        ' Rows are grouped by the packaging item's Disabled flag first, then by carrier and
        ' setting order. BaseCost and SellPrice are written back by Update_CarrierSettings under
        ' the name "CarrierPackagingValues".
        sql_Command = "SELECT PackagingItems.Disabled, CarrierPackagingValues.CarrierID, Carriers.CarrierName" _
                    & ", CarrierPackagingValues.SettingID, PackagingItems.SettingName" _
                    & ", PackagingItems.Length, PackagingItems.Height, PackagingItems.Width" _
                    & ", PackagingItems.MaxLBs, PackagingItems.SettingDesc" _
                    & ", CarrierPackagingValues.BaseCost, CarrierPackagingValues.SellPrice" _
                    & " FROM PackagingItems INNER JOIN (Carriers INNER JOIN CarrierPackagingValues" _
                    & " ON Carriers.CarrierID = CarrierPackagingValues.CarrierID)" _
                    & " ON PackagingItems.SettingID = CarrierPackagingValues.SettingID" _
                    & " WHERE(((Carriers.Disabled) = False))" _
                    & " ORDER BY PackagingItems.Disabled DESC " _
                    & ", CarrierPackagingValues.CarrierID, PackagingItems.SettingOrderNo" _
                    & ", PackagingItems.SettingOrderNo"

        Return get_dset("CarrierPackagingValues", sql_Command)
    End Function

    Public Function Load_DataSet_CarrierIntegrationValues() As Boolean
        '''''''''''''''''''
        Dim sql_Command As String

        ' IsPassPhrase is loaded next to each SettingValue; only SettingValue is written back when
        ' this table is saved.
        sql_Command = "SELECT CarrierIntegrationValues.CarrierID, Carriers.CarrierName" _
                    & ", CarrierIntegrationValues.SettingID, CarrierSettings.SettingName" _
                    & ", CarrierIntegrationValues.SettingValue, CarrierIntegrationValues.IsPassPhrase" _
                    & ", CarrierSettings.SettingDesc" _
                    & " FROM CarrierSettings INNER JOIN (Carriers INNER JOIN CarrierIntegrationValues" _
                    & " ON Carriers.CarrierID = CarrierIntegrationValues.CarrierID)" _
                    & " ON CarrierSettings.SettingID = CarrierIntegrationValues.SettingID" _
                    & " WHERE Carriers.Disabled = False" _
                    & " ORDER BY CarrierIntegrationValues.CarrierID, CarrierSettings.SettingOrderNo"

        Return get_dset("CarrierIntegrationValues", sql_Command)
    End Function

    Public Function Load_DataSet_ServiceOnOffValues() As Boolean
        '''''''''''''''''''''''
        Dim sql_Command As String

        ' Both the carrier and the service must be enabled for a row to appear.
        sql_Command = "SELECT CarrierServices.CarrierID, CarrierServices.ServiceName" _
                    & ", CarrierServiceOnOffValues.ServiceID, CarrierServiceOnOffValues.SettingID" _
                    & ", CarrierSettings.SettingName, CarrierServiceOnOffValues.SettingValue" _
                    & ", CarrierSettings.SettingDesc" _
                    & " FROM Carriers INNER JOIN (CarrierSettings INNER JOIN (CarrierServices" _
                    & " INNER JOIN CarrierServiceOnOffValues" _
                    & " ON CarrierServices.ServiceID = CarrierServiceOnOffValues.ServiceID)" _
                    & " ON CarrierSettings.SettingID = CarrierServiceOnOffValues.SettingID)" _
                    & " ON Carriers.CarrierID = CarrierServices.CarrierID" _
                    & " WHERE Carriers.Disabled = False And CarrierServices.Disabled = False" _
                    & " ORDER BY CarrierServices.CarrierID, CarrierServices.ServiceOrderNo" _
                    & ", CarrierSettings.SettingOrderNo"

        ' The table is stored as "CarrierServiceOnOffValues", not under the method's name;
        ' Get_DataTable must use this name, and the "Carrier" in it sends its rows to
        ' Update_CarrierSettings.
        Return get_dset("CarrierServiceOnOffValues", sql_Command)
    End Function


    Public Function Carriers_Load(ByRef dreader As System.Data.OleDb.OleDbDataReader) As Boolean
        '''''''''''''''
        Dim return_ As Boolean
        Dim sql_Command As System.String

        ' Lists every carrier with its services, without any Disabled filter, ordered by carrier
        ' and ServiceOrderNo.
        sql_Command = "SELECT Carriers.CarrierName, CarrierServices.CarrierID" _
                    & ", CarrierServices.ServiceID, CarrierServices.ServiceName" _
                    & " FROM Carriers INNER JOIN CarrierServices ON Carriers.CarrierID" _
                    & " = CarrierServices.CarrierID" _
                    & " ORDER BY CarrierServices.CarrierID, CarrierServices.ServiceOrderNo"

        ' The reader is returned unread, so the caller calls Read before the first row and closes
        ' the reader afterwards; the result tells only whether any row exists.
        return_ = get_dreader(sql_Command, dreader, False)
        Return return_
    End Function

    ''' <summary>
    ''' Writes the Modified rows of every loaded table back to the database, table by table, and
    ''' returns whether every attempted table update succeeded; a dset with no modified rows returns
    ''' True.
    ''' </summary>
    Public Function Save_DataSetChanges() As Boolean
        ''''''''''''''''''
        Dim return_ As Boolean = False
        Dim dtable As System.Data.DataTable
        Dim iTable As Integer
        Dim allSaved As Boolean = True
        Dim tableSaved As Boolean

        For iTable = 0 To dset.Tables.Count - 1
            ' GetChanges returns a copy holding only Modified rows, so Added and Deleted rows are
            ' never written. The adapter accepts changes on the copy, so the saved rows in dset
            ' itself are accepted separately below.
            dtable = dset.Tables(iTable).GetChanges(DataRowState.Modified)
            If dtable IsNot Nothing AndAlso dtable.Rows.Count > 0 Then
                CommonCode._Debug.Print_(New String() {"Updating: " & dtable.TableName})
                ' Reset for each table, so a success on an earlier table cannot cause this table's
                ' rows to be accepted.
                tableSaved = False
                ' Carriers and CarrierServices have a single key field. Every other table loaded
                ' here has "Carrier" in its name and is saved with two key fields (CarrierDeclaredValues
                ' with three).
                If dtable.TableName = "Carriers" Or dtable.TableName = "CarrierServices" Then
                    'Group of tables that save the same way
                    tableSaved = Update_Carriers(dtable)
                    allSaved = allSaved And tableSaved
                ElseIf dtable.TableName.Contains("Carrier") Then
                    tableSaved = Update_CarrierSettings(dtable)
                    allSaved = allSaved And tableSaved
                Else
                    ' A table with changes but no matching update path only logs this error:
                    ' allSaved is not changed and its rows stay Modified.
                    CommonCode._Debug.PrintError_(New String() {"MasterSetup.save_Changes(): " & dtable.TableName & " table has no Update Method programmed..."})
                End If
                ' Rows are accepted only after their table's update returned True, so rows of a
                ' failed table stay Modified and are sent again on the next save.
                If tableSaved Then
                    ' ModifiedCurrent selects the rows in dset that are still Modified; accepting
                    ' them makes them Unchanged, so Added and Deleted rows in the same table keep
                    ' their state.
                    For Each drow As System.Data.DataRow In dset.Tables(iTable).Select(String.Empty, String.Empty, System.Data.DataViewRowState.ModifiedCurrent)
                        drow.AcceptChanges()
                    Next
                End If
            End If
        Next

        ' This result is False when any attempted update wrote no rows or could not connect.
        return_ = allSaved
        Return return_
    End Function

    ''' <summary>
    ''' Saves the Modified rows of a table keyed by one integer field, matching each row by its
    ''' original key value. Returns True when at least one row was written; it returns False if the
    ''' connection or the key lookup fails.
    ''' </summary>
    Public Function Update_Carriers(ByVal dtable As System.Data.DataTable) As Boolean
        '''''''''''''''''
        Dim dconn As System.Data.OleDb.OleDbConnection = Nothing
        Dim return_ As Boolean

        ' When no connection can be obtained, nothing is attempted and the default False is
        ' returned.
        If CommonCode._Connection.GetConnection(CommonCode._Connection._ACCESS_DB, path2db, dconn) Then
            Dim fieldSize As Integer
            Dim keyField As String = String.Empty
            ' The OleDb type and size used for the value parameters come from the schema lookup
            ' for this table name; the same type is used for both Carriers parameters.
            Dim settingType As System.Data.OleDb.OleDbType = DbSchema.Get_SettingOleDbTypeByTableName(dtable.TableName)
            fieldSize = DbSchema.Get_FieldSizeBySettingOleDbType(settingType)
            Dim cmd As System.Data.OleDb.OleDbCommand
            Dim sql_Command As String

            ' Only the first key field is requested here; if the table has no key entry, no
            ' command is built and False is returned.
            If DbSchema.Get_DtableName_KeyFields(dtable.TableName, keyField, "") Then
                sql_Command = "UPDATE [" & dtable.TableName & "] "
                Select Case dtable.TableName
                    Case "Carriers"
                        sql_Command &= "SET [Disabled] = @p3, [3rdPartyIns] = @p4 "
                    Case "CarrierServices"
                        sql_Command &= "SET [Disabled] = @p3, [ServiceCode] = @p4 "
                    Case Else
                        sql_Command &= "SET [SettingValue] = @p1 "
                End Select
                ' Built text, for example: "UPDATE [CarrierServices] SET [Disabled] = @p3,
                ' [ServiceCode] = @p4 Where [<key>] = @p2".
                sql_Command = sql_Command & "Where [" & keyField & "] = @p2"

                ' OleDb binds parameters by position, not by name, so they are added in the order
                ' the placeholders appear in the text: the SET values first, @p2 last.
                cmd = New System.Data.OleDb.OleDbCommand(sql_Command, dconn)
                Select Case dtable.TableName
                    Case "Carriers"
                        cmd.Parameters.Add("@p3", settingType, fieldSize, "Disabled")
                        cmd.Parameters.Add("@p4", settingType, fieldSize, "3rdPartyIns")
                    Case "CarrierServices"
                        cmd.Parameters.Add("@p3", settingType, fieldSize, "Disabled")
                        ' ServiceCode is bound as VarChar of 63 regardless of the schema's setting
                        ' type.
                        cmd.Parameters.Add("@p4", System.Data.OleDb.OleDbType.VarChar, 63, "ServiceCode")
                    Case Else
                        cmd.Parameters.Add("@p1", settingType, fieldSize, "SettingValue")
                End Select
                ' The key is read from the row's Original version, so a row whose key column was
                ' edited still matches the stored record it came from.
                cmd.Parameters.Add("@p2", System.Data.OleDb.OleDbType.Integer, 4, keyField).SourceVersion = DataRowVersion.Original

                dadapter.UpdateCommand = cmd
                ' Update returns how many rows were written, for example 3 edited rows give 3 and
                ' the result True; it throws if an UPDATE affects no record.
                return_ = 0 < dadapter.Update(dtable)
            End If
        End If

        Return return_
    End Function

    ''' <summary>
    ''' Saves the Modified rows of a setting table keyed by two integer fields (three for
    ''' CarrierDeclaredValues). Returns True when at least one row was written, and False when the
    ''' connection or key lookup fails.
    ''' </summary>
    Public Function Update_CarrierSettings(ByVal dtable As System.Data.DataTable) As Boolean
        '''''''''''''''''
        Dim return_ As Boolean
        Dim dconn As System.Data.OleDb.OleDbConnection = Nothing

        If CommonCode._Connection.GetConnection(CommonCode._Connection._ACCESS_DB, path2db, dconn) Then
            Dim fieldSize As Integer
            Dim keyField1 As String = String.Empty
            Dim keyField2 As String = String.Empty
            Dim settingType As System.Data.OleDb.OleDbType
            Dim sql_Command As String = String.Empty

            ' As in Update_Carriers, one type and size looked up by table name serves all value
            ' parameters, so BaseCost and SellPrice share it.
            settingType = DbSchema.Get_SettingOleDbTypeByTableName(dtable.TableName)
            fieldSize = DbSchema.Get_FieldSizeBySettingOleDbType(settingType)

            ' Both key fields must be provided by the schema lookup; otherwise no update runs and
            ' False is returned.
            If DbSchema.Get_DtableName_KeyFields(dtable.TableName, keyField1, keyField2) Then
                sql_Command = "UPDATE [" & dtable.TableName & "] "
                Dim cmd As System.Data.OleDb.OleDbCommand
                Select Case dtable.TableName
                    ' These tables hold a cost pair instead of a single value, so two columns are
                    ' set; every other table sets SettingValue only.
                    Case "CarrierPackagingValues", "CarrierFeeValues", "CarrierServiceFeeValues", "CarrierDeclaredValues"
                        sql_Command &= "SET [BaseCost] = @p4, [SellPrice] = @p5 "
                    Case Else
                        sql_Command &= "SET [SettingValue] = @p1 "
                End Select
                ' For example: "UPDATE [CarrierFeeValues] SET [BaseCost] = @p4, [SellPrice] = @p5
                ' Where [<key1>] = @p2 And [<key2>] = @p3".
                sql_Command = sql_Command & "Where [" & keyField1 & "] = @p2 And [" & keyField2 & "] = @p3"
                ' A declared value is kept per insurance type as well.
                If dtable.TableName = "CarrierDeclaredValues" Then sql_Command &= " And [TypeID] = @p6"
                ' The finished statement is written to the debug output before it runs.
                CommonCode._Debug.Print_(New String() {sql_Command})

                ' Parameters are bound by position, so they are added as the placeholders appear:
                ' the value parameters, then @p2, @p3 and, for CarrierDeclaredValues, @p6 last.
                cmd = New System.Data.OleDb.OleDbCommand(sql_Command, dconn)
                Select Case dtable.TableName
                    Case "CarrierPackagingValues", "CarrierFeeValues", "CarrierServiceFeeValues", "CarrierDeclaredValues"
                        cmd.Parameters.Add("@p4", settingType, fieldSize, "BaseCost")
                        cmd.Parameters.Add("@p5", settingType, fieldSize, "SellPrice")
                    Case Else
                        cmd.Parameters.Add("@p1", settingType, fieldSize, "SettingValue")
                End Select
                ' Both keys and TypeID use the Original row version, so each row updates the
                ' stored record it was loaded from.
                cmd.Parameters.Add("@p2", System.Data.OleDb.OleDbType.Integer, 4, keyField1).SourceVersion = DataRowVersion.Original
                cmd.Parameters.Add("@p3", System.Data.OleDb.OleDbType.Integer, 4, keyField2).SourceVersion = DataRowVersion.Original
                If dtable.TableName = "CarrierDeclaredValues" Then cmd.Parameters.Add("@p6", System.Data.OleDb.OleDbType.Integer, 4, "TypeID").SourceVersion = DataRowVersion.Original

                dadapter.UpdateCommand = cmd
                ' True when at least one row was written; with no connection or key fields the
                ' default False reaches the return.
                return_ = 0 < dadapter.Update(dtable)
            End If
        End If

        Return return_
    End Function

#End Region

End Module
