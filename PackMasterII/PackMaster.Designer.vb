<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PackMaster
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gpbPackage = New System.Windows.Forms.GroupBox
        Me.lblPackage = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbContents = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtContentsDesc = New System.Windows.Forms.TextBox
        Me.gpbPacking = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbFragility = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbBox = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.chkBuildUp = New System.Windows.Forms.CheckBox
        Me.chkCutDown = New System.Windows.Forms.CheckBox
        Me.chkTelescope = New System.Windows.Forms.CheckBox
        Me.chkAddTop = New System.Windows.Forms.CheckBox
        Me.gpbMaterials = New System.Windows.Forms.GroupBox
        Me.chkMaterials = New System.Windows.Forms.CheckedListBox
        Me.lvCharges = New System.Windows.Forms.ListView
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.cmdApply = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.colSKU = New System.Windows.Forms.ColumnHeader
        Me.colDescription = New System.Windows.Forms.ColumnHeader
        Me.colQty = New System.Windows.Forms.ColumnHeader
        Me.colPrice = New System.Windows.Forms.ColumnHeader
        Me.colAmount = New System.Windows.Forms.ColumnHeader
        Me.gpbPackage.SuspendLayout()
        Me.gpbPacking.SuspendLayout()
        Me.gpbMaterials.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbPackage
        '
        Me.gpbPackage.Controls.Add(Me.lblPackage)
        Me.gpbPackage.Controls.Add(Me.Label1)
        Me.gpbPackage.Controls.Add(Me.cmbContents)
        Me.gpbPackage.Controls.Add(Me.Label2)
        Me.gpbPackage.Controls.Add(Me.txtContentsDesc)
        Me.gpbPackage.Location = New System.Drawing.Point(12, 12)
        Me.gpbPackage.Name = "gpbPackage"
        Me.gpbPackage.Size = New System.Drawing.Size(610, 120)
        Me.gpbPackage.TabIndex = 0
        Me.gpbPackage.TabStop = False
        Me.gpbPackage.Text = "Package:"
        '
        'lblPackage
        '
        Me.lblPackage.Location = New System.Drawing.Point(15, 25)
        Me.lblPackage.Name = "lblPackage"
        Me.lblPackage.Size = New System.Drawing.Size(580, 20)
        Me.lblPackage.TabIndex = 0
        Me.lblPackage.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(15, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Contents:"
        '
        'cmbContents
        '
        Me.cmbContents.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbContents.Location = New System.Drawing.Point(110, 52)
        Me.cmbContents.Name = "cmbContents"
        Me.cmbContents.Size = New System.Drawing.Size(250, 21)
        Me.cmbContents.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Description:"
        '
        'txtContentsDesc
        '
        Me.txtContentsDesc.Location = New System.Drawing.Point(110, 85)
        Me.txtContentsDesc.Name = "txtContentsDesc"
        Me.txtContentsDesc.Size = New System.Drawing.Size(480, 20)
        Me.txtContentsDesc.TabIndex = 4
        '
        'gpbPacking
        '
        Me.gpbPacking.Controls.Add(Me.Label3)
        Me.gpbPacking.Controls.Add(Me.cmbFragility)
        Me.gpbPacking.Controls.Add(Me.Label4)
        Me.gpbPacking.Controls.Add(Me.cmbBox)
        Me.gpbPacking.Controls.Add(Me.Label5)
        Me.gpbPacking.Controls.Add(Me.chkBuildUp)
        Me.gpbPacking.Controls.Add(Me.chkCutDown)
        Me.gpbPacking.Controls.Add(Me.chkTelescope)
        Me.gpbPacking.Controls.Add(Me.chkAddTop)
        Me.gpbPacking.Location = New System.Drawing.Point(12, 140)
        Me.gpbPacking.Name = "gpbPacking"
        Me.gpbPacking.Size = New System.Drawing.Size(300, 240)
        Me.gpbPacking.TabIndex = 1
        Me.gpbPacking.TabStop = False
        Me.gpbPacking.Text = "Packing:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Fragility:"
        '
        'cmbFragility
        '
        Me.cmbFragility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFragility.Location = New System.Drawing.Point(100, 27)
        Me.cmbFragility.Name = "cmbFragility"
        Me.cmbFragility.Size = New System.Drawing.Size(185, 21)
        Me.cmbFragility.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(15, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Box:"
        '
        'cmbBox
        '
        Me.cmbBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox.Location = New System.Drawing.Point(100, 62)
        Me.cmbBox.Name = "cmbBox"
        Me.cmbBox.Size = New System.Drawing.Size(185, 21)
        Me.cmbBox.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Box changes:"
        '
        'chkBuildUp
        '
        Me.chkBuildUp.Location = New System.Drawing.Point(30, 125)
        Me.chkBuildUp.Name = "chkBuildUp"
        Me.chkBuildUp.Size = New System.Drawing.Size(250, 22)
        Me.chkBuildUp.TabIndex = 5
        Me.chkBuildUp.Text = "Build Up"
        Me.chkBuildUp.UseVisualStyleBackColor = True
        '
        'chkCutDown
        '
        Me.chkCutDown.Location = New System.Drawing.Point(30, 150)
        Me.chkCutDown.Name = "chkCutDown"
        Me.chkCutDown.Size = New System.Drawing.Size(250, 22)
        Me.chkCutDown.TabIndex = 6
        Me.chkCutDown.Text = "Cut Down"
        Me.chkCutDown.UseVisualStyleBackColor = True
        '
        'chkTelescope
        '
        Me.chkTelescope.Location = New System.Drawing.Point(30, 175)
        Me.chkTelescope.Name = "chkTelescope"
        Me.chkTelescope.Size = New System.Drawing.Size(250, 22)
        Me.chkTelescope.TabIndex = 7
        Me.chkTelescope.Text = "Telescope"
        Me.chkTelescope.UseVisualStyleBackColor = True
        '
        'chkAddTop
        '
        Me.chkAddTop.Location = New System.Drawing.Point(30, 200)
        Me.chkAddTop.Name = "chkAddTop"
        Me.chkAddTop.Size = New System.Drawing.Size(250, 22)
        Me.chkAddTop.TabIndex = 8
        Me.chkAddTop.Text = "Add Top"
        Me.chkAddTop.UseVisualStyleBackColor = True
        '
        'gpbMaterials
        '
        Me.gpbMaterials.Controls.Add(Me.chkMaterials)
        Me.gpbMaterials.Location = New System.Drawing.Point(322, 140)
        Me.gpbMaterials.Name = "gpbMaterials"
        Me.gpbMaterials.Size = New System.Drawing.Size(300, 240)
        Me.gpbMaterials.TabIndex = 2
        Me.gpbMaterials.TabStop = False
        Me.gpbMaterials.Text = "Materials:"
        '
        'chkMaterials
        '
        Me.chkMaterials.CheckOnClick = True
        Me.chkMaterials.DisplayMember = "Description"
        Me.chkMaterials.Location = New System.Drawing.Point(10, 25)
        Me.chkMaterials.Name = "chkMaterials"
        Me.chkMaterials.Size = New System.Drawing.Size(280, 199)
        Me.chkMaterials.TabIndex = 0
        '
        'lvCharges
        '
        Me.lvCharges.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colSKU, Me.colDescription, Me.colQty, Me.colPrice, Me.colAmount})
        Me.lvCharges.FullRowSelect = True
        Me.lvCharges.Location = New System.Drawing.Point(12, 390)
        Me.lvCharges.Name = "lvCharges"
        Me.lvCharges.Size = New System.Drawing.Size(610, 150)
        Me.lvCharges.TabIndex = 3
        Me.lvCharges.View = System.Windows.Forms.View.Details
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(420, 550)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 20)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Total:"
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(480, 550)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblTotal.TabIndex = 5
        Me.lblTotal.Text = ""
        '
        'cmdApply
        '
        Me.cmdApply.Location = New System.Drawing.Point(150, 580)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(150, 36)
        Me.cmdApply.TabIndex = 6
        Me.cmdApply.Text = "Apply"
        Me.cmdApply.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(330, 580)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(150, 36)
        Me.cmdExit.TabIndex = 7
        Me.cmdExit.Text = "Cancel"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'colSKU
        '
        Me.colSKU.Text = "SKU"
        Me.colSKU.Width = 90
        '
        'colDescription
        '
        Me.colDescription.Text = "Description"
        Me.colDescription.Width = 250
        '
        'colQty
        '
        Me.colQty.Text = "Qty"
        Me.colQty.Width = 60
        '
        'colPrice
        '
        Me.colPrice.Text = "Price"
        Me.colPrice.Width = 90
        '
        'colAmount
        '
        Me.colAmount.Text = "Amount"
        Me.colAmount.Width = 90
        '
        'PackMaster
        '
        Me.AcceptButton = Me.cmdApply
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(634, 628)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lvCharges)
        Me.Controls.Add(Me.gpbMaterials)
        Me.Controls.Add(Me.gpbPacking)
        Me.Controls.Add(Me.gpbPackage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PackMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PackMaster II"
        Me.gpbPackage.ResumeLayout(False)
        Me.gpbPackage.PerformLayout()
        Me.gpbPacking.ResumeLayout(False)
        Me.gpbPacking.PerformLayout()
        Me.gpbMaterials.ResumeLayout(False)
        Me.gpbMaterials.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbPackage As System.Windows.Forms.GroupBox
    Friend WithEvents lblPackage As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbContents As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtContentsDesc As System.Windows.Forms.TextBox
    Friend WithEvents gpbPacking As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbFragility As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkBuildUp As System.Windows.Forms.CheckBox
    Friend WithEvents chkCutDown As System.Windows.Forms.CheckBox
    Friend WithEvents chkTelescope As System.Windows.Forms.CheckBox
    Friend WithEvents chkAddTop As System.Windows.Forms.CheckBox
    Friend WithEvents gpbMaterials As System.Windows.Forms.GroupBox
    Friend WithEvents chkMaterials As System.Windows.Forms.CheckedListBox
    Friend WithEvents lvCharges As System.Windows.Forms.ListView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents cmdApply As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents colSKU As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDescription As System.Windows.Forms.ColumnHeader
    Friend WithEvents colQty As System.Windows.Forms.ColumnHeader
    Friend WithEvents colPrice As System.Windows.Forms.ColumnHeader
    Friend WithEvents colAmount As System.Windows.Forms.ColumnHeader
End Class
