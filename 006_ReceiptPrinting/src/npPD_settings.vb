' Keeps one job's printer choices (enable flags, names and copy counts for three printer kinds) in
' a shared module field and shows the setup form modally for it.
Imports System.Drawing.Printing

Public Module _PrinterSetup
    Public Const NONE As String = "(none)"

    Public job As _PrinterForAJob

    Public Sub Open_PrinterSetupForm()
        PrinterSetup.ShowDialog()
        ' Disposing the default form instance makes the next call work with a new form.
        PrinterSetup.Dispose()
    End Sub
End Module

Public Class _PrinterForAJob
    Public JobName As String
    Public LaserPrinter_Enabled As Boolean
    Public LabelPrinter_Enabled As Boolean
    Public ReceiptPrinter_Enabled As Boolean
    Public LaserPrinter_Name As String
    Public LabelPrinter_Name As String
    Public ReceiptPrinter_Name As String
    Public LaserPrinter_Copies As Integer
    Public LabelPrinter_Copies As Integer
    Public ReceiptPrinter_Copies As Integer
    Public IsApplySettings As Boolean
End Class
