Imports System.IO
Imports CommonCode
Imports DbCode
Imports PackMasterII

''' <summary>
''' PackMasterII on a store database filled here (at the Windows path the Gateway's button passes,
''' under a temporary BACKEND_DRIVES), for the Gateway's sample package: 12 x 8 x 6 in, 3 lb, worth
''' $200, contents 96.
''' </summary>
Public Class PackMasterIITests
    Implements IDisposable

    Private Const path2db As String = "c:\raldevia\raldevia.mdb"
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "PackMasterII.Tests", Guid.NewGuid.ToString("N"))

    Public Sub New()
        ' Has to come before every database call, so that none of them reaches another test's
        ' store.
        Environment.SetEnvironmentVariable("BACKEND_DRIVES", folder)
        RaldeViaDb.path2db = path2db
        ' Four boxes with inner L, W and H; only B2018 is default in its class, and the first test
        ' finds it preselected. The PackMaster row ties Bubble Wrap to contents 96, which is why
        ' choosing Glassware adds it to the charges. Setup2 supplies the 5.00 labor, the 1.50 fill
        ' price and the value thresholds 100, 500 and 1000.
        For Each sql As String In {
            "INSERT INTO Inventory (SKU, [Desc], Sell, Quantity, Department, L, W, H, MaterialsClass, PackagingMaterials, DefaultInClass) VALUES ('B1210', 'Box 12x10x8', 3, 10, 'BOXES', 12, 10, 8, 'Box', True, False)",
            "INSERT INTO Inventory (SKU, [Desc], Sell, Quantity, Department, L, W, H, MaterialsClass, PackagingMaterials, DefaultInClass) VALUES ('B1612', 'Box 16x12x10', 4, 10, 'BOXES', 16, 12, 10, 'Box', True, False)",
            "INSERT INTO Inventory (SKU, [Desc], Sell, Quantity, Department, L, W, H, MaterialsClass, PackagingMaterials, DefaultInClass) VALUES ('B1814', 'Box 18x14x12', 5, 10, 'BOXES', 18, 14, 12, 'Box', True, False)",
            "INSERT INTO Inventory (SKU, [Desc], Sell, Quantity, Department, L, W, H, MaterialsClass, PackagingMaterials, DefaultInClass) VALUES ('B2018', 'Box 20x18x16', 6.5, 10, 'BOXES', 20, 18, 16, 'Box', True, True)",
            "INSERT INTO Inventory (SKU, [Desc], Sell, Quantity, Department, MaterialsClass, PackagingMaterials) VALUES ('TAPE', 'Packing Tape', 3, 10, 'PACKING', 'Tape', True)",
            "INSERT INTO Inventory (SKU, [Desc], Sell, Quantity, Department, MaterialsClass, PackagingMaterials) VALUES ('BUBBLE', 'Bubble Wrap', 2.5, 10, 'PACKING', 'Wrap', True)",
            "INSERT INTO Contents (CID, Contents, Category) VALUES (95, 'Books', 'BOOK')",
            "INSERT INTO Contents (CID, Contents, Category) VALUES (96, 'Glassware', 'GLASS')",
            "INSERT INTO PackMaster (SKU, Department, ExtPrice, ContentID, Description) VALUES ('BUBBLE', 'PACKING', 2.5, '96', 'Bubble Wrap')",
            "INSERT INTO PackMasterFragility (Fragility) VALUES ('Easy')",
            "INSERT INTO PackMasterFragility (Fragility) VALUES ('Medium')",
            "INSERT INTO PackMasterFragility (Fragility) VALUES ('Hard')",
            "UPDATE Setup2 SET ABHOMEINVLO = 3, ABHOMEINVHI = 2.5, ABTPID7 = 4, ABHOMEMMINVLO = 1.75, defaultLabor = 5, defaultFill = 1.5, " &
                "fragEasy = 1, fragMedium = 2, fragHard = 3, threseasy = 100, thresmedium = 500, thresHard = 1000 WHERE ID = 1"}
            Assert.True(RaldeViaDb.execute_cmd(sql))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        UI.Reset()
        _Connection.CloseAllConnections()
        ' Cleared so that later tests do not resolve paths into the folder deleted next.
        Environment.SetEnvironmentVariable("BACKEND_DRIVES", Nothing)
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>The Gateway's create_gShipObject: the sample package with six empty charges.</summary>
    Private Function SamplePackage(ByVal slots As Integer) As gShip_Class
        ' Slots are empty charges in RegPackItems. The expected lines show charges filling them in
        ' order, leftover slots staying empty (six slots, five charges) and the list growing when
        ' charges outnumber slots (one slot, four charges).
        Dim gShip As New gShip_Class With {.actualWeight = 3.0, .ContentsID = 96, .DecVal = 200.0, .Height = 6, .Length = 12, .Width = 8}
        For i As Integer = 1 To slots
            gShip.RegPackItems.Add(New PackagingCharges_Class)
        Next
        Return gShip
    End Function

    Private Function Lines(ByVal charges As Collection) As String
        ' Formats each charge as SKU|Description|QtyxUnit=Ext. Qty keeps its default form, so a
        ' fraction such as 0.78 shows as is; unit and extended price get two decimals, and the
        ' extended price is the charge's own value, not recomputed here.
        Return String.Join("; ", charges.Cast(Of PackagingCharges_Class).Select(Function(c) String.Format("{0}|{1}|{2}x{3:0.00}={4:0.00}", c.SKU, c.Description, c.Qty, c.UnitPrice, c.ExtPrice)))
    End Function

    <Fact>
    Public Sub Gateway_PackMasterII_OpensThePackage_AndHandsBackTheChoice()
        Dim shown As String = Nothing
        UI.OnForm("PackMaster", Sub(f)
                                    shown = String.Join("|", UI.Find(Of Label)(f, "lblPackage").Text, UI.Find(Of ComboBox)(f, "cmbContents").Text,
                                                        UI.Find(Of ComboBox)(f, "cmbFragility").Text, UI.Find(Of ComboBox)(f, "cmbBox").Text)
                                    ' Index 1 is B1612. Its fill matches (16·12·10 − 12·8·6) /
                                    ' 1728 = 1344 / 1728 ≈ 0.78 cubic feet at 1.50, and B2018's
                                    ' fill of 3 in the next test works out the same way.
                                    UI.Find(Of ComboBox)(f, "cmbBox").SelectedIndex = 1
                                    UI.Find(Of CheckBox)(f, "chkCutDown").Checked = True
                                    UI.Find(Of TextBox)(f, "txtContentsDesc").Text = "Six glasses"
                                End Sub, "cmdApply")
        ' Passed as Object, as the Gateway does; Open_PackMasterII changes this same object, which
        ' is read back below.
        Dim objVB6_gShip As Object = SamplePackage(6)
        ' The first flag hands back the charges and the second the chosen box's size, as the next
        ' test shows with each one turned off.
        Gate2PackMasterII.Open_PackMasterII(path2db, True, True, objVB6_gShip)

        Assert.Equal(0, UI.Pending)
        Assert.StartsWith("12 x 8 x 6 in, 3 lb, declared value", shown)
        ' The preselection comes from ContentsID 96, Medium from the $200 declared value, and the
        ' default-in-class box.
        Assert.EndsWith("|Glassware|Medium|Box 20x18x16", shown)
        Dim gShip As gShip_Class = objVB6_gShip
        Assert.Equal("Glassware|Six glasses|96", gShip.Contents & "|" & gShip.ContentsDesc & "|" & gShip.ContentsID)
        Assert.Equal("B1612|Box 16x12x10|1x4.00=4.00; |Fill|0.78x1.50=1.17; |Labor|1x5.00=5.00; |Cut Down|1x2.50=2.50; " &
                     "BUBBLE|Bubble Wrap|1x2.50=2.50; ||0x0.00=0.00", Lines(gShip.RegPackItems))
        ' RegPackItems is a 1-based Collection, so item 1 is the box charge.
        Assert.Equal("BOXES", gShip.RegPackItems(1).Department)
        Assert.Equal("16x12x10", String.Format("{0}x{1}x{2}", gShip.Length, gShip.Width, gShip.Height))
    End Sub

    <Fact>
    Public Sub Open_HandsBackTheChargesToThePOS_AndTheBoxToShipNew_OnlyWhenOpen_AndNothingOnCancel()
        UI.OnForm("PackMaster", "cmdApply")
        Dim objVB6_gShip As Object = SamplePackage(1)
        Gate2PackMasterII.Open_PackMasterII(path2db, True, False, objVB6_gShip)
        ' Apply with the defaults gives the default box B2018, and Length stays 12 because the
        ' second flag was False.
        Assert.Equal("B2018|Box 20x18x16|1x6.50=6.50; |Fill|3x1.50=4.50; |Labor|1x5.00=5.00; BUBBLE|Bubble Wrap|1x2.50=2.50", Lines(objVB6_gShip.RegPackItems))
        Assert.Equal(12.0, objVB6_gShip.Length)

        UI.OnForm("PackMaster", "cmdApply")
        objVB6_gShip = SamplePackage(0)
        ' Nothing here shows that the charges are left alone when the first flag is False, while
        ' the box's 20-in length and the contents still come back.
        objVB6_gShip.RegPackItems = Nothing
        Gate2PackMasterII.Open_PackMasterII(path2db, False, True, objVB6_gShip)
        Assert.Null(objVB6_gShip.RegPackItems)
        Assert.Equal(20.0, objVB6_gShip.Length)
        Assert.Equal("Glassware", objVB6_gShip.Contents)

        ' Exit, even after a new contents pick, hands nothing back: Contents stays empty, Length
        ' stays 12 and the first slot stays unpriced.
        UI.OnForm("PackMaster", Sub(f) UI.Find(Of ComboBox)(f, "cmbContents").SelectedIndex = 1, "cmdExit")
        objVB6_gShip = SamplePackage(6)
        Gate2PackMasterII.Open_PackMasterII(path2db, True, True, objVB6_gShip)
        Assert.Equal("", objVB6_gShip.Contents)
        Assert.Equal(12.0, objVB6_gShip.Length)
        Assert.Equal(0.0, objVB6_gShip.RegPackItems(1).ExtPrice)
    End Sub

    <Fact>
    Public Sub Fragility_FollowsTheDeclaredValue_AndItsCushionPicksTheBoxes()
        ' Called first in each test, because the calls below read what it loads.
        Assert.True(_PackMaster.Load_PackMasterData(path2db))
        ' 0 and 100 give 0, 100.01 gives 1, and 1000 and 5000 give 2; the sample's $200 falls at
        ' 1, shown as Medium.
        Assert.Equal({0, 0, 1, 2, 2}, {0.0, 100.0, 100.01, 1000.0, 5000.0}.Select(Function(v) _PackMaster.Get_FragilityIndex(v)))

        ' Turned on its side, the package needs the same room.
        Dim pkg As New gShip_Class With {.Length = 6, .Width = 12, .Height = 8}
        Dim boxes As DataTable = Nothing
        ' The results fit a rule where each sorted box side must reach the package side plus twice
        ' the cushion. Cushion 1 needs 14 x 10 x 8 and drops B1210; cushion 3 needs 18 x 14 x 12,
        ' keeping B1814 exactly and dropping B1612; cushion 5 needs 22, nothing fits, and the call
        ' returns False.
        Assert.True(_PackMaster.Get_Boxes(pkg, 1, boxes))
        Assert.Equal({"B2018", "B1612", "B1814"}, boxes.Rows.Cast(Of DataRow).Select(Function(r) r("SKU").ToString))
        Assert.True(_PackMaster.Get_Boxes(pkg, 3, boxes))
        Assert.Equal({"B2018", "B1814"}, boxes.Rows.Cast(Of DataRow).Select(Function(r) r("SKU").ToString))
        Assert.False(_PackMaster.Get_Boxes(pkg, 5, boxes))

        Dim items As Collection = Nothing
        Assert.True(_PackMaster.Get_Materials(items))
        Assert.Equal("BUBBLE|Bubble Wrap|1x2.50=2.50; TAPE|Packing Tape|1x3.00=3.00", Lines(items))
    End Sub

    <Fact>
    Public Sub Charges_PriceTheBoxFillAndLabor_ThenTheItems_LeavingOutWhatComesToNothing()
        Assert.True(_PackMaster.Load_PackMasterData(path2db))
        Dim pkg As New gShip_Class With {.Length = 12, .Width = 8, .Height = 6}
        ' New_Charge takes SKU, description, department, quantity and unit price; "Add Top" at a
        ' zero price comes to nothing and is left out.
        Dim items As New Collection From {_PackMaster.New_Charge("TAPE", "Packing Tape", "PACKING", 3, 0.335),
                                          _PackMaster.New_Charge("", "Add Top", "", 1, 0)}
        Dim charges As Collection = Nothing
        Dim box As DataRow = _PackMaster.PackMaterials.Select("SKU = 'B1814'")(0)
        Assert.True(_PackMaster.Get_Charges(pkg, box, items, charges))
        ' Box, fill ((3024 − 576) / 1728 ≈ 1.42 at 1.50) and labor come first, then the items; 3 x
        ' 0.335 shows as 0.34 and 1.01.
        Assert.Equal("B1814|Box 18x14x12|1x5.00=5.00; |Fill|1.42x1.50=2.13; |Labor|1x5.00=5.00; TAPE|Packing Tape|3x0.34=1.01", Lines(charges))

        ' With no box there is no box, fill or labor charge, only the items.
        Assert.True(_PackMaster.Get_Charges(pkg, Nothing, items, charges))
        Assert.Equal("TAPE|Packing Tape|3x0.34=1.01", Lines(charges))
        ' No box and no items leave nothing to charge, so the call returns False.
        Assert.False(_PackMaster.Get_Charges(pkg, Nothing, New Collection, charges))
    End Sub

End Class
