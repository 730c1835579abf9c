Imports System.Reflection

''' <summary>
''' Does the VB6 front end's part: creates the COM class Interop.Gateway, calls the Gateway_* method
''' named by the first argument with the arguments that follow (one a parameter, in order), and
''' prints what it returns and what comes back in its ByRef parameters; a lone "+" starts the next
''' call on the same Interop.Gateway.
''' A String or Boolean parameter takes the text as it is. An Object parameter takes
''' "Class:path=value;path=value..." (the classes in New_Object; a path is members joined by ".",
''' where a number is an item of a 1-based collection, added when it is one past the end),
''' "Nothing", or any other text, passed as a String.
''' </summary>
Module _Vb6Host

    <STAThread()>
    Function Main(ByVal args() As String) As Integer
        Try
            Dim gateway As New Gateway2RaldeViaNet.Interop.Gateway()
            Dim words As New List(Of String)
            For Each arg As String In args.Concat({"+"})
                If "+" = arg Then
                    Call_Gateway(gateway, words(0), words.Skip(1).ToArray)
                    words.Clear()
                Else
                    words.Add(arg)
                End If
            Next
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString)
            Return 1
        End Try
    End Function

    ''' <summary>Calls the method named name with args and prints what it returns and what its ByRef parameters hold then.</summary>
    Private Sub Call_Gateway(ByVal gateway As Gateway2RaldeViaNet.Interop.Gateway, ByVal name As String, ByVal args() As String)
        Dim method As MethodInfo = GetType(Gateway2RaldeViaNet.Interop.Gateway).GetMethod(name)
        Dim params() As ParameterInfo = method.GetParameters()
        Dim values(params.Length - 1) As Object
        For i As Integer = 0 To params.Length - 1
            Dim text As String = If(i < args.Length, args(i), String.Empty)
            Select Case params(i).ParameterType.Name.TrimEnd("&"c)
                Case "Object" : values(i) = New_Object(text)
                Case "Boolean" : values(i) = CBool(text)
                Case Else : values(i) = text
            End Select
        Next

        Dim result As Object = method.Invoke(gateway, values)

        Console.WriteLine(name)
        If method.ReturnType IsNot GetType(Void) Then Console.WriteLine("  Returns: " & Show(result, "    "))
        For i As Integer = 0 To params.Length - 1
            If params(i).ParameterType.IsByRef Then Console.WriteLine("  " & params(i).Name & ": " & Show(values(i), "    "))
        Next
    End Sub

    ''' <summary>A new object of the class text names, its members set from text; Nothing; or the text itself.</summary>
    Private Function New_Object(ByVal text As String) As Object
        If "Nothing" = text Then Return Nothing
        Dim obj As Object
        Select Case text.Split(":"c)(0)
            Case "Contact" : obj = New CommonShip._baseContact
            Case "Shipment" : obj = New CommonShip._baseShipment
            Case "Response" : obj = New CommonShip.baseWebResponse_Shipment
            Case "TinT" : obj = New CommonShip.baseWebResponse_TinT_Services
            Case "FedExSetup" : obj = New FedExSetup
            Case "UPSSetup" : obj = New UPSWeb2.UPSSetupData
            Case "EndiciaSetup" : obj = New EndiciaWeb._EndiciaSetup
            Case "Stamp" : obj = New EndiciaWeb._EndiciaStamps
            Case "Labels" : obj = New EndiciaWeb._EndiciaWeb._Labels
            Case "gShip" : obj = New PackMasterII.gShip_Class
            Case "FormProps" : obj = New FormProps
            Case "Report" : obj = New GarvoVia._ReportObject
            Case "Receipt" : obj = New GarvoVia._POS_Receipt
            Case "Collection" : obj = New Collection
            Case Else : Return text
        End Select
        For Each pair As String In text.Substring(text.IndexOf(":"c) + 1).Split(";"c)
            If pair.Contains("=") Then Assign(obj, pair.Substring(0, pair.IndexOf("="c)).Split("."c), pair.Substring(pair.IndexOf("="c) + 1))
        Next
        Return obj
    End Function

    ''' <summary>Sets the member at path of obj to value, late-bound, as VB6 would.</summary>
    Private Sub Assign(ByVal obj As Object, ByVal path() As String, ByVal value As String)
        Dim owner As Object = Nothing
        For i As Integer = 0 To path.Length - 2
            If IsNumeric(path(i)) Then
                If obj.Count < CInt(path(i)) Then obj.Add(New_Item(owner, path(i - 1)))
                owner = obj
                obj = obj(CInt(path(i)))
            Else
                owner = obj
                obj = CallByName(obj, path(i), CallType.Get)
            End If
        Next
        If IsNumeric(path(path.Length - 1)) Then
            obj.Add(value)
        Else
            CallByName(obj, path(path.Length - 1), CallType.Let, value)
        End If
    End Sub

    ''' <summary>A new item for the collection named collectionName of owner.</summary>
    Private Function New_Item(ByVal owner As Object, ByVal collectionName As String) As Object
        Select Case collectionName
            Case "Packages"
                If TypeOf owner Is CommonShip._baseShipment Then Return New CommonShip._baseShipmentPackage
                Return New CommonShip.baseWebResponse_Package
            Case "AvailableServices" : Return New CommonShip.baseWebResponse_TinT_Service
            Case "ServiceSurcharges" : Return New CommonShip._baseServiceSurcharge
            Case "RegPackItems" : Return New PackMasterII.PackagingCharges_Class
        End Select
        Throw New ArgumentException("No items known for " & collectionName)
    End Function

    ''' <summary>value as text: a String (long ones cut) or number as it is, an object as its members and a collection as its items, one a line.</summary>
    Private Function Show(ByVal value As Object, ByVal indent As String) As String
        If value Is Nothing Then Return "Nothing"
        If TypeOf value Is String Then
            Dim s As String = CStr(value).Replace(vbCr, "\r").Replace(vbLf, "\n")
            Return If(s.Length > 70, s.Substring(0, 70) & "... (" & s.Length & " characters)", s)
        End If
        If value.GetType.IsPrimitive OrElse TypeOf value Is Date OrElse TypeOf value Is Decimal Then Return value.ToString
        Dim lines As New List(Of String)
        If TypeOf value Is IEnumerable Then
            For Each item As Object In CType(value, IEnumerable)
                lines.Add(indent & (lines.Count + 1) & ": " & Show(item, indent & "  "))
            Next
        Else
            For Each field As FieldInfo In value.GetType.GetFields(BindingFlags.Public Or BindingFlags.Instance)
                lines.Add(indent & field.Name & " = " & Show(field.GetValue(value), indent & "  "))
            Next
            For Each prop As PropertyInfo In value.GetType.GetProperties(BindingFlags.Public Or BindingFlags.Instance).Where(Function(p) p.GetIndexParameters.Length = 0)
                lines.Add(indent & prop.Name & " = " & Show(prop.GetValue(value), indent & "  "))
            Next
        End If
        Return If(lines.Count = 0, "(none)", vbCrLf & String.Join(vbCrLf, lines))
    End Function

End Module
