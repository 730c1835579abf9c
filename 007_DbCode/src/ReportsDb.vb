''' <summary>
''' The reports database (Reports.mdb). 006's Test form sets its path before it prints.
''' </summary>
Public Module ReportsDb
    Public Property path2db() As String
End Module
