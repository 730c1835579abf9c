' Wraps an Access database behind functions for lookup lists, person records, rental history,
' button SKUs and person ID records. Each public function builds a SQL string and hands it to one
' of three private runners, which reach the database through the shared _Connection helper using
' the file path held in path2db. get_dreader returns an open reader, is_exists reads a single
' value, and execute_cmd runs an action statement. path2db must be set before any call, and every
' runner turns a helper failure into an ArgumentException carrying the helper's error message.
Imports System.Data.OleDb
Imports CommonCode

Public Module TicketRiteDb
#Region "Properties"
    ''' <summary>
    ''' This field is module-level, so one database path serves every caller of this module.
    ''' </summary>
    Private m_path2db As String
    Public Property path2db() As String
        Get
            Return m_path2db
        End Get
        Set(ByVal Value As String)
            m_path2db = Value
        End Set
    End Property

#End Region

#Region "private"
    ''' <summary>
    ''' Runs a query and passes the open reader back through dreader. The result only says whether
    ''' the reader has rows, so False means an empty result, not an error. The reader is left open,
    ''' and the caller must close it.
    ''' </summary>
    Private Function get_dreader(ByVal sql2exe As String, ByRef dreader As OleDbDataReader) As Boolean
        Dim errmsg As String = String.Empty
        If _Connection.GetDataReader(_Connection._ACCESS_DB, path2db, sql2exe, dreader, errmsg, String.Empty) Then
            Return dreader.HasRows
        Else
            Throw (New ArgumentException(errmsg))
        End If
    End Function 'get_dreader
    ''' <summary>
    ''' Runs an action statement. The result is True only when at least one record was affected, so
    ''' an update that matches nothing returns False without throwing.
    ''' </summary>
    Private Function execute_cmd(ByVal sql2exe As String) As Boolean
        Dim errmsg As String = String.Empty
        Dim recds As Integer = 0
        If _Connection.ExecuteCommand(_Connection._ACCESS_DB, path2db, sql2exe, recds, errmsg, String.Empty) Then
            Return (recds > 0)
        Else
            Throw (New ArgumentException(errmsg))
        End If
    End Function 'execute_cmd
    ''' <summary>
    ''' Passes the first column of the first row back through retvalue, and returns True only if
    ''' that value exists and is not DBNull. An empty result and a null column both give False.
    ''' </summary>
    Private Function is_exists(ByVal sql2exe As String, Optional ByRef retvalue As Object = Nothing) As Boolean
        Dim dreader As OleDbDataReader = Nothing
        Dim errmsg As String = String.Empty
        ' Clearing retvalue first means a value left over from an earlier call never survives a
        ' miss.
        retvalue = Nothing
        If _Connection.GetDataReader(_Connection._ACCESS_DB, path2db, sql2exe, dreader, errmsg, String.Empty) Then
            Try
                If dreader.Read Then
                    If Not IsDBNull(dreader.Item(0)) Then
                        retvalue = dreader.Item(0)
                    End If
                End If
            Finally
                ' Closing the reader in Finally keeps it from staying open even when Read or Item
                ' throws.
                dreader.Close()
            End Try
        Else
            Throw (New ArgumentException(errmsg))
        End If
        Return (Not retvalue Is Nothing)
    End Function 'is_exists

#End Region

#Region "Create"
    ''' <summary>
    ''' Runs the caller's SQL unchanged, and the result follows execute_cmd: False means no records
    ''' were affected.
    ''' </summary>
    Public Function Execute(ByVal sql2exe As String) As Boolean
        Return execute_cmd(sql2exe)
    End Function

#End Region

