' Stand-in for Microsoft's Interop Forms Toolkit (Microsoft.InteropFormTools), not served as a package:
' only the members 010_Gateway2RaldeViaNet uses. A .NET form marked InteropForm is reached from a VB6 host
' through a COM proxy class that inherits InteropFormProxyBase, holds the form in FormInstance and
' registers it; the proxy's methods forward to the form's InteropFormMethod methods.

''' <summary>Marks a form that a VB6 host reaches through an interop proxy class.</summary>
<AttributeUsage(AttributeTargets.Class, AllowMultiple:=False, Inherited:=False)>
Public NotInheritable Class InteropFormAttribute
    Inherits Attribute
End Class

''' <summary>Marks a method of an interop form that its proxy class exposes to the VB6 host.</summary>
<AttributeUsage(AttributeTargets.Method, AllowMultiple:=False, Inherited:=False)>
Public NotInheritable Class InteropFormMethodAttribute
    Inherits Attribute
End Class

''' <summary>
''' The base of a proxy class: holds the one form the proxy forwards to. RegisterFormInstance enters
''' that form in the toolbox's list of forms in use by the host, until the form is disposed.
''' </summary>
Public MustInherit Class InteropFormProxyBase

    Private _formInstance As Form

    ''' <summary>The form the proxy's methods forward to.</summary>
    Public Property FormInstance() As Form
        Get
            Return _formInstance
        End Get
        Set(ByVal value As Form)
            _formInstance = value
        End Set
    End Property

    ''' <summary>Registers the form FormInstance holds now; it leaves the list when it is disposed.</summary>
    Protected Sub RegisterFormInstance()
        If _formInstance Is Nothing Then Throw New InvalidOperationException("FormInstance must be set before RegisterFormInstance.")
        Dim registered As Form = _formInstance
        InteropToolbox.Forms.Add(registered)
        AddHandler registered.Disposed, Sub() InteropToolbox.Forms.Remove(registered)
    End Sub

End Class

''' <summary>The toolbox a project shares with its host (My.InteropToolbox): the registered forms.</summary>
Public Class InteropToolbox

    ''' <summary>The forms of every proxy that are registered and not yet disposed.</summary>
    Friend Shared ReadOnly Forms As New List(Of Form)

End Class
