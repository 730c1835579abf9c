Imports CommonShip
Imports FedExWeb

''' <summary>Submit_AddressValidation and its form, closed as a user would, against stubs/FedExWeb.</summary>
<Collection("FedEx")>
Public Class AddressValidationTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test gets a fresh FedExSetup connected
    ''' in the constructor. The "FedEx" collection keeps these tests from running in parallel with
    ''' other tests in it.
    ''' </summary>
    Private ReadOnly setup As New FedExSetup

    Public Sub New()
        Sample.Connect(setup)
    End Sub

    ''' <summary>
    ''' Text is read from any control, so button captions and labels are read the same way as text
    ''' boxes.
    ''' </summary>
    Private Function Text(ByVal f As Form, ByVal name As String) As String
        Return UI.Find(Of Control)(f, name).Text
    End Function

    <Fact>
    Public Sub UseVerified_CopiesTheVerifiedAddressIntoTheContact()
        ' The state is given in lower case. The verified "CA" replaces it in the contact, while
        ' the company name stays as given.
        Dim contact = Sample.Contact("Shipping Co.", "300 Example Street", "Alameda", "ca", "94501", "US", "")
        Dim shown As String() = Nothing
        UI.OnForm("AddressValidation", Sub(f) shown = {Text(f, "txtVerifiedAddr1"), Text(f, "txtVerifiedState"), Text(f, "txtVerifiedZip"),
                                                       Text(f, "cmdResubmit"), Text(f, "lblVerificationCodes")}, "cmdApply")
        Assert.True(_FedExWeb.Submit_AddressValidation(contact))
        Assert.Equal(0, UI.Pending)

        ' Take(4) compares the first four texts; the fifth, the verification codes, is checked
        ' piece by piece below. For a US address the resubmit button reads "Dial-A-Zip".
        Assert.Equal({"300 Example St", "CA", "94501", "Dial-A-Zip"}, shown.Take(4))
        Assert.Contains("Address Verified: Yes", shown(4))
        Assert.Matches("Postal Code: 94501-\d{4}", shown(4))
        Assert.Contains("Business Confirmed: Yes", shown(4))
        Assert.Equal("300 Example St", contact.Addr1)
        Assert.Equal("CA", contact.State)
        Assert.Equal("Shipping Co.", contact.CompanyName)
    End Sub

    <Fact>
    Public Sub UseOriginal_LeavesTheContact_AndUnsupportedCountriesGetNoVerifiedAddress()
        ' For an unsupported country the verified address stays empty; Exit keeps the original,
        ' and the call returns False.
        Dim contact = Sample.Contact("Red Cross", "Cheryomushkinsky Proezd 5", "Moscow", "", "117036", "RU", "")
        Dim codes As String = Nothing, verified As String = Nothing
        UI.OnForm("AddressValidation", Sub(f)
                                           codes = Text(f, "lblVerificationCodes")
                                           verified = Text(f, "txtVerifiedAddr1")
                                       End Sub, "cmdExit")
        Assert.False(_FedExWeb.Submit_AddressValidation(contact))
        Assert.Equal(0, UI.Pending)
        Assert.Contains("Country is Not Supported!", codes)
        Assert.Equal("", verified)
        Assert.Equal("Cheryomushkinsky Proezd 5", contact.Addr1)
    End Sub

    <Fact>
    Public Sub Resubmit_ValidatesTheEditedOriginalAgain()
        Dim contact = Sample.Contact("FedEx Canada", "80 Fedex", "Westmount", "QC", "H3Z2Y7", "CA", "")
        Dim first As String = Nothing, second As String = Nothing
        ' For a Canadian address the button reads "Resubmit". The edited original is validated
        ' again, and the form shows once more with the new result.
        UI.OnForm("AddressValidation", Sub(f)
                                           first = Text(f, "txtVerifiedAddr1")
                                           Assert.Equal("Resubmit", Text(f, "cmdResubmit"))
                                           UI.Find(Of TextBox)(f, "txtOriginalAddr1").Text = "80 Fedex Parkway"
                                       End Sub, "cmdResubmit")
        UI.OnForm("AddressValidation", Sub(f) second = Text(f, "txtVerifiedAddr1"), "cmdApply")
        Assert.True(_FedExWeb.Submit_AddressValidation(contact))
        Assert.Equal(0, UI.Pending)
        Assert.Equal("80 Fedex", first)
        Assert.Equal("80 Fedex Pkwy", second)
        Assert.Equal("80 Fedex Pkwy", contact.Addr1)
        ' The ZIP stays as given even though the street was replaced.
        Assert.Equal("H3Z2Y7", contact.Zip)
    End Sub

    <Fact>
    Public Sub AFailedResubmit_LeavesNoVerifiedAddressToUse()
        Dim contact = Sample.Contact("FedEx Canada", "80 Fedex", "Westmount", "QC", "H3Z2Y7", "CA", "")
        Dim canUse As Boolean = True
        ' Clearing the credential key makes the resubmit fail. After the message box is closed
        ' with OK, the form comes back with Apply disabled, so the test leaves with Exit.
        UI.OnForm("AddressValidation", Sub(f) FedEx_Data2XML.Web_CspCredential_Key = "", "cmdResubmit")
        UI.OnForm("MessageBoxForm", "OK")
        UI.OnForm("AddressValidation", Sub(f) canUse = UI.Find(Of Button)(f, "cmdApply").Enabled, "cmdExit")
        Assert.False(_FedExWeb.Submit_AddressValidation(contact))
        Assert.Equal(0, UI.Pending)
        Assert.False(canUse)
    End Sub

    <Fact>
    Public Sub DialAZip_ResubmitsAUsAddressThroughEndicia()
        Dim contact = Sample.Contact("Shipping Co.", "200 Oak Avenue", "Alameda", "CA", "94501", "US", "")
        Dim zip As String = Nothing, button As String = Nothing
        ' The first showing resubmits at once; the second showing reads the Dial-A-Zip result
        ' before Apply.
        UI.OnForm("AddressValidation", "cmdResubmit")
        UI.OnForm("AddressValidation", Sub(f)
                                           zip = Text(f, "txtVerifiedZip")
                                           button = Text(f, "cmdResubmit")
                                       End Sub, "cmdApply")
        Assert.True(_FedExWeb.Submit_AddressValidation(contact))
        Assert.Equal(0, UI.Pending)
        ' Dial-A-ZIP gives the ZIP+4; the next resubmit would go to FedEx.
        Assert.Matches("^94501-\d{4}$", zip)
        Assert.Equal("FedEx Verify", button)
        Assert.Equal(zip, contact.Zip)
        Assert.Equal("200 Oak Ave", contact.Addr1)
    End Sub

End Class
