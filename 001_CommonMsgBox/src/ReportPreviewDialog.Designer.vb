<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportPreviewDialog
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
        Me.cmdPreview = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.StBar = New System.Windows.Forms.StatusStrip()
        Me.lblDefaultPrinter = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtDefaultPrinter = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.grb = New System.Windows.Forms.GroupBox()
        Me.cmbPrinterName = New System.Windows.Forms.ComboBox()
        Me.StBar.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grb.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdPreview
        '
        Me.cmdPreview.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPreview.ForeColor = System.Drawing.Color.Black
        Me.cmdPreview.Location = New System.Drawing.Point(149, 111)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Size = New System.Drawing.Size(98, 42)
        Me.cmdPreview.TabIndex = 38
        Me.cmdPreview.Text = "Preview"
        Me.cmdPreview.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.Black
        Me.cmdPrint.Location = New System.Drawing.Point(269, 111)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(98, 42)
        Me.cmdPrint.TabIndex = 39
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Black
        Me.cmdCancel.Location = New System.Drawing.Point(388, 111)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(98, 42)
        Me.cmdCancel.TabIndex = 40
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'StBar
        '
        Me.StBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblDefaultPrinter, Me.txtDefaultPrinter})
        Me.StBar.Location = New System.Drawing.Point(0, 170)
        Me.StBar.Name = "StBar"
        Me.StBar.Size = New System.Drawing.Size(501, 22)
        Me.StBar.TabIndex = 41
        Me.StBar.Text = "StatusStrip1"
        '
        'lblDefaultPrinter
        '
        Me.lblDefaultPrinter.Name = "lblDefaultPrinter"
        Me.lblDefaultPrinter.Size = New System.Drawing.Size(152, 17)
        Me.lblDefaultPrinter.Text = "Your system default printer is:"
        '
        'txtDefaultPrinter
        '
        Me.txtDefaultPrinter.Name = "txtDefaultPrinter"
        Me.txtDefaultPrinter.Size = New System.Drawing.Size(334, 17)
        Me.txtDefaultPrinter.Spring = True
        Me.txtDefaultPrinter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Actions_document_print_preview_icon
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 42
        Me.PictureBox1.TabStop = False
        '
        'grb
        '
        Me.grb.Controls.Add(Me.cmbPrinterName)
        Me.grb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grb.ForeColor = System.Drawing.Color.RoyalBlue
        Me.grb.Location = New System.Drawing.Point(164, 12)
        Me.grb.Name = "grb"
        Me.grb.Size = New System.Drawing.Size(309, 80)
        Me.grb.TabIndex = 43
        Me.grb.TabStop = False
        Me.grb.Text = "Print To:"
        '
        'cmbPrinterName
        '
        Me.cmbPrinterName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbPrinterName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPrinterName.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPrinterName.ForeColor = System.Drawing.Color.Navy
        Me.cmbPrinterName.FormattingEnabled = True
        Me.cmbPrinterName.Location = New System.Drawing.Point(23, 30)
        Me.cmbPrinterName.Name = "cmbPrinterName"
        Me.cmbPrinterName.Size = New System.Drawing.Size(265, 31)
        Me.cmbPrinterName.TabIndex = 30
        '
        'ReportPreviewDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(501, 192)
        Me.ControlBox = False
        Me.Controls.Add(Me.grb)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StBar)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdPreview)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ReportPreviewDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StBar.ResumeLayout(False)
        Me.StBar.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grb.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdPreview As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents StBar As System.Windows.Forms.StatusStrip
    Friend WithEvents lblDefaultPrinter As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtDefaultPrinter As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents grb As System.Windows.Forms.GroupBox
    Friend WithEvents cmbPrinterName As System.Windows.Forms.ComboBox
End Class
