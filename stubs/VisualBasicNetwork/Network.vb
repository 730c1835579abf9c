' Stand-in for two members of the Visual Basic run-time, Microsoft.VisualBasic.Devices.Network's UploadFile and
' DownloadFile with showUI True, which fail under Mono 6.8 (the constructor of its progress window,
' Microsoft.VisualBasic.Devices.MyProgressDialog, throws a NullReferenceException). Linked into
' 010_Gateway2RaldeViaNet, where it is My.Computer.Network, so that the Gateway's calls stay as they are. With
' showUI False each call hands on to the run-time's own member. With showUI True a window shows the file, the
' address and the progress while System.Net.WebClient makes the transfer, with the same user, password, timeout
' and overwrite; its Cancel stops the transfer, and the call then throws OperationCanceledException, as the
' run-time's does.
Imports System.ComponentModel
Imports System.IO
Imports System.Net

Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly m_Network As New ProgressNetwork

        ''' <summary>The run-time's Network, whose UploadFile and DownloadFile with showUI True are shown here.</summary>
        Public Shadows ReadOnly Property Network As ProgressNetwork
            Get
                Return m_Network
            End Get
        End Property

    End Class

    Friend Class ProgressNetwork
        Inherits Microsoft.VisualBasic.Devices.Network

        Public Overloads Sub UploadFile(ByVal sourceFileName As String, ByVal address As String, ByVal userName As String, ByVal password As String, ByVal showUI As Boolean, ByVal connectionTimeout As Integer)
            If Not showUI Then
                MyBase.UploadFile(sourceFileName, address, userName, password, showUI, connectionTimeout)
            Else
                transfer(True, sourceFileName, address, userName, password, connectionTimeout)
            End If
        End Sub

        Public Overloads Sub DownloadFile(ByVal address As String, ByVal destinationFileName As String, ByVal userName As String, ByVal password As String, ByVal showUI As Boolean, ByVal connectionTimeout As Integer, ByVal overwrite As Boolean)
            If Not showUI Then
                MyBase.DownloadFile(address, destinationFileName, userName, password, showUI, connectionTimeout, overwrite)
            Else
                If Not overwrite AndAlso File.Exists(destinationFileName) Then Throw New IOException("The file '" & destinationFileName & "' already exists.")
                transfer(False, destinationFileName, address, userName, password, connectionTimeout)
            End If
        End Sub

        ''' <summary>Uploads fileName to address, or downloads address to fileName, in the progress window.</summary>
        Private Sub transfer(ByVal isUpload As Boolean, ByVal fileName As String, ByVal address As String, ByVal userName As String, ByVal password As String, ByVal connectionTimeout As Integer)
            Dim err As Exception = Nothing
            Using client As New TimedWebClient With {.Timeout = connectionTimeout, .Credentials = New NetworkCredential(userName, password)},
                  window As New Form With {.Name = "ProgressDialog", .Text = If(isUpload, "Uploading...", "Downloading..."), .ClientSize = New Drawing.Size(420, 110),
                                           .FormBorderStyle = FormBorderStyle.FixedDialog, .ControlBox = False, .StartPosition = FormStartPosition.CenterScreen}
                Dim lblFile As New Label With {.Name = "lblFile", .Location = New Drawing.Point(12, 9), .Size = New Drawing.Size(396, 36),
                                               .Text = If(isUpload, fileName & vbCrLf & "to " & address, address & vbCrLf & "to " & fileName)}
                Dim pbProgress As New ProgressBar With {.Name = "pbProgress", .Location = New Drawing.Point(12, 48), .Size = New Drawing.Size(396, 20)}
                Dim lblProgress As New Label With {.Name = "lblProgress", .Location = New Drawing.Point(12, 81), .Size = New Drawing.Size(310, 20)}
                Dim cmdCancel As New Button With {.Name = "cmdCancel", .Text = "Cancel", .Location = New Drawing.Point(333, 76)}
                window.Controls.AddRange(New Control() {lblFile, pbProgress, lblProgress, cmdCancel})
                Dim completed As AsyncCompletedEventHandler = Sub(sender, e)
                                                                  If e.Cancelled Then
                                                                      err = New OperationCanceledException()
                                                                  Else
                                                                      err = e.Error
                                                                  End If
                                                                  window.Close()
                                                              End Sub
                ' Mono's WebClient tells no upload size, nor the size of an FTP download until it ends.
                Dim uploadSize As Long = If(isUpload, New FileInfo(fileName).Length, -1)
                AddHandler client.UploadProgressChanged, Sub(sender, e) showProgress(pbProgress, lblProgress, e.BytesSent, uploadSize)
                AddHandler client.DownloadProgressChanged, Sub(sender, e) showProgress(pbProgress, lblProgress, e.BytesReceived, e.TotalBytesToReceive)
                AddHandler client.UploadFileCompleted, Sub(sender, e) completed(sender, e)
                AddHandler client.DownloadFileCompleted, completed
                AddHandler cmdCancel.Click, Sub(sender, e) client.CancelAsync()
                AddHandler window.Shown, Sub(sender, e)
                                             Try
                                                 If isUpload Then
                                                     client.UploadFileAsync(New Uri(address), fileName)
                                                 Else
                                                     client.DownloadFileAsync(New Uri(address), fileName)
                                                 End If
                                             Catch ex As Exception
                                                 err = ex
                                                 window.Close()
                                             End Try
                                         End Sub
                window.ShowDialog()
            End Using
            If err IsNot Nothing Then Throw err
        End Sub

        ''' <summary>
        ''' The bytes so far, and the bar at bytes of total when total is known (not -1). A report that comes after the
        ''' end (Mono posts them out of order) finds the window gone.
        ''' </summary>
        Private Shared Sub showProgress(ByVal pbProgress As ProgressBar, ByVal lblProgress As Label, ByVal bytes As Long, ByVal total As Long)
            If lblProgress.IsDisposed Then Return
            lblProgress.Text = Format(bytes, "#,0") & If(total > 0, " of " & Format(total, "#,0"), "") & " bytes"
            If total > 0 Then pbProgress.Value = CInt(Math.Min(100, 100 * bytes \ total))
        End Sub

        ''' <summary>A WebClient whose requests time out after Timeout milliseconds, as the run-time's do.</summary>
        Private Class TimedWebClient
            Inherits WebClient

            Public Timeout As Integer

            Protected Overrides Function GetWebRequest(ByVal address As Uri) As WebRequest
                Dim request As WebRequest = MyBase.GetWebRequest(address)
                request.Timeout = Timeout
                Return request
            End Function

        End Class

    End Class

End Namespace
