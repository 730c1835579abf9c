Imports System.Data.OleDb
Imports CommonCode
Imports EmailNotification

''' <summary>
''' The mailbox-packages database: each package received for a mailbox (table MboxPackages).
''' </summary>
Public Module _MboxPackagesDb

    ''' <summary>
    ''' Must be set before any call; every command runs on the database at this path.
    ''' </summary>
    Public Property path2db As String

    ''' <summary>
    ''' Records a package received for the mailbox by the clerk, dated now. True when the row was
    ''' written; False when the database can't be opened (the error is shown).
    ''' </summary>
    Public Function Insert_Package(ByVal mailboxNo As Long, ByVal item As _EmailMboxPackageItem, ByVal clerkid As String) As Boolean
        Dim dconn As OleDbConnection = Nothing
        Insert_Package = False
        If _Connection.GetConnection(_Connection.DBTYPE.ACCESS, path2db, dconn) Then
            Dim cmd As New OleDbCommand("INSERT INTO MboxPackages ([MailboxNumber], [Carrier], [TrackingNo], [Notes], [Location], [ReceivedDate], [ClerkID]) VALUES (?, ?, ?, ?, ?, ?, ?)", dconn)
            ' OleDb binds by position: the values are added in the order of the columns above.
            cmd.Parameters.Add("@p1", OleDbType.Integer, 4, "MailboxNumber").Value = mailboxNo
            cmd.Parameters.Add("@p2", OleDbType.VarChar, 50, "Carrier").Value = item.Carrier
            cmd.Parameters.Add("@p3", OleDbType.VarChar, 50, "TrackingNo").Value = item.TrackingNo
            cmd.Parameters.Add("@p4", OleDbType.VarChar, 255, "Notes").Value = item.Notes
            cmd.Parameters.Add("@p5", OleDbType.VarChar, 50, "Location").Value = item.Location
            cmd.Parameters.Add("@p6", OleDbType.Date, 8, "ReceivedDate").Value = Date.Now
            cmd.Parameters.Add("@p7", OleDbType.VarChar, 50, "ClerkID").Value = clerkid
            Insert_Package = 0 < cmd.ExecuteNonQuery()
        End If
    End Function

End Module
