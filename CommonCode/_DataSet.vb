Imports System.Data.OleDb

''' <summary>
''' DataSets filled from the parts' databases through _Connection.
''' </summary>
Public Module _DataSet

    ''' <summary>
    ''' Fills the table dtableName of dset with the rows of sql2exe (emptied first when isClearTable).
    ''' True when rows were loaded; on failure errText holds the reason.
    ''' </summary>
    Public Function Load_DataTable(ByVal dbType As _Connection.DBTYPE, ByVal dtableName As String, ByVal path2db As String, ByVal sql2exe As String, ByVal dset As DataSet, ByVal dadapter As OleDbDataAdapter, ByRef errText As String, Optional ByVal isClearTable As Boolean = True) As Boolean
        Try
            dadapter.SelectCommand = New OleDbCommand(sql2exe, _Connection.Open_Connection(dbType, path2db, ""))
            If isClearTable AndAlso dset.Tables.Contains(dtableName) Then dset.Tables(dtableName).Clear()
            Return 0 < dadapter.Fill(dset, dtableName)
        Catch ex As Exception
            errText = ex.Message
        End Try
        Return False
    End Function

    Public Function IsExist_DataTable(ByVal dset As DataSet, ByVal dtableName As String, ByRef dtable As DataTable) As Boolean
        If dset.Tables.Contains(dtableName) Then
            dtable = dset.Tables(dtableName)
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Reads dreader to its end into the table dtableName of dset (made when Nothing), and closes it.
    ''' </summary>
    Public Function Build_DataSet(ByVal dtableName As String, ByVal dreader As OleDbDataReader, ByRef dset As DataSet) As Boolean
        Try
            If dset Is Nothing Then dset = New DataSet
            If Not dset.Tables.Contains(dtableName) Then dset.Tables.Add(dtableName)
            dset.Tables(dtableName).Clear()
            dset.Tables(dtableName).Load(dreader)
            Return True
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to build the data set...", "")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' True when a row of dset was added, changed or deleted since it was loaded or saved.
    ''' </summary>
    Public Function IsModified(ByVal dset As DataSet) As Boolean
        Return dset.HasChanges()
    End Function

End Module
