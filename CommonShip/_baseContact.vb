''' <summary>
''' A shipper, ship-from, ship-to, hold-at-location or store-owner contact. Text fields start
''' empty (never Nothing), so callers can read .Length on them.
''' </summary>
Public Class _baseContact
    ''' <summary>The CLASS_TYPE of a shipper; any other value is a consignee.</summary>
    Public Const TYPE_SHIPPER As Integer = 1

    Public ContactID As Long
    Public CompanyName As String = String.Empty
    Public FName As String = String.Empty
    Public LName As String = String.Empty
    Public Addr1 As String = String.Empty
    Public Addr2 As String = String.Empty
    Public City As String = String.Empty
    Public State As String = String.Empty
    Public Zip As String = String.Empty
    Public Province As String = String.Empty
    Public Country As String = String.Empty
    Public CountryCode As String = String.Empty
    Public Tel As String = String.Empty
    Public Fax As String = String.Empty
    Public Email As String = String.Empty
    Public Residential As Boolean
    Public AccountNumber As String = String.Empty
    Public CreatedOn As Date
    Public UniqueID As String = String.Empty
    Public CLASS_TYPE As Integer
    Public CURRENT_STATE As Integer
    Public CellCarrier As String = String.Empty
    Public CellDomain As String = String.Empty
    Public CellPhone As String = String.Empty

    ''' <summary>"First Last"; either part may be empty.</summary>
    Public ReadOnly Property FNameLName As String
        Get
            Return Trim(FName & " " & LName)
        End Get
    End Property

    ''' <summary>"Last, First", or the one part that is filled.</summary>
    Public ReadOnly Property LNameFName As String
        Get
            If String.Empty = Trim(FName) Then Return Trim(LName)
            If String.Empty = Trim(LName) Then Return Trim(FName)
            Return Trim(LName) & ", " & Trim(FName)
        End Get
    End Property

    ''' <summary>"City, ST Zip".</summary>
    Public ReadOnly Property CityStateZip As String
        Get
            Return Trim(Trim(City & ", " & State) & " " & Zip)
        End Get
    End Property

    ''' <summary>The street lines (Addr2 only when filled) and CityStateZip, one per line.</summary>
    Public ReadOnly Property Address As String
        Get
            Dim lines As New List(Of String)
            lines.Add(Addr1)
            If String.Empty <> Trim(Addr2) Then lines.Add(Addr2)
            lines.Add(CityStateZip)
            Return String.Join(vbCrLf, lines)
        End Get
    End Property
End Class
