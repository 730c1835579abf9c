Imports System.Data.OleDb
Imports CommonCode
Imports DbCode

''' <summary>
''' The store's packing data (RaldeViaDb: packing materials, contents, fragility levels, Setup2's
''' PackMaster defaults) and the rules that price the packing of a package. Sizes are in inches.
''' </summary>
Public Module _PackMaster

#Region "Declarations"
    ''' <summary>
    ''' Inventory's packing materials in RaldeViaDb's order (the default in its class first, then by
    ''' Volume, then SKU). A material with a Volume (L x W x H) is a box; the others are sold by the piece.
    ''' </summary>
    Public PackMaterials As DataTable
    ''' <summary>The Contents the front end names a package's contents by (CID, Contents).</summary>
    Public Contents As DataTable
    ''' <summary>
    ''' PackMasterFragility's levels, each with the Cushion and Threshold that Setup2 gives the level
    ''' of its name (fragEasy and threseasy for Easy, and so on).
    ''' </summary>
    Public Fragility As DataTable

    ''' <summary>The labor for changing a box (Setup2's fldLabor_ columns).</summary>
    Public Labor_BuildUp As Double
    Public Labor_CutDown As Double
    Public Labor_Telescope As Double
    Public Labor_AddTop As Double
    ''' <summary>The labor for packing a box.</summary>
    Public DefaultLabor As Double
    ''' <summary>The price of the fill, per cubic foot of the space the item leaves in its box.</summary>
    Public DefaultFill As Double

    Public Const fldCushion As String = "Cushion"
    Public Const fldThreshold As String = "Threshold"
#End Region

#Region "Store's data"
    ''' <summary>
    ''' Reads the store's packing data from the database at path2db. False when it can't be read
    ''' (the error is shown).
    ''' </summary>
    Public Function Load_PackMasterData(ByVal path2db As String) As Boolean
        Load_PackMasterData = False
        Try
            RaldeViaDb.path2db = path2db
            RaldeViaDb.Load_DataSet_Inventory_PackMaterials(RaldeViaDb.tblPackMaterials)
            RaldeViaDb.Load_DataSet_Contents(RaldeViaDb.tblPackContents)
            RaldeViaDb.Load_DataSet_Fragility()
            Dim materialsTable As DataTable = Nothing, contentsTable As DataTable = Nothing, fragilityTable As DataTable = Nothing
            If RaldeViaDb.Get_DataTable(RaldeViaDb.tblPackMaterials, materialsTable) AndAlso RaldeViaDb.Get_DataTable(RaldeViaDb.tblPackContents, contentsTable) AndAlso RaldeViaDb.Get_DataTable(RaldeViaDb.tblPackFragile, fragilityTable) Then
                ' Copies: RaldeViaDb refills its own tables on the next load, while a window may still be bound to these.
                PackMaterials = materialsTable.Copy
                Contents = contentsTable.Copy
                Fragility = fragilityTable.Copy
                load_Defaults()
                Load_PackMasterData = True
            End If
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load the store's packing data...", "")
        End Try
    End Function

    ''' <summary>
    ''' Setup2's PackMaster defaults; all stay 0 without a Setup2 row, and so do a level's Cushion and
    ''' Threshold when Setup2 has no columns for its name.
    ''' </summary>
    Private Sub load_Defaults()
        Dim dreader As OleDbDataReader = Nothing
        Dim hasRow As Boolean = RaldeViaDb.Setup2_GetPackMasterDefaults(dreader)
        Labor_BuildUp = get_Default(dreader, hasRow, RaldeViaDb.fldLabor_BuildUp)
        Labor_CutDown = get_Default(dreader, hasRow, RaldeViaDb.fldLabor_CutDown)
        Labor_Telescope = get_Default(dreader, hasRow, RaldeViaDb.fldLabor_Telescope)
        Labor_AddTop = get_Default(dreader, hasRow, RaldeViaDb.fldLabor_AddTop)
        DefaultLabor = get_Default(dreader, hasRow, "defaultLabor")
        DefaultFill = get_Default(dreader, hasRow, "defaultFill")
        Fragility.Columns.Add(fldCushion, GetType(Double))
        Fragility.Columns.Add(fldThreshold, GetType(Double))
        For Each row As DataRow In Fragility.Rows
            row(fldCushion) = get_Default(dreader, hasRow, "frag" & row("Fragility"))
            row(fldThreshold) = get_Default(dreader, hasRow, "thres" & row("Fragility"))
        Next
        _Connection.CloseDataReader(dreader)
    End Sub

    Private Function get_Default(ByVal dreader As OleDbDataReader, ByVal hasRow As Boolean, ByVal fieldName As String) As Double
        If hasRow Then
            For i As Integer = 0 To dreader.FieldCount - 1
                If String.Equals(dreader.GetName(i), fieldName, StringComparison.OrdinalIgnoreCase) Then
                    Return _Convert.Null2DefaultValue(dreader(i), 0)
                End If
            Next
        End If
        Return 0
    End Function

    ''' <summary>
    ''' The packing the store set for these contents (PackMaster's rows for them), one item each at its
    ''' ExtPrice.
    ''' </summary>
    Public Function Get_ContentItems(ByVal contentID As Long, ByRef items As Collection) As Boolean
        Dim dreader As OleDbDataReader = Nothing
        items = New Collection
        If RaldeViaDb.PackMaster_GetPackageDetails(contentID, dreader) Then
            Do While dreader.Read
                items.Add(New_Charge(_Convert.Null2DefaultValue(dreader("SKU"), ""), _Convert.Null2DefaultValue(dreader("Description"), ""), _Convert.Null2DefaultValue(dreader("Department"), ""), 1, _Convert.Null2DefaultValue(dreader("ExtPrice"), 0)))
            Loop
        End If
        _Connection.CloseDataReader(dreader)
        Return 0 < items.Count
    End Function

    ''' <summary>The packing materials that are not boxes, one piece each at its Sell price.</summary>
    Public Function Get_Materials(ByRef items As Collection) As Boolean
        items = New Collection
        For Each row As DataRow In PackMaterials.Rows
            If Not IsBox(row) Then
                items.Add(New_Charge(_Convert.Null2DefaultValue(row("SKU"), ""), _Convert.Null2DefaultValue(row("Desc"), ""), _Convert.Null2DefaultValue(row("Department"), ""), 1, _Convert.Null2DefaultValue(row("Sell"), 0)))
            End If
        Next
        Return 0 < items.Count
    End Function
#End Region

#Region "Rules"
    ''' <summary>
    ''' The fragility level suggested for a declared value: the first level whose Threshold the value
    ''' does not pass, else the last level. -1 when there are no levels.
    ''' </summary>
    Public Function Get_FragilityIndex(ByVal decVal As Double) As Integer
        For i As Integer = 0 To Fragility.Rows.Count - 1
            If decVal <= Fragility.Rows(i)(fldThreshold) Then Return i
        Next
        Return Fragility.Rows.Count - 1
    End Function

    Public Function IsBox(ByVal material As DataRow) As Boolean
        Return 0 < _Convert.Null2DefaultValue(material("Volume"), 0)
    End Function

    ''' <summary>
    ''' True when the package, with cushion inches of room on each side, goes into the box in some
    ''' position: its sides, each sorted, are each at most the box's.
    ''' </summary>
    Public Function IsBoxFit(ByVal box As DataRow, ByVal pkg As gShip_Class, ByVal cushion As Double) As Boolean
        Dim boxSides() As Double = {_Convert.Null2DefaultValue(box("L"), 0), _Convert.Null2DefaultValue(box("W"), 0), _Convert.Null2DefaultValue(box("H"), 0)}
        Dim pkgSides() As Double = {pkg.Length + 2 * cushion, pkg.Width + 2 * cushion, pkg.Height + 2 * cushion}
        Array.Sort(boxSides)
        Array.Sort(pkgSides)
        For i As Integer = 0 To 2
            If boxSides(i) < pkgSides(i) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' The boxes the package fits with this cushion, in PackMaterials' order: the first is the one
    ''' suggested (the default box when it fits, else the smallest).
    ''' </summary>
    Public Function Get_Boxes(ByVal pkg As gShip_Class, ByVal cushion As Double, ByRef boxes As DataTable) As Boolean
        boxes = PackMaterials.Clone
        For Each row As DataRow In PackMaterials.Rows
            If IsBox(row) AndAlso IsBoxFit(row, pkg, cushion) Then
                boxes.ImportRow(row)
            End If
        Next
        Return 0 < boxes.Rows.Count
    End Function

    ''' <summary>ExtPrice is Qty x UnitPrice in cents.</summary>
    Public Function New_Charge(ByVal sku As String, ByVal desc As String, ByVal department As String, ByVal qty As Double, ByVal unitPrice As Double) As PackagingCharges_Class
        Dim charge As New PackagingCharges_Class
        With charge
            .SKU = sku
            .Description = desc
            .Department = department
            .Qty = qty
            .UnitPrice = unitPrice
            .ExtPrice = Math.Round(qty * unitPrice, 2, MidpointRounding.AwayFromZero)
        End With
        Return charge
    End Function

    ''' <summary>
    ''' The charges for packing the package: in a box (Nothing for none), the box, the fill for the
    ''' space the package leaves in it (cubic feet to 2 places, at DefaultFill) and the labor
    ''' (DefaultLabor); then each item chosen (box changes, materials). A charge that comes to 0 is
    ''' left out.
    ''' </summary>
    Public Function Get_Charges(ByVal pkg As gShip_Class, ByVal box As DataRow, ByVal items As Collection, ByRef charges As Collection) As Boolean
        charges = New Collection
        Dim all As New Collection
        If box IsNot Nothing Then
            Dim boxVolume As Double = _Convert.Null2DefaultValue(box("Volume"), 0)
            all.Add(New_Charge(_Convert.Null2DefaultValue(box("SKU"), ""), _Convert.Null2DefaultValue(box("Desc"), ""), _Convert.Null2DefaultValue(box("Department"), ""), 1, _Convert.Null2DefaultValue(box("Sell"), 0)))
            all.Add(New_Charge("", "Fill", "", Math.Round((boxVolume - pkg.Length * pkg.Width * pkg.Height) / 1728, 2), DefaultFill))
            all.Add(New_Charge("", "Labor", "", 1, DefaultLabor))
        End If
        For Each item As PackagingCharges_Class In items
            all.Add(New_Charge(item.SKU, item.Description, item.Department, item.Qty, item.UnitPrice))
        Next
        For Each charge As PackagingCharges_Class In all
            If charge.ExtPrice <> 0 Then charges.Add(charge)
        Next
        Return 0 < charges.Count
    End Function
#End Region

End Module
