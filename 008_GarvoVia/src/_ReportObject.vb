''' <summary>
''' What the front end asks of a local report (the Gateway and TestForm fill it for _LocalReport): the report
''' (ReportName), its data (DatabasePath; ReportDataSource "ODBC" or the query that fills its DataSet; ReportFormula),
''' and where it goes: previewed, printed on PrinterName, or saved as a PDF at ReportSaveAsPath.
''' </summary>
Public Class _ReportObject

    Public DatabasePath As String = String.Empty
    Public PrinterName As String = String.Empty
    Public ReportDataSource As String = String.Empty
    Public NumberOfCopies As Integer = 1
    Public IsPreviewReport As Boolean
    Public ReportName As String = String.Empty
    Public ReportFormula As String = String.Empty
    Public IsSaveAsOnly As Boolean
    Public ReportSaveAsPath As String = String.Empty
    Public EmailAddress As String = String.Empty
    Public GlobalDBPath As String = String.Empty

End Class
