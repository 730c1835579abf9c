Imports System.Globalization

''' <summary>
''' Conversions between database values and the program's types.
''' </summary>
Public Module _Convert

    ''' <summary>
    ''' The value read from a database column, or defaultValue when the column is Null (or the
    ''' value is Nothing). A value that is there comes back as it was read.
    ''' </summary>
    Public Function Null2DefaultValue(ByVal dbValue As Object, ByVal defaultValue As Object) As Object
        If dbValue Is Nothing OrElse IsDBNull(dbValue) Then
            Return defaultValue
        End If
        Return dbValue
    End Function

    ''' <summary>
    ''' The date as Jet/Access reads it between # signs: month/day/year, whatever the culture.
    ''' </summary>
    Public Function Date2String(ByVal d As Date) As String
        Return d.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' True for any value but 0 (Access stores True as -1).
    ''' </summary>
    Public Function Long2Boolean(ByVal v As Long) As Boolean
        Return 0 <> v
    End Function

End Module
