Imports CommonCode
Imports PackMasterII._PackMaster

''' <summary>
''' The packing of one package (gShip, set before the form loads): its contents, fragility, box,
''' box changes and materials, priced as they are chosen. The fragility suggested is the one for the
''' package's declared value, the box the first that fits it with that fragility's cushion, and the
''' materials checked the packing the store set for its contents. Apply closes with DialogResult OK,
''' gShip holding the contents chosen, Charges the charges and Box the box (Nothing for none).
''' </summary>
Public Class PackMaster

#Region "Declarations"
    Public gShip As gShip_Class
    Public Charges As New Collection
    Public Box As DataRow = Nothing
    Private boxes As DataTable
    ''' <summary>Keeps the lists' change events from pricing while the form is filled.</summary>
    Private isLoading As Boolean
#End Region

    Private Sub PackMaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            isLoading = True
            lblPackage.Text = String.Format("{0} x {1} x {2} in, {3} lb, declared value {4}", gShip.Length, gShip.Width, gShip.Height, gShip.actualWeight, gShip.DecVal.ToString("C"))
            txtContentsDesc.Text = gShip.ContentsDesc
            chkBuildUp.Text = "Build Up " & Labor_BuildUp.ToString("C")
            chkCutDown.Text = "Cut Down " & Labor_CutDown.ToString("C")
            chkTelescope.Text = "Telescope " & Labor_Telescope.ToString("C")
            chkAddTop.Text = "Add Top " & Labor_AddTop.ToString("C")

            cmbContents.DisplayMember = "Contents"
            cmbContents.DataSource = _PackMaster.Contents
            cmbContents.SelectedIndex = -1
            For i As Integer = 0 To _PackMaster.Contents.Rows.Count - 1
                If _PackMaster.Contents.Rows(i)("CID") = gShip.ContentsID Then cmbContents.SelectedIndex = i
            Next
            cmbFragility.DisplayMember = "Fragility"
            cmbFragility.DataSource = _PackMaster.Fragility
            cmbFragility.SelectedIndex = Get_FragilityIndex(gShip.DecVal)
            cmbBox.DisplayMember = "Desc"
            isLoading = False

            load_Materials()
            load_Boxes()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load " & Me.Name & " form...", "")
        End Try
    End Sub

    ''' <summary>The packing the store set for the contents chosen (checked), then the other materials.</summary>
    Private Sub load_Materials()
        Dim items As Collection = Nothing
        isLoading = True
        chkMaterials.Items.Clear()
        If cmbContents.SelectedIndex <> -1 AndAlso Get_ContentItems(_PackMaster.Contents.Rows(cmbContents.SelectedIndex)("CID"), items) Then
            For Each item As PackagingCharges_Class In items
                chkMaterials.Items.Add(item, True)
            Next
        End If
        If Get_Materials(items) Then
            For Each item As PackagingCharges_Class In items
                chkMaterials.Items.Add(item, False)
            Next
        End If
        isLoading = False
        calc_Charges()
    End Sub

    ''' <summary>The boxes the package fits with the cushion of the fragility chosen.</summary>
    Private Sub load_Boxes()
        Dim cushion As Double = 0
        If cmbFragility.SelectedIndex <> -1 Then
            cushion = _PackMaster.Fragility.Rows(cmbFragility.SelectedIndex)(fldCushion)
        End If
        Get_Boxes(gShip, cushion, boxes)
        cmbBox.DataSource = boxes
        calc_Charges()
    End Sub

    Private Sub calc_Charges()
        Dim items As New Collection
        If chkBuildUp.Checked Then items.Add(New_Charge("", "Build Up", "", 1, Labor_BuildUp))
        If chkCutDown.Checked Then items.Add(New_Charge("", "Cut Down", "", 1, Labor_CutDown))
        If chkTelescope.Checked Then items.Add(New_Charge("", "Telescope", "", 1, Labor_Telescope))
        If chkAddTop.Checked Then items.Add(New_Charge("", "Add Top", "", 1, Labor_AddTop))
        For Each item As PackagingCharges_Class In chkMaterials.CheckedItems
            items.Add(item)
        Next
        Box = Nothing
        If boxes IsNot Nothing AndAlso cmbBox.SelectedIndex <> -1 Then Box = boxes.Rows(cmbBox.SelectedIndex)
        Get_Charges(gShip, Box, items, Charges)

        Dim total As Double = 0
        lvCharges.Items.Clear()
        For Each charge As PackagingCharges_Class In Charges
            lvCharges.Items.Add(New ListViewItem(New String() {charge.SKU, charge.Description, charge.Qty.ToString, charge.UnitPrice.ToString("C"), charge.ExtPrice.ToString("C")}))
            total += charge.ExtPrice
        Next
        lblTotal.Text = total.ToString("C")
    End Sub

    Private Sub cmbContents_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbContents.SelectedIndexChanged
        Try
            If Not isLoading Then load_Materials()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load the packing of the contents...", "")
        End Try
    End Sub

    Private Sub cmbFragility_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFragility.SelectedIndexChanged
        Try
            If Not isLoading Then load_Boxes()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to find the boxes for the fragility...", "")
        End Try
    End Sub

    Private Sub cmbBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBox.SelectedIndexChanged, chkBuildUp.CheckedChanged, chkCutDown.CheckedChanged, chkTelescope.CheckedChanged, chkAddTop.CheckedChanged
        Try
            If Not isLoading Then calc_Charges()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to price the packing...", "")
        End Try
    End Sub

    Private Sub chkMaterials_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles chkMaterials.ItemCheck
        ' The item's check changes after this event: price once it has.
        If Not isLoading Then BeginInvoke(New MethodInvoker(AddressOf calc_Charges))
    End Sub

    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        Try
            calc_Charges()
            If cmbContents.SelectedIndex <> -1 Then
                gShip.ContentsID = _PackMaster.Contents.Rows(cmbContents.SelectedIndex)("CID")
                gShip.Contents = _Convert.Null2DefaultValue(_PackMaster.Contents.Rows(cmbContents.SelectedIndex)("Contents"), "")
            End If
            gShip.ContentsDesc = txtContentsDesc.Text
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to apply the packing...", "")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

End Class
