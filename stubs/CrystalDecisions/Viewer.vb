' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (Crystal Reports, not to be had; see Engine.vb):
' shows the pages of its ReportSource, and its Print button prints one copy on the report's PrintOptions.PrinterName.
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private WithEvents cmdPrint As New Button With {.Name = "cmdPrint", .Text = "Print", .Dock = DockStyle.Top}
        Private ReadOnly ppvPages As New PrintPreviewControl With {.Name = "ppvPages", .Dock = DockStyle.Fill, .Zoom = 1}
        Private report As ReportDocument

        Public Sub New()
            Controls.Add(ppvPages)
            Controls.Add(cmdPrint)
        End Sub

        Public Property ReportSource As Object
            Get
                Return report
            End Get
            Set(ByVal value As Object)
                report = value
                ppvPages.Document = ReportPages.Make(report).ToPrintDocument(0, 0)
            End Set
        End Property

        Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPrint.Click
            report.PrintToPrinter(1, False, 0, 0)
        End Sub
    End Class

End Namespace
