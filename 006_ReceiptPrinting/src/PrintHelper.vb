Imports System.Drawing.Printing

Public Class PrintHelper

    Friend TextToBePrinted As String '* your custom data to obtain from UI, let's say a multiline text, for instance.

    Public Sub prt(ByVal text As String, ByVal printer As String)
        ' The PrintPage handler reads this field, so it must be set before Print is called.
        TextToBePrinted = text

        Using p As New PrintDocument '* Our printing object...
            p.PrinterSettings.PrinterName = printer '* choose our custom printer from the list
            AddHandler p.PrintPage, AddressOf PrintPageHandler '* assign our event handler to PrintPage event        
            ' Print raises PrintPage for each page; the handler never sets HasMorePages, so one
            ' page is printed.
            p.Print() '* fire PrintPage event

            RemoveHandler p.PrintPage, AddressOf PrintPageHandler '* finally, unsubscribe from event.
        End Using
    End Sub

    Private Sub PrintPageHandler(ByVal sender As Object, ByVal args As Printing.PrintPageEventArgs)
        Using f As New System.Drawing.Font("Merchant Copy Doublesize", 6) ' print in the font we need.
            Using rf As New System.Drawing.Font(f, System.Drawing.FontStyle.Regular)

                args.Graphics.DrawString(TextToBePrinted, _
                    rf, _
                    Brushes.Black, 5, 5)
            End Using
        End Using
    End Sub
End Class
