''' <summary>
''' The Gateway's way in: opens the PackMaster window for the front end's package.
''' </summary>
Public Module Gate2PackMasterII

    ''' <summary>
    ''' Opens the PackMaster window on the store database path2RaldeviaDb for the package in
    ''' objVB6_gShip (a gShip_Class, or the front end's object with its members, read late-bound).
    ''' On Apply the contents chosen come back in objVB6_gShip; so do the charges, into its
    ''' RegPackItems (filling the items it holds in order, adding more when needed, clearing the
    ''' rest), when the POS is open, and the box's size when the Ship New screen is.
    ''' </summary>
    Public Sub Open_PackMasterII(ByVal path2RaldeviaDb As String, ByVal isOpen_POS As Boolean, ByVal isOpen_ShipNew As Boolean, ByRef objVB6_gShip As Object)
        Dim pkg As New gShip_Class
        With pkg
            .actualWeight = objVB6_gShip.actualWeight
            .Contents = objVB6_gShip.Contents
            .ContentsDesc = objVB6_gShip.ContentsDesc
            .ContentsID = objVB6_gShip.ContentsID
            .DecVal = objVB6_gShip.DecVal
            .Height = objVB6_gShip.Height
            .Length = objVB6_gShip.Length
            .Width = objVB6_gShip.Width
        End With
        If _PackMaster.Load_PackMasterData(path2RaldeviaDb) Then
            Dim frm As New PackMaster
            frm.gShip = pkg
            If frm.ShowDialog() = DialogResult.OK Then
                objVB6_gShip.Contents = pkg.Contents
                objVB6_gShip.ContentsDesc = pkg.ContentsDesc
                objVB6_gShip.ContentsID = pkg.ContentsID
                If isOpen_POS Then
                    copy_Charges(frm.Charges, objVB6_gShip)
                End If
                If isOpen_ShipNew AndAlso frm.Box IsNot Nothing Then
                    objVB6_gShip.Length = frm.Box("L")
                    objVB6_gShip.Width = frm.Box("W")
                    objVB6_gShip.Height = frm.Box("H")
                End If
            End If
            frm.Dispose()
        End If
    End Sub

    Private Sub copy_Charges(ByVal charges As Collection, ByVal objVB6_gShip As Object)
        If objVB6_gShip.RegPackItems Is Nothing Then
            objVB6_gShip.RegPackItems = New Collection
        End If
        Dim items As Object = objVB6_gShip.RegPackItems
        For i As Integer = 1 To Math.Max(charges.Count, items.Count)
            If items.Count < i Then
                items.Add(New PackagingCharges_Class)
            End If
            Dim charge As PackagingCharges_Class = If(i <= charges.Count, charges(i), New PackagingCharges_Class)
            Dim item As Object = items(i)
            item.SKU = charge.SKU
            item.Description = charge.Description
            item.Department = charge.Department
            item.Qty = charge.Qty
            item.UnitPrice = charge.UnitPrice
            item.ExtPrice = charge.ExtPrice
        Next
    End Sub

End Module
