Imports System.Net.Mail

''' <summary>
''' One mail and the account it goes out through (_Email.Send_Notification). ErrorMsg holds why
''' the last send failed, "" after a send that went out.
''' </summary>
Public Class _MySMTP_MailObject
    Public Server As String = String.Empty
    Public Port As Integer = 587
    Public UserName As String = String.Empty
    Public UserPassword As String = String.Empty
    ''' <summary>Send over SSL/TLS.</summary>
    Public Encrypted As Boolean
    ''' <summary>Send a blind copy to the sender.</summary>
    Public EmailCopy As Boolean
    ''' <summary>The log file each send appends a line to; "" for none.</summary>
    Public NotificationLog As String = String.Empty
    Public EmailSet As New MailMessage
    Public ErrorMsg As String = String.Empty
End Class
