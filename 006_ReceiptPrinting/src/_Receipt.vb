Public Module _Receipt

    Public Sub PrintPreveiw_FromFile(ByVal filename As String, ByVal printerName As String, ByVal is2preview As Boolean, ByVal msg2show As Boolean)
        ' this function allows you to Print or Preview a file

        If is2preview Then
            ' Preview mode only fills the preview form; printing then happens from its Print
            ' button.
            preview_FromFile(filename, printerName, msg2show) 'fill the preview form with the file to be printed
            Preview.ShowDialog()      ' show the preview form

        Else

            print_FromFile(filename, printerName, msg2show)
            ' try to open a file and print it

        End If
    End Sub

    Private Sub preview_FromFile(ByVal filename As String, ByVal printerName As String, ByVal msg2show As Boolean)
        Dim fileContent As String = String.Empty 'read the file into memory
        Preview.txtPreview.Text = String.Empty 'clear any earlier preview before reading
        Preview.txtPreview.Tag = printerName
        If CommonCode._Files.ReadFile_ToEnd(filename, msg2show, fileContent) = False Then Exit Sub

        Preview.txtPreview.Text = fileContent 'fill preview form
        ' The Tag carries the printer name to cmdPrint_Click, which passes it on to
        ' Print_FromText.
        Preview.txtPreview.Tag = printerName  'put printer name in .tag so that we can print the file directly from a preview form

    End Sub

    Private Sub print_FromFile(ByVal filename As String, ByVal printerName As String, ByVal msg2show As Boolean)
        Dim fileContent As String 'read the file into memory

        Dim dfltPrintName As String = CommonCode._Printers.Get_DefaultPrinter
        ' The system default is switched only when it differs, and restored under the same test
        ' afterwards.
        If dfltPrintName <> printerName Then
            CommonCode._Printers.Set_DefaultPrinter(printerName)
        End If

        Dim pp As New PrintHelper

        fileContent = String.Empty 'read the file into memory
        ' When the read returns False nothing is printed, but the default printer is still
        ' restored below.
        If CommonCode._Files.ReadFile_ToEnd(filename, msg2show, fileContent) Then
            pp.prt(fileContent, printerName)
        End If

        If dfltPrintName <> printerName Then
            CommonCode._Printers.Set_DefaultPrinter(dfltPrintName)
        End If


    End Sub

    Public Sub Print_FromText(ByVal text2print As String, ByVal printerName As String)
        Dim dfltPrintName As String = CommonCode._Printers.Get_DefaultPrinter
        ' Same switch-and-restore of the system default printer as in print_FromFile.
        If dfltPrintName <> printerName Then
            CommonCode._Printers.Set_DefaultPrinter(printerName)
        End If

        Dim pp As New PrintHelper
        pp.prt(text2print, printerName)
        If dfltPrintName <> printerName Then
            CommonCode._Printers.Set_DefaultPrinter(dfltPrintName)
        End If
    End Sub

End Module
