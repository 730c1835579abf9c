Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms

''' <summary>
''' Runs a report as the front end's _ReportObject asks. The report is this part's report class for ReportName, else
''' the layout file ReportName; ReportFormula is its record selection formula. Its data comes from the database at
''' DatabasePath: the tables the report reads (ODBC), or the DataSet that the ReportDataSource query fills. Errors go
''' back to the caller, which shows and reports them.
''' </summary>
Public Module _LocalReport

    ''' <summary>Saves the report as a PDF at ReportSaveAsPath.</summary>
    Public Sub Execute_ODBC_ToPDF(ByVal report As Object)
        Dim rpt As ReportDocument = load_Report(report)
        load_Tables(rpt, report)
        rpt.ExportToDisk(ExportFormatType.PortableDocFormat, report.ReportSaveAsPath)
        rpt.Dispose()
    End Sub

    Public Sub Execute_ODBC(ByVal report As Object)
        Dim rpt As ReportDocument = load_Report(report)
        load_Tables(rpt, report)
        show_Report(rpt, report)
    End Sub

    Public Sub Execute_DataSet(ByVal report As Object)
        Dim rpt As ReportDocument = load_Report(report)
        Dim dset As New DataSet
        DbCode.RaldeViaDb.path2db = report.DatabasePath
        DbCode.RaldeViaDb.Create_DataSet_GarvoVia_WithEmptyTable(IO.Path.GetFileNameWithoutExtension(report.ReportName), report.ReportDataSource, dset)
        rpt.SetDataSource(dset)
        show_Report(rpt, report)
    End Sub

    ''' <summary>
    ''' Opens the empty InitCRobjectsOnly report once, so the report engine is loaded before the first report runs.
    ''' </summary>
    Public Sub InitSAPobjects()
        Dim rpt As New InitCRobjectsOnly
        rpt.Dispose()
    End Sub

    ''' <summary>
    ''' The report class named like the layout (GarvoVia.X for X.rpt), else the layout file itself.
    ''' </summary>
    Private Function load_Report(ByVal report As Object) As ReportDocument
        Dim rpt As ReportDocument
        Dim rptType As Type = GetType(_LocalReport).Assembly.GetType("GarvoVia." & IO.Path.GetFileNameWithoutExtension(report.ReportName), False, True)
        If rptType IsNot Nothing AndAlso rptType.IsSubclassOf(GetType(ReportClass)) Then
            rpt = Activator.CreateInstance(rptType)
        Else
            rpt = New ReportDocument
            rpt.Load(report.ReportName)
        End If
        rpt.RecordSelectionFormula = report.ReportFormula
        Return rpt
    End Function

    ''' <summary>
    ''' Reads each table the report reads from the database at DatabasePath.
    ''' </summary>
    Private Sub load_Tables(ByVal rpt As ReportDocument, ByVal report As Object)
        Dim dset As New DataSet
        DbCode.RaldeViaDb.path2db = report.DatabasePath
        For Each tbl As Table In rpt.Database.Tables
            DbCode.RaldeViaDb.Create_DataSet_GarvoVia_WithEmptyTable(tbl.Name, "Select * From [" & tbl.Name & "]", dset)
        Next
        rpt.SetDataSource(dset)
    End Sub

    ''' <summary>
    ''' Previews the report (its viewer prints on PrinterName), or prints NumberOfCopies on PrinterName.
    ''' </summary>
    Private Sub show_Report(ByVal rpt As ReportDocument, ByVal report As Object)
        rpt.PrintOptions.PrinterName = report.PrinterName
        If report.IsPreviewReport Then
            Dim frm As New Form With {.Name = "ReportViewer", .Text = report.ReportName, .Size = New Size(900, 700)}
            frm.Controls.Add(New CrystalReportViewer With {.Dock = DockStyle.Fill, .ReportSource = rpt})
            frm.ShowDialog()
            frm.Dispose()
        Else
            rpt.PrintToPrinter(report.NumberOfCopies, False, 0, 0)
        End If
        rpt.Dispose()
    End Sub

End Module
