Imports CommonShip

''' <summary>
''' What the VB6 front end hands the Gateway: its own contact class, the setups (the example's
''' FedExSetup, the parts' classes), shipments and replies (CommonShip's classes, read late-bound).
''' </summary>
Public Module Host

    Public ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "Gateway.Tests")).FullName

    ''' <summary>A contact as the VB6 front end makes it: its own class, with _baseContact's members.</summary>
    Public Class Vb6Contact
        Public ContactID As Long, Residential As Boolean, CreatedOn As Date, CLASS_TYPE As Integer, CURRENT_STATE As Integer
        Public CompanyName As String = "", FName As String = "Pat", LName As String = "Lee", Addr1 As String = "", Addr2 As String = "", City As String = "", State As String = ""
        Public Zip As String = "", Province As String = "", Country As String = "", CountryCode As String = "US", Tel As String = "315-555-0100", Fax As String = ""
        Public Email As String = "", AccountNumber As String = "", UniqueID As String = "", CellCarrier As String = "", CellDomain As String = "", CellPhone As String = ""
    End Class

    Public Function Contact(ByVal addr1 As String, ByVal city As String, ByVal state As String, ByVal zip As String) As Vb6Contact
        Return New Vb6Contact With {.CompanyName = "Sample Mail Store", .Addr1 = addr1, .City = city, .State = state, .Zip = zip}
    End Function

    ''' <summary>A shipment from Utica NY to Alameda CA, one package a weight (lb), PACK1, PACK2...</summary>
    Public Function Shipment(ByVal carrier As String, ByVal serviceABBR As String, ByVal ParamArray weights() As Double) As _baseShipment
        Dim s As New _baseShipment
        s.ShipperContact = New _baseContact With {.CompanyName = "Sample Mail Store", .Addr1 = "200 Sample St", .City = "Utica", .State = "NY", .Zip = "13502", .CountryCode = "US", .Tel = "315-555-0100"}
        s.ShipFromContact = s.ShipperContact
        s.ShipToContact = New _baseContact With {.FName = "Pat", .LName = "Lee", .Addr1 = "300 Example Street", .City = "Alameda", .State = "CA", .Zip = "94501", .CountryCode = "US", .Tel = "510-555-0102"}
        s.CarrierService = New _baseCarrierService(Date.Today, carrier, serviceABBR) With {.IsDomestic = True}
        For i As Integer = 0 To weights.Length - 1
            s.Packages.Add(New _baseShipmentPackage(weights(i), 12, 10, 8, "FedEx Box", 100) With {.PackageID = "PACK" & (i + 1), .Weight_Units = "LB"})
        Next
        Return s
    End Function

    ''' <summary>A reply with one package entry a package of the shipment, as the front end sends it.</summary>
    Public Function Response(ByVal s As _baseShipment) As Object
        Dim r As New baseWebResponse_Shipment
        For Each p As _baseShipmentPackage In s.Packages
            r.Packages.Add(New baseWebResponse_Package With {.PackageID = p.PackageID, .TrackingNo = p.TrackingNo})
        Next
        Return r
    End Function

    Public Function TinT(ByVal ParamArray serviceCodes() As String) As Object
        Dim r As New baseWebResponse_TinT_Services
        For Each code As String In serviceCodes
            r.AvailableServices.Add(New baseWebResponse_TinT_Service With {.ServiceCode = code})
        Next
        Return r
    End Function

    ''' <summary>
    ''' The store's FedEx setup. The provider's credential, which a host supplies (FedExWeb's settings
    ''' leave it empty), is set to the tests' own value in FedExWeb's settings.
    ''' </summary>
    Public Function FedExSetup() As Vb6Host.FedExSetup
        Dim settings As Configuration.ApplicationSettingsBase = Type.GetType("FedExWeb.My.MySettings, FedExWeb").GetProperty("Default").GetValue(Nothing)
        settings("FedEx_CspKey") = "GatewayTestsProviderKey"
        settings("FedEx_CspPassword") = "GatewayTestsProviderPassword"
        Return New Vb6Host.FedExSetup With {.AccountNumber = "510087020", .MeterNumber = "118785166", .UserKey = "StoreUserKey0001",
                                           .UserPassword = "StoreUserPassword", .IsTest = True, .LabelImageType = "Laser",
                                           .LabelFilePath = Directory.CreateDirectory(Path.Combine(Folder, "fedex")).FullName}
    End Function

    ''' <summary>A new store database in a new folder (its path), its mail account the local receiver (127.0.0.1:2525).</summary>
    Public Function Store() As String
        DbCode.RaldeViaDb.path2db = Path.Combine(Directory.CreateDirectory(Path.Combine(Folder, Guid.NewGuid.ToString("N"))).FullName, "RaldeVia.mdb")
        Assert.True(DbCode.RaldeViaDb.execute_cmd("UPDATE [Setup] SET [Name] = 'Ship Shop', [FName] = 'Sam', [LName] = 'Store', [Email] = 'store@mail.example'"))
        Assert.True(DbCode.RaldeViaDb.execute_cmd("UPDATE [Setup2] SET [SMTPUserID] = 'store@mail.example', [SMTPServerName] = '127.0.0.1', [SMTPServerPort] = 2525"))
        Return DbCode.RaldeViaDb.path2db
    End Function

    ''' <summary>A new address, its mail told from others' by it.</summary>
    Public Function Address(ByVal name As String) As String
        Return name & "-" & Guid.NewGuid.ToString("N").Substring(0, 12) & "@mail.example"
    End Function

    ''' <summary>The subjects of the mails (as the local receiver wrote them) to address, once count came (or 5 s passed).</summary>
    Public Function Subjects(ByVal address As String, ByVal count As Integer) As String()
        Dim dir As String = Path.Combine(If(Environment.GetEnvironmentVariable("BACKEND_MAILDIR"), "/tmp/backend-mail"), "new")
        Dim found As String() = {}
        For tries As Integer = 1 To 50
            found = Directory.GetFiles(dir).Select(Function(f) File.ReadAllText(f)).Where(Function(m) m.Contains(address)).ToArray()
            If found.Length >= count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return found.Select(Function(m) Text.RegularExpressions.Regex.Match(m, "^Subject: (.*)$", Text.RegularExpressions.RegexOptions.Multiline).Groups(1).Value.Trim).OrderBy(Function(t) t).ToArray()
    End Function

End Module
