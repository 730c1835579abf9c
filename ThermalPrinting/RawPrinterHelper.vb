''' <summary>
''' Sends raw jobs (printer commands and text, as they are) to a printer queue: the bytes go through the
''' print spooler (CUPS: lp -o raw) unchanged, with no driver in between.
''' </summary>
Public Class RawPrinterHelper

    ''' <summary>
    ''' Sends the file's bytes, unchanged, to the printer. True once the spooler took the job.
    ''' </summary>
    Public Shared Function SendFileToPrinter(ByVal szPrinterName As String, ByVal szFileName As String) As Boolean
        Return SendBytesToPrinter(szPrinterName, File.ReadAllBytes(szFileName))
    End Function

    ''' <summary>
    ''' Sends the string as ANSI (Windows-1252) bytes, one a character, to the printer. True once the
    ''' spooler took the job.
    ''' </summary>
    Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
        Return SendBytesToPrinter(szPrinterName, Text.Encoding.GetEncoding(1252).GetBytes(szString))
    End Function

    Private Shared Function SendBytesToPrinter(ByVal szPrinterName As String, ByVal bytes() As Byte) As Boolean
        Dim info As New ProcessStartInfo("lp", "-d """ & szPrinterName & """ -o raw -t RawJob")
        info.UseShellExecute = False
        info.RedirectStandardInput = True
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True

        Using lp As Process = Process.Start(info)
            lp.StandardInput.BaseStream.Write(bytes, 0, bytes.Length)
            lp.StandardInput.Close()
            Dim errText As String = lp.StandardError.ReadToEnd()
            lp.StandardOutput.ReadToEnd()
            lp.WaitForExit()
            If lp.ExitCode <> 0 Then
                Throw New Exception(String.Format("Printer '{0}': {1}", szPrinterName, errText.Trim))
            End If
        End Using
        Return True
    End Function

End Class
