Imports System.Drawing.Printing

''' <summary>
''' The system's printers: the default one, and whether a name is installed.
''' </summary>
Public Module _Printers

    Public Function Get_DefaultPrinter() As String
        Dim settings As New PrinterSettings
        Return settings.PrinterName
    End Function

    Public Function IsValid_PrinterName(ByVal printerName As String) As Boolean
        For Each installed As String In PrinterSettings.InstalledPrinters
            If installed = printerName Then Return True
        Next
        Return False
    End Function

End Module

''' <summary>
''' The button that closed the report preview dialog (the values of CommonMsgBox's REP_* constants).
''' </summary>
Public Enum DialogResultButton As Byte
    PrintPreview = 1
    PrintReport = 2
    CancelPrint = 3
End Enum
