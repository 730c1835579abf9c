Imports CommonCode._Files
Imports CommonCode._MsgBox
Imports CommonCode._Printers
Imports System.Web.Services.Protocols
Imports System.Drawing.Printing
Imports System.Xml.Serialization
Imports System.IO

''' <summary>
''' The Endicia Label Server, DYMO stamps and Dial-A-ZIP calls the Gateway and the Test form make,
''' and the shared values the forms of this part read. Each entry point copies the setup it is
''' given (a VB6 object or an _EndiciaSetup, read late-bound) into objEndiciaCredentials first.
''' </summary>
Public Module _EndiciaWeb
    ''' <summary>
    ''' Saves only when hold_XMLdirpath is non-empty; a Nothing or empty path skips the save
    ''' silently. Failures are shown through ErrorMessage and never thrown to the caller.
    ''' </summary>
    Public Sub Save_XMLfile(ByVal xdoc As Xml.XmlDocument, ByVal filename As String)
        ' Exceptions from Create_Folder or Save stay inside this Try, so callers such as
        ' save_Request2XML never fail because of logging.
        Try
            If hold_XMLdirpath IsNot Nothing AndAlso 0 <> hold_XMLdirpath.Length Then
                ' The file is written as folder, backslash, filename: folder Labels and filename
                ' P1_LabelRequest.xml give Labels\P1_LabelRequest.xml. When Create_Folder returns
                ' False, nothing is written and nothing is shown.
                If Create_Folder(hold_XMLdirpath, False) Then _
                    xdoc.Save(hold_XMLdirpath & "\" & filename)
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to save XML file...", "")
        End Try
    End Sub
    ''' <summary>
    ''' The setup's LabelFilePath: request and reply XML files, labels and SCAN forms go there.
    ''' </summary>
    Public hold_XMLdirpath As String
    ''' <summary>
    ''' The account of the current call, read by the account forms.
    ''' </summary>
    Public objEndiciaCredentials As _EndiciaSetup
    ''' <summary>
    ''' Filled by the ChangePassPhrase form; NewPassPhrase holds the phrase it leaves with.
    ''' </summary>
    Public passPraseRequest As EwsLabelService.ChangePassPhraseRequest

#Region "Setup"
    ''' <summary>
    ''' Copies the setup into objEndiciaCredentials and points the XML folder and the database at
    ''' the setup's LabelFilePath and DbPath. Always returns True; a setup that lacks a member
    ''' throws to the caller's Catch.
    ''' </summary>
    Private Function load_Credentials(ByVal setup As Object) As Boolean
        ' A fresh object for each call keeps no value from an earlier setup. This object and
        ' hold_XMLdirpath are module-wide, so the entry points and the forms they open share one
        ' account at a time.
        objEndiciaCredentials = New _EndiciaSetup
        With objEndiciaCredentials
            .RequesterID = setup.RequesterID
            .AccountID = setup.AccountID
            .PassPhrase = setup.PassPhrase
            .PartnerCustomerID = setup.PartnerCustomerID
            .PartnerTransactionID = setup.PartnerTransactionID
            .Test = setup.Test
            .LabelType = setup.LabelType
            .LabelSubtype = setup.LabelSubtype
            .LabelSize = setup.LabelSize
            .LabelFilePath = setup.LabelFilePath
            .LabelImageType = setup.LabelImageType
            .DbPath = setup.DbPath
            ' Every later save_Request2XML, label file and SCAN form of this call goes to this
            ' folder.
            hold_XMLdirpath = .LabelFilePath
            ' Sets the database path used by DbCode, which _LocalReport also sets;
            ' Request_SchedulePickup reads the pickup location from this database.
            DbCode.RaldeViaDb.path2db = .DbPath
        End With
        Return True
    End Function
    ''' <summary>
    ''' Pickup, cancel, status, refund and SCAN requests carry the account this way. Label and stamp
    ''' requests set AccountID and PassPhrase on the request itself.
    ''' </summary>
    Private Function create_CertifiedIntermediary() As EwsLabelService.CertifiedIntermediary
        Dim ci As New EwsLabelService.CertifiedIntermediary
        ci.AccountID = objEndiciaCredentials.AccountID
        ci.PassPhrase = objEndiciaCredentials.PassPhrase
        Return ci
    End Function
    ''' <summary>
    ''' "YES" when the setup's Test is Yes (any case), else "NO".
    ''' </summary>
    Private Function get_TestFlag() As String
        ' UCase makes the match ignore case: yes or Yes gives YES, while any other text, such as
        ' Y, gives NO.
        If "YES" = UCase(objEndiciaCredentials.Test) Then Return "YES"
        Return "NO"
    End Function
#End Region

