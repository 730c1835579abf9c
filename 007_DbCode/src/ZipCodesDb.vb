' Looks up the city and state rows for a ZIP code in an Access database at path2db, through the
' shared _Connection helper, and returns an open reader.
Imports System.Data.OleDb
Imports CommonCode

Public Module ZipCodesDb
#Region "Properties"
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
    ''' Returns whether the query produced rows. The caller must close the reader, and a helper
    ''' failure becomes an ArgumentException.
    ''' </summary>
    Private Function get_dreader(ByVal sql2exe As String, ByRef dreader As OleDbDataReader) As Boolean
        Dim errmsg As String = String.Empty
        If _Connection.GetDataReader(_Connection._ACCESS_DB, path2db, sql2exe, dreader, errmsg, String.Empty) Then
            Return dreader.HasRows
        Else
            Throw (New ArgumentException(errmsg))
        End If
    End Function 'get_dreader

#End Region

#Region "public"

    Public Function GetCityState(ByVal zipcode As String, ByRef dreader As OleDbDataReader) As Boolean
        ' Single quotes in zipcode are doubled so the value stays inside the quoted text literal;
        ' for example, "A'B" becomes 'A''B'. Rows come back sorted by City.
        Dim sql2exec As String = "Select [City], [ST], [ZIP] From ZipCodes Where [ZIP] = '" & Replace(zipcode, "'", "''") & "' Order by [City]"
        Return get_dreader(sql2exec, dreader)
    End Function

#End Region

End Module
