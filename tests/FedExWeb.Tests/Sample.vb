Imports CommonShip
Imports FedExWeb

''' <summary>
''' A store's FedEx setup as the front end hands it over; Convert_VB6Setup2DotNetObject reads it
''' late-bound.
''' </summary>
Public Class FedExSetup
    Public AccountNumber As String = "510087020"
    Public MeterNumber As String = "118785166"
    Public UserKey As String = "StoreUserKey0001"
    Public UserPassword As String = "StoreUserPassword"
    Public IsTest As Boolean = True
    Public LabelImageType As String = "Laser"
    Public LabelFilePath As String = IO.Path.Combine(IO.Path.GetTempPath(), "fedexweb-tests")
    Public PaymentType As String = "SENDER"
End Class

''' <summary>
''' The FedEx stand-in (stubs/FedExWeb) on the port the settings name, 127.0.0.1:8101: .ci/services
''' starts it; when it is not running, the tests start it and stop it when they end.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Private ReadOnly started As Process

    Public Sub New()
        Try
            Using c As New Net.Sockets.TcpClient("127.0.0.1", 8101)
            End Using
        Catch ex As Net.Sockets.SocketException
            Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
            Do Until IO.File.Exists(IO.Path.Combine(dir, "stubs/FedExWeb/fedex.py"))
                dir = IO.Path.GetDirectoryName(dir.TrimEnd("/"c))
            Loop
            started = Process.Start(New ProcessStartInfo("python3", """" & dir & "/stubs/FedExWeb/fedex.py""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            started.StandardOutput.ReadLine()
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If started IsNot Nothing Then
            started.Kill()
            started.WaitForExit()
        End If
    End Sub
End Class

<CollectionDefinition("FedEx")>
Public Class FedExCollection
    Implements ICollectionFixture(Of StandIn)
End Class

''' <summary>Samples and the setup every test starts from.</summary>
Public Module Sample

    ''' <summary>Reads the setup as the Gateway does; the provider's credential, which the settings
    ''' leave empty, is set as a developer would.</summary>
    Public Sub Connect(ByVal setup As FedExSetup)
        IO.Directory.CreateDirectory(setup.LabelFilePath)
        Assert.True(FedEx_Data2XML.Convert_VB6Setup2DotNetObject(setup))
        FedEx_Data2XML.Web_CspCredential_Key = "ProviderKey00001"
        FedEx_Data2XML.Web_CspCredential_Pass = "ProviderPassword"
    End Sub

    Public Function Contact(ByVal company As String, ByVal addr1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal countryCode As String, ByVal tel As String) As _baseContact
        Return New _baseContact With {.CompanyName = company, .FName = "Pat", .LName = "Sample", .Addr1 = addr1, .Addr2 = "",
                                      .City = city, .State = state, .Zip = zip, .CountryCode = countryCode, .Tel = tel, .Email = ""}
    End Function

    ''' <summary>A shipment from Utica NY to Alameda CA of the given package weights (lb).</summary>
    Public Function Shipment(ByVal serviceABBR As String, ByVal ParamArray weights() As Double) As _baseShipment
        Dim s As New _baseShipment
        s.ShipperContact = Contact("Sample Mail Store", "200 Sample St", "Utica", "NY", "13502", "US", "")
        s.ShipFromContact = s.ShipperContact
        s.ShipToContact = Contact("Shipping Co.", "300 Example Street", "Alameda", "CA", "94501", "US", "315-555-0102")
        s.CarrierService = New _baseCarrierService(Date.Now, "FEDEX", serviceABBR)
        s.CarrierService.IsDomestic = True
        For i As Integer = 0 To weights.Length - 1
            Dim p As New _baseShipmentPackage(weights(i), 12, 10, 8, "FEDEX_MEDIUM_BOX", 100)
            p.PackageID = "PACK" & (i + 1).ToString
            p.Weight_Units = "LB"
            s.Packages.Add(p)
        Next
        Return s
    End Function

    ''' <summary>A response with one package entry per package of the shipment, as the front end sends it.</summary>
    Public Function Response(ByVal s As _baseShipment) As baseWebResponse_Shipment
        Dim r As New baseWebResponse_Shipment
        For Each p As _baseShipmentPackage In s.Packages
            r.Packages.Add(New baseWebResponse_Package With {.PackageID = p.PackageID})
        Next
        Return r
    End Function

    ''' <summary>A saved request or reply file, named as the code names it.</summary>
    Public Function Saved(ByVal name As String) As Xml.XmlDocument
        Dim doc As New Xml.XmlDocument
        doc.LoadXml(IO.File.ReadAllText(FedEx_Data2XML.Path_SaveDocXML & "\" & name))
        Return doc
    End Function

    ''' <summary>The text of the first element at that path of local names ("TotalWeight/Value").</summary>
    Public Function Value(ByVal doc As Xml.XmlDocument, ByVal path As String) As String
        Dim n = doc.SelectSingleNode("//" & String.Join("/", path.Split("/"c).Select(Function(p) "*[local-name()='" & p & "']")))
        Return If(n Is Nothing, Nothing, n.InnerText)
    End Function

End Module
