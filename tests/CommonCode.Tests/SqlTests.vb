Imports CommonCode

''' <summary>
''' Checks that sqlUpdate and sqlINSERT build one statement over a run of calls. The call whose
''' first flag is True starts the statement and fixes its table (and, for updates, its WHERE text).
''' The call whose last flag is True returns the finished SQL, with the columns in call order. Text
''' values are quoted with inner single quotes doubled, NUM_ writes "True"/"False" as -1/0, and DTE_
''' puts the date between # signs, month first. Null2DefaultValue is checked to replace only DBNull
''' and Nothing with the default.
''' </summary>
Public Class SqlTests

    <Fact>
    Public Sub Update_IsBuiltOverSeveralCalls_AsContactsUpdateDoes()
        Dim s As New sqlUpdate
        With s
            ' The opening call returns an empty string, because the statement is not finished yet.
            Assert.Equal("", .Qry_UPDATE("Country", "United States", .TXT_, True, False, "Contacts", "[ID]=7", 1))
            ' The table and condition passed to later calls never reach the result; those given to
            ' the first call are kept.
            .Qry_UPDATE("Name", "O'Brien & Sons", .TXT_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("Residential", Convert.ToString(True), .NUM_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("International", Convert.ToString(False), .NUM_, False, False, "UNITS", "VLUID <> 0", 1)
            .Qry_UPDATE("LastContactDate", _Convert.Date2String(#3/5/2024#), .DTE_, False, False, "UNITS", "VLUID <> 0", 1)
            Assert.Equal("UPDATE [Contacts] SET [Country]='United States', [Name]='O''Brien & Sons', [Residential]=-1, [International]=0, " &
                         "[LastContactDate]=#03/05/2024#, [SMTPServerPort]=587 WHERE [ID]=7",
                         .Qry_UPDATE("SMTPServerPort", "587", .NUM_, False, True, "UNITS", "VLUID <> 0", 1))
            ' A new first call starts a new statement.
            Assert.Equal("UPDATE [Setup] SET [ABButton4]='' WHERE [ID] > 0", .Qry_UPDATE("ABButton4", Nothing, .TXT_, True, True, "Setup", "[ID] > 0", 1))
        End With
    End Sub

    <Fact>
    Public Sub Insert_IsBuiltOverSeveralCalls_AsInsertPersonIdDoes()
        Dim s As New sqlINSERT
        s.Qry_INSERT("PersonIdType", "Driver's License", s.TXT_, True, False, "PersonId", 1)
        s.Qry_INSERT("ContactID", "12", s.NUM_, False, False, "SORZHLP", 1)
        s.Qry_INSERT("FirstDate", _Convert.Date2String(#12/31/2023#), s.DTE_, False, False, "SORZHLP", 1)
        ' The column list and the values keep call order, and the table is the one named in the
        ' first call.
        Assert.Equal("INSERT INTO [PersonId] ([PersonIdType], [ContactID], [FirstDate], [Shown]) VALUES ('Driver''s License', 12, #12/31/2023#, 0)",
                     s.Qry_INSERT("Shown", "False", s.NUM_, False, True, "SORZHLP", 1))
    End Sub

    <Fact>
    Public Sub Null2DefaultValue_GivesTheDefaultOnlyForNull()
        Assert.Equal("587", _Convert.Null2DefaultValue(DBNull.Value, "587"))
        Assert.Equal(False, _Convert.Null2DefaultValue(Nothing, False))
        ' A value that is there is kept as read, not turned into the default's type.
        Assert.Equal(2.5, _Convert.Null2DefaultValue(2.5, 0))
        Assert.Equal(-1L, _Convert.Null2DefaultValue(-1L, False))
    End Sub

End Class