#Region "Account Forms"
    ''' <summary>
    ''' Shows the ChangePassPhrase form. The account and phrase it leaves in passPraseRequest go
    ''' back into setup (the form's Exit hands back what its boxes hold).
    ''' </summary>
    Public Sub Open_ChangePassPhraseForm(ByRef setup As Object)
        Try
            If load_Credentials(setup) Then
                ' A new request each time, so a phrase left by an earlier opening is never written
                ' back.
                passPraseRequest = New EwsLabelService.ChangePassPhraseRequest
                ' Shows the form's default instance modally; Dispose makes the next opening start
                ' from a fresh form.
                ChangePassPhrase.ShowDialog()
                ChangePassPhrase.Dispose()
                ' Both parts must be present. A form closed without handing them back leaves setup
                ' unchanged.
                If passPraseRequest.CertifiedIntermediary IsNot Nothing AndAlso passPraseRequest.NewPassPhrase IsNot Nothing Then
                    ' setup is late-bound and ByRef, so the new account and phrase land in the
                    ' caller's object.
                    setup.AccountID = passPraseRequest.CertifiedIntermediary.AccountID
                    setup.PassPhrase = passPraseRequest.NewPassPhrase
                End If
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to open Endicia Change Pass Phrase form...", "")
        End Try
    End Sub
    ''' <summary>
    ''' Unlike Open_ChangePassPhraseForm, nothing from this form is written back into setup.
    ''' </summary>
    Public Sub Open_BuyingPostageForm(ByVal setup As Object)
        Try
            ' load_Credentials runs first so the form finds the account in objEndiciaCredentials.
            If load_Credentials(setup) Then
                BuyingPostage.ShowDialog()
                BuyingPostage.Dispose()
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to open Endicia Buying Postage form...", "")
        End Try
    End Sub
    Public Sub Open_AccountStatusForm(ByVal setup As Object)
        Try
            If load_Credentials(setup) Then
                AccountStatus.ShowDialog()
                AccountStatus.Dispose()
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to open Endicia Account Status form...", "")
        End Try
    End Sub
    ''' <summary>
    ''' The PackagePickUp form saves the location (Setup.ABButton1) and the special instructions
    ''' (Setup.ABButton2) that Request_SchedulePickup sends.
    ''' </summary>
    Public Sub Open_PickUpLocationForm(ByVal setup As Object)
        Try
            If load_Credentials(setup) Then
                PackagePickUp.ShowDialog()
                PackagePickUp.Dispose()
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to open Endicia Package Pickup form...", "")
        End Try
    End Sub
#End Region

#Region "Ship-A-Package"
    ''' <summary>
    ''' One GetPostageLabel call per package, in order; stops at the first package the service
    ''' refuses (its message goes to rsp.ShipmentAlerts). rsp.Packages(i) must exist for package i:
    ''' it gets the tracking number, and its PackageID names the label files
    ''' (LabelFilePath\PackageID_label1.GIF, ..._customs1.GIF). rsp.TotalCharges adds up the postage.
    ''' </summary>
    Public Function Request_ShippingLabel(ByVal setup As Object, ByVal shipment As CommonShip._baseShipment, ByRef rsp As Object) As Boolean
        ' returnvalue reflects only the last package tried. With three packages and the second
        ' refused, the first keeps its label, the third is never sent and the result is False.
        Dim returnvalue As Boolean = False
        Try
            If load_Credentials(setup) Then
                ' One proxy serves every package of the shipment.
                Dim webservice As New EwsLabelService.EwsLabelService
                ' shipment.Packages and rsp.Packages are both read from index 1 to Count, so
                ' package i of one is package i of the other.
                For i As Integer = 1 To shipment.Packages.Count
                    Dim request As New EwsLabelService.LabelRequest
                    returnvalue = False
                    If create_LabelRequest(shipment, i, request, rsp) Then
                        ' Saved before the call, so the request is on disk even when the service
                        ' throws.
                        save_Request2XML(request, rsp.Packages(i).PackageID & "_LabelRequest.xml")
                        returnvalue = process_ShippingLabel_Response(webservice, request, i, rsp)
                    End If
                    If Not returnvalue Then Exit For
                Next
            End If
        Catch eX As SoapException
            ' Shows the text of the SOAP fault's last detail node when there is one, else Message.
            ' returnvalue was reset for the failing package, so the result is False, while labels
            ' already made for earlier packages stay.
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'Ship A Package' request...", "")
        End Try
        Return returnvalue
    End Function
    Private Function process_ShippingLabel_Response(ByVal webservice As EwsLabelService.EwsLabelService, ByVal request As EwsLabelService.LabelRequest, ByVal pack_sequence As Integer, ByRef rsp As Object) As Boolean
        Dim returnvalue As Boolean = False
        ' The reply is saved before its status is checked, so refusals are on disk too.
        Dim webreply As EwsLabelService.LabelRequestResponse = webservice.GetPostageLabel(request)
        Dim package As Object = rsp.Packages(pack_sequence)
        save_Request2XML(webreply, package.PackageID & "_LabelResponse.xml")
        ' Only Status 0 counts as success; any other value sends the reply's ErrorMessage to the
        ' alerts and stops the caller's loop.
        If 0 = webreply.Status Then
            package.TrackingNo = webreply.TrackingNumber
            ' Added, not set, so postage adds up across packages: 7.35 and 12.10 add 19.45 to
            ' whatever TotalCharges held before the call.
            rsp.TotalCharges += CDbl(webreply.FinalPostage)
            Dim extension As String = GetLabel_FileExtension(request.ImageFormat)
            ' The file name prefix. With folder Labels, PackageID P7 and format GIF, part 1
            ' becomes Labels\P7_label1.GIF.
            Dim filePath As String = String.Format("{0}\{1}_", hold_XMLdirpath, package.PackageID)
            Dim strLabel As String = String.Empty
            ' A single-image reply is written as part 1, and a multi-part reply writes one file
            ' per PartNumber. Either way, part 1 is what is read back below.
            If Not String.IsNullOrEmpty(webreply.Base64LabelImage) Then
                write_LabelFile(webreply.Base64LabelImage, filePath & "label1." & extension)
            ElseIf webreply.Label IsNot Nothing Then
                For Each part As EwsLabelService.ImageData In webreply.Label.Image
                    write_LabelFile(part.Value, filePath & "label" & part.PartNumber & "." & extension)
                Next
            End If
            ' LabelImage is set only when label1 can be read; strLabel is then reused for the
            ' customs form.
            If ReadFile_ToEnd(filePath & "label1." & extension, False, strLabel) Then package.LabelImage = strLabel
            If webreply.CustomsForm IsNot Nothing Then
                For Each part As EwsLabelService.ImageData In webreply.CustomsForm.Image
                    write_LabelFile(part.Value, filePath & "customs" & part.PartNumber & "." & extension)
                Next
                ' Only customs part 1 goes into LabelCustomsImage; any further parts stay as
                ' files.
                If ReadFile_ToEnd(filePath & "customs1." & extension, False, strLabel) Then package.LabelCustomsImage = strLabel
            End If
            returnvalue = True
        Else
            rsp.ShipmentAlerts.Add(webreply.ErrorMessage)
        End If
        Return returnvalue
    End Function
    ''' <summary>
    ''' Fills the request for package i. The customs declaration goes with a shipment that has an
    ''' IntegratedFormType surcharge and a commercial invoice; contents of type Other are explained
    ''' in the ContentsExplanation form, and a GXG label takes the two air waybill numbers from the
    ''' ScanTrackingNo form. Returns False (with an alert) when either form is left without them.
    ''' </summary>
    Private Function create_LabelRequest(ByVal shipment As CommonShip._baseShipment, ByVal i As Integer, ByRef request As EwsLabelService.LabelRequest, ByRef rsp As Object) As Boolean
        Dim pkg As CommonShip._baseShipmentPackage = shipment.Packages(i)
        With request
            .Test = get_TestFlag()
            .LabelType = objEndiciaCredentials.LabelType
            .LabelSubtype = objEndiciaCredentials.LabelSubtype
            .LabelSize = objEndiciaCredentials.LabelSize
            ' The mapped format also decides the label file extension in
            ' process_ShippingLabel_Response.
            .ImageFormat = sr2endicia_ImageFormat(objEndiciaCredentials.LabelImageType)
            .RequesterID = objEndiciaCredentials.RequesterID
            .AccountID = objEndiciaCredentials.AccountID
            .PassPhrase = objEndiciaCredentials.PassPhrase
            .PartnerCustomerID = objEndiciaCredentials.PartnerCustomerID
            .PartnerTransactionID = objEndiciaCredentials.PartnerTransactionID
            ' An unmapped service code leaves MailClass empty, which also keeps the GXG branch
            ' below from running.
            .MailClass = sr2endicia_MailClass(shipment.CarrierService.ServiceABBR)
            .MailpieceShape = sr2endicia_PackageType(pkg.PackagingType)
            ' Weight_LBs is read in the unit of Weight_Units. KGS multiplies by 35.274; anything
            ' else is taken as pounds times 16. The result is rounded to a tenth of an ounce, so
            ' 2.5 KGS gives 88.2 oz and 2.5 LBS gives 40.0 oz.
            If "KGS" = UCase(pkg.Weight_Units) Then
                .WeightOz = Math.Round(pkg.Weight_LBs * 35.274, 1)
            Else
                .WeightOz = Math.Round(pkg.Weight_LBs * 16, 1)
            End If
            ' Dimensions go only when Length is positive; Width and Height are then copied as they
            ' are.
            If 0 < pkg.Dim_Length Then
                .MailpieceDimensions = New EwsLabelService.Dimensions
                .MailpieceDimensions.Length = pkg.Dim_Length
                .MailpieceDimensions.Width = pkg.Dim_Width
                .MailpieceDimensions.Height = pkg.Dim_Height
            End If
            .Value = pkg.DeclaredValue
            With shipment.ShipToContact
                ' Trim removes the joining space when a name part is empty, so an empty FName
                ' gives the last name alone.
                request.ToName = Trim(.FName & " " & .LName)
                request.ToCompany = .CompanyName
                request.ToAddress1 = .Addr1
                request.ToAddress2 = .Addr2
                request.ToCity = .City
                request.ToState = .State
                request.ToPostalCode = .Zip
                request.ToCountry = .Country
                request.ToCountryCode = .CountryCode
                request.ToPhone = .Tel
                request.ToEMail = .Email
            End With
            ' The sender's street lines go into the Return address fields, and no country is sent
            ' for the sender.
            With shipment.ShipFromContact
                request.FromName = Trim(.FName & " " & .LName)
                request.FromCompany = .CompanyName
                request.ReturnAddress1 = .Addr1
                request.ReturnAddress2 = .Addr2
                request.FromCity = .City
                request.FromState = .State
                request.FromPostalCode = .Zip
                request.FromPhone = .Tel
                request.FromEMail = .Email
            End With
            ' Surcharges carry request options by Name, with the value in Description. When a name
            ' appears twice, the later one wins.
            For Each surcharge As CommonShip._baseServiceSurcharge In shipment.CarrierService.ServiceSurcharges
                If "IntegratedFormType" = surcharge.Name Then .IntegratedFormType = surcharge.Description
                If "PrintConsolidatorLabel" = surcharge.Name Then .PrintConsolidatorLabel = surcharge.Description
            Next
            If .IntegratedFormType IsNot Nothing AndAlso shipment.CommInvoice IsNot Nothing Then
                .CustomsInfo = create_CustomsInfo(shipment.CommInvoice)
                ' Nothing from create_CustomsInfo means the explanation was not applied. The
                ' request is then not sent, and the caller's loop stops.
                If .CustomsInfo Is Nothing Then
                    rsp.ShipmentAlerts.Add("The customs form needs an explanation of the contents.")
                    Return False
                End If
            End If
            ' MailClass holds the mapped value here, so this runs for the USPS-INTL-GXG service.
            If "GXG" = .MailClass Then
                ScanTrackingNo.ShowDialog()
                ' Both boxes are read before Dispose, which discards the form's controls.
                .GXGFedexTrackingNumber = ScanTrackingNo.txtFedExTackingNo.Text
                .GXGUSPSTrackingNumber = ScanTrackingNo.txtUSPSTrackingNo.Text
                ScanTrackingNo.Dispose()
                ' At least 12 characters are needed for FedEx and 10 for USPS, so an 11-character
                ' FedEx number fails.
                If .GXGFedexTrackingNumber.Length < 12 OrElse .GXGUSPSTrackingNumber.Length < 10 Then
                    rsp.ShipmentAlerts.Add("GXG needs the FedEx and USPS tracking numbers of the air waybill.")
                    Return False
                End If
            End If
        End With
        Return True
    End Function
    ''' <summary>
    ''' Items go over in ounces. Returns Nothing when the contents are Other and the
    ''' ContentsExplanation form is cancelled.
    ''' </summary>
    Private Function create_CustomsInfo(ByVal invoice As CommonShip._baseCommInvoice) As EwsLabelService.CustomsInfo
        Dim customs As New EwsLabelService.CustomsInfo
        ' Spaces are removed, so Commercial Sample becomes CommercialSample.
        customs.ContentsType = Replace(invoice.TypeOfContents, " ", "")
        customs.InvoiceNumber = invoice.InvoiceNo
        ' Compared without case, so other, Other or OTHER all open the explanation form.
        If "OTHER" = UCase(customs.ContentsType) Then
            ' The form starts with the type and may change it; the value is read back below.
            ContentsExplanation.ContentsType = customs.ContentsType
            ContentsExplanation.ShowDialog()
            ' The form reports in the Tag of txtExplanation whether the explanation was applied.
            ' CBool of a Tag left as Nothing is False, which counts as cancelled.
            Dim isApplied As Boolean = CBool(ContentsExplanation.txtExplanation.Tag)
            customs.ContentsType = ContentsExplanation.ContentsType
            customs.ContentsExplanation = ContentsExplanation.txtExplanation.Text
            ContentsExplanation.Dispose()
            If Not isApplied Then Return Nothing
        End If
        ' One CustomsItem per commodity, in CommoditiesList order.
        Dim items As New List(Of EwsLabelService.CustomsItem)
        For Each commodity As CommonShip._baseCommodities In invoice.CommoditiesList
            Dim item As New EwsLabelService.CustomsItem
            item.Description = commodity.Item_Description
            item.Quantity = commodity.Item_Quantity
            If "KGS" = UCase(commodity.Item_WeightUnits) Then
                ' Same conversion as the package weight, to a tenth of an ounce: 0.4 KGS gives
                ' 14.1.
                item.Weight = CDec(Math.Round(commodity.Item_Weight * 35.274, 1))
            Else
                item.Weight = CDec(Math.Round(commodity.Item_Weight * 16, 1))
            End If
            item.Value = CDec(commodity.Item_CustomsValue)
            item.CountryOfOrigin = commodity.Item_CountryOfOrigin
            items.Add(item)
        Next
        customs.CustomsItems = items.ToArray
        Return customs
    End Function
    Private Function write_LabelFile(ByVal base64Image As String, ByVal filePath As String) As Boolean
        ' AndAlso skips the write when the folder can't be made. FromBase64String throws on text
        ' that isn't Base64, which ends in the caller's Catch.
        Return Create_Folder(hold_XMLdirpath, False) AndAlso WriteFile_ToEnd(Convert.FromBase64String(base64Image), filePath)
    End Function
    Private Function GetLabel_FileExtension(ByVal imageFormat As String) As String
        ' Formats not listed pass through unchanged: GIF stays GIF, so those files end in .GIF.
        Select Case imageFormat
            Case "EPL2" : Return "EPL"
            Case "ZPLII" : Return "ZPL"
            Case "JPEG" : Return "JPG"
            Case Else : Return imageFormat
        End Select
    End Function
#End Region

#Region "DYMO Stamps"
    ''' <summary>
    ''' Buys the stamps of one _EndiciaStamps order (stamp, late-bound) with the DYMO account of
    ''' setup and saves their image as LabelFilePath\PackageID_stamp.PDF for rsp.Packages(1). A
    ''' TestPrint or a test setup prints sample stamps. Refusals go to rsp.ShipmentAlerts.
    ''' </summary>
    Public Function Request_Stamp(ByVal setup As Object, ByVal stamp As Object, ByRef rsp As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            If load_Credentials(setup) Then
                Dim webservice As New DYMOStampsService.DYMOStampsService
                Dim request As New DYMOStampsService.StampsRequest
                With request
                    .RequesterID = objEndiciaCredentials.RequesterID
                    .AccountID = objEndiciaCredentials.AccountID
                    .PassPhrase = objEndiciaCredentials.PassPhrase
                    ' The setup's LabelType is sent as the stamp media type.
                    .MediaType = objEndiciaCredentials.LabelType
                    .ImageFormat = sr2endicia_ImageFormat(objEndiciaCredentials.LabelImageType)
                    .Test = get_TestFlag()
                    ' TestPrint forces a test even when the setup is live.
                    If stamp.TestPrint Then .Test = "YES"
                    ' CDate parses ShipDate with the current culture, and the date is then sent as
                    ' MM/dd/yyyy.
                    .ShipDate = CDate(stamp.ShipDate).ToString("MM/dd/yyyy")
                    Dim stampRequest As New DYMOStampsService.StampRequest
                    stampRequest.MailClass = stamp.MailClass
                    stampRequest.MailpieceShape = stamp.MailpieceShape
                    stampRequest.ToCountryCode = stamp.ToCountryCode
                    stampRequest.WeightOz = stamp.WeightOz
                    ' CStr then UCase, so a Boolean True goes out as TRUE.
                    stampRequest.UseUserRate = UCase(CStr(stamp.UseUserRate))
                    stampRequest.UserRate = CDec(stamp.UserRate)
                    stampRequest.Count = stamp.Quantity
                    ' The whole order is one StampRequest; Quantity sets how many stamps it holds.
                    .StampRequests = New DYMOStampsService.StampRequest() {stampRequest}
                End With
                ' Only the first package of rsp is used: it names the XML and image files and
                ' receives the image.
                Dim package As Object = rsp.Packages(1)
                save_Request2XML(request, package.PackageID & "_StampsRequest.xml")
                Dim webreply As DYMOStampsService.StampsResponse = webservice.GetStamps(request)
                save_Request2XML(webreply, package.PackageID & "_StampsResponse.xml")
                If 0 = webreply.StatusPostage Then
                    ' The extension follows ImageFormat, so with PNG and PackageID P1 the file is
                    ' Labels\P1_stamp.PNG.
                    Dim filePath As String = String.Format("{0}\{1}_stamp.{2}", hold_XMLdirpath, package.PackageID, GetLabel_FileExtension(request.ImageFormat))
                    Dim strLabel As String = String.Empty
                    ' LabelImage is set only when both the write and the read-back succeed.
                    If write_LabelFile(webreply.Base64LabelImage, filePath) AndAlso ReadFile_ToEnd(filePath, False, strLabel) Then package.LabelImage = strLabel
                    ' TotalCharges takes TotalRate and replaces any earlier value, unlike the
                    ' label path, which adds.
                    rsp.TotalCharges = CDbl(webreply.TotalRate)
                    returnvalue = True
                Else
                    rsp.ShipmentAlerts.Add(webreply.ErrorMessagePostage)
                End If
            End If
        Catch eX As SoapException
            ' A SOAP fault is shown rather than thrown. The result stays False, since returnvalue
            ' is set only after a good reply.
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a DYMO Stamps request...", "")
        End Try
        Return returnvalue
    End Function
#End Region

#Region "Package Pickup"
    ''' <summary>
    ''' The pickup locations the service knows, shown by the PackagePickUp form; the text saved in
    ''' Setup.ABButton1 is a location's ToString.
    ''' </summary>
    Public _PickupLocations As New List(Of _PickupLocation)(New _PickupLocation() { _
        New _PickupLocation("FrontDoor", "Front Door"), New _PickupLocation("BackDoor", "Back Door"), _
        New _PickupLocation("SideDoor", "Side Door"), New _PickupLocation("KnockOnDoorOrRingBell", "Knock on Door/Ring Bell"), _
        New _PickupLocation("MailRoom", "Mail Room"), New _PickupLocation("Office", "Office"), _
        New _PickupLocation("Reception", "Reception"), New _PickupLocation("InOrAtMailbox", "In/At Mailbox"), _
        New _PickupLocation("Other", "Other")})
    ''' <summary>
    ''' Code is the value the service takes; Description is the text shown and saved.
    ''' </summary>
    Public Class _PickupLocation
        Public Code As String
        Public Description As String
        Public Sub New(ByVal code As String, ByVal description As String)
            Me.Code = code
            Me.Description = description
        End Sub
        ''' <summary>
        ''' Lists show Description, and Request_SchedulePickup compares the saved text with it to
        ''' find the Code.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class
    ''' <summary>
    ''' Asks for a pickup at the account's address on file for the packages of rsp (counted by
    ''' their ServiceCode, weighed by their PackageWeight), at the location and with the
    ''' instructions saved by the PackagePickUp form. The confirmation number goes to rsp.ShipmentID.
    ''' </summary>
    Public Function Request_SchedulePickup(ByVal setup As Object, ByRef rsp As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            If load_Credentials(setup) Then
                Dim request As New EwsLabelService.PackagePickupRequest
                With request
                    .RequesterID = objEndiciaCredentials.RequesterID
                    ' The current time as text in the current culture, so two requests in the same
                    ' second get the same RequestID.
                    .RequestID = Date.Now.ToString
                    .CertifiedIntermediary = create_CertifiedIntermediary()
                    ' The pickup address is not sent; the account's address on file is used
                    ' instead.
                    .UseAddressOnFile = "YES"
                    .Test = get_TestFlag()
                    For i As Integer = 1 To rsp.Packages.Count
                        ' ServiceCode goes through the same mapping as labels. USPS-PRI counts as
                        ' Priority; USPS-MEDIA maps to MediaMail and counts as Other, as does an
                        ' unknown code.
                        Select Case sr2endicia_MailClass(rsp.Packages(i).ServiceCode)
                            Case "Express" : .ExpressMailCount += 1
                            Case "Priority" : .PriorityMailCount += 1
                            Case "First" : .FirstClassPackageCount += 1
                            ' The three international mail classes and GXG all add to the single
                            ' InternationalCount.
                            Case "ExpressMailInternational", "PriorityMailInternational", "FirstClassMailInternational", "GXG" : .InternationalCount += 1
                            Case Else : .OtherPackagesCount += 1
                        End Select
                        ' PackageWeight values are added without any unit conversion.
                        .EstimatedWeightLb += rsp.Packages(i).PackageWeight
                    Next
                    Dim pickupLoc As String = String.Empty
                    Dim specialInst As String = String.Empty
                    ' When the setup can't be read, no location or instructions are sent.
                    If DbCode.RaldeViaDb.Setup_GetPickUpInfo_forEndicia(pickupLoc, specialInst) Then
                        ' The saved text is sent as it is unless it equals a Description. Back
                        ' Door becomes BackDoor, while an unlisted text goes through unchanged.
                        .PackageLocation = pickupLoc
                        For Each location As _PickupLocation In _PickupLocations
                            If location.ToString = pickupLoc Then .PackageLocation = location.Code
                        Next
                        .SpecialInstructions = specialInst
                    End If
                End With
                ' The file names are fixed, so each pickup request overwrites the previous one's
                ' XML.
                save_Request2XML(request, "PackagePickup_request.xml")
                Dim webservice As New EwsLabelService.EwsLabelService
                Dim response As EwsLabelService.PackagePickupResponse = webservice.GetPackagePickup(request)
                save_Request2XML(response, "PackagePickup_response.xml")
                If 0 = response.Status Then
                    ' Request_CancelPickup later reads this confirmation number from
                    ' rsp.ShipmentID.
                    rsp.ShipmentID = response.ConfirmationNumber
                    returnvalue = True
                Else
                    rsp.ShipmentAlerts.Add(response.ErrorMessage)
                End If
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a Package Pickup request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Cancels the pickup whose confirmation number is rsp.ShipmentID.
    ''' </summary>
    Public Function Request_CancelPickup(ByVal setup As Object, ByRef rsp As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            If load_Credentials(setup) Then
                Dim request As New EwsLabelService.PackagePickupCancelRequest
                With request
                    .RequesterID = objEndiciaCredentials.RequesterID
                    .RequestID = Date.Now.ToString
                    .CertifiedIntermediary = create_CertifiedIntermediary()
                    .UseAddressOnFile = "YES"
                    ' rsp.ShipmentID must still hold the number that Request_SchedulePickup
                    ' stored.
                    .ConfirmationNumber = rsp.ShipmentID
                    .Test = get_TestFlag()
                End With
                save_Request2XML(request, "PackagePickupCancel_request.xml")
                Dim webservice As New EwsLabelService.EwsLabelService
                Dim response As EwsLabelService.PackagePickupCancelResponse = webservice.GetPackagePickupCancel(request)
                save_Request2XML(response, "PackagePickupCancel_response.xml")
                If 0 = response.Status Then
                    returnvalue = True
                Else
                    rsp.ShipmentAlerts.Add(response.ErrorMessage)
                End If
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a Package Pickup Cancel request...", "")
        End Try
        Return returnvalue
    End Function
#End Region

#Region "Package Status, Refund, SCAN form"
    ''' <summary>
    ''' The packages the PackageStatus form shows; it empties the list when it closes.
    ''' </summary>
    Public tracks As List(Of PICNumber)
    ''' <summary>
    ''' One tracking number and its events, newest first: Status is the newest.
    ''' </summary>
    Public Class PICNumber
        Public PicNumber As String
        Public Status As String = String.Empty
        ''' <summary>
        ''' Event lines are formatted as time then description, in reply order.
        ''' </summary>
        Public StatusBreakdown As New List(Of String)
        ''' <summary>
        ''' Lists show the tracking number.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return PicNumber
        End Function
    End Class
    ''' <summary>
    ''' TrackingNo of each package from index 1, in order; empty ones are included.
    ''' </summary>
    Private Function get_PicNumbers(ByVal rsp As Object) As String()
        Dim picNumbers As New List(Of String)
        For i As Integer = 1 To rsp.Packages.Count
            picNumbers.Add(rsp.Packages(i).TrackingNo)
        Next
        Return picNumbers.ToArray
    End Function
    ''' <summary>
    ''' Asks for the status of the tracking numbers of rsp.Packages and shows them in the
    ''' PackageStatus form.
    ''' </summary>
    Public Function Request_PackageStatus(ByVal setup As Object, ByRef rsp As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            If load_Credentials(setup) Then
                Dim request As New EwsLabelService.PackageStatusRequest
                With request
                    .RequesterID = objEndiciaCredentials.RequesterID
                    .RequestID = Date.Now.ToString
                    .CertifiedIntermediary = create_CertifiedIntermediary()
                    .RequestOptions = New EwsLabelService.PackageStatusRequestOptions
                    ' COMPLETE asks for the full event list, which fills StatusBreakdown below.
                    .RequestOptions.PackageStatus = EwsLabelService.GetPackageStatus.COMPLETE
                    .PicNumbers = get_PicNumbers(rsp)
                End With
                save_Request2XML(request, "PackageStatus_request.xml")
                Dim webservice As New EwsLabelService.EwsLabelService
                Dim response As EwsLabelService.PackageStatusResponse = webservice.StatusRequest(request)
                save_Request2XML(response, "PackageStatus_response.xml")
                If 0 = response.Status Then
                    ' tracks is replaced only on success, so a refused request leaves the earlier
                    ' list as it was.
                    tracks = New List(Of PICNumber)
                    For Each packageStatus As EwsLabelService.StatusResponse In response.PackageStatus
                        Dim track As New PICNumber
                        track.PicNumber = packageStatus.PicNumber
                        ' A package without events still gets an entry, with an empty Status and
                        ' breakdown.
                        If packageStatus.PackageStatusEventList IsNot Nothing Then
                            For Each statusEvent As EwsLabelService.StatusEventList In packageStatus.PackageStatusEventList
                                track.StatusBreakdown.Add(String.Format("{0} {1}", statusEvent.EventDateTime, statusEvent.StatusDescription))
                            Next
                            ' The Length check keeps an empty event list from being indexed;
                            ' Status then stays empty.
                            If 0 < packageStatus.PackageStatusEventList.Length Then track.Status = packageStatus.PackageStatusEventList(0).StatusDescription
                        End If
                        tracks.Add(track)
                    Next
                    ' Set on the form's default instance before it opens, so the account shows
                    ' when the dialog appears.
                    PackageStatus.txtAccount.Text = objEndiciaCredentials.AccountID
                    PackageStatus.ShowDialog()
                    PackageStatus.Dispose()
                    returnvalue = True
                Else
                    rsp.ShipmentAlerts.Add(response.ErrorMessage)
                End If
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a Package Status request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Asks for the refund of the labels of rsp.Packages. Each package with an answer gets
    ''' LabelImage = whether the refund was approved (True/False) and LabelCustomsImage = the
    ''' service's message.
    ''' </summary>
    Public Function Request_PackageRefund(ByVal setup As Object, ByRef rsp As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            If load_Credentials(setup) Then
                Dim request As New EwsLabelService.RefundRequest
                With request
                    .RequesterID = objEndiciaCredentials.RequesterID
                    .RequestID = Date.Now.ToString
                    .CertifiedIntermediary = create_CertifiedIntermediary()
                    .PicNumbers = get_PicNumbers(rsp)
                End With
                save_Request2XML(request, "Refund_request.xml")
                Dim webservice As New EwsLabelService.EwsLabelService
                Dim response As EwsLabelService.RefundResponse = webservice.GetRefund(request)
                save_Request2XML(response, "Refund_response.xml")
                ' Here success is an empty ErrorMessage rather than a Status code.
                If String.IsNullOrEmpty(response.ErrorMessage) Then
                    For Each refund As EwsLabelService.LabelResponse In response.Refund
                        For i As Integer = 1 To rsp.Packages.Count
                            ' Matched by tracking number. Every package with that number is
                            ' updated, and packages without an answer keep their values.
                            If refund.PicNumber = rsp.Packages(i).TrackingNo Then
                                ' The comparison's Boolean becomes the text True or False.
                                rsp.Packages(i).LabelImage = (EwsLabelService.RefundStatus.Approved = refund.RefundStatus).ToString
                                rsp.Packages(i).LabelCustomsImage = refund.RefundStatusMessage
                            End If
                        Next
                    Next
                    returnvalue = True
                Else
                    rsp.ShipmentAlerts.Add(response.ErrorMessage)
                End If
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a Refund request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Asks for the SCAN form of the labels of rsp.Packages; its SubmissionID goes to
    ''' rsp.ShipmentID and its image to LabelFilePath\SCANform_SubmissionID.GIF.
    ''' </summary>
    Public Function Request_SCANform(ByVal setup As Object, ByRef rsp As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            If load_Credentials(setup) Then
                Dim request As New EwsLabelService.SCANRequest
                With request
                    .RequesterID = objEndiciaCredentials.RequesterID
                    .RequestID = Date.Now.ToString
                    .CertifiedIntermediary = create_CertifiedIntermediary()
                    .GetSCANRequestParameters = New EwsLabelService.GetSCANParameters
                    ' The format is fixed at GIF whatever the label setup says, so the file below
                    ' ends in .GIF.
                    .GetSCANRequestParameters.ImageFormat = "GIF"
                    .PicNumbers = get_PicNumbers(rsp)
                End With
                save_Request2XML(request, "SCAN_request.xml")
                Dim webservice As New EwsLabelService.EwsLabelService
                Dim response As EwsLabelService.SCANResponse = webservice.GetSCAN(request)
                save_Request2XML(response, "SCAN_response.xml")
                If String.IsNullOrEmpty(response.ErrorMessage) Then
                    rsp.ShipmentID = response.SubmissionID
                    ' The write's result isn't checked: once the service answers without an error,
                    ' the function returns True.
                    write_LabelFile(response.SCANForm, String.Format("{0}\SCANform_{1}.GIF", hold_XMLdirpath, response.SubmissionID))
                    returnvalue = True
                Else
                    rsp.ShipmentAlerts.Add(response.ErrorMessage)
                End If
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a SCAN form request...", "")
        End Try
        Return returnvalue
    End Function
#End Region

#Region "Dial-A-ZIP"
    ''' <summary>
    ''' Verifies contact, shows the DialAZipForm and returns isSaveVerifiedAddress as it stands
    ''' after the form closes. Afterwards contact holds original: the verified address when the
    ''' user chose Use Verified, else the address as sent (or as edited for a resubmit).
    ''' </summary>
    Public Function Submit_DialAZip(ByVal file2save As String, ByRef contact As Object) As Boolean
        ' Reset first, so a failed copy or request returns False.
        isSaveVerifiedAddress = False
        ' The request and the form work on this copy; contact changes only when the copy is
        ' written back below.
        original = New CommonShip._baseContact
        If copy_OriginalAddress(original, contact) Then
            If Request_DialAZip(file2save, original) Then
                DialAZipForm.path2save = file2save
                ' The dialog's outcome reaches this function only through the shared fields
                ' original and isSaveVerifiedAddress.
                DialAZipForm.ShowDialog()
                DialAZipForm.Dispose()

                ' Runs only when the request got a reply, and copies only the nine fields of
                ' copy_OriginalAddress; other members of contact keep their values.
                copy_OriginalAddress(contact, original)
            End If
        End If

        Return isSaveVerifiedAddress
    End Function

    ''' <summary>
    ''' Shared verification state, replaced by every Request_DialAZip.
    ''' </summary>
    Public original As CommonShip._baseContact
    Public verified As CommonShip._baseContact
    Public verifiedcodes As List(Of String)
    ''' <summary>
    ''' Request_DialAZip leaves this alone; only Submit_DialAZip resets it.
    ''' </summary>
    Public isSaveVerifiedAddress As Boolean
    ''' <summary>
    ''' Sends one address to Dial-A-ZIP (My.Settings.DialAZipURL) and returns True whenever the
    ''' service replies, whether or not the address was found. verified is filled only for a match
    ''' (return code 31 or 32); verifiedcodes tells the result. The request and reply XML are
    ''' saved in path.
    ''' </summary>
    Public Function Request_DialAZip(ByVal path As String, ByRef contact As CommonShip._baseContact) As Boolean
        Dim returnvalue As Boolean = False
        ' Replaced before the Try, so a failed call leaves an empty verified and no codes.
        verified = New CommonShip._baseContact
        verifiedcodes = New List(Of String)
        Try
            Dim request As New Xml.XmlDocument
            ' Only the four ADDRESS elements are filled below; the other elements stay as in this
            ' template.
            request.LoadXml("<VERIFYADDRESS><COMMAND>ZIP1</COMMAND><SERIALNO/><USER/><PASSWORD/><ADDRESS0/><ADDRESS1/><ADDRESS2/><ADDRESS3/></VERIFYADDRESS>")
            With request.DocumentElement
                .Item("ADDRESS0").InnerText = contact.CompanyName
                ' ADDRESS1 takes Addr2 and ADDRESS2 takes Addr1, so the secondary line comes
                ' before the street line.
                .Item("ADDRESS1").InnerText = contact.Addr2
                .Item("ADDRESS2").InnerText = contact.Addr1
                ' City, state and ZIP go on one line, so Townville, ST and 12345 give Townville,
                ' ST 12345.
                .Item("ADDRESS3").InnerText = String.Format("{0}, {1} {2}", contact.City, contact.State, contact.Zip)
            End With
            ' In VB a Nothing path compares equal to String.Empty, so Nothing also turns saving
            ' off, as does a no_xml.txt in the folder.
            Dim isSaveXML As Boolean = String.Empty <> path AndAlso Not IsFileExist(path & "\no_xml.txt", False)
            If isSaveXML Then request.Save(path & "\DialAZip_Request.xml")

            Dim webclient As New Net.WebClient
            ' The whole request XML travels as the input query value of a GET.
            webclient.QueryString.Add("input", request.OuterXml)
            Dim reply As New Xml.XmlDocument
            ' A failed download, or a reply that isn't XML, throws here before returnvalue is set,
            ' so the result is False.
            reply.LoadXml(webclient.DownloadString(My.Settings.DialAZipURL))
            If isSaveXML Then reply.Save(path & "\DialAZip_Reply.xml")
            ' Set as soon as a reply is parsed, so a reply lacking ReturnCode then throws into the
            ' Catch with the result already True.
            returnvalue = True

            With reply.DocumentElement
                Dim returnCode As String = .Item("ReturnCode").InnerText
                Select Case returnCode
                    Case "10" : verifiedcodes.Add("Invalid dual address")
                    Case "11" : verifiedcodes.Add("Invalid City/State/ZIP")
                    Case "12" : verifiedcodes.Add("Invalid State")
                    Case "13" : verifiedcodes.Add("Invalid City")
                    Case "21" : verifiedcodes.Add("Address not found")
                    Case "22" : verifiedcodes.Add("More than one address found")
                    Case "25" : verifiedcodes.Add("City, State and ZIP are valid, the street address is not")
                    Case "31" : verifiedcodes.Add("Exact match")
                    Case "32" : verifiedcodes.Add("Default match: more information could give a ZIP+4")
                    Case Else : verifiedcodes.Add("Return Code: " & returnCode)
                End Select
                ' Only codes 31 and 32 fill verified; every other code, including the Case Else
                ' ones, adds Address Verified: No.
                If "31" = returnCode OrElse "32" = returnCode Then
                    verifiedcodes.Add("Address Verified: Yes")
                    ' Starts from all nine fields of the sent address, so ContactID, CompanyName,
                    ' CountryCode and Residential carry over; the address lines, city, state and
                    ' ZIP are then replaced.
                    copy_OriginalAddress(verified, contact)
                    ' The reply lines map straight to Addr1 and Addr2, unlike the swapped order
                    ' used when sending.
                    verified.Addr1 = .Item("AddrLine1").InnerText
                    verified.Addr2 = .Item("AddrLine2").InnerText
                    verified.City = .Item("City").InnerText
                    verified.State = .Item("State").InnerText
                    verified.Zip = .Item("ZIP5").InnerText
                    ' A non-empty Plus4 is joined with a hyphen, so ZIP5 12345 and Plus4 6789 give
                    ' 12345-6789.
                    If String.Empty <> .Item("Plus4").InnerText Then
                        verified.Zip &= "-" & .Item("Plus4").InnerText
                        verifiedcodes.Add(String.Format("ZIP+4: {0}", verified.Zip))
                    End If
                Else
                    verifiedcodes.Add("Address Verified: No")
                End If
            End With
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a Dial-A-ZIP request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Copies nine address fields by late binding from obj2 into obj1. Always returns True.
    ''' </summary>
    Private Function copy_OriginalAddress(ByRef obj1 As Object, ByVal obj2 As Object) As Boolean
        ' Both sides are late-bound, so either may be a _baseContact or the caller's own object; a
        ' missing member throws.
        obj1.ContactID = obj2.ContactID
        obj1.CompanyName = obj2.CompanyName
        obj1.Addr1 = obj2.Addr1
        obj1.Addr2 = obj2.Addr2
        obj1.City = obj2.City
        obj1.State = obj2.State
        obj1.Zip = obj2.Zip
        obj1.CountryCode = obj2.CountryCode
        obj1.Residential = obj2.Residential
        Return True
    End Function
#End Region

#Region "Printing"
    ''' <summary>
    ''' The label images to print and the printer to print them on.
    ''' </summary>
    Public Class _Labels
        Public PrinterName As String
        ''' <summary>
        ''' File paths, printed in list order.
        ''' </summary>
        Public LabelPath As New List(Of String)
    End Class
    ''' <summary>
    ''' Filled by Print_LabelsFromImage2On1Page and emptied by print_LabelPage as it prints, so only
    ''' one print job can use it at a time.
    ''' </summary>
    Private printQueue As List(Of String)
    Private isFitImage As Boolean
    ''' <summary>
    ''' Prints the image files of labels.LabelPath two to a page (top and bottom half), on
    ''' labels.PrinterName or, when no such printer is installed, on the default printer. With
    ''' isFit2into1page each image is scaled to fit its half page, else drawn at its own size.
    ''' Files that are not there are skipped.
    ''' </summary>
    Public Sub Print_LabelsFromImage2On1Page(ByVal labels As Object, ByVal isFit2into1page As Boolean)
        Try
            printQueue = New List(Of String)
            For Each labelPath As String In labels.LabelPath
                ' Missing files are dropped up front, so the page handler never meets one.
                If IsFileExist(labelPath, False) Then printQueue.Add(labelPath)
            Next
            ' Kept in a module field because the page handler has no other way to get it.
            isFitImage = isFit2into1page
            ' With no files left, no print job is started.
            If 0 < printQueue.Count Then
                Dim document As New PrintDocument
                document.DocumentName = "Endicia Labels"
                If IsValid_PrinterName(labels.PrinterName) Then
                    document.PrinterSettings.PrinterName = labels.PrinterName
                Else
                    document.PrinterSettings.PrinterName = Get_DefaultPrinter()
                End If
                ' The handler runs once per page until it sets HasMorePages to False.
                AddHandler document.PrintPage, AddressOf print_LabelPage
                document.Print()
                document.Dispose()
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to print labels...", "")
        End Try
    End Sub
    Private Sub print_LabelPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' Integer division, so a margin height of 1001 gives halves of 500 and leaves one unit
        ' unused.
        Dim halfHeight As Integer = e.MarginBounds.Height \ 2
        For half As Integer = 0 To 1
            ' With an odd number of files, the last page carries only its top half.
            If 0 = printQueue.Count Then Exit For
            ' Loaded from an in-memory copy of the bytes, so the image file itself is not kept
            ' open.
            Using img As Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(printQueue(0))))
                Dim area As New Rectangle(e.MarginBounds.Left, e.MarginBounds.Top + half * halfHeight, e.MarginBounds.Width, halfHeight)
                If isFitImage Then
                    ' Keeps the aspect ratio. A 650 by 500 area and an 800 by 1200 image give a
                    ' scale of about 0.417, drawn as 333 by 500; small images are enlarged the
                    ' same way.
                    Dim scale As Double = Math.Min(area.Width / img.Width, area.Height / img.Height)
                    e.Graphics.DrawImage(img, area.Left, area.Top, CInt(img.Width * scale), CInt(img.Height * scale))
                Else
                    ' The clip keeps an image larger than its half from spilling into the other
                    ' half.
                    e.Graphics.SetClip(area)
                    ' Size in hundredths of an inch, the printer's default page unit: 800 pixels
                    ' at 200 dpi draw 400 units wide, four inches.
                    e.Graphics.DrawImage(img, area.Left, area.Top, img.Width * 100.0F / img.HorizontalResolution, img.Height * 100.0F / img.VerticalResolution)
                    e.Graphics.ResetClip()
                End If
            End Using
            ' Removed after drawing so the next half or page takes the next file.
            printQueue.RemoveAt(0)
        Next
        e.HasMorePages = 0 < printQueue.Count
    End Sub
#End Region

#Region "Mapping"
    ''' <summary>
    ''' The USPS service codes of the shipping system as Endicia mail classes; an unknown code
    ''' gives String.Empty, which the service refuses.
    ''' </summary>
    Public Function sr2endicia_MailClass(ByVal serviceABBR As String) As String
        ' An exact, case-sensitive match, so usps-pri gives String.Empty.
        Select Case serviceABBR
            Case "USPS-EXP" : Return "Express"
            Case "USPS-PRI" : Return "Priority"
            Case "USPS-FCM" : Return "First"
            Case "USPS-4TH-NOSC" : Return "ParcelPost"
            Case "USPS-PS" : Return "ParcelSelect"
            Case "USPS-MEDIA" : Return "MediaMail"
            Case "USPS-LIB" : Return "LibraryMail"
            Case "USPS-INTL-EMI" : Return "ExpressMailInternational"
            Case "USPS-INTL-PMI" : Return "PriorityMailInternational"
            Case "USPS-INTL-FCMI" : Return "FirstClassMailInternational"
            Case "USPS-INTL-GXG" : Return "GXG"
            Case Else : Return String.Empty
        End Select
    End Function
    ''' <summary>
    ''' A packaging type as an Endicia mailpiece shape, matched without case, spaces, underscores
    ''' and a leading USPS; any other packaging is a Parcel.
    ''' </summary>
    Public Function sr2endicia_PackageType(ByVal packagingType As String) As String
        ' USPS Flat Rate Envelope becomes USPSFLATRATEENVELOPE, then FLATRATEENVELOPE once the
        ' prefix is cut, which matches FlatRateEnvelope.
        Dim key As String = UCase(packagingType).Replace(" ", "").Replace("_", "")
        If key.StartsWith("USPS") Then key = key.Substring(4)
        For Each shape As String In New String() {"Letter", "Flat", "FlatRateEnvelope", "FlatRateLegalEnvelope", "FlatRatePaddedEnvelope", _
                                                 "SmallFlatRateBox", "MediumFlatRateBox", "LargeFlatRateBox", "LargeParcel", "IrregularParcel"}
            ' Returns the shape in its own spelling, whatever the case of the input.
            If UCase(shape) = key Then Return shape
        Next
        Return "Parcel"
    End Function
    ''' <summary>
    ''' The setup's LabelImageType as an Endicia ImageFormat.
    ''' </summary>
    Public Function sr2endicia_ImageFormat(ByVal labelImageType As String) As String
        ' Values not listed pass through unchanged: GIF stays GIF.
        Select Case labelImageType
            Case "Eltron Thermal" : Return "EPL2"
            Case "Zebra Thermal" : Return "ZPLII"
            Case "GIF Image" : Return "GIF"
            Case "JPEG Image" : Return "JPEG"
            Case "PNG Image" : Return "PNG"
            Case Else : Return labelImageType
        End Select
    End Function
    ''' <summary>
    ''' Saves obj (a request or a reply) as XML in hold_XMLdirpath with every PassPhrase blanked,
    ''' unless hold_XMLdirpath holds no_xml.txt.
    ''' </summary>
    Private Sub save_Request2XML(ByVal obj As Object, ByVal filename As String)
        ' Checked on every save, so putting no_xml.txt in the label folder stops all request and
        ' reply files.
        If Not IsFileExist(String.Format("{0}\no_xml.txt", hold_XMLdirpath), False) Then
            ' Serializes by the object's runtime type, so requests and replies of any service
            ' class can be saved.
            Dim xmlSerializer As New XmlSerializer(obj.GetType)
            Dim writer As New StringWriter
            xmlSerializer.Serialize(writer, obj)
            Dim doc As New Xml.XmlDocument
            doc.LoadXml(writer.ToString)
            writer.Close()
            ' Blanks PassPhrase elements at any depth, including inside CertifiedIntermediary, in
            ' the parsed copy only; the request object keeps its phrase.
            For Each node As Xml.XmlNode In doc.GetElementsByTagName("PassPhrase")
                node.InnerText = String.Empty
            Next
            Save_XMLfile(doc, filename)
        End If
    End Sub
#End Region

End Module
