<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PackageProcessingCenter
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
        Me.grbMailbox = New System.Windows.Forms.GroupBox
        Me.txtMailboxNo = New System.Windows.Forms.TextBox
        Me.cmdFind = New System.Windows.Forms.Button
        Me.lblHolderName = New System.Windows.Forms.Label
        Me.grbPackage = New System.Windows.Forms.GroupBox
        Me.lblCarrier = New System.Windows.Forms.Label
        Me.cmbCarrier = New System.Windows.Forms.ComboBox
        Me.lblTrackingNo = New System.Windows.Forms.Label
        Me.txtTrackingNo = New System.Windows.Forms.TextBox
        Me.lblNotes = New System.Windows.Forms.Label
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.lblLocation = New System.Windows.Forms.Label
        Me.txtLocation = New System.Windows.Forms.TextBox
        Me.cmdAddPackage = New System.Windows.Forms.Button
        Me.lvPackages = New System.Windows.Forms.ListView
        Me.colCarrier = New System.Windows.Forms.ColumnHeader
        Me.colTrackingNo = New System.Windows.Forms.ColumnHeader
        Me.colNotes = New System.Windows.Forms.ColumnHeader
        Me.colLocation = New System.Windows.Forms.ColumnHeader
        Me.cmdSaveAndEmail = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.grbMailbox.SuspendLayout()
        Me.grbPackage.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbMailbox
        '
        Me.grbMailbox.Controls.Add(Me.txtMailboxNo)
        Me.grbMailbox.Controls.Add(Me.cmdFind)
        Me.grbMailbox.Controls.Add(Me.lblHolderName)
        Me.grbMailbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMailbox.ForeColor = System.Drawing.Color.RoyalBlue
        Me.grbMailbox.Location = New System.Drawing.Point(12, 12)
        Me.grbMailbox.Name = "grbMailbox"
        Me.grbMailbox.Size = New System.Drawing.Size(560, 60)
        Me.grbMailbox.TabIndex = 0
        Me.grbMailbox.TabStop = False
        Me.grbMailbox.Text = "Mailbox #:"
        '
        'txtMailboxNo
        '
        Me.txtMailboxNo.Location = New System.Drawing.Point(8, 24)
        Me.txtMailboxNo.Name = "txtMailboxNo"
        Me.txtMailboxNo.Size = New System.Drawing.Size(90, 26)
        Me.txtMailboxNo.TabIndex = 0
        '
        'cmdFind
        '
        Me.cmdFind.Location = New System.Drawing.Point(104, 22)
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.Size = New System.Drawing.Size(70, 30)
        Me.cmdFind.TabIndex = 1
        Me.cmdFind.Text = "Find"
        Me.cmdFind.UseVisualStyleBackColor = True
        '
        'lblHolderName
        '
        Me.lblHolderName.ForeColor = System.Drawing.Color.Navy
        Me.lblHolderName.Location = New System.Drawing.Point(184, 26)
        Me.lblHolderName.Name = "lblHolderName"
        Me.lblHolderName.Size = New System.Drawing.Size(366, 24)
        Me.lblHolderName.TabIndex = 2
        '
        'grbPackage
        '
        Me.grbPackage.Controls.Add(Me.lblCarrier)
        Me.grbPackage.Controls.Add(Me.cmbCarrier)
        Me.grbPackage.Controls.Add(Me.lblTrackingNo)
        Me.grbPackage.Controls.Add(Me.txtTrackingNo)
        Me.grbPackage.Controls.Add(Me.lblNotes)
        Me.grbPackage.Controls.Add(Me.txtNotes)
        Me.grbPackage.Controls.Add(Me.lblLocation)
        Me.grbPackage.Controls.Add(Me.txtLocation)
        Me.grbPackage.Controls.Add(Me.cmdAddPackage)
        Me.grbPackage.Enabled = False
        Me.grbPackage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage.ForeColor = System.Drawing.Color.RoyalBlue
        Me.grbPackage.Location = New System.Drawing.Point(12, 78)
        Me.grbPackage.Name = "grbPackage"
        Me.grbPackage.Size = New System.Drawing.Size(560, 126)
        Me.grbPackage.TabIndex = 1
        Me.grbPackage.TabStop = False
        Me.grbPackage.Text = "Package:"
        '
        'lblCarrier
        '
        Me.lblCarrier.Location = New System.Drawing.Point(8, 26)
        Me.lblCarrier.Name = "lblCarrier"
        Me.lblCarrier.Size = New System.Drawing.Size(90, 24)
        Me.lblCarrier.Text = "Carrier:"
        '
        'cmbCarrier
        '
        Me.cmbCarrier.FormattingEnabled = True
        Me.cmbCarrier.Items.AddRange(New Object() {"UPS", "FedEx", "USPS", "DHL", "Other"})
        Me.cmbCarrier.Location = New System.Drawing.Point(104, 22)
        Me.cmbCarrier.Name = "cmbCarrier"
        Me.cmbCarrier.Size = New System.Drawing.Size(160, 28)
        Me.cmbCarrier.TabIndex = 0
        '
        'lblTrackingNo
        '
        Me.lblTrackingNo.Location = New System.Drawing.Point(272, 26)
        Me.lblTrackingNo.Name = "lblTrackingNo"
        Me.lblTrackingNo.Size = New System.Drawing.Size(90, 24)
        Me.lblTrackingNo.Text = "Tracking #:"
        '
        'txtTrackingNo
        '
        Me.txtTrackingNo.Location = New System.Drawing.Point(364, 22)
        Me.txtTrackingNo.Name = "txtTrackingNo"
        Me.txtTrackingNo.Size = New System.Drawing.Size(188, 26)
        Me.txtTrackingNo.TabIndex = 1
        '
        'lblNotes
        '
        Me.lblNotes.Location = New System.Drawing.Point(8, 58)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(90, 24)
        Me.lblNotes.Text = "Notes:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(104, 56)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(448, 26)
        Me.txtNotes.TabIndex = 2
        '
        'lblLocation
        '
        Me.lblLocation.Location = New System.Drawing.Point(8, 92)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(90, 24)
        Me.lblLocation.Text = "Location:"
        '
        'txtLocation
        '
        Me.txtLocation.Location = New System.Drawing.Point(104, 90)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(300, 26)
        Me.txtLocation.TabIndex = 3
        '
        'cmdAddPackage
        '
        Me.cmdAddPackage.Location = New System.Drawing.Point(412, 88)
        Me.cmdAddPackage.Name = "cmdAddPackage"
        Me.cmdAddPackage.Size = New System.Drawing.Size(140, 30)
        Me.cmdAddPackage.TabIndex = 4
        Me.cmdAddPackage.Text = "Add Package"
        Me.cmdAddPackage.UseVisualStyleBackColor = True
        '
        'lvPackages
        '
        Me.lvPackages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colCarrier, Me.colTrackingNo, Me.colNotes, Me.colLocation})
        Me.lvPackages.FullRowSelect = True
        Me.lvPackages.Location = New System.Drawing.Point(12, 212)
        Me.lvPackages.Name = "lvPackages"
        Me.lvPackages.Size = New System.Drawing.Size(560, 150)
        Me.lvPackages.TabIndex = 2
        Me.lvPackages.UseCompatibleStateImageBehavior = False
        Me.lvPackages.View = System.Windows.Forms.View.Details
        '
        'colCarrier
        '
        Me.colCarrier.Text = "Carrier"
        Me.colCarrier.Width = 80
        '
        'colTrackingNo
        '
        Me.colTrackingNo.Text = "Tracking #"
        Me.colTrackingNo.Width = 170
        '
        'colNotes
        '
        Me.colNotes.Text = "Notes"
        Me.colNotes.Width = 190
        '
        'colLocation
        '
        Me.colLocation.Text = "Location"
        Me.colLocation.Width = 110
        '
        'cmdSaveAndEmail
        '
        Me.cmdSaveAndEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveAndEmail.Location = New System.Drawing.Point(292, 370)
        Me.cmdSaveAndEmail.Name = "cmdSaveAndEmail"
        Me.cmdSaveAndEmail.Size = New System.Drawing.Size(160, 36)
        Me.cmdSaveAndEmail.TabIndex = 3
        Me.cmdSaveAndEmail.Text = "Save && Email"
        Me.cmdSaveAndEmail.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(462, 370)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(110, 36)
        Me.cmdClose.TabIndex = 4
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'PackageProcessingCenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(584, 416)
        Me.Controls.Add(Me.grbMailbox)
        Me.Controls.Add(Me.grbPackage)
        Me.Controls.Add(Me.lvPackages)
        Me.Controls.Add(Me.cmdSaveAndEmail)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PackageProcessingCenter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mailbox Packages"
        Me.grbMailbox.ResumeLayout(False)
        Me.grbMailbox.PerformLayout()
        Me.grbPackage.ResumeLayout(False)
        Me.grbPackage.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grbMailbox As System.Windows.Forms.GroupBox
    Friend WithEvents txtMailboxNo As System.Windows.Forms.TextBox
    Friend WithEvents cmdFind As System.Windows.Forms.Button
    Friend WithEvents lblHolderName As System.Windows.Forms.Label
    Friend WithEvents grbPackage As System.Windows.Forms.GroupBox
    Friend WithEvents lblCarrier As System.Windows.Forms.Label
    Friend WithEvents cmbCarrier As System.Windows.Forms.ComboBox
    Friend WithEvents lblTrackingNo As System.Windows.Forms.Label
    Friend WithEvents txtTrackingNo As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents cmdAddPackage As System.Windows.Forms.Button
    Friend WithEvents lvPackages As System.Windows.Forms.ListView
    Friend WithEvents colCarrier As System.Windows.Forms.ColumnHeader
    Friend WithEvents colTrackingNo As System.Windows.Forms.ColumnHeader
    Friend WithEvents colNotes As System.Windows.Forms.ColumnHeader
    Friend WithEvents colLocation As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdSaveAndEmail As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
