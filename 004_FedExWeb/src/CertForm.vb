' A Windows form that lets the user choose a comma-delimited text file and loads it through an OLE
' DB adapter into one reusable DataTable, which is then shown in the grid. A second button loads
' test credentials, takes one row of that table and prints values from its first two rows to the
' debug output. A file must be loaded before processing, because the processing step reads fixed
' row indexes. Any error in either button is shown in a message box.
Imports System.Data.OleDb
Imports System.IO
Imports System.Data
Imports CommonCode
Imports FedExWeb.FedEx_Process._Request

Public Class CertForm

    Private dset As New DataSet()
    ''' <summary>
    ''' Reused on every load; after the first successful load it belongs to dset.
    ''' </summary>
    Private dtable As New DataTable("TestCase")

#Region " form interface cmd btn click"


    Private Sub cmdReadTestCases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmdReadTestCases.Click
        Try

            ofd_GetDataSetToMerge()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Finally
            ' Runs after every attempt, including a cancelled dialog or a failed load.
            _Connection.CloseAllConnections()
        End Try
    End Sub
#End Region

#Region "local open file to get dataset"
    Private Function ofd_GetDataSetToMerge() As Boolean
        Dim success As Boolean = False
        Dim path2source As String = String.Empty
        Dim onlyfilename As String = String.Empty
        Dim adapter2datafile As New OleDb.OleDbDataAdapter()
        Dim tablename2fill As String = String.Empty
        Dim recs_affected As Long = 0

        ' A cancelled dialog returns False here, so the table and grid keep their previous
        ' contents.
        If ofd_GetFilePath("Comma Delimited Text files (*.csv;*.txt)|*.csv;*.txt", path2source, onlyfilename) Then 'locate the source2datafile
            ' Adapter, table name and record count come back by reference; only the adapter is
            ' used below.
            If _Connection.GetDataAdapter(_Connection.DBTYPE.EXCELCSV, path2source, adapter2datafile, tablename2fill, recs_affected) Then
                ' Fill returns the rows added; an empty file binds nothing new and the
                ' function returns False.
                dtable.Reset()
                If (adapter2datafile.Fill(dtable) > 0) Then
                    ' dtable can belong to only one DataSet, so it is added on the first load only.
                    If dtable.DataSet Is Nothing Then dset.Tables.Add(dtable)
                    DGV.DataSource = dtable
                    DGV.AutoResizeColumns()
                    Return True
                End If
            End If
        End If

        Return success

    End Function

    Private Function ofd_GetFilePath(ByVal ext2filter As String, ByRef path2file As String, _
                                     ByRef filename As String) As Boolean
        Dim success As Boolean = False
        path2file = String.Empty
        filename = String.Empty

        Try
            OFD.Title = "Open the File:"
            If ext2filter = String.Empty Then
                OFD.Filter = "All files (*.*)|*.*"
            Else
                OFD.Filter = ext2filter
            End If
            OFD.FileName = String.Empty

            ' Only the OK result counts; Cancel or closing the dialog leaves both outputs empty.
            success = ((DialogResult.OK) = OFD.ShowDialog())
            If success Then
                path2file = OFD.FileName
                ' For "C:\tests\cases.csv" this yields "cases.csv"; with no backslash LastIndexOf
                ' gives -1, so the whole path is kept.
                filename = path2file.Substring(path2file.LastIndexOf("\") + 1)
            End If

        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to open the file...", "")
        Finally
            OFD.Dispose()
        End Try

        Return success
    End Function
#End Region 'ofd use sqlcmd to get data in oledb

#Region "CSV Certification Load Process"

    Private Sub cmdProcessACase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcessACase.Click
        Try
            Dim row As DataRow

            FedEx_Data2XML.Test_Load_TestCredentials()

            Dim tc As New FedExWeb.ShipService_v12.RequestedShipment

            'do one request
            row = dtable.Rows(4)

            _Debug.Print_(tc.ToString)

            For Each col As DataColumn In dtable.Columns
                ' For each column, prints the values from rows 0 and 1 joined together after the
                ' label, not the column name itself.
                _Debug.Print_("col name:" & dtable.Rows(0)(col.ColumnName).ToString & dtable.Rows(1)(col.ColumnName).ToString)
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

#End Region

End Class
