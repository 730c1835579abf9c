' Stand-in for System.Data.OleDb.OleDbType of the Access (Jet) OLE DB provider (see OleDbConnection.vb).
Namespace System.Data.OleDb

    ''' <summary>
    ''' The parameter types the parts name, with the provider's own values.
    ''' </summary>
    Public Enum OleDbType
        [Integer] = 3
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        VarChar = 200
    End Enum

End Namespace
