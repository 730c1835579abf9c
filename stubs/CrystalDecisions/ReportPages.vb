' Part of the Crystal Reports stand-in (see Engine.vb): lays a report's data out on Letter pages, in points, and draws
' the pages on a printer's (or preview's) Graphics or into a PDF (PDFsharp, fonts from fonts-liberation).
Imports System.Drawing.Printing
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace CrystalDecisions.CrystalReports.Engine

    Friend Class ReportPages
        Private Const PageWidth As Single = 612, PageHeight As Single = 792, Margin As Single = 36, LineHeight As Single = 12

        Private Class Text
            Public X, Y, Size As Single
            Public Value As String
            Public Bold As Boolean
        End Class

        Private ReadOnly pages As New List(Of List(Of Text))
        Private y As Single

        ''' <summary>The title and print date, then each table: its name, its columns' names, its selected rows.</summary>
        Public Shared Function Make(ByVal rpt As ReportDocument) As ReportPages
            Dim p As New ReportPages
            p.NewPage()
            p.Add(Margin, rpt.Title, 14, True)
            p.Add(Margin, Date.Now.ToString("g"), 8, False)
            For Each t As DataTable In rpt.Data.Tables
                p.y += LineHeight
                p.Add(Margin, t.TableName, 10, True)
                Dim width As Single = (PageWidth - 2 * Margin) / Math.Max(1, t.Columns.Count)
                p.Row(t.Columns.Cast(Of DataColumn).Select(Function(c) CObj(c.ColumnName)).ToArray, width, True)
                For Each r As DataRowView In rpt.SelectedRows(t)
                    p.Row(r.Row.ItemArray, width, False)
                Next
            Next
            Return p
        End Function

        Private Sub NewPage()
            pages.Add(New List(Of Text))
            y = Margin
        End Sub

        Private Sub Add(ByVal x As Single, ByVal value As String, ByVal size As Single, ByVal bold As Boolean)
            If y + size > PageHeight - Margin Then NewPage()
            Place(x, value, size, bold)
            y += Math.Max(LineHeight, size + 4)
        End Sub

        Private Sub Place(ByVal x As Single, ByVal value As String, ByVal size As Single, ByVal bold As Boolean)
            pages(pages.Count - 1).Add(New Text With {.X = x, .Y = y, .Size = size, .Value = value, .Bold = bold})
        End Sub

        ''' <summary>One line of cells, each cut to its column's width.</summary>
        Private Sub Row(ByVal values As Object(), ByVal width As Single, ByVal bold As Boolean)
            Dim fit As Integer = Math.Max(1, CInt(width / 4.6))
            If y + LineHeight > PageHeight - Margin Then NewPage()
            For i As Integer = 0 To values.Length - 1
                Dim s As String = If(IsDBNull(values(i)) OrElse values(i) Is Nothing, "", values(i).ToString)
                If s.Length > fit Then s = s.Substring(0, fit)
                Place(Margin + i * width, s, 8, bold)
            Next
            y += LineHeight
        End Sub

        Public Function ToPrintDocument(ByVal startPageN As Integer, ByVal endPageN As Integer) As PrintDocument
            Dim doc As New PrintDocument
            Dim n As Integer = If(startPageN > 0, startPageN, 1)
            Dim last As Integer = If(endPageN > 0, Math.Min(endPageN, pages.Count), pages.Count)
            AddHandler doc.BeginPrint, Sub() n = If(startPageN > 0, startPageN, 1)
            AddHandler doc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                          e.Graphics.PageUnit = GraphicsUnit.Point
                                          For Each t As Text In pages(n - 1)
                                              Using f As New Font("Arial", t.Size, If(t.Bold, FontStyle.Bold, FontStyle.Regular))
                                                  e.Graphics.DrawString(t.Value, f, Brushes.Black, t.X, t.Y)
                                              End Using
                                          Next
                                          n += 1
                                          e.HasMorePages = n <= last
                                      End Sub
            Return doc
        End Function

        Public Sub SavePdf(ByVal fileName As String)
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New Fonts
            Using pdf As New PdfDocument
                For Each page As List(Of Text) In pages
                    Dim pp As PdfPage = pdf.AddPage
                    pp.Width = XUnit.FromPoint(PageWidth)
                    pp.Height = XUnit.FromPoint(PageHeight)
                    Using g As XGraphics = XGraphics.FromPdfPage(pp)
                        For Each t As Text In page
                            g.DrawString(t.Value, New XFont("Arial", t.Size, If(t.Bold, XFontStyleEx.Bold, XFontStyleEx.Regular)), XBrushes.Black, t.X, t.Y, XStringFormats.TopLeft)
                        Next
                    End Using
                Next
                pdf.Save(fileName)
            End Using
        End Sub

        ''' <summary>Every face is Liberation Sans (Debian fonts-liberation), regular or bold.</summary>
        Private Class Fonts
            Implements IFontResolver

            Public Function ResolveTypeface(ByVal familyName As String, ByVal bold As Boolean, ByVal italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
                Return New FontResolverInfo(If(bold, "LiberationSans-Bold", "LiberationSans-Regular"))
            End Function

            Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
                Return System.IO.File.ReadAllBytes("/usr/share/fonts/truetype/liberation/" & faceName & ".ttf")
            End Function
        End Class
    End Class

End Namespace
