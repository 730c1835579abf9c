Imports System.Drawing.Printing

Namespace Labeling

    ''' <summary>
    ''' Writes a receipt line by line, as on a receipt printer: fonts, bold and underline, centred
    ''' lines, six tab columns, rules, paper feed and cut. Nothing is printed before EndDoc, which
    ''' sends the receipt (each CutPaper starts a new one) to the printer named at New, or to the
    ''' default printer when no printer has that name. Positions are in hundredths of an inch on an
    ''' 80 mm roll (72 mm printed).
    ''' </summary>
    Public Class PrinterClass
        Private Const PAPER_WIDTH As Single = 283

        Private Class printItem
            Public Text As String
            Public X As Single
            Public Y As Single
            Public Font As Font
            Public IsRule As Boolean
        End Class

        Private ReadOnly printerName As String
        Private ReadOnly receipts As New List(Of List(Of printItem))
        Private items As New List(Of printItem)
        Private ReadOnly measure As Graphics = Graphics.FromImage(New Bitmap(1, 1))
        Private currentX As Single = 0
        Private currentY As Single = 0
        Private lineHeight As Single = 0
        Private isCentered As Boolean = False
        Private isUnderline As Boolean = False

        Public FontName As String = "Courier New"
        Public FontSize As Single = 10
        Public Bold As Boolean = False

        ''' <summary>appPath is the calling program's folder; printing needs nothing from it.</summary>
        Public Sub New(ByVal printerName As String, ByVal appPath As String)
            Me.printerName = printerName
            receipts.Add(items)
        End Sub

        Private Function current_Font() As Font
            Dim style As FontStyle = FontStyle.Regular
            If Bold Then style = style Or FontStyle.Bold
            If isUnderline Then style = style Or FontStyle.Underline
            Return New Font(FontName, FontSize, style)
        End Function

        ''' <summary>Writes text where the last write ended (centred while AlignCenter is on).</summary>
        Public Sub WriteChars(ByVal text As Object)
            Dim s As String = CStr(text)
            Dim f As Font = current_Font()
            Dim size As SizeF = measure.MeasureString(s, f)
            size = New SizeF(size.Width * 100 / measure.DpiX, size.Height * 100 / measure.DpiY)
            Dim x As Single = currentX
            If isCentered Then x = Math.Max(0, (PAPER_WIDTH - size.Width) / 2)
            items.Add(New printItem With {.Text = s, .X = x, .Y = currentY, .Font = f})
            currentX = x + size.Width
            lineHeight = Math.Max(lineHeight, f.GetHeight(100))
        End Sub

        ''' <summary>Writes text and ends the line.</summary>
        Public Sub WriteLine(ByVal text As Object)
            If String.Empty <> CStr(text) Then WriteChars(text)
            new_Line()
        End Sub

        Private Sub new_Line()
            If 0 = lineHeight Then lineHeight = current_Font().GetHeight(100)
            currentY += lineHeight
            currentX = 0
            lineHeight = 0
        End Sub

        ''' <summary>Moves to the start of column n (1 to 6) of the line; ends AlignCenter.</summary>
        Public Sub GotoSixth(ByVal n As Integer)
            isCentered = False
            currentX = PAPER_WIDTH * (Math.Max(1, Math.Min(6, n)) - 1) / 6
        End Sub

        Public Sub AlignCenter()
            isCentered = True
        End Sub

        Public Sub BigFont()
            FontSize = 16
        End Sub

        Public Sub NormalFont()
            FontSize = 10
        End Sub

        Public Sub SmallFont()
            FontSize = 8
        End Sub

        Public Sub UnderlineOn()
            isUnderline = True
        End Sub

        Public Sub UnderlineOff()
            isUnderline = False
        End Sub

        ''' <summary>Feeds n blank lines of the current font.</summary>
        Public Sub FeedPaper(ByVal n As Integer)
            If 0 < currentX Then new_Line()
            For i As Integer = 1 To n
                new_Line()
            Next
        End Sub

        ''' <summary>A rule across the paper on a line of its own.</summary>
        Public Sub DrawLine()
            If 0 < currentX Then new_Line()
            items.Add(New printItem With {.X = 0, .Y = currentY + 4, .IsRule = True})
            currentY += 8
        End Sub

        ''' <summary>Ends this receipt; what follows starts a new one.</summary>
        Public Sub CutPaper()
            If 0 < currentX Then new_Line()
            items = New List(Of printItem)
            receipts.Add(items)
            currentX = 0
            currentY = 0
            isCentered = False
        End Sub

        ''' <summary>Prints the receipts written so far, one page each, and starts over.</summary>
        Public Sub EndDoc()
            Dim pages As New Queue(Of List(Of printItem))
            For Each receipt As List(Of printItem) In receipts
                If 0 < receipt.Count Then pages.Enqueue(receipt)
            Next
            If 0 < pages.Count Then
                Using doc As New PrintDocument
                    If _Printers.IsValid_PrinterName(printerName) Then doc.PrinterSettings.PrinterName = printerName
                    doc.DocumentName = "Receipt"
                    AddHandler doc.PrintPage, _
                        Sub(sender As Object, e As PrintPageEventArgs)
                            ' Drawn in points (0.72 to a hundredth of an inch): Mono places text right only then.
                            e.Graphics.PageUnit = GraphicsUnit.Point
                            Dim left As Single = e.MarginBounds.Left
                            Dim top As Single = e.MarginBounds.Top
                            For Each item As printItem In pages.Dequeue()
                                If item.IsRule Then
                                    e.Graphics.DrawLine(Pens.Black, left * 0.72F, (top + item.Y) * 0.72F, (left + PAPER_WIDTH) * 0.72F, (top + item.Y) * 0.72F)
                                Else
                                    e.Graphics.DrawString(item.Text, item.Font, Brushes.Black, (left + item.X) * 0.72F, (top + item.Y) * 0.72F)
                                End If
                            Next
                            e.HasMorePages = 0 < pages.Count
                        End Sub
                    doc.Print()
                End Using
            End If
            receipts.Clear()
            items = New List(Of printItem)
            receipts.Add(items)
            currentX = 0
            currentY = 0
            isCentered = False
        End Sub
    End Class

End Namespace
