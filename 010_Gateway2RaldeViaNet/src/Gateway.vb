<Microsoft.InteropFormTools.InteropForm()> _
Public Partial Class Gateway

#Region "InteropForms.Gateway: PackMasterII"
    ''' <summary>
    ''' Methods marked with InteropFormMethod are the ones the Interop Forms Toolkit wraps for the
    ''' VB6 host. Renaming one or changing its parameter list changes what the host must call, and
    ''' the wrapper has to be generated again.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Sub Gateway_PackMasterII(ByVal path2RaldeviaDb As String, ByVal isOpen_POS As Boolean, ByVal isOpen_ShipNew As Boolean, ByRef objVB6_gShip As Object)
        ' The Sub gives the VB6 host no return value. A failure shows up only as the message box
        ' from the Catch, and objVB6_gShip holds whatever Open_PackMasterII left in it before
        ' throwing.
        Try

            ' objVB6_gShip is ByRef, so an object the callee assigns to it reaches the VB6 caller.
            PackMasterII.Gate2PackMasterII.Open_PackMasterII(path2RaldeviaDb, isOpen_POS, isOpen_ShipNew, objVB6_gShip)


        Catch ex As Exception
            ' Only ex.Message is shown here, whereas the carrier entries pass the whole exception
            ' to ErrorMessageReport.
            CommonCode._MsgBox.ErrorMessage(ex.Message, "PackMasterII: Failed to load PackMasterII...", "Gateway")
        Finally
            ' Runs after Open_PackMasterII returns and also after the Catch's message call
            ' returns. Connections are therefore closed once this entry is finished, whichever way
            ' it ended.
            CommonCode._Connection.CloseAllConnections()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the PackMasterII entry from this form's own button, using a sample gShip object and a
    ''' fixed database path.
    ''' </summary>
    Private Sub cmdPackMasterII_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPackMasterII.Click
        ' gShip is typed as gShip_Class but passed to a ByRef Object parameter. VB copies the
        ' value in, then copies it back and converts it to gShip_Class when the call returns.
        Dim gShip As New PackMasterII.gShip_Class
        ' The sample object must be filled before the gateway call, because Open_PackMasterII
        ' receives it as is. The Boolean this returns is not checked here.
        create_gShipObject(gShip)
        ' The click handler has no Try of its own. Errors raised inside Gateway_PackMasterII never
        ' reach it, because that method catches them and closes connections itself.
        Gateway_PackMasterII("c:\raldevia\raldevia.mdb", True, True, gShip)
    End Sub

    ''' <summary>
    ''' Fills obj with fixed sample values: weight 3.0, declared value 200.0, dimensions 12 x 8 x 6,
    ''' contents ID 96. It returns True when exactly six charge items were added; the click handler
    ''' ignores the result.
    ''' </summary>
    Private Function create_gShipObject(ByRef obj As PackMasterII.gShip_Class) As Boolean
        ' obj is ByRef, and the With block sets members on the instance the caller passed. The
        ' caller therefore sees every value assigned here on its own gShip.
        With obj
            .actualWeight = 3.0
            .Contents = ""
            .ContentsDesc = ""
            ' ContentsID is set to 96 while Contents and ContentsDesc stay empty strings, so only
            ' the numeric ID carries the contents in this sample.
            .ContentsID = 96
            .DecVal = 200.0
            .Height = 6
            .Length = 12
            .Width = 8
        End With

        ' RegPackItems is a VB Collection. Add with no key appends, so the Count checked below
        ' rises by exactly one per Add.
        obj.RegPackItems = Nothing
        ' A new Collection is assigned, so items from an earlier call are dropped before the six
        ' are added.
        obj.RegPackItems = New Collection

        ' 1 To 6 is inclusive, so the loop adds six empty PackagingCharges_Class items.
        For index As Integer = 1 To 6
            ' A new PackagingCharges_Class is created on each pass. The six entries are therefore
            ' six separate objects, not one object referenced six times.
            Dim item As New PackMasterII.PackagingCharges_Class
            ' Items are added without keys, so the Collection accepts every one and keeps them in
            ' the order 1 to 6.
            obj.RegPackItems.Add(item)
        Next


        ' Compares the final size with the expected six. With a fresh Collection and six Adds that
        ' finished, Count is 6 and the function returns True.
        Return obj.RegPackItems.Count = 6
    End Function

#End Region

#Region "InteropForms.Gateway: UPS-Web Services"
    ''' <summary>
    ''' vb6_response is ByRef Object, so the host receives whatever response object the UPS call
    ''' puts there. The Boolean only reports whether every step of the chain returned True.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
    Public Function Gateway_UPSWeb_ShipAPackage(ByVal vb6_UPSSetup As Object, _
                                                ByVal vb6_shipment As Object, _
                                              ByRef vb6_response As Object) As Boolean
        ' Every carrier entry follows this pattern. flag starts False and becomes True only when
        ' every step in the chain returns True. An exception is reported to the user and also
        ' yields False. The Finally closes all connections after every call, whether it succeeded,
        ' returned False or threw.
        Dim flag As Boolean = False

        ' Everything from creating the shipment to the UPS request sits inside this Try, so an
        ' exception at any step goes to ErrorMessageReport and the entry returns False.
        Try
            ' The UPS setup is passed on as received; only the shipment is converted. If that
            ' conversion returns False, the request is never sent.
            Dim shipment As New CommonShip._baseShipment
            If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                ' Process_ShipAPackage receives the host's setup object, the converted shipment
                ' and the host's response slot. Only the shipment has been translated into a .NET
                ' type at this point.
                If UPSWeb2._UPSWeb.Process_ShipAPackage(vb6_UPSSetup, shipment, vb6_response) Then
                    flag = True
                End If
            End If

        Catch ex As Exception
            ' ErrorMessageReport gets the whole exception, a heading naming the failed UPS
            ' operation, and "Gateway" as the source label. The same three-part call appears in
            ' every carrier entry.
            CommonCode._MsgBox.ErrorMessageReport(ex, "UPS Web Services: Failed to ShipAPackage...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        ' Returned after the Finally has run, so the host receives False on any failure path only
        ' after the connections have been closed.
        Return flag
    End Function


    ''' <summary>
    ''' Voiding needs no shipment conversion. The package ID string and the ByRef tracking number go
    ''' straight to Process_VoidAPackage together with the host's setup object.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
    Public Function Gateway_UPSWeb_VoidAPackage(ByVal vb6_UPSSetup As Object, _
                                                ByVal vb6_packageID As String, _
                                              ByRef vb6_trackingNo As String) As Boolean
        Dim flag As Boolean = False

        Try
            Dim objSetup As New UPSWeb2.UPSSetupData

            ' vb6_trackingNo is ByRef, so a value the callee writes reaches the VB6 caller.
            If UPSWeb2._UPSWeb.Process_VoidAPackage(vb6_UPSSetup, vb6_packageID, vb6_trackingNo) Then
                ' flag reflects only Process_VoidAPackage's own result. A False from it returns
                ' False to the host without any message from this entry.
                flag = True
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "UPS Web Services: Failed to VoidAPackage...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' Has the same conversion gate as the UPS ship entry. Only the final call differs:
    ''' Process_TimeInTransit, which receives the converted shipment and the host's response slot.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
    Public Function Gateway_UPSWeb_TinTAPackage(ByVal vb6_UPSSetup As Object, _
                                                ByVal vb6_shipment As Object, _
                                              ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment
            If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                ' If Convert_baseShipmentClass returned False, this request is never made and
                ' vb6_response is left as the host passed it.
                If UPSWeb2._UPSWeb.Process_TimeInTransit(vb6_UPSSetup, shipment, vb6_response) Then
                    flag = True
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "UPS Web Services: Failed to TimeInTransit-A-Package...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' Here the setup, not a response, is the ByRef parameter. The host's own setup variable is the
    ''' one passed into Process_Registration, while the store owner object is only passed by value.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
    Public Function Gateway_UPSWeb_RegisterRequest(ByRef vb6_UPSSetup As Object, _
                                                ByVal vb6_Storeowner As Object) As Boolean
        Dim flag As Boolean = False

        Try
            ' responsestring is local. Whatever Process_Registration writes into it is not passed
            ' back to the host and is discarded when the method returns.
            Dim responsestring As String = String.Empty
            If UPSWeb2._UPSWeb.Process_Registration(vb6_UPSSetup, vb6_Storeowner, responsestring) Then
                flag = True
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "UPS Web Services: Failed to Register...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

#End Region

#Region "InteropForms.Gateway: FedEx-Web Services"
    ''' <summary>
    ''' This is the first of the FedEx entries. Each one must convert the setup successfully before
    ''' anything else runs, and that applies to every entry in this region.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FedExWeb_ShipAPackage(ByVal vb6_setup As Object, _
                                                   ByVal vb6_shipment As Object, _
                                                 ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment

            ' The setup conversion must succeed before the shipment is converted or the request is
            ' sent. Its result is not passed on; the request still receives the original
            ' vb6_setup. A False at any step skips the remaining steps, and the entry returns
            ' False without a message from this method.
            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                ' The shipment is converted only after the setup conversion has returned True, so
                ' a shipment the converter would reject is never examined when the setup already
                ' failed.
                If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                    ' Process_ShipAPackage on _FedExWeb gets the original vb6_setup, the converted
                    ' shipment and the host's response slot. The OpeRate entry below sends the
                    ' same arguments to _FedEx_OneShip instead.
                    If FedExWeb._FedExWeb.Process_ShipAPackage(vb6_setup, shipment, vb6_response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to ShipAPackage...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' Deleting a package builds no shipment. packageID and trackingNo are plain strings passed on
    ''' unchanged, so an empty string reaches Delete_Package as it is.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
    Public Function Gateway_FedExWeb_DeleteAPackage(ByVal vb6_setup As Object, _
                                                   ByVal packageID As String, _
                                                   ByVal trackingNo As String, _
                                                 ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            ' As in every FedEx entry, a False from the setup conversion returns False to the host
            ' with no message from this method.
            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                If FedExWeb._FedExWeb.Delete_Package(vb6_setup, packageID, trackingNo, vb6_response) Then
                    flag = True
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to DeleteAPackage...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' The FedEx time-in-transit entry calls Process_Rate_TimeInTransit on _FedExWeb. The OpeRate
    ''' variant further down calls the method of the same name on _FedEx_OneRate.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FedExWeb_TinTAPackage(ByVal vb6_setup As Object, _
                                                   ByVal vb6_shipment As Object, _
                                                 ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment

            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                    ' One call, Process_Rate_TimeInTransit, receives the converted shipment and
                    ' the host's response slot. Whatever it produces returns to the host through
                    ' vb6_response.
                    If FedExWeb._FedExWeb.Process_Rate_TimeInTransit(vb6_setup, shipment, vb6_response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to TimeInTransit-A-Package...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' The contact makes a round trip. It is copied from the host into a .NET _baseContact,
    ''' validated, and copied back onto the same host object.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FedExWeb_AddressValidation(ByVal vb6_setup As Object, _
                                                    ByRef vb6_contact As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim BaseContact As New CommonShip._baseContact
            ' AndAlso short-circuits, so the contact copy runs first. When the host passes
            ' Nothing, the copy returns False and the setup conversion is never attempted.
            If copy_baseContactClass(vb6_contact, BaseContact) AndAlso FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                ' Submit_AddressValidation works on the .NET copy, not the host object. Any
                ' corrections it makes land in BaseContact and reach vb6_contact only through the
                ' copy on the next line.
                If FedExWeb._FedExWeb.Submit_AddressValidation(BaseContact) Then
                    ' flag takes the result of the copy back, so a True from validation still
                    ' needs the second copy to return True. A False from validation leaves the
                    ' host's contact with its original values.
                    flag = copy_baseContactClass(BaseContact, vb6_contact)
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to Validate Address...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' userKey, userPass and response start as the host's variables. The ByRef chain lets the
    ''' registration call overwrite them even when it returns False.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FedExWeb_RegisterUser(ByVal vb6_setup As Object, _
                                        ByVal ShipperContact As Object, _
                                        ByRef userKey As String, _
                                        ByRef userPass As String, _
                                        ByRef response As String) As Boolean
        Dim flag As Boolean = False

        Try
            Dim BaseContact As New CommonShip._baseContact
            ' The shipper contact is copied before the setup is converted. A Nothing contact skips
            ' both steps and returns False.
            If copy_baseContactClass(ShipperContact, BaseContact) Then
                ' The setup is converted only after the contact copy returns True, so a Nothing
                ' contact never leads to a setup conversion.
                If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                    ' userKey, userPass and response are ByRef. Whatever the callee writes into
                    ' them is what the VB6 caller receives.
                    If FedExWeb._FedExWeb.Process_RegisterCSPUser_Request(BaseContact, userKey, userPass, response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to Register User Account...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' Has the same gate as user registration: contact copy, then setup conversion, then the
    ''' request. The meter number comes back through the ByRef userMeterNo.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FedExWeb_Subscribe(ByVal vb6_setup As Object, _
                                        ByVal ShipperContact As Object, _
                                        ByRef userMeterNo As String, _
                                        ByRef response As String) As Boolean
        Dim flag As Boolean = False

        Try
            Dim BaseContact As New CommonShip._baseContact
            If copy_baseContactClass(ShipperContact, BaseContact) Then
                If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                    ' Process_Subscription_Request receives no setup argument. The conversion on
                    ' the line above is the only use of vb6_setup in this entry.
                    If FedExWeb._FedExWeb.Process_Subscription_Request(BaseContact, userMeterNo, response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to Subscribe User...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' Uses only the setup and a postal code string. No contact or shipment is built, and response
    ''' is the one value that goes back to the host.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
     Public Function Gateway_FedExWeb_VersionCapture(ByVal vb6_setup As Object, _
                                                   ByVal userPostalCode As String, _
                                                   ByRef response As String) As Boolean
        Dim flag As Boolean = False

        Try
            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                ' userPostalCode is passed through unchanged. An empty string reaches
                ' Process_VersionCapture_Request as it is, since nothing here checks it.
                If FedExWeb._FedExWeb.Process_VersionCapture_Request(userPostalCode, response) Then
                    flag = True
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to Version Capture...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' Follows the same three steps as Gateway_FedExWeb_ShipAPackage, and it reports an exception
    ''' under the same "Failed to ShipAPackage" heading. Only the class that handles the request
    ''' differs.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
   Public Function Gateway_FedExWeb_OpeRate_ShipAPackage(ByVal vb6_setup As Object, _
                                               ByVal vb6_shipment As Object, _
                                             ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment

            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                    ' The request goes to _FedEx_OneShip rather than _FedExWeb. That class name is
                    ' the only difference from the standard ship entry.
                    If FedExWeb._FedEx_OneShip.Process_ShipAPackage(vb6_setup, shipment, vb6_response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to ShipAPackage...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

  
    ''' <summary>
    ''' The time-in-transit counterpart of the entry above. Setup and shipment conversion happen in
    ''' the same order, and the request goes to _FedEx_OneRate.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FedExWeb_OpeRate_TinTAPackage(ByVal vb6_setup As Object, _
                                                   ByVal vb6_shipment As Object, _
                                                 ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment

            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                    ' Process_Rate_TimeInTransit on _FedEx_OneRate receives exactly the arguments
                    ' the _FedExWeb version receives in Gateway_FedExWeb_TinTAPackage.
                    If FedExWeb._FedEx_OneRate.Process_Rate_TimeInTransit(vb6_setup, shipment, vb6_response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to TimeInTransit-A-Package...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' The open-shipment entries that follow all have one shape: setup conversion, shipment
    ''' conversion, then a single _FedEx_OpenShip request. Only the request method and the error
    ''' heading change.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
    Public Function Gateway_FedExWeb_OpenShip_CreateShipment(ByVal vb6_setup As Object, _
                                     ByVal vb6_shipment As Object, _
                                       ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment

            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                    ' Process_CreateOpenShipment_Request receives the converted shipment. The
                    ' host's vb6_response slot is where the outcome of creating the open shipment
                    ' comes back.
                    If FedExWeb._FedEx_OpenShip.Process_CreateOpenShipment_Request(vb6_setup, shipment, vb6_response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to create Open Shipment...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' Deleting an open shipment still converts the full shipment first. A shipment that
    ''' Convert_baseShipmentClass rejects therefore cannot be deleted through this entry.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
     Public Function Gateway_FedExWeb_OpenShip_DeleteShipment(ByVal vb6_setup As Object, _
                                     ByVal vb6_shipment As Object, _
                                       ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment

            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                    ' Process_DeleteOpenShipment_Request gets the whole converted shipment, not
                    ' just an identifier. Whatever identifies the open shipment has to be present
                    ' in the host's shipment object.
                    If FedExWeb._FedEx_OpenShip.Process_DeleteOpenShipment_Request(vb6_setup, shipment, vb6_response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to delete Open Shipment...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

   
    ''' <summary>
    ''' Confirming uses the same conversion gate as creating. The host passes a full shipment object
    ''' again rather than a reference to the shipment created earlier.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FedExWeb_OpenShip_ConfirmShipment(ByVal vb6_setup As Object, _
                                        ByVal vb6_shipment As Object, _
                                          ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment

            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                    ' Process_ConfirmOpenShipment_Request's result alone decides flag. The two
                    ' conversions before it must already have returned True for it to run.
                    If FedExWeb._FedEx_OpenShip.Process_ConfirmOpenShipment_Request(vb6_setup, shipment, vb6_response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to confirm Open Shipment...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' Adds packages to an open shipment. The packages to add travel inside the converted shipment,
    ''' because no other argument carries them.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FedExWeb_OpenShip_AddPackages(ByVal vb6_setup As Object, _
                                       ByVal vb6_shipment As Object, _
                                         ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment

            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                    ' Process_AddPackagesToOpenShipment receives setup, shipment and response slot
                    ' in the same order as the other open-shipment requests.
                    If FedExWeb._FedEx_OpenShip.Process_AddPackagesToOpenShipment(vb6_setup, shipment, vb6_response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to add Package(s) to Open Shipment...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' Edits a package inside an open shipment. Like its neighbours, it converts the setup and then
    ''' the shipment before any request is made.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FedExWeb_OpenShip_EditPackage(ByVal vb6_setup As Object, _
                                       ByVal vb6_shipment As Object, _
                                         ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment

            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                    ' Process_EditPackageInOpenShipment is the only call that differs from the add
                    ' entry above. The gate and the error handling are the same.
                    If FedExWeb._FedEx_OpenShip.Process_EditPackageInOpenShipment(vb6_setup, shipment, vb6_response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to modify Package in Open Shipment...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function


    ''' <summary>
    ''' Removes packages from an open shipment. The packages to remove must be described in the
    ''' host's shipment object, since it is the only input besides the setup.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FedExWeb_OpenShip_DeletePackages(ByVal vb6_setup As Object, _
                                       ByVal vb6_shipment As Object, _
                                         ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment

            If FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_setup) Then
                If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                    ' Process_DeletePackagesFromOpenShipment's Boolean becomes the entry's result.
                    ' A False returns to the host without any message from this method.
                    If FedExWeb._FedEx_OpenShip.Process_DeletePackagesFromOpenShipment(vb6_setup, shipment, vb6_response) Then
                        flag = True
                    End If
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FedEx Web Services: Failed to delete Package(s) to Open Shipment...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

#End Region

#Region "InteropForms.Gateway: EndiciaLabelServer-Web"
    ''' <summary>
    ''' The first of the Endicia entries. None of them converts the setup; the host's setup object
    ''' goes to EndiciaWeb as received.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Function Gateway_EndiciaWeb_ShipAPackage(ByVal vb6_setup As Object, _
                                                   ByVal vb6_shipment As Object, _
                                                 ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            Dim shipment As New CommonShip._baseShipment

            ' No setup conversion here, unlike the FedEx entries. Only the shipment is converted
            ' before the label request.
            If CommonShip.VB62DotNet.Convert_baseShipmentClass(vb6_shipment, shipment) Then
                ' Request_ShippingLabel receives the raw setup, the converted shipment and the
                ' host's response slot, in that order.
                If EndiciaWeb._EndiciaWeb.Request_ShippingLabel(vb6_setup, shipment, vb6_response) Then
                    flag = True
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to ShipAPackage...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' vb6_setup is ByRef here, unlike the other form openers below. The host's own variable is
    ''' handed to Open_ChangePassPhraseForm, not a copy of the reference.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Sub Gateway_EndiciaWeb_ChangePassPhrase(ByRef vb6_setup As Object)
        Try
            ' The Sub returns nothing, so the host cannot tell whether the pass phrase changed.
            ' Failure is visible only through the report from the Catch.
            EndiciaWeb._EndiciaWeb.Open_ChangePassPhraseForm(vb6_setup)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to ChangePassPhrase...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the postage form with the host's setup passed by value. An exception is reported and
    ''' connections are closed, but the host gets no result.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Sub Gateway_EndiciaWeb_BuyPostage(ByVal vb6_setup As Object)
        Try
            EndiciaWeb._EndiciaWeb.Open_BuyingPostageForm(vb6_setup)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to BuyPostage...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try
    End Sub

    ''' <summary>
    ''' Has the same shape as the postage opener. Only the form method and the error heading differ.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Sub Gateway_EndiciaWeb_AccountStatus(ByVal vb6_setup As Object)
        Try
            EndiciaWeb._EndiciaWeb.Open_AccountStatusForm(vb6_setup)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to AccountStatus...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the pick-up location form. Like the other Endicia form openers, it is a Sub, so any
    ''' outcome has to come from the form itself.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
   Public Sub Gateway_EndiciaWeb_PickUpLocation(ByVal vb6_setup As Object)
        Try
            EndiciaWeb._EndiciaWeb.Open_PickUpLocationForm(vb6_setup)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to PickUpLocation...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try
    End Sub

    ''' <summary>
    ''' The pickup entries take no shipment. The setup and the response slot are the whole interface
    ''' to Request_SchedulePickup.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Function Gateway_EndiciaWeb_SchedulePickup(ByVal vb6_setup As Object, _
                                                   ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            ' flag becomes True only on a True from Request_SchedulePickup. On False, vb6_response
            ' holds whatever the request left in it.
            If EndiciaWeb._EndiciaWeb.Request_SchedulePickup(vb6_setup, vb6_response) Then
                flag = True
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to SchedulePickup...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' Cancelling a pickup uses the same two-argument shape as scheduling one. Which pickup to
    ''' cancel has to come from the setup or response objects.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Function Gateway_EndiciaWeb_CancelPickup(ByVal vb6_setup As Object, _
                                                   ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            If EndiciaWeb._EndiciaWeb.Request_CancelPickup(vb6_setup, vb6_response) Then
                flag = True
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to CancelPickup...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' Package status uses the setup and response pair only. No package identifier is passed
    ''' separately by this entry.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Function Gateway_EndiciaWeb_PackageStatus(ByVal vb6_setup As Object, _
                                                   ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            If EndiciaWeb._EndiciaWeb.Request_PackageStatus(vb6_setup, vb6_response) Then
                flag = True
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to PackageStatus...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' Refund requests follow the same two-argument pattern, and Request_PackageRefund's Boolean is
    ''' passed through as the result.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Function Gateway_EndiciaWeb_PackageRefund(ByVal vb6_setup As Object, _
                                                   ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            If EndiciaWeb._EndiciaWeb.Request_PackageRefund(vb6_setup, vb6_response) Then
                flag = True
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to PackageRefund...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' Request_SCANform receives the setup and the response slot. Any packages it covers have to be
    ''' described inside those objects.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Function Gateway_EndiciaWeb_SCANform(ByVal vb6_setup As Object, _
                                                   ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            If EndiciaWeb._EndiciaWeb.Request_SCANform(vb6_setup, vb6_response) Then
                flag = True
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to SCANform...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' No setup is passed here. The file2save path and the ByRef contact go straight to
    ''' Submit_DialAZip, and no _baseContact copy is made, unlike the address entries.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Function Gateway_EndiciaWeb_DialAZip(ByVal file2save As String, _
                                                   ByRef vb6_contact As Object) As Boolean
        Dim flag As Boolean = False

        Try
            If EndiciaWeb._EndiciaWeb.Submit_DialAZip(file2save, vb6_contact) Then
                flag = True
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to DialAZip...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' Printing returns nothing. isFit2into1page is passed through to Print_LabelsFromImage2On1Page
    ''' unchanged, and failures are reported but not returned.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
    Public Sub Gateway_EndiciaWeb_Print(ByVal vb6_labels As Object, ByVal isFit2into1page As Boolean)
        Try
            EndiciaWeb._EndiciaWeb.Print_LabelsFromImage2On1Page(vb6_labels, isFit2into1page)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to Print Labes...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try
    End Sub

    ''' <summary>
    ''' The stamp object is passed by value alongside the setup. Whatever Request_Stamp produces
    ''' comes back through vb6_response.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Function Gateway_EndiciaWeb_DYMOStamp(ByVal vb6_setup As Object, _
                                                   ByVal stamp As Object, _
                                                   ByRef vb6_response As Object) As Boolean
        Dim flag As Boolean = False

        Try
            If EndiciaWeb._EndiciaWeb.Request_Stamp(vb6_setup, stamp, vb6_response) Then
                flag = True
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Endicia Label Server: Failed to request DYMO Stamp...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

#End Region

#Region "InteropForms.Gateway: Address Entry"
    ''' <summary>
    ''' Opens an address form on a .NET copy of the host's contact. If the form reports success, the
    ''' result is copied back onto the host's object.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethod()> _
       Public Function Gateway_AddressEntry_ShowForm(ByVal vb6_FedExSetup As Object, _
                 ByVal frmprops As Object, _
                 ByVal path2db As String, _
                 ByVal path2zip As String, _
                 ByRef vb6_contact As Object) As Boolean
        Dim flag As Boolean = False

        Try
            ' AndAlso keeps MeterNumber from being read on Nothing. The setup is converted only
            ' when a meter number is present, and the conversion's result is ignored, so the
            ' address form still opens if it fails. MeterNumber is read late-bound; a setup object
            ' without that member throws and lands in the Catch.
            If vb6_FedExSetup IsNot Nothing AndAlso Not ("" = vb6_FedExSetup.MeterNumber) Then
                FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_FedExSetup)
            End If

            Dim baseContact As New CommonShip._baseContact
            ' With no contact passed in the copy returns False, so the form is never shown.
            If copy_baseContactClass(vb6_contact, baseContact) Then
                ' frmprops, path2db and path2zip are passed through unchanged. The form edits
                ' baseContact, never the host object directly.
                If ShipAddressEntry._AddressEntry.AddressEntry_ShowForm(frmprops, path2db, path2zip, baseContact) Then
                    ' The VB6 contact is overwritten only when the form reports True. Otherwise
                    ' the caller's object keeps its original values and the entry returns False.
                    flag = copy_baseContactClass(baseContact, vb6_contact)
                End If
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Address Entry: Failed to open the form...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' Copies the 24 contact fields one by one through late binding, so it works in both
    ''' directions: from a VB6 contact into a CommonShip._baseContact and back again. It returns
    ''' False only when the source is Nothing, and then the target is left untouched. If either
    ''' object lacks one of these members, the late-bound access throws at run time, and the
    ''' exception reaches the calling entry's Catch. A field added to the contact classes must also
    ''' be added here, or it is quietly not carried across.
    ''' </summary>
    Private Function copy_baseContactClass(ByVal fromContact As Object, _
                                             ByRef toContact As Object) As Boolean
        ' flag stays False unless the source exists. A Nothing source therefore returns False with
        ' no member touched on the target.
        Dim flag As Boolean = False
        ' Only the source is checked. The target is assumed to be an object, because every member
        ' on it is set through late binding.
        If Not IsNothing(fromContact) Then
            ' toContact is evaluated once for the With block. Since it is an object reference,
            ' each assignment lands on the instance the caller passed.
            With toContact
                ' The ID fields are copied first and the cell fields last. Each member is a single
                ' late-bound get on the source and set on the target.
                .ContactID = fromContact.ContactID
                .CompanyName = fromContact.CompanyName
                .FName = fromContact.FName
                .LName = fromContact.LName
                .Addr1 = fromContact.Addr1
                .Addr2 = fromContact.Addr2
                .City = fromContact.City
                .State = fromContact.State
                .Zip = fromContact.Zip
                .Province = fromContact.Province
                .Country = fromContact.Country
                .CountryCode = fromContact.CountryCode
                .Tel = fromContact.Tel
                .Fax = fromContact.Fax
                .Email = fromContact.Email
                ' Residential is copied as whatever value the source holds. No type conversion is
                ' written here beyond what late binding applies on assignment.
                .Residential = fromContact.Residential
                .AccountNumber = fromContact.AccountNumber
                .CreatedOn = fromContact.CreatedOn
                .UniqueID = fromContact.UniqueID
                ' CLASS_TYPE and CURRENT_STATE are copied too, so the target ends up with the
                ' source's values for these members rather than keeping its own.
                .CLASS_TYPE = fromContact.CLASS_TYPE
                .CURRENT_STATE = fromContact.CURRENT_STATE
                .CellCarrier = fromContact.CellCarrier
                .CellDomain = fromContact.CellDomain
                .CellPhone = fromContact.CellPhone
            End With
            ' Reached only after all 24 assignments succeed. An exception on any field skips this
            ' line and propagates to the calling entry.
            flag = True
        End If

        Return flag
    End Function
#End Region

#Region "InteropForms.Gateway: RaldeVia-Reports"
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
      Public Function Gateway_GarvoVia_ExecuteLocalReport(ByVal report As Object) As Boolean
        ' Declared without an initializer. Boolean's default is False, but the Try sets it to True
        ' before any report call runs.
        Dim flag As Boolean
        Try
            ' flag is set True at the top of the Try, so only an exception turns it False. The
            ' report calls return nothing to check.
            flag = True
            ' Routing: ODBC with IsSaveAsOnly goes to the PDF export, and ODBC without it goes to
            ' Execute_ODBC. Any other ReportDataSource value goes to Execute_DataSet. Both
            ' properties are read late-bound from the report object.
            If "ODBC" = report.ReportDataSource Then
                If report.IsSaveAsOnly Then
                    ' Reached only when ReportDataSource is "ODBC" and IsSaveAsOnly is True. The
                    ' report object goes to Execute_ODBC_ToPDF unchanged.
                    GarvoVia._LocalReport.Execute_ODBC_ToPDF(report)
                Else
                    ' This is the ODBC path when IsSaveAsOnly is False. It receives the same
                    ' report object as the PDF export.
                    GarvoVia._LocalReport.Execute_ODBC(report)
                End If
            Else
                ' Any ReportDataSource other than the exact string "ODBC" lands here. "odbc" in
                ' lower case also comes here, since the = comparison is case-sensitive under the
                ' default Option Compare Binary.
                GarvoVia._LocalReport.Execute_DataSet(report)
            End If

        Catch ex As Exception
            ' Only ex.Message is shown to the user. The full exception goes to ReportError two
            ' lines below.
            CommonCode._MsgBox.ErrorMessage(ex.Message, "Gateway: Failed to load the ReportViewer...", "Gateway")
            ' The sender address is set before ReportError so that the error report goes out from
            ' it.
            CommonCode._Email.EmailFrom = "reporterror@support.example"
            ' ReportError runs inside the Catch. An exception it raises escapes to the VB6 caller
            ' without flag being set, though the Finally still closes the connections. The message
            ' box comes first, so the user sees the error even if sending the report fails.
            CommonCode._Debug.ReportError(ex, "Crystal Reports: Failed to load the ReportViewer...")
            ' Reached only if ReportError returns normally. The host then gets False after the
            ' Finally has run.
            flag = False
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' Takes no arguments. Its only job is to run InitSAPobjects and turn an exception into False.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
      Public Function Gateway_GarvoVia_InitSAPobjects() As Boolean
        Dim flag As Boolean
        Try
            flag = True
            ' If InitSAPobjects returns without throwing, flag keeps the True set on the line
            ' above.
            GarvoVia._LocalReport.InitSAPobjects()

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex.Message, "Gateway: Failed to initialize SAP Crystal Reports objects...", "Gateway")
            ' Same order as the report entry: message box, then sender address, then the error
            ' report. This entry uses its own sender address.
            CommonCode._Email.EmailFrom = "errstack@support.example"
            ' An exception raised here escapes to the VB6 caller; the Finally still runs.
            CommonCode._Debug.ReportError(ex, "Crystal Reports: Failed to initialize SAP Crystal Reports objects...")
            flag = False
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try

        Return flag
    End Function
#End Region

#Region "InteropForms.Gateway: ThermalPrinter"
    ''' <summary>
    ''' The thermal and receipt entries show only ex.Message, never the full report used by the
    ''' carrier entries.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
      Public Function Gateway_SendFileToThermalPrinter(ByVal printerName As String, ByVal fileName As String) As Boolean
        Dim flag As Boolean
        Try
            ' No Finally here: the printing entries leave connections as they are. The printer
            ' helper's result is returned as is. After an exception flag still holds its Boolean
            ' default, so the method returns False.
            flag = ThermalPrinting.RawPrinterHelper.SendFileToPrinter(printerName, fileName)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex.Message, "ThermalPrinting: Failed to print a File...", "Gateway")
        End Try

        Return flag
    End Function

    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_SendTextToThermalPrinter(ByVal printerName As String, ByVal textString As String) As Boolean
        Dim flag As Boolean
        Try
            ' SendStringToPrinter's Boolean is returned as is. A False from it reaches the host
            ' without a message.
            flag = ThermalPrinting.RawPrinterHelper.SendStringToPrinter(printerName, textString)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex.Message, "ThermalPrinting: Failed to print a Text...", "Gateway")
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' is2preview and msg2show are passed through unchanged. The argument order differs from this
    ''' entry's parameters: fileName comes before printerName.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_SendFileToReceiptPrinter(ByVal printerName As String, ByVal fileName As String, ByVal is2preview As Boolean, ByVal msg2show As Boolean) As Boolean
        Dim flag As Boolean
        Try
            ' flag becomes True as soon as the call returns without throwing; nothing the call
            ' returns is checked.
            ReceiptPrinting._Receipt.PrintPreveiw_FromFile(fileName, printerName, is2preview, msg2show)
            flag = True

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex.Message, "ReceiptPrinting: Failed to print a File...", "Gateway")
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' The text receipt has no preview or message switches. Only the text and the printer name are
    ''' passed on, with the text first.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_SendTextToReceiptPrinter(ByVal printerName As String, ByVal text2print As String) As Boolean
        Dim flag As Boolean

        Try
            ' As with the file receipt, success means only that no exception was raised.
            ReceiptPrinting._Receipt.Print_FromText(text2print, printerName)
            flag = True
        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex.Message, "ReceiptPrinting: Failed to print a Text...", "Gateway")
        End Try

        Return flag
    End Function

#End Region

#Region "InteropForms.Gateway: Email/Notification"
    ''' <summary>
    ''' A Sub with no result. A failure in setting the path or opening the form shows only as a
    ''' message box.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
    Public Sub Gateway_EmailSetup_OpenForm(ByVal path2RaldeviaDb As String, ByVal gDBpath As String)
        Try
            ' The database path is assigned first so the following call already sees it. gDBpath
            ' is a separate path handed to the form itself.
            DbCode.RaldeViaDb.path2db = path2RaldeviaDb
            ' gDBpath goes to the form. The RaldeVia path set above is visible to it through
            ' DbCode.RaldeViaDb.path2db.
            EmailNotification._EmailSetup.Open_EmailSetupForm(gDBpath)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex.Message, "Email Notification: Failed to open Setup Email form...", "Gateway")
        End Try
    End Sub

    ''' <summary>
    ''' emailTo is an Object, not a String. It reaches Send_NotificationEmail unchanged, with
    ''' whatever form the host gives it.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
   Public Function Gateway_EmailNotification(ByVal path2RaldeviaDb As String, _
                                             ByVal emailBody As String, _
                                             ByVal emailSubject As String, _
                                             ByVal emailTo As Object, _
                                             ByVal emailAttachment As String) As Boolean
        Dim flag As Boolean

        Try
            ' The database path is set before the send so the email code sees the caller's
            ' database. As in all email entries, there is no Finally, so connections are left as
            ' they are.
            DbCode.RaldeViaDb.path2db = path2RaldeviaDb
            ' flag takes Send_NotificationEmail's result. After an exception it stays at the
            ' Boolean default, False.
            flag = EmailNotification._EmailSetup.Send_NotificationEmail(emailBody, emailSubject, emailTo, emailAttachment)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex.Message, "Email Notification: Failed to send Email...", "Gateway")
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' Sets the RaldeVia path, then emails the AR statement. gDBpath, recipient, attachment and
    ''' customer name are passed through unchanged.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
   Public Function Gateway_EmailARStatement(ByVal path2RaldeviaDb As String, _
                                            ByVal gDBpath As String, _
                                            ByVal emailTo As Object, _
                                            ByVal emailAttachment As String, _
                                            ByVal emailCustomerName As String) As Boolean
        Dim flag As Boolean

        Try
            DbCode.RaldeViaDb.path2db = path2RaldeviaDb
            ' Email_AR_Statement's Boolean is the whole result. No other check is made here.
            flag = EmailNotification._EmailSetup.Email_AR_Statement(gDBpath, emailTo, emailAttachment, emailCustomerName)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex.Message, "Email Notification: Failed to send AR Statement Email...", "Gateway")
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' Has the same shape as the AR statement entry, with one extra optional notice type. A host
    ''' that omits it sends "".
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
   Public Function Gateway_EmailMBXStatement(ByVal path2RaldeviaDb As String, _
                                             ByVal gDBpath As String, _
                                             ByVal emailTo As Object, _
                                             ByVal emailAttachment As String, _
                                             ByVal emailCustomerName As String, _
                                             Optional ByVal mbxNoticeType As String = "") As Boolean
        Dim flag As Boolean

        Try
            DbCode.RaldeViaDb.path2db = path2RaldeviaDb
            ' mbxNoticeType defaults to "" and is passed through unchanged.
            flag = EmailNotification._EmailSetup.Email_MBX_Statement(gDBpath, emailTo, emailAttachment, emailCustomerName, mbxNoticeType)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex.Message, "Email Notification: Failed to send MBX Statement Email...", "Gateway")
        End Try

        Return flag
    End Function

    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
      Public Function Gateway_Email_HTMLReceipt_FromDb(ByVal path2RaldeviaDb As String, _
                                            ByVal invoiceNumber As String, _
                                            ByVal emailTo As Object) As Boolean
        Dim flag As Boolean

        Try
            ' Setting path2db first is required here too, so the receipt is read from the database
            ' the caller named.
            DbCode.RaldeViaDb.path2db = path2RaldeviaDb
            ' Val takes only the leading numeric part and returns a Double. "1042" and "1042A"
            ' both give 1042, while "" and "A1" both give 0.
            flag = GarvoVia.Receipt_HTML.Email_POS_HTMLReceipt_FromDb(Val(invoiceNumber), emailTo)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex.Message, "Email_HTMLReceipt: Failed to email from Database...", "Gateway")
        End Try

        Return flag
    End Function

    ''' <summary>
    ''' The receipt object is read from the database and then emailed. Both calls work on the same
    ''' host object.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
                  Public Function Gateway_Email_HTMLReceipt_FromObject(ByVal path2RaldeviaDb As String, _
                                                        ByVal receiptObject As Object, _
                                                        ByVal emailTo As Object) As Boolean
        Dim flag As Boolean

        Try
            DbCode.RaldeViaDb.path2db = path2RaldeviaDb
            ' Runs after path2db is set and before the email. The same receiptObject is then
            ' emailed.
            GarvoVia.Receipt_HTML.Read_Receipt_FromDb(receiptObject)
            ' Only the email's result becomes flag. Read_Receipt_FromDb returns nothing that this
            ' entry checks.
            flag = GarvoVia.Receipt_HTML.Email_POS_HTMLReceipt_FromObject(receiptObject, emailTo)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex.Message, "Email_HTMLReceipt: Failed to email from Object...", "Gateway")
        End Try

        Return flag
    End Function

#End Region

#Region "InteropForms.Gateway: MailboxPackages"
    ''' <summary>
    ''' The three database paths and the clerk ID are passed to Open_PackageProcessingCenter
    ''' unchanged and in the same order.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
      Public Sub Gateway_MailboxPackage_Dashboard(ByVal raldeviaDbPath As String, _
                                                  ByVal mboxpackagesDbPath As String, _
                                                  ByVal reportsDbPath As String, _
                                                  ByVal clerkid As String)
        Try
            ' A Sub. The host learns of a failure only through the report, and connections are
            ' closed either way.
            MailBox._MailboxPackage.Open_PackageProcessingCenter(raldeviaDbPath, mboxpackagesDbPath, reportsDbPath, clerkid)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Mailbox Packages: Failed to open Mbox Dashboard...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try
    End Sub
#End Region

#Region "InteropForms.Gateway: MailLetter"
    ''' <summary>
    ''' Takes the same four arguments as the dashboard entry but opens the box-holder email form
    ''' instead.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
        Public Sub Gateway_MailboxHolder_Email(ByVal raldeviaDbPath As String, _
                                                  ByVal mboxpackagesDbPath As String, _
                                                  ByVal reportsDbPath As String, _
                                                  ByVal clerkid As String)
        Try
            ' Open_EmailBoxHolder receives the paths and clerk ID exactly as the host passed them.
            MailBox._MailboxPackage.Open_EmailBoxHolder(raldeviaDbPath, mboxpackagesDbPath, reportsDbPath, clerkid)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Mailbox Letter: Failed to open Email Mbox Holder...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try
    End Sub

#End Region

#Region "InteropForms.Gateway: DropOff"
    ''' <summary>
    ''' The customer is copied into a _baseContact before the manager opens. The host's customer
    ''' object itself is never passed on.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
     Public Sub Gateway_DropOff_ShowManager(ByVal vb6_FedExSetup As Object, _
                                              ByVal raldeviaDbPath As String, _
                                                  ByVal dropoffDbPath As String, _
                                                  ByVal reportsDbPath As String, _
                                                  ByVal clerkid As String, _
                                                  ByVal objCustomer As Object)
        Try
            ' Same rule as the address entry. The setup is converted only with a non-empty meter
            ' number, and its result does not stop the manager from opening.
            If vb6_FedExSetup IsNot Nothing AndAlso Not ("" = vb6_FedExSetup.MeterNumber) Then
                FedExWeb.FedEx_Data2XML.Convert_VB6Setup2DotNetObject(vb6_FedExSetup)
            End If

            Dim baseContact As New CommonShip._baseContact
            ' With no customer object the copy returns False, and the drop-off manager is not
            ' opened; nothing is shown to the user.
            If copy_baseContactClass(objCustomer, baseContact) Then
                ' baseContact is the .NET copy of objCustomer. Nothing copies it back to the host,
                ' so any edits the manager makes are not returned.
                DropOff._DropOff.Open_DropOffManager(raldeviaDbPath, _
                                                     dropoffDbPath, _
                                                     reportsDbPath, _
                                                     clerkid, _
                                                    baseContact)
            End If

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "Drop Off: Failed to open the Manager form...", "Gateway")
        Finally
            CommonCode._Connection.CloseAllConnections()
        End Try
    End Sub

#End Region

#Region "InteropForms.Gateway: FTP UploadFile"
    ''' <summary>
    ''' This entry has no Finally, so connections are left as they are. Success means only that
    ''' UploadFile returned without throwing.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FTP_UploadFile(ByVal sourceFileName As String, _
                                              ByVal ftpAddress As String, _
                                              ByVal remoteFileName As String, _
                                              ByVal ftpUser As String, _
                                              ByVal ftpPass As String, _
                                              ByVal isShowUserUI As Boolean) As Boolean
        Try
            My.Computer.Network.UploadFile( _
                        sourceFileName, _
                        String.Format("{0}/{1}", ftpAddress, remoteFileName), _
                         ftpUser, _
                         ftpPass, _
                         isShowUserUI, _
                         60)
            ' Returned only when UploadFile finishes. Any exception skips it and goes to the
            ' Catch, which returns False.
            Return True

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FTP: Failed to upload a file...", "Gateway")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The address is joined as in the upload. With showUI True, a cancel by the user raises an
    ''' exception by default, which lands in the Catch.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_FTP_DownloadFile(ByVal ftpAddress As String, _
                                                ByVal remoteFileName As String, _
                                                ByVal saveAsFileName As String, _
                                              ByVal ftpUser As String, _
                                              ByVal ftpPass As String, _
                                              ByVal isShowUserUI As Boolean) As Boolean
        Try
            ' Same address rule as the upload. The final True lets the download overwrite an
            ' existing saveAsFileName.
            My.Computer.Network.DownloadFile( _
                        String.Format("{0}/{1}", ftpAddress, remoteFileName), _
                        saveAsFileName, _
                         ftpUser, _
                         ftpPass, _
                         isShowUserUI, _
                         60, _
                         True)
            ' Reached only when DownloadFile completes. saveAsFileName then holds the downloaded
            ' file, replacing any existing file.
            Return True

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, "FTP: Failed to download a file...", "Gateway")
            Return False
        End Try
    End Function

#End Region

#Region "InteropForms.Gateway: iDimension"
    ''' <summary>
    ''' tout is passed as a string, unchanged. err is ByRef, so a message the callee writes comes
    ''' back to the host.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_iDimension_init_iDimension( _
                                      ByVal ip As String, _
                                      ByVal tout As String, ByRef err As String) As Boolean
        Try
            ' Returning from inside the Try gives the callee's Boolean directly. An exception
            ' returns False from the Catch instead.
            Return iDimension.iDimension.init_iDimension(ip, tout, err)

        Catch ex As Exception
            ' err doubles as the report heading. It is empty unless the caller passed text in or
            ' the callee set it before throwing.
            CommonCode._MsgBox.ErrorMessageReport(ex, err, "Gateway")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns a String, not a Boolean. After an exception the host receives "" as the status.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
    Public Function Gateway_iDimension_CheckStatus(Optional ByRef err As String = "") As String
        Try
            ' CheckStatus's string is passed straight through. err carries any message it writes
            ' back to the host.
            Return iDimension.iDimension.CheckStatus(err)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, err, "Gateway")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' length, width and height are ByRef strings. The measured values come back through them, not
    ''' through the Boolean.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_iDimension_GetDimensions(ByRef length As String, _
                                       ByRef width As String, _
                                       ByRef height As String, _
                                       Optional ByRef err As String = "") As Boolean
        Try
            ' GetDimensions fills the three ByRef strings. The returned Boolean says whether it
            ' succeeded.
            Return iDimension.iDimension.GetDimensions(length, width, height, err)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, err, "Gateway")
            Return False
        End Try
    End Function

    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
       Public Function Gateway_iDimension_GetDimensionalUnits(ByRef length As String, _
                                       ByRef width As String, _
                                       ByRef height As String, _
                                       Optional ByRef err As String = "") As Boolean
        Try
            ' err is used as the heading of the error report, so it holds only what the caller
            ' passed in or what the callee wrote before throwing.
            Return iDimension.iDimension.GetDimensionalUnits(length, width, height, err)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, err, "Gateway")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The weight comes back through the ByRef string. Units and formatting are whatever
    ''' GetWeightInOz writes.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
      Public Function Gateway_iDimension_GetWeightInOz(ByRef weight As String, _
                                       Optional ByRef err As String = "") As Boolean
        Try
            ' If GetWeightInOz throws, weight holds whatever it had written before the throw, and
            ' the entry returns False.
            Return iDimension.iDimension.GetWeightInOz(weight, err)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, err, "Gateway")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Has the same shape as the ounces entry. GetWeight_Raw writes its value into the weight
    ''' string.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
      Public Function Gateway_iDimension_GetWeight_Raw(ByRef weight As String, _
                                       Optional ByRef err As String = "") As Boolean
        Try
            Return iDimension.iDimension.GetWeight_Raw(weight, err)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, err, "Gateway")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The displayed weight comes back as a string through the ByRef weight parameter.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
      Public Function Gateway_iDimension_GetScaleDisplayWeight(ByRef weight As String, _
                                       Optional ByRef err As String = "") As Boolean
        Try
            Return iDimension.iDimension.GetScaleDisplayWeight(weight, err)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, err, "Gateway")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The unit is returned through the parameter named weight, the only ByRef value besides err.
    ''' </summary>
    <Microsoft.InteropFormTools.InteropFormMethodAttribute()> _
      Public Function Gateway_iDimension_GetScaleWeightUnit(ByRef weight As String, _
                                       Optional ByRef err As String = "") As Boolean
        Try
            Return iDimension.iDimension.GetScaleWeightUnit(weight, err)

        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessageReport(ex, err, "Gateway")
            Return False
        End Try
    End Function

#End Region

End Class
