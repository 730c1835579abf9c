' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine), a renderer that can't be had here.
' Only the members 008_GarvoVia calls. A report holds its name, its data (a DataSet) and its record selection
' formula, and makes its output from them (ReportPages): printed through System.Drawing.Printing, exported as a
' PDF, or shown in CrystalReportViewer. The layouts (.rpt) are missing, so a report shows each of its tables as
' rows under the columns' names.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private reportData As New DataSet

        ''' <summary>The layout's file (or resource) name; the report is titled after it.</summary>
        Public Property FileName As String = String.Empty
        ''' <summary>Crystal's record selection formula: {Table.Field} compared with values, joined by and/or/not.</summary>
        Public Property RecordSelectionFormula As String = String.Empty
        Public ReadOnly Property PrintOptions As New PrintOptions
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition

        ''' <summary>Keeps the layout's name; its content can't be read without the renderer.</summary>
        Public Sub Load(ByVal filename As String)
            Me.FileName = filename
        End Sub

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            reportData = dataSet
        End Sub

        ''' <summary>The tables the report reads: those its data holds and its selection formula names.</summary>
        Public ReadOnly Property Database As Database
            Get
                Dim db As New Database
                For Each t As DataTable In reportData.Tables
                    db.Tables.Add(New Table With {.Name = t.TableName})
                Next
                For Each m As Match In Regex.Matches(RecordSelectionFormula, "\{([^{}.?@]+)\.[^{}]+\}")
                    If Not db.Tables.Exists(Function(t) t.Name = m.Groups(1).Value) Then db.Tables.Add(New Table With {.Name = m.Groups(1).Value})
                Next
                Return db
            End Get
        End Property

        ''' <summary>The rows of a table that the selection formula keeps ({T.F} reads field F of table T, or of the
        ''' report's only table).</summary>
        Friend Function SelectedRows(ByVal t As DataTable) As DataView
            If String.Empty = RecordSelectionFormula.Trim Then Return t.DefaultView
            Dim tables = Regex.Matches(RecordSelectionFormula, "\{([^{}.?@]+)\.").Cast(Of Match).Select(Function(m) m.Groups(1).Value)
            If reportData.Tables.Count > 1 AndAlso Not tables.Contains(t.TableName) Then Return t.DefaultView
            Dim filter As String = Regex.Replace(RecordSelectionFormula, "\{[^{}.?@]+\.([^{}]+)\}", "[$1]")
            filter = Regex.Replace(filter, """([^""]*)""", "'$1'")
            Return New DataView(t, filter, "", DataViewRowState.CurrentRows)
        End Function

        Friend ReadOnly Property Data As DataSet
            Get
                Return reportData
            End Get
        End Property

        ''' <summary>Prints the report on PrintOptions.PrinterName (the default printer when empty); pages
        ''' startPageN to endPageN, all when both are 0.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Using doc As PrintDocument = ReportPages.Make(Me).ToPrintDocument(startPageN, endPageN)
                doc.DocumentName = Title
                If String.Empty <> PrintOptions.PrinterName Then doc.PrinterSettings.PrinterName = PrintOptions.PrinterName
                doc.PrinterSettings.Copies = CShort(nCopies)
                doc.PrinterSettings.Collate = collated
                doc.Print()
            End Using
        End Sub

        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            ReportPages.Make(Me).SavePdf(fileName)
        End Sub

        ''' <summary>The report's title: its layout's name without the folder and ".rpt".</summary>
        Friend ReadOnly Property Title As String
            Get
                Dim name As String = FileName.Substring(FileName.LastIndexOfAny({"\"c, "/"c}) + 1)
                Return Regex.Replace(name, "\.rpt$", "", RegexOptions.IgnoreCase)
            End Get
        End Property
    End Class

    ''' <summary>Base of the typed reports; the layout is the embedded resource they name.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Sub New()
            FileName = ResourceName
        End Sub

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class Section
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New List(Of IParameterField)
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New List(Of Table)
    End Class

    Public Class Table
        Public Property Name As String
    End Class

    Public Class PrintOptions
        Public Property PrinterName As String = String.Empty
    End Class

End Namespace
