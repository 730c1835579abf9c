Imports System.IO

''' <summary>
''' File helpers. Each returns False (and, where asked with showMsg, shows why) instead of
''' throwing.
''' </summary>
Public Module _Files

    ''' <summary>
    ''' The path as this system writes it: under Mono on Linux a "\" becomes "/" (MONO_IOMAP maps
    ''' it only where a file is opened).
    ''' </summary>
    Private Function local_Path(ByVal path As String) As String
        If Environment.OSVersion.Platform = PlatformID.Unix AndAlso path IsNot Nothing Then Return path.Replace("\", "/")
        Return path
    End Function

    Public Function IsFileExist(ByVal path As String, ByVal showMsg As Boolean) As Boolean
        IsFileExist = Not String.IsNullOrEmpty(path) AndAlso File.Exists(local_Path(path))
        If Not IsFileExist AndAlso showMsg Then
            _MsgBox.ErrorMessage("File not found: " & path, "File not found...", "")
        End If
    End Function

    ''' <summary>Creates the folder (and its parents); True when it exists afterwards.</summary>
    Public Function Create_Folder(ByVal path As String, ByVal showMsg As Boolean) As Boolean
        Create_Folder = False
        Try
            Directory.CreateDirectory(local_Path(path))
            Create_Folder = Directory.Exists(local_Path(path))
        Catch ex As Exception
            If showMsg Then _MsgBox.ErrorMessage(ex, "Failed to create folder...", "")
        End Try
    End Function

    ''' <summary>True when the file is gone afterwards (also when it was never there).</summary>
    Public Function Delete_File(ByVal path As String, ByVal showMsg As Boolean) As Boolean
        Delete_File = False
        Try
            path = local_Path(path)
            If File.Exists(path) Then File.Delete(path)
            Delete_File = Not File.Exists(path)
        Catch ex As Exception
            If showMsg Then _MsgBox.ErrorMessage(ex, "Failed to delete file...", "")
        End Try
    End Function

    ''' <summary>Copies the file, creating the destination folder when missing.</summary>
    Public Function CopyFile_ToNewFolder(ByVal fromPath As String, ByVal toPath As String, ByVal overwrite As Boolean) As Boolean
        CopyFile_ToNewFolder = False
        Try
            fromPath = local_Path(fromPath)
            toPath = local_Path(toPath)
            Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(toPath))
            If Not Directory.Exists(folder) Then Directory.CreateDirectory(folder)
            File.Copy(fromPath, toPath, overwrite)
            CopyFile_ToNewFolder = True
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to copy file...", "")
        End Try
    End Function

    ''' <summary>Opens the file with the program the system associates with it.</summary>
    Public Sub Run_File(ByVal path As String, ByVal showMsg As Boolean)
        Try
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                ' Mono opens no document by itself: the desktop's opener does.
                Process.Start("xdg-open", """" & local_Path(path) & """")
            Else
                Process.Start(path)
            End If
        Catch ex As Exception
            If showMsg Then _MsgBox.ErrorMessage(ex, "Failed to open file...", "")
        End Try
    End Sub

    ''' <summary>The whole file as text into content.</summary>
    Public Function ReadFile_ToEnd(ByVal path As String, ByVal showMsg As Boolean, ByRef content As String) As Boolean
        ReadFile_ToEnd = False
        Try
            Using reader As New StreamReader(path)
                content = reader.ReadToEnd()
            End Using
            ReadFile_ToEnd = True
        Catch ex As Exception
            If showMsg Then _MsgBox.ErrorMessage(ex, "Failed to read file...", "")
        End Try
    End Function

    ''' <summary>Writes the bytes as the whole file, replacing what it held.</summary>
    Public Function WriteFile_ToEnd(ByVal content As Byte(), ByVal path As String) As Boolean
        WriteFile_ToEnd = False
        Try
            File.WriteAllBytes(path, content)
            WriteFile_ToEnd = True
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to write file...", "")
        End Try
    End Function

    ''' <summary>Writes text as one line, appended to the file or replacing it.</summary>
    Public Function WriteFile_ByOneString(ByVal text As String, ByVal path As String, ByVal isAppend As Boolean) As Boolean
        WriteFile_ByOneString = False
        Try
            Using writer As New StreamWriter(path, isAppend)
                writer.WriteLine(text)
            End Using
            WriteFile_ByOneString = True
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to write file...", "")
        End Try
    End Function

    ''' <summary>The extension with its dot, e.g. ".txt" ("" when there is none).</summary>
    Public Function Get_FileExtension(ByVal path As String) As String
        Return IO.Path.GetExtension(path)
    End Function

End Module
