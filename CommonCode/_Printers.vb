Imports System.Drawing.Printing

''' <summary>
''' The system's printers: the default one, and whether a name is installed.
''' </summary>
Public Module _Printers

    Public Function Get_DefaultPrinter() As String
        Dim settings As New PrinterSettings
        Return settings.PrinterName
    End Function

    ''' <summary>
    ''' Makes printerName the system's default printer (CUPS: lpoptions -d). A name CUPS does not
    ''' know leaves the default as it was; the reason goes to the error output.
    ''' </summary>
    Public Sub Set_DefaultPrinter(ByVal printerName As String)
        Try
            Dim info As New ProcessStartInfo("lpoptions", "-d """ & printerName & """")
            info.UseShellExecute = False
            info.RedirectStandardOutput = True
            info.RedirectStandardError = True
            Using p As Process = Process.Start(info)
                p.StandardOutput.ReadToEnd()
                Dim errText As String = p.StandardError.ReadToEnd()
                p.WaitForExit()
                If 0 <> p.ExitCode Then _Debug.PrintError_("Set_DefaultPrinter(" & printerName & "): " & errText)
            End Using
        Catch ex As Exception
            _Debug.PrintError_("Set_DefaultPrinter(" & printerName & "): " & ex.Message)
        End Try
    End Sub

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
