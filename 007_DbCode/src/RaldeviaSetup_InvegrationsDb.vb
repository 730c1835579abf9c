''' <summary>
''' Reads carrier integration settings from an Access database through data readers and runs ad hoc
''' commands against it. The private helpers wrap the shared connection code and turn a failed
''' connection or query into an ArgumentException carrying the helper's message. Readers handed to
''' callers stay open and are released with Close_dreader, while is_exists closes its own.
''' Get_SetupData holds the one fixed query, listing for a named integrator the settings mapped to
''' each carrier.
''' </summary>
Public Module RaldeviaSetup_InvegrationsDb
    Public Property path2db As System.String

    ''' <summary>
    ''' This module keeps its own data set, adapter and path2db, separate from RaldeviaSetupDb, so
    ''' path2db must be set here as well.
    ''' </summary>
    Private dset As New System.Data.DataSet
    Private dadapter As New System.Data.OleDb.OleDbDataAdapter

#Region " private dreaders "
    ''' <summary>
    ''' Returns the first Read result when isRead is True, which leaves the reader on the first row,
    ''' otherwise HasRows without moving it; the open reader goes back to the caller.
    ''' </summary>
    Private Function get_dreader(ByVal sql2exe As String _
                                 , ByRef dreader As System.Data.OleDb.OleDbDataReader _
                                 , Optional ByVal isRead As Boolean = False _
                                 ) As Boolean
        '''''''''''''''''
        Dim return_ As System.Boolean = False
        Dim msg2user As String = String.Empty

        If CommonCode._Connection.GetDataReader(CommonCode._Connection._ACCESS_DB, path2db, sql2exe, dreader, msg2user, String.Empty) Then
            If isRead Then
                'isRead for (dreader.Read) 
                'but (dreader.HasRows) used for specific tables if expectecing rows
                return_ = dreader.Read()
            Else
                return_ = dreader.HasRows
            End If
        Else
            Throw New ArgumentException(msg2user)
        End If

        Return return_
    End Function

    Private Function get_dset(ByVal dtableName As String _
                              , ByVal sql2exe As String _
                              ) As Boolean
        '''''''''''''''''''
        Dim msg2user As String = String.Empty
        Dim return_ As Boolean

        return_ = CommonCode._DataSet.Load_DataTable(1, dtableName, path2db, sql2exe, dset, dadapter, msg2user, True)
        If Not return_ AndAlso 0 < msg2user.Length Then
            Throw New ArgumentException(msg2user)
        End If

        Return return_
    End Function

    ''' <summary>
    ''' True only when the statement affected at least one row; a statement that cannot run throws
    ''' instead of returning False.
    ''' </summary>
    Private Function execute_cmd(ByVal sql2exe As String _
                         ) As Boolean
        '''''''''''''''''
        Dim return_ As Boolean = False
        Dim msg2user As String = String.Empty
        Dim num_ As Integer = 0

        If CommonCode._Connection.ExecuteCommand(CommonCode._Connection._ACCESS_DB, path2db, sql2exe, num_, msg2user, String.Empty) Then
            If num_ > 0 Then return_ = True
        Else
            Throw New ArgumentException(msg2user)
        End If

        Return return_
    End Function

    'checks a unique key and whether it has a value
    Private Function is_exists(ByVal sql2exe As String _
                               , Optional ByRef retvalue As Object = Nothing _
                               ) As Boolean
        '''''''''''''''''''
        Dim dreader As System.Data.OleDb.OleDbDataReader = Nothing
        Dim msg2user As String = String.Empty
        Dim return_ As Boolean
        '''''''''''''''''''

        retvalue = Nothing
        If CommonCode._Connection.GetDataReader(CommonCode._Connection._ACCESS_DB, path2db, sql2exe, dreader, msg2user, String.Empty) Then
            If dreader.Read Then
                ' Only the first column of the first row is read; a NULL there counts the same as
                ' no row, so the function returns False.
                If Not IsDBNull(dreader.Item(0)) Then retvalue = dreader.Item(0)
            End If
            ' The reader is closed here, unlike the readers returned by get_dreader.
            Close_dreader(dreader)
        Else
            Throw New ArgumentException(msg2user)
        End If

        return_ = (Not retvalue Is Nothing)

        Return return_
    End Function

#End Region

#Region " Public classes "
    ''' <summary>
    ''' Public entry for execute_cmd, with the same result: True when at least one row changed,
    ''' ArgumentException when the statement cannot run.
    ''' </summary>
    Public Function Execute(ByVal sql2exe As String _
                                      ) As Boolean
        Dim return_ As Boolean = execute_cmd(sql2exe)
        Return return_
    End Function

    ''' <summary>
    ''' Closes the reader if it is still open and clears the caller's variable through ByRef, so the
    ''' same variable cannot be read again afterwards.
    ''' </summary>
    Public Sub Close_dreader(ByRef dreader As System.Data.OleDb.OleDbDataReader)
        If Not dreader.IsClosed Then dreader.Close()
        dreader = Nothing
    End Sub

#End Region

#Region "IntegrationsSetup"
    Public Function Get_SetupData(ByVal integrationCarrierName As System.String _
                                  , ByRef dreader As System.Data.OleDb.OleDbDataReader _
                                  ) As System.Boolean
        '''''''''''''''
        Dim sql_Statement As System.String = "SELECT CarrierIntegrationMatrix.CarrierID, Carriers.CarrierName" _
                                           & ", CarrierIntegrationMatrix.IntegratorID" _
                                           & ", Integrator.IntegratorName, CarrierIntegrationMatrix.SettingID" _
                                           & ", IntegrationSettings.SettingName" _
                                           & ", IntegrationSettings.SettingValue, IntegrationSettings.IsPassPhrase" _
                                           & ", IntegrationSettings.SettingDesc, IntegrationSettings.SettingOrderNo" _
                                           & " FROM Integrator INNER JOIN (IntegrationSettings INNER JOIN" _
                                           & " (Carriers INNER JOIN CarrierIntegrationMatrix" _
                                           & " ON Carriers.CarrierID = CarrierIntegrationMatrix.CarrierID)" _
                                           & " ON IntegrationSettings.SettingID = CarrierIntegrationMatrix.SettingID)" _
                                           & " ON Integrator.IntegratorID = CarrierIntegrationMatrix.IntegratorID" _
                                           & " WHERE Integrator.IntegratorName ='" & integrationCarrierName.Replace("'", "''") & "'"
        ' Returns HasRows with the reader still before its first row; the caller calls Read and
        ' then Close_dreader.
        Dim retValue As System.Boolean = get_dreader(sql_Statement, dreader, False)

        Return retValue
    End Function

#End Region

End Module
