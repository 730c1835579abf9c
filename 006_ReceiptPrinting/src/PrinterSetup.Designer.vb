<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrinterSetup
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.grbLaser = New System.Windows.Forms.GroupBox()
        Me.txtLaserCopies = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbLaserPrinter = New System.Windows.Forms.ComboBox()
        Me.grbReceipt = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtReceiptCopies = New System.Windows.Forms.TextBox()
        Me.cmbReceiptPrinter = New System.Windows.Forms.ComboBox()
        Me.grbLabel = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtLabelCopies = New System.Windows.Forms.TextBox()
        Me.cmbLabelPrinter = New System.Windows.Forms.ComboBox()
        Me.cmdApply = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.lblPrintJob = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbLaser.SuspendLayout()
        Me.grbReceipt.SuspendLayout()
        Me.grbLabel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.dev_printer_icon
        Me.PictureBox1.Location = New System.Drawing.Point(26, 194)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(94, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.dev_printer_icon
        Me.PictureBox2.Location = New System.Drawing.Point(26, 58)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(94, 91)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.dev_printer_icon
        Me.PictureBox3.Location = New System.Drawing.Point(26, 334)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(94, 91)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'grbLaser
        '
        Me.grbLaser.Controls.Add(Me.Label1)
        Me.grbLaser.Controls.Add(Me.txtLaserCopies)
        Me.grbLaser.Controls.Add(Me.Label6)
        Me.grbLaser.Controls.Add(Me.cmbLaserPrinter)
        Me.grbLaser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLaser.ForeColor = System.Drawing.Color.RoyalBlue
        Me.grbLaser.Location = New System.Drawing.Point(142, 46)
        Me.grbLaser.Name = "grbLaser"
        Me.grbLaser.Size = New System.Drawing.Size(344, 118)
        Me.grbLaser.TabIndex = 37
        Me.grbLaser.TabStop = False
        Me.grbLaser.Text = "Laser Printer:"
        '
        'txtLaserCopies
        '
        Me.txtLaserCopies.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLaserCopies.ForeColor = System.Drawing.Color.Navy
        Me.txtLaserCopies.Location = New System.Drawing.Point(174, 77)
        Me.txtLaserCopies.Name = "txtLaserCopies"
        Me.txtLaserCopies.Size = New System.Drawing.Size(42, 29)
        Me.txtLaserCopies.TabIndex = 34
        Me.txtLaserCopies.Text = "1"
        Me.txtLaserCopies.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 11.25!)
        Me.Label6.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label6.Location = New System.Drawing.Point(18, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 20)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Number of copies to print:"
        '
        'cmbLaserPrinter
        '
        Me.cmbLaserPrinter.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbLaserPrinter.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbLaserPrinter.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLaserPrinter.ForeColor = System.Drawing.Color.Navy
        Me.cmbLaserPrinter.FormattingEnabled = True
        Me.cmbLaserPrinter.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbLaserPrinter.Location = New System.Drawing.Point(22, 35)
        Me.cmbLaserPrinter.Name = "cmbLaserPrinter"
        Me.cmbLaserPrinter.Size = New System.Drawing.Size(296, 31)
        Me.cmbLaserPrinter.TabIndex = 30
        Me.cmbLaserPrinter.Text = "(none)"
        '
        'grbReceipt
        '
        Me.grbReceipt.Controls.Add(Me.Label3)
        Me.grbReceipt.Controls.Add(Me.Label2)
        Me.grbReceipt.Controls.Add(Me.txtReceiptCopies)
        Me.grbReceipt.Controls.Add(Me.cmbReceiptPrinter)
        Me.grbReceipt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbReceipt.ForeColor = System.Drawing.Color.RoyalBlue
        Me.grbReceipt.Location = New System.Drawing.Point(142, 182)
        Me.grbReceipt.Name = "grbReceipt"
        Me.grbReceipt.Size = New System.Drawing.Size(344, 118)
        Me.grbReceipt.TabIndex = 38
        Me.grbReceipt.TabStop = False
        Me.grbReceipt.Text = "Receipt Printer:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 11.25!)
        Me.Label2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label2.Location = New System.Drawing.Point(18, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 20)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Number of copies to print:"
        '
        'txtReceiptCopies
        '
        Me.txtReceiptCopies.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceiptCopies.ForeColor = System.Drawing.Color.Navy
        Me.txtReceiptCopies.Location = New System.Drawing.Point(174, 77)
        Me.txtReceiptCopies.Name = "txtReceiptCopies"
        Me.txtReceiptCopies.Size = New System.Drawing.Size(42, 29)
        Me.txtReceiptCopies.TabIndex = 34
        Me.txtReceiptCopies.Text = "1"
        Me.txtReceiptCopies.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbReceiptPrinter
        '
        Me.cmbReceiptPrinter.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbReceiptPrinter.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbReceiptPrinter.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbReceiptPrinter.ForeColor = System.Drawing.Color.Navy
        Me.cmbReceiptPrinter.FormattingEnabled = True
        Me.cmbReceiptPrinter.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbReceiptPrinter.Location = New System.Drawing.Point(22, 35)
        Me.cmbReceiptPrinter.Name = "cmbReceiptPrinter"
        Me.cmbReceiptPrinter.Size = New System.Drawing.Size(296, 31)
        Me.cmbReceiptPrinter.TabIndex = 30
        Me.cmbReceiptPrinter.Text = "(none)"
        '
        'grbLabel
        '
        Me.grbLabel.Controls.Add(Me.Label4)
        Me.grbLabel.Controls.Add(Me.Label5)
        Me.grbLabel.Controls.Add(Me.txtLabelCopies)
        Me.grbLabel.Controls.Add(Me.cmbLabelPrinter)
        Me.grbLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLabel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.grbLabel.Location = New System.Drawing.Point(142, 322)
        Me.grbLabel.Name = "grbLabel"
        Me.grbLabel.Size = New System.Drawing.Size(344, 118)
        Me.grbLabel.TabIndex = 39
        Me.grbLabel.TabStop = False
        Me.grbLabel.Text = "Label Printer:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 11.25!)
        Me.Label5.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label5.Location = New System.Drawing.Point(18, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 20)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Number of copies to print:"
        '
        'txtLabelCopies
        '
        Me.txtLabelCopies.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLabelCopies.ForeColor = System.Drawing.Color.Navy
        Me.txtLabelCopies.Location = New System.Drawing.Point(174, 77)
        Me.txtLabelCopies.Name = "txtLabelCopies"
        Me.txtLabelCopies.Size = New System.Drawing.Size(42, 29)
        Me.txtLabelCopies.TabIndex = 34
        Me.txtLabelCopies.Text = "1"
        Me.txtLabelCopies.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbLabelPrinter
        '
        Me.cmbLabelPrinter.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbLabelPrinter.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbLabelPrinter.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLabelPrinter.ForeColor = System.Drawing.Color.Navy
        Me.cmbLabelPrinter.FormattingEnabled = True
        Me.cmbLabelPrinter.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbLabelPrinter.Location = New System.Drawing.Point(22, 35)
        Me.cmbLabelPrinter.Name = "cmbLabelPrinter"
        Me.cmbLabelPrinter.Size = New System.Drawing.Size(296, 31)
        Me.cmbLabelPrinter.TabIndex = 30
        Me.cmbLabelPrinter.Text = "(none)"
        '
        'cmdApply
        '
        Me.cmdApply.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdApply.ForeColor = System.Drawing.Color.Black
        Me.cmdApply.Location = New System.Drawing.Point(90, 459)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(113, 42)
        Me.cmdApply.TabIndex = 40
        Me.cmdApply.Text = "Apply"
        Me.cmdApply.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Location = New System.Drawing.Point(324, 459)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(113, 42)
        Me.cmdExit.TabIndex = 41
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'lblPrintJob
        '
        Me.lblPrintJob.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintJob.ForeColor = System.Drawing.Color.Maroon
        Me.lblPrintJob.Location = New System.Drawing.Point(51, 3)
        Me.lblPrintJob.Name = "lblPrintJob"
        Me.lblPrintJob.Size = New System.Drawing.Size(446, 23)
        Me.lblPrintJob.TabIndex = 42
        Me.lblPrintJob.Text = "Setup printer(s) for Print Notice job"
        Me.lblPrintJob.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 11.25!)
        Me.Label1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label1.Location = New System.Drawing.Point(222, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 20)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "set to zero to skip"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 11.25!)
        Me.Label3.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label3.Location = New System.Drawing.Point(222, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 20)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "set to zero to skip"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 11.25!)
        Me.Label4.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label4.Location = New System.Drawing.Point(222, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 20)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "set to zero to skip"
        '
        'PrinterSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(509, 513)
        Me.Controls.Add(Me.lblPrintJob)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.grbLabel)
        Me.Controls.Add(Me.grbReceipt)
        Me.Controls.Add(Me.grbLaser)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrinterSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Printer Setup for Particular Job"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbLaser.ResumeLayout(False)
        Me.grbLaser.PerformLayout()
        Me.grbReceipt.ResumeLayout(False)
        Me.grbReceipt.PerformLayout()
        Me.grbLabel.ResumeLayout(False)
        Me.grbLabel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents grbLaser As System.Windows.Forms.GroupBox
    Friend WithEvents cmbLaserPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtLaserCopies As System.Windows.Forms.TextBox
    Friend WithEvents grbReceipt As System.Windows.Forms.GroupBox
    Friend WithEvents txtReceiptCopies As System.Windows.Forms.TextBox
    Friend WithEvents cmbReceiptPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents grbLabel As System.Windows.Forms.GroupBox
    Friend WithEvents txtLabelCopies As System.Windows.Forms.TextBox
    Friend WithEvents cmbLabelPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents cmdApply As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents lblPrintJob As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
