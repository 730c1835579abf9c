Imports System.Drawing.Printing

''' <summary>
''' Plain-text printing.
''' </summary>
Public Module _Printer

    ''' <summary>
    ''' A text printed on the default printer, wrapped to the page's margins, over as many pages
    ''' as it takes.
    ''' </summary>
    Public Class _PrintText
        Private ReadOnly text As String
        Private remaining As String
        Private ReadOnly printFont As New Font("Courier New", 10)

        Public Sub New(ByVal text As String)
            Me.text = If(text, String.Empty)
        End Sub

        Public Sub Print()
            Using doc As New PrintDocument
                AddHandler doc.PrintPage, AddressOf print_Page
                remaining = text
                doc.Print()
                RemoveHandler doc.PrintPage, AddressOf print_Page
            End Using
        End Sub

        Private Sub print_Page(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            ' Drawn in points (margins come in hundredths of an inch): Mono places text right only then.
            e.Graphics.PageUnit = GraphicsUnit.Point
            Dim area As New RectangleF(e.MarginBounds.Left * 0.72F, e.MarginBounds.Top * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
            Dim charsOnPage As Integer = 0
            Dim linesOnPage As Integer = 0
            Using layout As New StringFormat
                e.Graphics.MeasureString(remaining, printFont, area.Size, layout, charsOnPage, linesOnPage)
                If 0 = charsOnPage Then charsOnPage = remaining.Length
                e.Graphics.DrawString(remaining.Substring(0, charsOnPage), printFont, Brushes.Black, area, layout)
            End Using
            remaining = remaining.Substring(charsOnPage)
            e.HasMorePages = 0 < remaining.Length
        End Sub
    End Class

End Module
