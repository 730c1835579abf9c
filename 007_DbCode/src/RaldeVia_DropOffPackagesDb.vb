' Runs SQL against the database at path2db through shared helpers, and turns each helper failure
' into an ArgumentException that carries the helper's message. Private helpers cover data readers,
' a module-level DataSet load, non-query commands and single-value existence checks. The public
' members build SQL for the DropOff_Packages and DropOff_Compensation tables and route it through
' those helpers. path2db must be set before any call, because every helper passes it on. Readers
' handed back by reference stay open until the caller releases them with Close_dreader.
Imports CommonShip._Constant._FieldLimit

Imports CommonCode._DataSet
Imports CommonCode._Connection
Imports CommonCode._File

Public Module RaldeVia_DropOffPackagesDb
    Public Property path2db As String
    ''' <summary>
    ''' Held at module level so every get_dset call hands the same DataSet and adapter to
    ''' Load_DataTable.
    ''' </summary>
    Private dset As New DataSet
    Private dadapter As New OleDb.OleDbDataAdapter
    ' select
    Private Function get_dreader(ByVal sql2exe As String _
                                    , ByRef dreader As OleDb.OleDbDataReader _
                                    , Optional ByVal isRead As Boolean = False) As Boolean
        Dim retValue As Boolean = False
        Dim ermsg As String = String.Empty

        ' With isRead the first row is already consumed, so the caller starts on that row.
        ' Otherwise HasRows only reports whether rows exist, and the reader stays before the first
        ' row.
        If GetDataReader(_ACCESS_DB, path2db, sql2exe, dreader, ermsg) Then
            If isRead Then retValue = dreader.Read() _
            Else retValue = dreader.HasRows()
        Else
            Throw New ArgumentException(ermsg)
        End If
        Return retValue
    End Function 'get_dreader

    Private Function get_dset(ByVal dtableName As String _
                                , ByVal sql2exe As String) As Boolean
        Dim ermsg As String = String.Empty
        Dim retValue As Boolean = Load_DataTable(_ACCESS_DB, dtableName, path2db _
                                                , sql2exe, dset, dadapter, ermsg)
        ' A False result with an empty message is returned as False. Only a failure that carries a
        ' message is thrown.
        If retValue = False AndAlso 0 < ermsg.Length Then Throw New ArgumentException(ermsg)
        Return retValue
    End Function 'get_dset

    ' Insert/Delete/Update
    Private Function execute_cmd(ByVal sql2exe As String) As Boolean
      Dim ermsg As String = String.Empty
      Dim rowsaffected As Integer = 0
      Dim retValue As Boolean = False

      ' Returns True whenever the command runs, even when it changed zero rows.
      If ExecuteCommand(_ACCESS_DB, path2db, sql2exe, rowsaffected, ermsg) Then
        Return True
      Else
        Throw New ArgumentException(ermsg)
      End If
    End Function 'execute_cmd

    Private Function execute_cmd(ByVal sql2exe As String, ByRef rowsAffected As Integer) As Boolean
      Dim ermsg As String = String.Empty
      Dim retValue As Boolean = False

      If ExecuteCommand(_ACCESS_DB, path2db, sql2exe, rowsAffected, ermsg) Then
        ' An update that matches nothing returns False without throwing, while rowsAffected still
        ' holds the count, here 0.
        retValue = rowsAffected > 0
      Else
        Throw New ArgumentException(ermsg)
      End If
      Return retValue
    End Function 'execute_cmd

    Private Function is_exists(ByVal sql2exe As String _
                                  , Optional ByRef retvalue As Object = Nothing) As Boolean
      Dim dreader As OleDb.OleDbDataReader = Nothing
      Dim ermsg As String = String.Empty
      retvalue = Nothing

      If GetDataReader(_ACCESS_DB, path2db, sql2exe, dreader, ermsg) Then
        If dreader.Read Then
          ' Only the first column of the first row counts, and a DBNull there is treated like no
          ' row at all.
          If Not IsDBNull(dreader.Item(0)) Then retvalue = dreader.Item(0)
        End If
        Close_dreader(dreader)
      Else
        Throw New ArgumentException(ermsg)
      End If
      Return Not (retvalue Is Nothing)
    End Function 'is_exists

    Public Function Execute(ByVal sql2exe As String, ByRef rowsAffected As Integer) As Boolean
      Dim isExecuted As Boolean = execute_cmd(sql2exe, rowsAffected)
      Return isExecuted
    End Function 'execute

    Public Function Execute(ByVal sql2exe As String) As Boolean
      Dim isExecuted As Boolean = execute_cmd(sql2exe)
      Return isExecuted
    End Function 'execute

    ''' <summary>
    ''' Expects a reader that is not Nothing, and sets the caller's variable to Nothing afterwards.
    ''' </summary>
    Public Sub Close_dreader(ByRef dreader As OleDb.OleDbDataReader)
      If dreader.IsClosed = False Then dreader.Close()
      dreader = Nothing
    End Sub 'Close_dreader

    Public Function IsExist_TrackingNo(ByVal trackingno As String) As Boolean
      Dim result As Boolean = True

      ' Doubling single quotes keeps a value such as O'Neil inside the SQL string literal. The
      ' constant 'Y' gives is_exists a non-null value whenever a row matches.
      Dim sqlCmd As String = "Select 'Y' From DropOff_Packages Where TrackingNo = '" + Replace(trackingno, "'", "''") _
                                     + "'"
      result = is_exists(sqlCmd)
      Return result
    End Function 'IsExist_TrackingNo

    Public Function IsManifest_ClosedForTheDay(ByVal mdate As Date, ByVal carriername As String) As Boolean
        Dim result As Boolean = False

        ' A row with both this manifest date and this carrier counts as the day being closed.
        Dim sqlCmd As String = "Select 'Y' From DropOff_Packages Where ManifestDate = #" + _
                                        CommonCode._Convert.Date2String(mdate) + "# And CarrierName = '" + Replace(carriername, "'", "''") + "'"

        result = is_exists(sqlCmd)
        Return result
    End Function 'IsManifest_ClosedForTheDay

    Public Function IsManifest_ClosedForTheDay(ByVal mdate As Date, ByVal carriername As String _
                                             , ByVal isGround As Boolean) As Boolean
        Dim result As Boolean = False

        ' isGround.ToString yields True or False, which is compared directly with the IsGround
        ' column.
        Dim sqlCmd As String = "Select 'Y' From DropOff_Packages Where ManifestDate = #" + _
                                        CommonCode._Convert.Date2String(mdate) + "# And CarrierName = '" + Replace(carriername, "'", "''") _
                                        + "' And IsGround = " + isGround.ToString

        result = is_exists(sqlCmd)
        Return result
    End Function 'IsManifest_ClosedForTheDay

    ' drop_off packages
    Public Function Read_CustomerNames(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim retValue As Boolean = False

        Dim sqlcmd As String = "Select Distinct CustomerName From DropOff_Packages " + _
                                        "Order by CustomerName"
        ' The reader comes back before the first row, so the caller loops with Read over the
        ' names. The Boolean only says whether any names exist.
        retValue = get_dreader(sqlcmd, dreader)
        Return retValue
    End Function 'Read_CustomerNames

    ' compensation
    Public Function Read_CompensationSetup(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sqlcmd As String = "Select * from DropOff_Compensation"
        Return get_dreader(sqlcmd, dreader)
    End Function 'Read_CompensationSetup

End Module