#Region "GET rows"
    Public Function List_GetGenders(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exec As String = "Select GenderID, GenderName From Gender Order By 1"
        Return get_dreader(sql2exec, dreader)
    End Function 'List_GetGenders
    ''' <summary>
    ''' isMetric swaps the second and third columns, so column 1 always holds the caller's preferred
    ''' unit. With isMetric True, a row reads HeightID, HeightMetric, HeightImperial, and Order By 1
    ''' sorts by HeightID.
    ''' </summary>
    Public Function List_GetHeights(ByVal isMetric As Boolean, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exec As String = String.Empty
        If isMetric Then
            sql2exec = "Select HeightID, HeightMetric, HeightImperial From Height Order By 1"
        Else
            sql2exec = "Select HeightID, HeightImperial, HeightMetric From Height Order By 1"
        End If
        Return get_dreader(sql2exec, dreader)
    End Function 'List_GetHeights
    ''' <summary>
    ''' The two range columns are swapped the same way as for heights, while WeightMetric stays the
    ''' fourth column in both forms.
    ''' </summary>
    Public Function List_GetWeights(ByVal isMetric As Boolean, ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exec As String = String.Empty
        If isMetric Then
            sql2exec = "Select WeightID, WeightMetricRange, WeightImperialRange, WeightMetric From Weight Order By 1"
        Else
            sql2exec = "Select WeightID, WeightImperialRange, WeightMetricRange, WeightMetric From Weight Order By 1"
        End If
        Return get_dreader(sql2exec, dreader)
    End Function 'List_GetWeights
    Public Function List_ButtonSKUs(ByRef dreader As OleDb.OleDbDataReader) As Boolean
        Dim sql2exec As String = "Select ButtonID, ButtonSKU From RentButtonSKU Order By 1"
        Return get_dreader(sql2exec, dreader)
    End Function 'List_ButtonSKUs

#End Region

#Region "GET one row"
    Public Function Get_Person(ByVal contactID As Long, ByRef dreader As OleDbDataReader) As Boolean
        ' Jet SQL needs this parenthesised nesting to chain several inner joins. Because every
        ' join is inner, a Person with no matching Height, Weight, Gender or SkillType row yields
        ' no row, and the function returns False. The Long contactID is appended as a numeric
        ' literal.
        Dim sql2exec As String = "SELECT Person.PersonID, Person.ContactID, Person.HeightID, Height.HeightMetric, Height.HeightImperial, " & _
            "Person.WeightID, Weight.WeightMetric, Weight.WeightMetricRange, Weight.WeightImperialRange, " & _
            "Person.GenderID, Gender.GenderName, Person.SkillTypeID, SkillType.SkillTypeName, SkillType.SkillType " & _
            "FROM Height " & _
            "INNER JOIN (Gender " & _
            "INNER JOIN (Weight " & _
            "INNER JOIN (SkillType " & _
            "INNER JOIN Person ON SkillType.SkillTypeID = Person.SkillTypeID) ON Weight.WeightID = Person.WeightID) ON Gender.GenderID = Person.GenderID) ON Height.HeightID = Person.HeightID " & _
            "WHERE Person.ContactID = " & contactID.ToString
        Return get_dreader(sql2exec, dreader)
    End Function 'Get_Person
#End Region

#Region "GET rows"
    Public Function Get_PersonRentalHistory(ByVal contactID As Long, ByRef dreader As OleDbDataReader) As Boolean
        ' Rows come back ordered by the Rented column, ascending. A contact with no history
        ' returns False.
        Dim sql2exec As String = "SELECT * From RentalRecord WHERE ContactID = " & contactID.ToString & " Order by Rented"
        Return get_dreader(sql2exec, dreader)
    End Function 'Get_PersonRentalHistory

#End Region

#Region "Delete Data"
    Public Function Delete_ButtonSKU(ByVal buttonID As Long) As Boolean
        ' The result of execute_cmd is ignored, so True comes back whether or not a row matched. A
        ' database failure still throws.
        execute_cmd("Delete * From RentButtonSKU Where ButtonID = " & buttonID.ToString)
        Return True
    End Function

#End Region

#Region "Insert Data"
    Public Function Insert_ButtonSKU(ByVal buttonID As Long, ByVal buttonSKU As String) As Boolean
        Dim SQLinsert As New sqlINSERT
        ' The first call passes the target table and True as its fourth argument. Only the last
        ' call, with True as its fifth argument, has its returned string used as the statement.
        SQLinsert.Qry_INSERT("ButtonID", buttonID.ToString, SQLinsert.NUM_, True, False, "RentButtonSKU", 1)
        Dim qry_insert As String = SQLinsert.Qry_INSERT("ButtonSKU", buttonSKU, SQLinsert.TXT_, False, True, "SORZHLP", 1)
        Insert_ButtonSKU = execute_cmd(qry_insert)
        SQLinsert = Nothing
    End Function

#End Region

    Public Function IsExist_PersonIdID(ByVal contactID As Long, ByRef personIdID As Long) As Boolean
        Dim sql2exec As String = "Select PersonIdID From PersonId Where ContactID = " & contactID.ToString
        ' personIdID is passed to an Optional ByRef Object, so VB copies the found value back
        ' converted to Long. When no row exists, it receives 0 and the result is False.
        Return is_exists(sql2exec, personIdID)
    End Function
    Public Function Get_PersonID(ByVal contactID As Long, ByRef dreader As OleDbDataReader) As Boolean
        Dim sql2exec As String = "Select * From PersonId Where ContactID = " & contactID.ToString
        Return get_dreader(sql2exec, dreader)
    End Function
    Public Function Insert_PersonIdID(ByVal contactID As Long, ByVal personIdType As String, ByVal personIdNumber As String, ByVal personIdImageFileName As String) As Boolean
        Dim SQLinsert As New sqlINSERT
        ' Follows the same call pattern as Insert_ButtonSKU: the first call names PersonId as the
        ' table, and the last call returns the statement that is run.
        SQLinsert.Qry_INSERT("PersonIdType", personIdType, SQLinsert.TXT_, True, False, "PersonId", 1)
        SQLinsert.Qry_INSERT("ContactID", contactID.ToString, SQLinsert.NUM_, False, False, "SORZHLP", 1)
        SQLinsert.Qry_INSERT("PersonIdNumber", personIdNumber, SQLinsert.TXT_, False, False, "SORZHLP", 1)
        Dim qry_insert As String = SQLinsert.Qry_INSERT("PersonIdImageFileName", personIdImageFileName, SQLinsert.TXT_, False, True, "SORZHLP", 1)
        Insert_PersonIdID = execute_cmd(qry_insert)
        SQLinsert = Nothing
    End Function
    Public Function Update_PersonIdID(ByVal contactID As Long, ByVal personIdID As Long, ByVal personIdType As String, ByVal personIdNumber As String, ByVal personIdImageFileName As String) As Boolean
        Dim SQLupdate As New sqlUpdate
        ' The WHERE clause given in this first call matches on both ContactID and PersonIdID.
        ' execute_cmd then returns False if that pair matches no row.
        SQLupdate.Qry_UPDATE("PersonIdType", personIdType, SQLupdate.TXT_, True, False, "PersonId", "ContactID=" & contactID.ToString & " And PersonIdID=" & personIdID.ToString, 1)
        SQLupdate.Qry_UPDATE("PersonIdNumber", personIdNumber, SQLupdate.TXT_, False, False, "UNITS", "VLUID <> 0", 1)
        Dim qry_update As String = SQLupdate.Qry_UPDATE("PersonIdImageFileName", personIdImageFileName, SQLupdate.TXT_, False, True, "UNITS", "VLUID <> 0", 1)
        Update_PersonIdID = execute_cmd(qry_update)
        SQLupdate = Nothing
    End Function
End Module
