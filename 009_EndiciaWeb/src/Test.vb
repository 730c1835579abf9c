' Drives the Endicia web calls by hand from a Windows form. Each button handler builds a fresh
' _EndiciaSetup from one of two fixed profiles, fills in test shipment, stamp or response objects,
' then calls one Request_, Open_ or Submit_ routine and reports through message boxes or Print_.
' The shipping-label path runs create_Shipment, which calls the contact builders, then
' isPackage_NeedsCustomsForm, then optionally create_IntegratedFormType and
' create_CommInvoiceObject, then create_ServiceSurcharges. The customs check writes LabelType and
' LabelSubtype back onto the setup that later goes with the request. Response objects are loaded
' beforehand with the package IDs, tracking numbers or shipment ID each call concerns, and results
' are read back from those same objects.
Option Strict Off
Option Explicit On

Imports CommonShip
Imports CommonCode._Debug
Imports EndiciaWeb._EndiciaWeb

''' <summary>
''' Form whose handlers share no state: every click builds its own setup, shipment and response
''' objects, so changes made to a setup during one request never reach the next click.
''' </summary>
Public Class Test

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Standard profile used by most handlers: thermal 4X6 labels written under LabelFilePath. The
    ''' label file names read back by cmdPrint and PrintDocument1_PrintPage assume this same folder.
    ''' </summary>
    Private Function set_SRSetupObject() As _EndiciaSetup
        Dim SRSetup As New _EndiciaSetup
        With SRSetup
            'Info goes here
            .RequesterID = "<REQUESTER_ID>"
            .AccountID = "<ACCOUNT_ID>"
            .PassPhrase = "<PASS_PHRASE>"
            '
            .PartnerCustomerID = "<PARTNER_CUSTOMER_ID>"
            .PartnerTransactionID = "6789EFGH"
            .Test = "Yes"
            .LabelFilePath = "C:\RaldeVia\Endicia\InOut\Test"
            '
            .LabelImageType = "Eltron Thermal"
            .LabelType = "Default"
            .LabelSubtype = "None"
            .LabelSize = "4X6"

            ' Every handler that calls set_SRSetupObject receives this same DbPath.
            .DbPath = "c:\RaldeVia\Raldevia.mdb"
        End With
        Return SRSetup
    End Function
    ''' <summary>
    ''' DYMO profile: same requester, partner IDs, test flag and folder as set_SRSetupObject, but a
    ''' separate account and pass phrase, PDF images and a DYMO roll label type, subtype and size.
    ''' It is used by the stamp and pass-phrase handlers.
    ''' </summary>
    Private Function set_SRSetupDYMO() As _EndiciaSetup
        Dim SRSetup As New _EndiciaSetup
        With SRSetup
            'Info goes here
            .RequesterID = "<REQUESTER_ID>"
            .AccountID = "<DYMO_ACCOUNT_ID>"
            .PassPhrase = "<DYMO_PASS_PHRASE>"
            '
            .PartnerCustomerID = "<PARTNER_CUSTOMER_ID>"
            .PartnerTransactionID = "6789EFGH"
            .Test = "Yes"
            .LabelFilePath = "C:\RaldeVia\Endicia\InOut\Test"
            '
            .LabelImageType = "PDF"
            .LabelType = "30915"
            .LabelSubtype = "5848758385734ADRFGR"
            .LabelSize = "DYMO Roll"

            .DbPath = "c:\RaldeVia\Raldevia.mdb"
        End With
        Return SRSetup
    End Function


    ''' <summary>
    ''' Requests one test-printed stamp with the DYMO profile, for a 2 oz First-Class letter inside
    ''' the US, dated today.
    ''' </summary>
    Private Sub cmdDYMOStamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDYMOStamp.Click
        Dim usrSetup As _EndiciaSetup = set_SRSetupDYMO()
        ' The response gets one package, PACKID1, before the call, matching the package ID used by
        ' the shipping-label path.
        Dim rsp As New CommonShip.baseWebResponse_Shipment
        Dim newPack As New CommonShip.baseWebResponse_Package
        newPack.PackageID = "PACKID1"
        rsp.Packages.Add(newPack)

        Dim stamps As _EndiciaStamps = New _EndiciaStamps
        With stamps
            .MailClass = "FirstClass"
            .MailpieceShape = "Letter"

            .UserRate = Nothing
            ' UseUserRate is derived from UserRate instead of being set on its own, so giving
            ' UserRate a value on the line above is what decides the flag.
            .UseUserRate = CBool(.UserRate <> Nothing)
            .Quantity = 1
            .ShipDate = Date.Today
            .TestPrint = True
            'Must be Us
            .WeightOz = 2
            .ToCountryCode = "US"
        End With


        ' On failure each entry of ShipmentAlerts is both printed and shown. The loop starts at 1
        ' because these collections are indexed from 1, as the Item(1) reads elsewhere in this
        ' form also show.
        If Request_Stamp(usrSetup, stamps, rsp) Then
            MessageBox.Show("Successful!")
        Else
            Dim i As Integer
            For i = 1 To rsp.ShipmentAlerts.Count
                Print_(CStr(rsp.ShipmentAlerts.Item(i)))
                MsgBox(rsp.ShipmentAlerts.Item(i), MsgBoxStyle.Exclamation)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Builds a complete domestic test shipment, passes it through
    ''' VB62DotNet.Convert_baseShipmentClass, and requests a label with the standard profile. The
    ''' setup passed here may already carry LabelType, LabelSubtype and LabelImageType values
    ''' changed by create_Shipment.
    ''' </summary>
    Private Sub cmdRequestShippingLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRequestShippingLabel.Click
        Dim objShipment_src As New CommonShip._baseShipment
        Dim objShipment_endicia As New CommonShip._baseShipment
        Dim usrSetup As _EndiciaSetup = set_SRSetupObject()
        Dim rsp As New CommonShip.baseWebResponse_Shipment

        ' create_Shipment always returns True, so this branch always runs. It is there to mark
        ' where a failure check belongs.
        If create_Shipment(usrSetup, objShipment_src) Then
            '
            objShipment_src.ShipToContact.ContactID = -1
            objShipment_src.ShipFromContact.ContactID = -1
            '
            VB62DotNet.Convert_baseShipmentClass(objShipment_src, objShipment_endicia)
            '
            Dim newPack As New baseWebResponse_Package
            ' Same PackageID as the package created in create_Shipment, so the response slot and
            ' the shipment package share one identifier.
            newPack.PackageID = "PACKID1"
            rsp.Packages.Add(newPack)
            ' Only objShipment_endicia goes to the request. Edits made to objShipment_src after
            ' the conversion line do not reach it.
            If Request_ShippingLabel(usrSetup, objShipment_endicia, rsp) Then
                'Print out any  and list of tracking number incase of MPS
                Dim i As Integer
                ' Each package in the response is reported by its TrackingNo, which covers a
                ' multi-package shipment. The total charge is printed once, after the loop.
                For i = 1 To rsp.Packages.Count
                    Dim pkg As CommonShip.baseWebResponse_Package = rsp.Packages.Item(i)
                    Print_(pkg.TrackingNo)
                    MsgBox("Shipped Successfully: " & pkg.TrackingNo, MsgBoxStyle.Information)
                Next i
                Print_("Total = $" & rsp.TotalCharges)
                '
            Else
                ' Same alert reporting as the stamp handler.
                Dim i As Integer
                For i = 1 To rsp.ShipmentAlerts.Count
                    Print_(CStr(rsp.ShipmentAlerts.Item(i)))
                    MsgBox(rsp.ShipmentAlerts.Item(i), MsgBoxStyle.Exclamation)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the shipper contact with a fixed US address and account number. It always returns
    ''' True, so the caller's check never stops the chain.
    ''' </summary>
    Private Function create_ShipperObject(ByRef obj As CommonShip._baseContact) As Boolean
        Dim rtrn_result As Boolean = True
        With obj
            .ContactID = 1
            .CompanyName = "Sample Shipping Software"
            .FName = "Alex"
            .LName = "Tester"
            .Addr1 = "100 Main St"
            .Addr2 = ""
            .City = "Utica"
            .State = "NY"
            .Zip = "13502" 'Max 10 digit
            .Province = "Oneida"
            .Country = "United States"
            .CountryCode = "US"
            .Tel = "555-010-0100"
            .Fax = "555-010-0101"
            .Email = "tester@mail.example"
            '
            .AccountNumber = "<ACCOUNT_NUMBER>"
        End With
        Return rtrn_result
    End Function
    ''' <summary>
    ''' Ship-from contact with a US address. Because its CountryCode matches the shipper's, only the
    ''' ship-to contact can trigger the customs logic.
    ''' </summary>
    Private Function create_ShipFromObject(ByRef obj As CommonShip._baseContact) As Boolean
        Dim rtrn_result As Boolean = True
        With obj
            .ContactID = 1
            .CompanyName = ""
            .FName = "Sam"
            .LName = "Sender"
            .Addr1 = "100 Main St"
            .Addr2 = ""
            .City = "Mechanicsville"
            .State = "VA"
            .Zip = "23111" 'Max 10 digit
            .Province = ""
            .Country = "United States"
            .CountryCode = "US"
            .Tel = "555-010-0100"
            .Fax = "555-010-0101"
            .Email = ""
            '
            .AccountNumber = ""
        End With
        Return rtrn_result
    End Function
    ''' <summary>
    ''' Picks a fixed recipient by countryCode, which defaults to "US". Matching is exact string
    ''' comparison, and any unlisted code falls to the Russian contact with CountryCode "RU". For
    ''' example, "DE" yields a Moscow address.
    ''' </summary>
    Private Function create_ShipToObject(ByRef obj As CommonShip._baseContact, Optional ByVal countryCode As String = "US") As Boolean

        Dim rtrn_result As Boolean = True
        ' Only the US branch sets Residential. The other branches leave that field as it was on
        ' obj.
        If countryCode = "US" Then
            With obj
                .ContactID = 2
                .CompanyName = ""
                .FName = "Dr. Jordan"
                .LName = "Receiver"
                .Addr1 = "200 Oak Ave"
                .Addr2 = ""
                .City = "Alameda"
                .State = "CA"
                .Zip = "94501" 'Max 10 digit
                .Province = ""
                .Country = "United States"
                .CountryCode = "US"
                .Tel = "555-010-0102"
                .Fax = ""
                .Email = "tester@mail.example"
                '
                .Residential = True
            End With
        ElseIf countryCode = "MX" Then
            ' Mexico contact: the CountryCode differs from the shipper's and MX is absent from
            ' isCountryCode_TreatedAsDomestic, so isPackage_NeedsCustomsForm would classify it as
            ' International.
            With obj
                .ContactID = 6
                .CompanyName = "Mexico US Embassy"
                .FName = ""
                .LName = ""
                .Addr1 = "Paseo De La Reforma 305"
                .Addr2 = ""
                .City = "Mexico"
                .State = ""
                .Zip = "06500" 'Max 10 digit
                .Province = ""
                .Country = "Mexico"
                .CountryCode = "MX"
                .Tel = "555-010-0103"
                .Fax = ""
                .Email = "tester@mail.example"
                '
            End With
            '
        ElseIf countryCode = "VI" Then
            ' Virgin Islands: VI is treated as domestic and ZIP 00802 is not in the customs ZIP
            ' list, so the customs check returns False for it.
            With obj
                .ContactID = 6
                .CompanyName = "Island Mail Center"
                .FName = "Chris"
                .LName = "Sample"
                .Addr1 = "300 Harbor Rd Ste 1"
                .Addr2 = ""
                .City = "St Thomas"
                .State = "VI"
                .Zip = "00802"
                .Province = ""
                .Country = "US Virgin Islands"
                .CountryCode = "VI"
                .Tel = "555-010-0103"
                .Fax = ""
                .Email = "tester@mail.example"
                '
            End With
            '
        ElseIf countryCode = "CA" Then
            With obj
                .ContactID = 4
                .CompanyName = "Canada FedEx"
                .FName = ""
                .LName = ""
                .Addr1 = "80 FEDEX PRKWY"
                .Addr2 = ""
                .City = "WESTMOUNT"
                .State = "QC"
                .Zip = "H3Z2Y7" 'Max 10 digit
                .Province = ""
                .Country = "Canada"
                .CountryCode = "CA"
                .Tel = "901-263-3035"
                .Fax = ""
                .Email = "tester@mail.example"
            End With
        ElseIf countryCode = "PR" Then
            ' The PR branch does not assign Country, so obj keeps whatever Country it already
            ' held.
            With obj
                .ContactID = 4
                .CompanyName = "Puerto Rico FedEx"
                .FName = ""
                .LName = ""
                .Addr1 = "80 FEDEX PRKWY"
                .Addr2 = ""
                .City = "BAYAMON"
                .State = "PR"
                .Zip = "00961" 'Max 10 digit
                .Province = ""
                .CountryCode = "PR"
                .Tel = "901-263-3035"
                .Fax = ""
                .Email = "tester@mail.example"
                '
            End With
        ElseIf countryCode = "AS" Then
            ' ZIP 96799 is the first entry in isZipCode_InCustomsFormList. With a package of 1 lb
            ' or more, this contact gets a Domestic/Integrated label and a customs form.
            With obj
                .ContactID = 5
                .CompanyName = "AMERICAN SAMOA FedEx"
                .FName = ""
                .LName = ""
                .Addr1 = "80 FEDEX PRKWY"
                .Addr2 = ""
                .City = "PAGO PAGO"
                .State = "AS"
                .Zip = "96799" 'Max 10 digit
                .Province = ""
                .Country = ""
                .CountryCode = "AS"
                .Tel = "901-263-3035"
                .Fax = ""
                .Email = "tester@mail.example"
                '
            End With
        ElseIf countryCode = "AP" Then
            ' AP and AE set State to a value isStateCode_MilitaryState accepts, so these contacts
            ' always take the military Domestic/Integrated path, whatever the weight.
            With obj
                .ContactID = 8
                .CompanyName = ""
                .FName = "Pat"
                .LName = "Soldier"
                .Addr1 = "PSC 100 Box 1000"
                .Addr2 = ""
                .City = "APO"
                .State = "AP"
                .Zip = "96218"
                .Province = ""
                .Country = ""
                .CountryCode = "AP"
                .Tel = "901-263-3035"
                .Fax = ""
                .Email = "tester@mail.example"
                '
            End With
        ElseIf countryCode = "AE" Then
            With obj
                .ContactID = 8
                .CompanyName = ""
                .FName = "Robin"
                .LName = "Trooper"
                .Addr1 = "Unit 1000 Box 100"
                .Addr2 = ""
                .City = "APO"
                .State = "AE"
                .Zip = "09310"
                .Province = ""
                .Country = ""
                .CountryCode = "AE"
                .Tel = "901-263-3035"
                .Fax = ""
                .Email = "tester@mail.example"
                '
            End With
        Else
            With obj
                .ContactID = 3
                .CompanyName = "Russian Red-Cross"
                .FName = "Russian"
                .LName = "Test Officer"
                .Addr1 = "Cheryomushkinsky Proezd 5 Rf"
                .Addr2 = "4th Floor - Office# 1234"
                .City = "Moscow"
                .State = ""
                .Zip = "117036"
                .Province = ""
                .Country = "Russia"
                .CountryCode = "RU"
                .Tel = "555-010-0104"
                .Fax = ""
                .Email = "tester@mail.example"
                '
            End With
        End If
        Return rtrn_result
    End Function
    ''' <summary>
    ''' Assembles the test shipment in a fixed order. Contacts come first because
    ''' isPackage_NeedsCustomsForm reads their country codes, state and ZIP. The package comes next
    ''' because that check reads Packages(1).Weight_LBs. CarrierService must be assigned before
    ''' create_IntegratedFormType, which reads its ServiceABBR and adds to its ServiceSurcharges.
    ''' </summary>
    Private Function create_Shipment(ByRef upsSetup As Object, ByRef obj As CommonShip._baseShipment) As Boolean
        With obj
            If create_ShipperObject(.ShipperContact) Then
                If create_ShipFromObject(.ShipFromContact) Then
                    ' Always builds the US recipient. In Alameda, CA it matches the shipper's
                    ' country and is not a military state, so this shipment takes the domestic
                    ' USPS-4TH-NOSC branch.
                    If create_ShipToObject(.ShipToContact, "US") Then
                        'Add Detail Information here
                        .Comments = "Test Request"
                        .TrackingNo = "ShipmentID goes here"
                        'Add Packages
                        Dim newPackage As New _baseShipmentPackage(2, 1, 1, 1, "Other", 4000)
                        With newPackage
                            .Weight_Units = "LBS"
                            .PackageID = "PACKID1"
                            .DeliveryConfirmation = ""
                        End With
                        .Packages.Add(newPackage)
                        'Determine if Customs Form is Required
                        If isPackage_NeedsCustomsForm(obj, upsSetup) Then
                            '
                            If upsSetup.LabelType = "International" Then
                                ' International shipments get ServiceABBR USPS-INTL-PMI. Domestic
                                ' customs cases, such as military or listed Pacific ZIPs, get
                                ' USPS-PRI.
                                .CarrierService = New _baseCarrierService(Date.Now, "USPS", "USPS-INTL-PMI")
                            Else
                                .CarrierService = New _baseCarrierService(Date.Now, "USPS", "USPS-PRI")
                            End If

                            ' The commercial invoice is built only after the form-type surcharge.
                            ' create_IntegratedFormType always returns True, so the invoice is
                            ' always added on this branch.
                            If create_IntegratedFormType(upsSetup, obj) Then
                                create_CommInvoiceObject(obj)
                            End If
                            .CarrierService.IsDomestic = False
                        Else
                            .CarrierService = New _baseCarrierService(Date.Now, "USPS", "USPS-4TH-NOSC")
                            .CarrierService.IsDomestic = True
                        End If
                        '
                        create_ServiceSurcharges(.CarrierService)
                        '
                    End If
                End If
            End If
        End With
        Return True
    End Function
    'Option to Include Print Label on Integrator Form
    Private Function create_IntegratedFormType(ByRef upsSetup As Object, ByRef shipment As Object) As Boolean
        Dim newServiceSurcharge As New CommonShip._baseServiceSurcharge
        With newServiceSurcharge
            .Name = "IntegratedFormType"
            .Description = "Form2976"
            '
            Dim pkg As CommonShip._baseShipmentPackage
            ' Packages(1) is read only here; the non-international branch reads the first
            ' package's IsLetter directly.
            If upsSetup.LabelType = "International" Then
                pkg = shipment.Packages(1)
                ' Comparisons are made on the mapped mail-class string rather than on ServiceABBR
                ' itself.
                If sr2endicia_MailClass(shipment.CarrierService.ServiceABBR) = "FirstClassMailInternational" Then
                    'MUST Use Form 2976
                    .Description = "Form2976"
                    '
                ElseIf sr2endicia_MailClass(shipment.CarrierService.ServiceABBR) = "PriorityMailInternational" Then
                    'If the package shape is a flat rate, or Small Flat Rate Box use Form 2976
                    If sr2endicia_PackageType(pkg.PackagingType) = "FlatRateEnvelope" Then
                        .Description = "Form2976"
                    ElseIf sr2endicia_PackageType(pkg.PackagingType) = "FlatRateLegalEnvelope" Then
                        .Description = "Form2976"
                    ElseIf sr2endicia_PackageType(pkg.PackagingType) = "FlatRatePaddedEnvelope" Then
                        .Description = "Form2976"
                    ElseIf sr2endicia_PackageType(pkg.PackagingType) = "SmallFlatRateBox" Then
                        .Description = "Form2976"
                    Else
                        .Description = "Form2976A"
                        'Change to Plain Paper
                        upsSetup.LabelImageType = "GIF Image"
                    End If
                Else
                    ' Any international mail class other than the two tested above gets Form2976A
                    ' and plain-paper images.
                    .Description = "Form2976A"
                    'Change to Plain Paper
                    upsSetup.LabelImageType = "GIF Image"
                    '
                End If
            Else
                'Check States
                If isStateCode_MilitaryState(shipment.ShipToContact.State) Then
                    '
                    If shipment.IsDocumentsOnly Or shipment.Packages(1).IsLetter Then
                        .Description = "Form2976"
                    Else
                        .Description = "Form2976A"
                        'Change to Plain Paper
                        upsSetup.LabelImageType = "GIF Image"
                    End If
                End If
            End If
        End With
        ' The surcharge is added on every path, including non-military domestic shipments, where
        ' Description stays Form2976.
        shipment.CarrierService.ServiceSurcharges.Add(newServiceSurcharge)
        Return True
    End Function
    ''' <summary>
    ''' A match on any listed Case returns True. These Case bodies are empty, and VB Select has no
    ''' fall-through, so matching simply exits to the final Return. Entries are two-letter codes,
    ''' including the military codes AA, AE and AP, plus the full names "Wake Atoll" and "Wake
    ''' Island".
    ''' </summary>
    Private Function isCountryCode_TreatedAsDomestic(ByVal countrycode As String) As Boolean
        Dim rtrn_result As Boolean = True
        Select Case countrycode
            Case "US"
            Case "AS"
            Case "GU"
            Case "MP"
            Case "PR"
            Case "VI"
            Case "MH"
            Case "FM"
            Case "PW"
            Case "Wake Atoll"
            Case "Wake Island"
            Case "AA"
            Case "AE"
            Case "AP"
            Case Else
                Return False
        End Select
        Return rtrn_result
    End Function
    ''' <summary>
    ''' Returns True only for exactly "AA", "AE" or "AP". Empty, lowercase or longer values return
    ''' False.
    ''' </summary>
    Private Function isStateCode_MilitaryState(ByVal statecode As String) As Boolean
        Dim rtrn_result As Boolean = True
        Select Case statecode
            Case "AA"
            Case "AE"
            Case "AP"
            Case Else
                Return False
        End Select
        Return rtrn_result
    End Function
    ''' <summary>
    ''' Exact match against five-digit ZIP strings. A ZIP+4 such as "96799-1234" or a ZIP with
    ''' surrounding spaces returns False.
    ''' </summary>
    Private Function isZipCode_InCustomsFormList(ByVal zipcode As String) As Boolean
        Dim rtrn_result As Boolean = True
        Select Case zipcode
            Case "96799"
            Case "96910" 'Kosrae
            Case "96912" 'Kosrae
            Case "96913" 'Ponape
            Case "96915" 'Yap
            Case "96916" 'Yap
            Case "96917" 'Yap
            Case "96919" 'Yap Islands
            Case "96921" 'Truk
            Case "96923" 'Truk
            Case "96928" 'Truk
            Case "96929" 'Truk
            Case "96931" 'Majuro
            Case "96932" 'Majuro
            Case "96939" 'Pohnpei
            Case "96940" 'Koror
            Case "96941" 'Koror
            Case "96942" 'Pagan Island
            Case "96943" 'Saipan
            Case "96944" 'Saipan
            Case "96950" 'Wake
            Case "96951" 'Guam
            Case "96952" 'Guam
            Case "96960" 'Johnston Island
            Case "96970" 'Midway Atoll
            Case Else
                Return False
        End Select
        Return rtrn_result
    End Function
    ''' <summary>
    ''' Decides whether the shipment needs customs handling and records the label mode on upsSetup,
    ''' which is passed by reference and reset first. The first test is country mismatch or a
    ''' military ship-to state. If both countries are treated as domestic, a military state, or a
    ''' listed ZIP with weight of at least 1 lb, gives Domestic/Integrated and True. If either
    ''' country is not domestic-treated, the result is International/Integrated and True. Everything
    ''' else leaves Default/None and False.
    ''' </summary>
    Private Function isPackage_NeedsCustomsForm(ByVal objShipment As Object, ByRef upsSetup As Object) As Boolean
        Dim blnTreatAsInternational As Boolean = False
        upsSetup.LabelType = "Default"
        upsSetup.LabelSubtype = "None"

        With objShipment
            ' Example: shipper US and ship-to RU differ, RU is not domestic-treated, so the result
            ' is International/Integrated and True. Shipper US and ship-to US in CA skip this
            ' block entirely and return False.
            If Not (.ShipperContact.CountryCode = .ShipToContact.CountryCode) _
                Or (isStateCode_MilitaryState(.ShipToContact.State)) Then
                '
                If (isCountryCode_TreatedAsDomestic(.ShipperContact.CountryCode) And isCountryCode_TreatedAsDomestic(.ShipToContact.CountryCode)) Then
                    '
                    If isStateCode_MilitaryState(.ShipToContact.State) Then
                        '
                        blnTreatAsInternational = True
                        upsSetup.LabelType = "Domestic"
                        upsSetup.LabelSubtype = "Integrated"
                        '
                    Else
                        ' Reads as Weight_LBs >= 1. A 0.5 lb package skips the ZIP check and
                        ' returns False even for ZIP 96799.
                        If Not (1 > .Packages(1).Weight_LBs) Then
                            '
                            If isZipCode_InCustomsFormList(.ShipToContact.Zip) Then
                                'Customs Form is needed, but weight is decisive.
                                'Semi-International if Variable Weight 1/2 to 4 lbs or less
                                '
                                blnTreatAsInternational = True
                                upsSetup.LabelType = "Domestic"
                                upsSetup.LabelSubtype = "Integrated"
                                '
                            Else
                                'No Customs Form needed, but package weigh is decisive.
                            End If
                        End If
                    End If
                Else
                    'International
                    blnTreatAsInternational = True
                    upsSetup.LabelType = "International"
                    upsSetup.LabelSubtype = "Integrated"
                End If
            End If
        End With

        Return blnTreatAsInternational
    End Function
    ''' <summary>
    ''' Attaches a USD invoice with two identical commodities built by create_CommodityObject. The
    ''' totals come to 20 in customs value and 0.4 LBS in weight. It replaces any CommInvoice
    ''' already on obj.
    ''' </summary>
    Private Function create_CommInvoiceObject(ByRef obj As CommonShip._baseShipment) As Boolean
        Dim rtrn_result As Boolean = True
        'Shipment Detail
        Dim oCommInvoice As New CommonShip._baseCommInvoice
        'Commodity Invoice
        Dim i As Integer
        With oCommInvoice
            .Comments = "Invoice Comments goes here..."
            .CurrencyType = "USD"
            .InvoiceNo = "INV#000"
            .TypeOfContents = "Other"
            '
            For i = 1 To 2
                ' The loop index becomes the item description, giving "Line Item #1" and "Line
                ' Item #2".
                .CommoditiesList.Add(create_CommodityObject(i))
            Next
        End With
        obj.CommInvoice = oCommInvoice
        Return rtrn_result
    End Function
    Private Function create_CommodityObject(ByVal numberOfcomm As Integer) As CommonShip._baseCommodities
        Dim obj As New CommonShip._baseCommodities
        With obj
            .Item_Code = String.Empty
            .Item_CountryOfOrigin = "US"
            .Item_CustomsValue = 10
            .Item_Description = "Line Item #" & numberOfcomm.ToString
            .Item_Quantity = 1
            ' Copied after CustomsValue is set, so unit price equals customs value, 10 here.
            ' Reordering these lines would copy the earlier value instead.
            .Item_UnitPrice = .Item_CustomsValue
            .Item_UnitsOfMeasure = "EA"
            .Item_Weight = 0.2
            .Item_WeightUnits = "LBS"
        End With
        Return obj

    End Function
    ''' <summary>
    ''' Adds the PrintConsolidatorLabel surcharge, with "TRUE" held as a string in Description. The
    ''' surcharge goes onto the CarrierService passed in, so the caller must assign CarrierService
    ''' first.
    ''' </summary>
    Private Function create_ServiceSurcharges(ByRef obj As CommonShip._baseCarrierService) As Boolean
        With obj
            Dim newServiceSurcharge As New CommonShip._baseServiceSurcharge
            newServiceSurcharge.Name = "PrintConsolidatorLabel"
            newServiceSurcharge.Description = "TRUE"
            .ServiceSurcharges.Add(newServiceSurcharge)
        End With
        Return True
    End Function
    ''' <summary>
    ''' Uses the DYMO profile, so the form opens for the DYMO account's credentials rather than the
    ''' standard one.
    ''' </summary>
    Private Sub cmdChangePassPhrase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangePassPhrase.Click
        Dim usrSetup As _EndiciaSetup = set_SRSetupDYMO()
        Open_ChangePassPhraseForm(usrSetup)
    End Sub
    Private Sub cmdDialAZIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDialAZIP.Click
        Dim usrSetup As _EndiciaSetup = set_SRSetupObject()
        Dim objContact As New CommonShip._baseContact
        ' The default countryCode fills the Alameda, CA contact.
        create_ShipToObject(objContact)
        ' Only LabelFilePath is passed, not the whole setup. On success the message shows
        ' CompanyName, then a new line, then Address, following format slots {1}{0}{2}. The US
        ' contact has an empty CompanyName, so the first line is blank.
        If Submit_DialAZip(usrSetup.LabelFilePath, objContact) Then
            MsgBox(String.Format("{1}{0}{2}", Environment.NewLine, objContact.CompanyName, objContact.Address), MsgBoxStyle.OkOnly, "Verified Address")
        End If
    End Sub
    Private Sub cmdBuyPostage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuyPostage.Click
        Dim usrSetup As _EndiciaSetup = set_SRSetupObject()
        Open_BuyingPostageForm(usrSetup)
    End Sub
    Private Sub cmdSCANform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSCANform.Click
        Dim usrSetup As _EndiciaSetup = set_SRSetupObject()
        Dim rsp As New CommonShip.baseWebResponse_Shipment
        Dim pkg As CommonShip.baseWebResponse_Package = Nothing
        Dim i As Integer
        ' Five packages get tracking numbers 1234566671 through 1234566675. These stay well inside
        ' Integer range before CStr.
        For i = 1 To 5
            pkg = New CommonShip.baseWebResponse_Package
            pkg.TrackingNo = CStr(1234566670 + i)
            rsp.Packages.Add(pkg)
        Next
        If Request_SCANform(usrSetup, rsp) Then
            ' The submission ID comes back in rsp.ShipmentID.
            MsgBox("Submission ID = " & rsp.ShipmentID)
        End If
    End Sub
    Private Sub cmdAccountStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccountStatus.Click
        Dim usrSetup As _EndiciaSetup = set_SRSetupObject()
        Open_AccountStatusForm(usrSetup)
    End Sub
    Private Sub cmdChangePickupLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangePickupLocation.Click
        Dim usrSetup As _EndiciaSetup = set_SRSetupObject()
        Open_PickUpLocationForm(usrSetup)
    End Sub
    Private Sub cmdSchedulePickup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSchedulePickup.Click
        Dim usrSetup As _EndiciaSetup = set_SRSetupObject()
        Dim rsp As New CommonShip.baseWebResponse_Shipment
        Dim pkg As CommonShip.baseWebResponse_Package = Nothing
        Dim i As Integer
        ' A single package with service USPS-PRI and weight 1 makes up the pickup request.
        For i = 1 To 1
            pkg = New CommonShip.baseWebResponse_Package
            pkg.TrackingNo = CStr(1234566670 + i)
            pkg.ServiceCode = "USPS-PRI"
            pkg.PackageWeight = 1
            rsp.Packages.Add(pkg)
        Next
        If Request_SchedulePickup(usrSetup, rsp) Then
            '
        End If
    End Sub
    Private Sub cmdCancelPickup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelPickup.Click
        Dim usrSetup As _EndiciaSetup = set_SRSetupObject()
        '
        Dim rsp As New CommonShip.baseWebResponse_Shipment
        ' Cancellation is keyed only by the ShipmentID placed on the response object.
        rsp.ShipmentID = "WTC58123700"
        If Request_CancelPickup(usrSetup, rsp) Then
            '
        End If
    End Sub
    Private Sub cmdChangePickup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangePickup.Click
        'Same as Schedule Form
    End Sub
    Private Sub cmdPackageStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPackageStatus.Click
        Dim usrSetup As _EndiciaSetup = set_SRSetupObject()
        Dim rsp As New CommonShip.baseWebResponse_Shipment
        Dim pkg As CommonShip.baseWebResponse_Package = Nothing
        pkg = New CommonShip.baseWebResponse_Package
        ' Status is requested for one fixed tracking number carried on the first response package.
        pkg.TrackingNo = CStr("9434610200881311386794")
        rsp.Packages.Add(pkg)
        If Request_PackageStatus(usrSetup, rsp) Then
            '
        End If
    End Sub
    Private Sub cmdPackageRefund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPackageRefund.Click
        Dim usrSetup As _EndiciaSetup = set_SRSetupObject()
        Dim rsp As New CommonShip.baseWebResponse_Shipment
        Dim pkg As CommonShip.baseWebResponse_Package = Nothing
        pkg = New CommonShip.baseWebResponse_Package
        pkg.TrackingNo = CStr("9261292700123400000013")
        rsp.Packages.Add(pkg)
        ' After the refund call, the handler reads the approval flag from package 1's LabelImage
        ' and the error text from its LabelCustomsImage.
        If Request_PackageRefund(usrSetup, rsp) Then
            MsgBox("Is Refund Aproved = " & rsp.Packages.Item(1).LabelImage & Environment.NewLine & _
                   "Err Msg: " & rsp.Packages.Item(1).LabelCustomsImage, MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' Queues six label images, PACKID1_label1 through PACKID1_label6 .GIF from the standard
    ''' LabelFilePath folder, and prints them to a fixed printer with the dialog turned off.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim myLabels As New _Labels
        myLabels.PrinterName = "\\print-server.example\LabelPrinter"
        Dim i As Integer
        For i = 1 To 6
            myLabels.LabelPath.Add("C:\RaldeVia\Endicia\InOut\Test\PACKID1_label" & i.ToString & ".GIF")
        Next
        Dim useDialog As Boolean = False
        Print_LabelsFromImage2On1Page(myLabels, useDialog)
    End Sub
    ''' <summary>
    ''' Shows a print preview whose PrintPage handler draws a single label image. HasMorePages is
    ''' never set, so the preview has one page.
    ''' </summary>
    Private Sub print_Click()
        Dim previewDialog As New PrintPreviewDialog()
        Dim document As New System.Drawing.Printing.PrintDocument()
        AddHandler document.PrintPage, AddressOf PrintDocument1_PrintPage
        previewDialog.Document = document   'attach the PrintDocument
        previewDialog.ShowDialog() 'previews the document
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The image is loaded from disk on each PrintPage call and disposed after drawing, so the
        ' file is not held open between pages.
        Dim img As System.Drawing.Image = _
            System.Drawing.Image.FromFile("C:\RaldeVia\Endicia\InOut\Test\PACKID1_label1.GIF")
        ' The image is drawn at offset (5, 10) and stretched to 790 by 1050 in page units,
        ' regardless of its own size.
        e.Graphics.DrawImage(img, 5, 10, 790, 1050)
        img.Dispose()
    End Sub

End Class
