Imports CommonShip
Imports EndiciaWeb

''' <summary>
''' The input the tests make: a new account on the stand-in (stubs/EndiciaWeb, 127.0.0.1:8102)
''' for each test, its setup, shipments and replies.
''' </summary>
Public Module Input

    Public Function NewSetup(Optional ByVal labelImageType As String = "GIF Image", Optional ByVal test As String = "Yes") As _EndiciaSetup
        Dim setup As New _EndiciaSetup
        With setup
            .RequesterID = "lxxx"
            ' A GUID in "N" format is 32 hex digits without hyphens, so the ID is "T" plus its
            ' first nine digits, ten characters in all. A new one on each call gives every test
            ' its own account on the service, with no balance, billing or pickup left over from
            ' another test.
            .AccountID = "T" & Guid.NewGuid.ToString("N").Substring(0, 9)
            .PassPhrase = "first phrase"
            .PartnerCustomerID = "C100"
            .PartnerTransactionID = "T100"
            .Test = test
            ' Labels, request logs and the database all go under the temp folder, in a subfolder
            ' named by the account ID. Tests that read files back by name, such as
            ' PACK1_label1.GIF, therefore never see another test's output.
            .LabelFilePath = Path.Combine(Path.GetTempPath, "endicia-tests", .AccountID)
            .LabelImageType = labelImageType
            .LabelType = "Default"
            .LabelSubtype = "None"
            .LabelSize = "4X6"
            .DbPath = Path.Combine(.LabelFilePath, "RaldeVia.mdb")
        End With
        ' The folder must exist before anything writes there; CreateDirectory does nothing if it
        ' already exists.
        Directory.CreateDirectory(setup.LabelFilePath)
        Return setup
    End Function

    Public Function NewContact(ByVal addr1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, Optional ByVal countryCode As String = "US") As _baseContact
        Dim contact As New _baseContact
        With contact
            .FName = "Pat"
            .LName = "Tester"
            .Addr1 = addr1
            .City = city
            .State = state
            .Zip = zip
            .CountryCode = countryCode
        End With
        Return contact
    End Function

    ''' <summary>One package per weight; international ones carry a Form2976A customs declaration.</summary>
    Public Function NewShipment(ByVal serviceABBR As String, ByVal ParamArray weightLbs() As Double) As _baseShipment
        Dim shipment As New _baseShipment
        shipment.ShipFromContact = NewContact("100 Main St", "Utica", "NY", "13502")
        shipment.ShipToContact = NewContact("200 Oak Ave", "Alameda", "CA", "94501")
        shipment.CarrierService = New _baseCarrierService(Date.Now, "USPS", serviceABBR)
        For i As Integer = 0 To weightLbs.Length - 1
            Dim pkg As New _baseShipmentPackage(weightLbs(i), 1, 1, 1, "Other", 0)
            ' The names PACK1, PACK2... follow the order of the weights and match the names Ship
            ' gives its reply packages. This is how label files and reply packages line up.
            pkg.PackageID = "PACK" & (i + 1)
            pkg.Weight_Units = "LBS"
            shipment.Packages.Add(pkg)
        Next
        ' Any service starting with USPS-INTL, GXG included, swaps the domestic ship-to for the
        ' Moscow address and gets a customs declaration with one commodity; domestic services get
        ' neither.
        If serviceABBR.StartsWith("USPS-INTL") Then
            shipment.ShipToContact = NewContact("Cheryomushkinsky Proezd 5", "Moscow", "", "117036", "RU")
            Dim form As New _baseServiceSurcharge
            form.Name = "IntegratedFormType"
            form.Description = "Form2976A"
            shipment.CarrierService.ServiceSurcharges.Add(form)
            shipment.CommInvoice = New _baseCommInvoice
            shipment.CommInvoice.TypeOfContents = "Gift"
            Dim item As New _baseCommodities
            item.Item_Description = "Book"
            item.Item_Quantity = 1
            item.Item_Weight = 0.5
            item.Item_WeightUnits = "LBS"
            item.Item_CustomsValue = 10
            item.Item_CountryOfOrigin = "US"
            shipment.CommInvoice.CommoditiesList.Add(item)
        End If
        Return shipment
    End Function

    ''' <summary>A reply with one package per id (or per tracking number).</summary>
    Public Function NewResponse(ByVal ParamArray ids() As String) As baseWebResponse_Shipment
        ' Both PackageID and TrackingNo are set to the id, so the same helper can name packages
        ' for stamp and label requests and can pass tracking numbers to status, SCAN form and
        ' refund calls. A package the call never reaches keeps the id as its tracking number.
        Dim rsp As New baseWebResponse_Shipment
        For Each id As String In ids
            Dim pkg As New baseWebResponse_Package
            pkg.PackageID = id
            pkg.TrackingNo = id
            rsp.Packages.Add(pkg)
        Next
        Return rsp
    End Function

    ''' <summary>Ships with _EndiciaWeb and returns the reply (its packages named PACK1, PACK2...).</summary>
    Public Function Ship(ByVal setup As _EndiciaSetup, ByVal shipment As _baseShipment) As baseWebResponse_Shipment
        ' Only package IDs are filled in here; the request is expected to fill in the rest.
        Dim rsp As New baseWebResponse_Shipment
        For i As Integer = 1 To shipment.Packages.Count
            Dim pkg As New baseWebResponse_Package
            pkg.PackageID = "PACK" & i
            rsp.Packages.Add(pkg)
        Next
        ' When the call returns False, the test fails with every alert joined by "; ", so the
        ' reason for the refusal shows in the failure message.
        Assert.True(_EndiciaWeb.Request_ShippingLabel(setup, shipment, rsp), "alerts: " & String.Join("; ", rsp.ShipmentAlerts.Cast(Of String)))
        Return rsp
    End Function

    ''' <summary>The billing switch of the stand-in: only a test's own call sets an account paid.</summary>
    Public Sub SetBilling(ByVal setup As _EndiciaSetup, ByVal paid As Boolean)
        Using client As New Net.WebClient
            ' UploadString sends a POST whose body has the form account=<AccountID>&paid=yes, or
            ' paid=no.
            client.UploadString("http://127.0.0.1:8102/billing", String.Format("account={0}&paid={1}", setup.AccountID, If(paid, "yes", "no")))
        End Using
    End Sub

    ''' <summary>
    ''' Buys postage in the BuyingPostage form, as a user would (amount Nothing: the amount the form
    ''' proposes), and returns the balance it shows.
    ''' </summary>
    Public Function BuyPostage(ByVal setup As _EndiciaSetup, ByVal amount As String, ByVal closeMessage As String) As String
        ' This stays Nothing unless the last handler runs; in that case the Pending check below
        ' fails first.
        Dim balance As String = Nothing
        ' The three handlers are registered before the form opens, because Open_BuyingPostageForm
        ' shows it within the call. They cover the form's first showing, the message box that
        ' follows Apply, and the form's second showing, where the balance is read before Exit.
        UI.OnForm("BuyingPostage", Sub(f) If amount IsNot Nothing Then UI.Find(Of TextBox)(f, "txtAmountToAdd").Text = amount, "cmdApply")
        ' The Assert.Contains inside the handler fails the test when the message is a different
        ' one, for example "declined" where "recredited Successfully" was expected.
        UI.OnForm("MsgBoxOK", Sub(f) Assert.Contains(closeMessage, UI.Find(Of Label)(f, "lblMsg").Text), "OK_Button")
        UI.OnForm("BuyingPostage", Sub(f) balance = UI.Find(Of Label)(f, "lblPostageBalance").Text, "cmdExit")
        _EndiciaWeb.Open_BuyingPostageForm(setup)
        ' Zero pending handlers shows that every expected form was shown; a message box that never
        ' appeared would leave its handler behind.
        Assert.Equal(0, UI.Pending)
        Return balance
    End Function

    ''' <summary>Saves the pickup location and instructions in the PackagePickUp form, as a user would.</summary>
    Public Sub SavePickupLocation(ByVal setup As _EndiciaSetup, ByVal location As String, ByVal instructions As String)
        ' Both fields are set before Apply, and the message box after it is closed with OK. An
        ' empty instructions string is passed on unchanged, which the pickup tests use with the
        ' "Other" location.
        UI.OnForm("PackagePickUp", Sub(f)
                                       UI.Find(Of ComboBox)(f, "cmbPickupLocation").Text = location
                                       UI.Find(Of TextBox)(f, "txtSpecialInstructions").Text = instructions
                                   End Sub, "cmdApply")
        UI.OnForm("MsgBoxOK", "OK_Button")
        _EndiciaWeb.Open_PickUpLocationForm(setup)
        Assert.Equal(0, UI.Pending)
    End Sub

End Module
