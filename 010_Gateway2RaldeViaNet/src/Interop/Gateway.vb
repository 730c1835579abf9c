' Exposes a .NET form to COM callers as a dual-interface object. Creating it builds one
' Gateway2RaldeViaNet.Gateway form and registers it with the interop base class. Every later
' public member casts the stored FormInstance back to that form type and passes its arguments
' straight through. No wrapper adds logic, checks input or catches errors, so results, ByRef
' outputs and exceptions all come from the form's methods. Every call on one proxy reaches the
' same form instance, so any state that form keeps between calls is shared by all wrappers of that
' proxy, while each new proxy gets its own form.
Imports Microsoft.InteropFormTools

Namespace Interop
    ''' <summary>
    ''' ComVisible(True) lets COM clients create and see this class. AutoDual generates a class
    ''' interface from its public members that supports both late binding and early vtable binding.
    ''' Adding, removing, reordering or changing the signature of members therefore changes that
    ''' interface and can break early-bound callers built against the old layout.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(True)> _
    <System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.AutoDual)> _
    Public Class Gateway
        Inherits InteropFormProxyBase

        ''' <summary>
        ''' COM creates objects only through a public parameterless constructor, so all setup has to
        ''' happen here rather than through arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' The fully qualified name matters: inside the Interop namespace a bare Gateway would
            ' resolve to this proxy class, not the form. Nothing in this class replaces the form
            ' after this assignment.
            Me.FormInstance = New Gateway2RaldeViaNet.Gateway()
            ' RegisterFormInstance takes no argument, so it can only act on what FormInstance
            ' already holds; calling it before the assignment above would run it against an unset
            ' FormInstance.
            Me.RegisterFormInstance()
        End Sub

        ''' <summary>
        ''' DebuggerStepThrough makes the debugger step over each wrapper body and land in the form
        ''' method. This wrapper is a Sub, so the caller gets no success flag. objVB6_gShip is
        ''' ByRef, so a replacement object assigned by the form reaches the caller's variable.
        ''' </summary>
        <DebuggerStepThrough()> _
        Public Overridable Sub Gateway_PackMasterII(ByVal path2RaldeviaDb As String, ByVal isOpen_POS As Boolean, ByVal isOpen_ShipNew As Boolean, ByRef objVB6_gShip As Object)
            ' This cast is repeated in every wrapper. If FormInstance ever held another type,
            ' CType would throw InvalidCastException here and in every other member.
            CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_PackMasterII(path2RaldeviaDb, isOpen_POS, isOpen_ShipNew, objVB6_gShip)
        End Sub

        ''' <summary>
        ''' An exception thrown by the form method is not caught here, so it crosses the COM
        ''' boundary as a failed call and appears to the caller as a runtime error.
        ''' </summary>
        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_UPSWeb_ShipAPackage(ByVal vb6_UPSSetup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            ' The form's Boolean is returned unchanged. vb6_shipment is passed by value, so the
            ' form can change its members but cannot hand back a different object. vb6_response is
            ' ByRef, so a result object the form assigns travels back through the argument.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_UPSWeb_ShipAPackage(vb6_UPSSetup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_UPSWeb_VoidAPackage(ByVal vb6_UPSSetup As Object, ByVal vb6_packageID As String, ByRef vb6_trackingNo As String) As Boolean
            ' Only the tracking number is ByRef here; the package ID goes in by value, so any
            ' change the form makes to it stays on the .NET side.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_UPSWeb_VoidAPackage(vb6_UPSSetup, vb6_packageID, vb6_trackingNo)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_UPSWeb_TinTAPackage(ByVal vb6_UPSSetup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_UPSWeb_TinTAPackage(vb6_UPSSetup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_UPSWeb_RegisterRequest(ByRef vb6_UPSSetup As Object, ByVal vb6_Storeowner As Object) As Boolean
            ' Unlike the other shipping wrappers, the setup object is ByRef here, so a replaced
            ' setup comes back to the caller. The store owner object is passed by value, so only
            ' changes to its members could be seen outside.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_UPSWeb_RegisterRequest(vb6_UPSSetup, vb6_Storeowner)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_ShipAPackage(ByVal vb6_setup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_ShipAPackage(vb6_setup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_DeleteAPackage(ByVal vb6_setup As Object, ByVal packageID As String, ByVal trackingNo As String, ByRef vb6_response As Object) As Boolean
            ' Both identifiers go in by value; any outcome beyond the Boolean comes back only
            ' through vb6_response.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_DeleteAPackage(vb6_setup, packageID, trackingNo, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_TinTAPackage(ByVal vb6_setup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_TinTAPackage(vb6_setup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_AddressValidation(ByVal vb6_setup As Object, ByRef vb6_contact As Object) As Boolean
            ' The contact is ByRef and there is no separate response argument, so the form's
            ' result can only be written into the caller's contact or replace it.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_AddressValidation(vb6_setup, vb6_contact)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_RegisterUser(ByVal vb6_setup As Object, ByVal ShipperContact As Object, ByRef userKey As String, ByRef userPass As String, ByRef response As String) As Boolean
            ' Three ByRef strings carry the outputs: key, password and response text are returned
            ' through the caller's variables alongside the Boolean.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_RegisterUser(vb6_setup, ShipperContact, userKey, userPass, response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_Subscribe(ByVal vb6_setup As Object, ByVal ShipperContact As Object, ByRef userMeterNo As String, ByRef response As String) As Boolean
            ' Same pattern as the registration wrapper above, with the meter number and response
            ' as the ByRef outputs.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_Subscribe(vb6_setup, ShipperContact, userMeterNo, response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_VersionCapture(ByVal vb6_setup As Object, ByVal userPostalCode As String, ByRef response As String) As Boolean
            ' The postal code is input only; response is the one ByRef output.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_VersionCapture(vb6_setup, userPostalCode, response)
        End Function

        ''' <summary>
        ''' This wrapper and the next have the same parameter lists as ShipAPackage and TinTAPackage
        ''' above; only the form method they reach differs.
        ''' </summary>
        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_OpeRate_ShipAPackage(ByVal vb6_setup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_OpeRate_ShipAPackage(vb6_setup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_OpeRate_TinTAPackage(ByVal vb6_setup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_OpeRate_TinTAPackage(vb6_setup, vb6_shipment, vb6_response)
        End Function

        ''' <summary>
        ''' This wrapper and the five after it share one shape: setup and shipment by value,
        ''' response by reference. Which operation runs depends only on the form method called, not
        ''' on any argument.
        ''' </summary>
        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_OpenShip_CreateShipment(ByVal vb6_setup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_OpenShip_CreateShipment(vb6_setup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_OpenShip_DeleteShipment(ByVal vb6_setup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_OpenShip_DeleteShipment(vb6_setup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_OpenShip_ConfirmShipment(ByVal vb6_setup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_OpenShip_ConfirmShipment(vb6_setup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_OpenShip_AddPackages(ByVal vb6_setup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_OpenShip_AddPackages(vb6_setup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_OpenShip_EditPackage(ByVal vb6_setup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_OpenShip_EditPackage(vb6_setup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FedExWeb_OpenShip_DeletePackages(ByVal vb6_setup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FedExWeb_OpenShip_DeletePackages(vb6_setup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_EndiciaWeb_ShipAPackage(ByVal vb6_setup As Object, ByVal vb6_shipment As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_ShipAPackage(vb6_setup, vb6_shipment, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Sub Gateway_EndiciaWeb_ChangePassPhrase(ByRef vb6_setup As Object)
            ' A Sub with a ByRef setup: no return value exists, so a changed or replaced setup
            ' object is the only result the caller can receive.
            CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_ChangePassPhrase(vb6_setup)
        End Sub

        <DebuggerStepThrough()> _
        Public Overridable Sub Gateway_EndiciaWeb_BuyPostage(ByVal vb6_setup As Object)
            ' This wrapper and the two after it are Subs that take setup by value, so the caller
            ' sees only side effects of the form method or, on failure, an error.
            CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_BuyPostage(vb6_setup)
        End Sub

        <DebuggerStepThrough()> _
        Public Overridable Sub Gateway_EndiciaWeb_AccountStatus(ByVal vb6_setup As Object)
            CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_AccountStatus(vb6_setup)
        End Sub

        <DebuggerStepThrough()> _
        Public Overridable Sub Gateway_EndiciaWeb_PickUpLocation(ByVal vb6_setup As Object)
            CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_PickUpLocation(vb6_setup)
        End Sub

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_EndiciaWeb_SchedulePickup(ByVal vb6_setup As Object, ByRef vb6_response As Object) As Boolean
            ' This wrapper and the four after it take only the setup object as input; every
            ' per-call result returns through vb6_response.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_SchedulePickup(vb6_setup, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_EndiciaWeb_CancelPickup(ByVal vb6_setup As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_CancelPickup(vb6_setup, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_EndiciaWeb_PackageStatus(ByVal vb6_setup As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_PackageStatus(vb6_setup, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_EndiciaWeb_PackageRefund(ByVal vb6_setup As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_PackageRefund(vb6_setup, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_EndiciaWeb_SCANform(ByVal vb6_setup As Object, ByRef vb6_response As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_SCANform(vb6_setup, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_EndiciaWeb_DialAZip(ByVal file2save As String, ByRef vb6_contact As Object) As Boolean
            ' A file path is passed in place of a setup object. The contact is ByRef, so the
            ' form's result lands back in the caller's contact.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_DialAZip(file2save, vb6_contact)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Sub Gateway_EndiciaWeb_Print(ByVal vb6_labels As Object, ByVal isFit2into1page As Boolean)
            ' Labels go in as one Object by value and isFit2into1page is forwarded unchanged; the
            ' wrapper inspects neither.
            CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_Print(vb6_labels, isFit2into1page)
        End Sub

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_EndiciaWeb_DYMOStamp(ByVal vb6_setup As Object, ByVal stamp As Object, ByRef vb6_response As Object) As Boolean
            ' stamp is a second by-value input alongside setup; the response comes back by
            ' reference.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EndiciaWeb_DYMOStamp(vb6_setup, stamp, vb6_response)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_AddressEntry_ShowForm(ByVal vb6_FedExSetup As Object, ByVal frmprops As Object, ByVal path2db As String, ByVal path2zip As String, ByRef vb6_contact As Object) As Boolean
            ' Two path strings and a form-properties object pass straight through with no checks
            ' here; the contact returns by reference.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_AddressEntry_ShowForm(vb6_FedExSetup, frmprops, path2db, path2zip, vb6_contact)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_GarvoVia_ExecuteLocalReport(ByVal report As Object) As Boolean
            ' report is an untyped Object, so any type mismatch surfaces inside the form method,
            ' not at this boundary.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_GarvoVia_ExecuteLocalReport(report)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_GarvoVia_InitSAPobjects() As Boolean
            ' There are no parameters, so the Boolean is the only thing handed back.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_GarvoVia_InitSAPobjects()
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_SendFileToThermalPrinter(ByVal printerName As String, ByVal fileName As String) As Boolean
            ' This wrapper and the three printer wrappers after it forward the printer name
            ' exactly as given; no lookup or existence check happens in this class.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_SendFileToThermalPrinter(printerName, fileName)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_SendTextToThermalPrinter(ByVal printerName As String, ByVal textString As String) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_SendTextToThermalPrinter(printerName, textString)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_SendFileToReceiptPrinter(ByVal printerName As String, ByVal fileName As String, ByVal is2preview As Boolean, ByVal msg2show As Boolean) As Boolean
            ' Both Boolean flags are forwarded as they are; their effect is decided entirely by
            ' the form method.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_SendFileToReceiptPrinter(printerName, fileName, is2preview, msg2show)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_SendTextToReceiptPrinter(ByVal printerName As String, ByVal text2print As String) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_SendTextToReceiptPrinter(printerName, text2print)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Sub Gateway_EmailSetup_OpenForm(ByVal path2RaldeviaDb As String, ByVal gDBpath As String)
            ' A Sub with two path arguments and no result, so failure reaches the COM caller only
            ' as an error raised by the form method.
            CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EmailSetup_OpenForm(path2RaldeviaDb, gDBpath)
        End Sub

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_EmailNotification(ByVal path2RaldeviaDb As String, ByVal emailBody As String, ByVal emailSubject As String, ByVal emailTo As Object, ByVal emailAttachment As String) As Boolean
            ' emailTo is typed Object here and in the four wrappers after this one, so the
            ' caller's value reaches the form untouched and any conversion happens there.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EmailNotification(path2RaldeviaDb, emailBody, emailSubject, emailTo, emailAttachment)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_EmailARStatement(ByVal path2RaldeviaDb As String, ByVal gDBpath As String, ByVal emailTo As Object, ByVal emailAttachment As String, ByVal emailCustomerName As String) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EmailARStatement(path2RaldeviaDb, gDBpath, emailTo, emailAttachment, emailCustomerName)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_EmailMBXStatement(ByVal path2RaldeviaDb As String, ByVal gDBpath As String, ByVal emailTo As Object, ByVal emailAttachment As String, ByVal emailCustomerName As String, ByVal mbxNoticeType As String) As Boolean
            ' Same arguments as the statement wrapper above, plus mbxNoticeType, which is
            ' forwarded as a plain string.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_EmailMBXStatement(path2RaldeviaDb, gDBpath, emailTo, emailAttachment, emailCustomerName, mbxNoticeType)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_Email_HTMLReceipt_FromDb(ByVal path2RaldeviaDb As String, ByVal invoiceNumber As String, ByVal emailTo As Object) As Boolean
            ' The two receipt wrappers differ only in their second argument: an invoice number
            ' string here, a receipt object in the next.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_Email_HTMLReceipt_FromDb(path2RaldeviaDb, invoiceNumber, emailTo)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_Email_HTMLReceipt_FromObject(ByVal path2RaldeviaDb As String, ByVal receiptObject As Object, ByVal emailTo As Object) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_Email_HTMLReceipt_FromObject(path2RaldeviaDb, receiptObject, emailTo)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Sub Gateway_MailboxPackage_Dashboard(ByVal raldeviaDbPath As String, ByVal mboxpackagesDbPath As String, ByVal reportsDbPath As String, ByVal clerkid As String)
            ' Both mailbox wrappers take the same four strings, three paths and a clerk ID, and
            ' return nothing.
            CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_MailboxPackage_Dashboard(raldeviaDbPath, mboxpackagesDbPath, reportsDbPath, clerkid)
        End Sub

        <DebuggerStepThrough()> _
        Public Overridable Sub Gateway_MailboxHolder_Email(ByVal raldeviaDbPath As String, ByVal mboxpackagesDbPath As String, ByVal reportsDbPath As String, ByVal clerkid As String)
            CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_MailboxHolder_Email(raldeviaDbPath, mboxpackagesDbPath, reportsDbPath, clerkid)
        End Sub

        <DebuggerStepThrough()> _
        Public Overridable Sub Gateway_DropOff_ShowManager(ByVal vb6_FedExSetup As Object, ByVal raldeviaDbPath As String, ByVal dropoffDbPath As String, ByVal reportsDbPath As String, ByVal clerkid As String, ByVal objCustomer As Object)
            ' A setup object, three paths, a clerk ID and a customer object are all passed by
            ' value; like the other Subs, this one reports nothing back.
            CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_DropOff_ShowManager(vb6_FedExSetup, raldeviaDbPath, dropoffDbPath, reportsDbPath, clerkid, objCustomer)
        End Sub

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FTP_UploadFile(ByVal sourceFileName As String, ByVal ftpAddress As String, ByVal remoteFileName As String, ByVal ftpUser As String, ByVal ftpPass As String, ByVal isShowUserUI As Boolean) As Boolean
            ' Upload and download take their arguments in different orders: source file first
            ' here, FTP address first in the next one. COM callers bind by position, so each call
            ' must match its own signature exactly.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FTP_UploadFile(sourceFileName, ftpAddress, remoteFileName, ftpUser, ftpPass, isShowUserUI)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_FTP_DownloadFile(ByVal ftpAddress As String, ByVal remoteFileName As String, ByVal saveAsFileName As String, ByVal ftpUser As String, ByVal ftpPass As String, ByVal isShowUserUI As Boolean) As Boolean
            ' User name and password are forwarded as plain by-value strings, and isShowUserUI is
            ' passed unchanged.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_FTP_DownloadFile(ftpAddress, remoteFileName, saveAsFileName, ftpUser, ftpPass, isShowUserUI)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_iDimension_init_iDimension(ByVal ip As String, ByVal tout As String, ByRef err As String) As Boolean
            ' ip and tout are both strings, so any parsing of the timeout happens in the form
            ' method; err is the ByRef channel for error text.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_iDimension_init_iDimension(ip, tout, err)
        End Function

        ''' <summary>
        ''' This returns a String rather than a Boolean; err is ByRef and is returned to VB6.
        ''' </summary>
        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_iDimension_CheckStatus(ByRef err As String) As String
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_iDimension_CheckStatus(err)
        End Function

        ''' <summary>
        ''' length, width, height and err are the ByRef values returned to VB6.
        ''' </summary>
        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_iDimension_GetDimensions(ByRef length As String, ByRef width As String, ByRef height As String, ByRef err As String) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_iDimension_GetDimensions(length, width, height, err)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_iDimension_GetDimensionalUnits(ByRef length As String, ByRef width As String, ByRef height As String, ByRef err As String) As Boolean
            ' Same four ByRef strings as GetDimensions, but filled by a different form method.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_iDimension_GetDimensionalUnits(length, width, height, err)
        End Function

        ''' <summary>
        ''' weight and err are the ByRef values here. The other weight wrappers below share this shape.
        ''' </summary>
        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_iDimension_GetWeightInOz(ByRef weight As String, ByRef err As String) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_iDimension_GetWeightInOz(weight, err)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_iDimension_GetWeight_Raw(ByRef weight As String, ByRef err As String) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_iDimension_GetWeight_Raw(weight, err)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_iDimension_GetScaleDisplayWeight(ByRef weight As String, ByRef err As String) As Boolean
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_iDimension_GetScaleDisplayWeight(weight, err)
        End Function

        <DebuggerStepThrough()> _
        Public Overridable Function Gateway_iDimension_GetScaleWeightUnit(ByRef weight As String, ByRef err As String) As Boolean
            ' As in the other weight wrappers, weight and err go by reference into the form call,
            ' so the caller reads exactly what the form wrote once the call returns.
            Return CType(Me.FormInstance, Gateway2RaldeViaNet.Gateway).Gateway_iDimension_GetScaleWeightUnit(weight, err)
        End Function

    End Class
End Namespace
