' Part of the Crystal Reports stand-in (see Engine.vb): lays a report's data out on Letter pages, in points, and draws
' the pages on a printer's (or preview's) Graphics or into a PDF (PDFsharp, fonts from fonts-liberation).
Imports System.Drawing.Printing
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' Pages here carry only the report's title, the print date and, for each table, its column
    ''' names and selected rows as plain text. Crystal Reports instead lays out the sections, fields
    ''' and formatting of the report's design.
    ''' </summary>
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
                Dim cells As New List(Of String()) From {t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray}
                For Each r As DataRowView In rpt.SelectedRows(t)
                    cells.Add(r.Row.ItemArray.Select(Function(v) If(IsDBNull(v) OrElse v Is Nothing, "", v.ToString)).ToArray)
                Next
                ' Each column as wide as its longest text and a space, at 0.7 em a character; the type is made
                ' smaller than 8 points where the columns would not fit the page.
                Dim chars As Integer() = Enumerable.Range(0, t.Columns.Count).Select(Function(i) 1 + cells.Max(Function(c) c(i).Length)).ToArray
                Dim size As Single = Math.Min(8, (PageWidth - 2 * Margin) / (0.7F * Math.Max(1, chars.Sum)))
                For n As Integer = 0 To cells.Count - 1
                    p.Row(cells(n), chars.Select(Function(c) c * 0.7F * size).ToArray, size, n = 0)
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

        ''' <summary>One line of cells, each in its column.</summary>
        Private Sub Row(ByVal values As String(), ByVal widths As Single(), ByVal size As Single, ByVal bold As Boolean)
            Dim x As Single = Margin
            If y + size > PageHeight - Margin Then NewPage()
            For i As Integer = 0 To values.Length - 1
                Place(x, values(i), size, bold)
                x += widths(i)
            Next
            y += size * 1.5F
        End Sub

        Public Function ToPrintDocument(ByVal startPageN As Integer, ByVal endPageN As Integer) As PrintDocument
            Dim doc As New PrintDocument
            Dim n As Integer = If(startPageN > 0, startPageN, 1)
            Dim last As Integer = If(endPageN > 0, Math.Min(endPageN, pages.Count), pages.Count)
            AddHandler doc.BeginPrint, Sub() n = If(startPageN > 0, startPageN, 1)
            AddHandler doc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                          e.Graphics.PageUnit = GraphicsUnit.Point
                                          For Each t As Text In pages(n - 1)
                                              Using f As New Font("Arial", t.Size, If(t.Bold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.World)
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
