<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContentsExplanation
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdApply = New System.Windows.Forms.Button
        Me.gpbPassPhrase = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtExplanation = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optDonation = New System.Windows.Forms.RadioButton
        Me.optReturnedGoods = New System.Windows.Forms.RadioButton
        Me.optMerchandise = New System.Windows.Forms.RadioButton
        Me.optOther = New System.Windows.Forms.RadioButton
        Me.optGift = New System.Windows.Forms.RadioButton
        Me.optSample = New System.Windows.Forms.RadioButton
        Me.optDocuments = New System.Windows.Forms.RadioButton
        Me.GroupBox3.SuspendLayout()
        Me.gpbPassPhrase.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox3.Location = New System.Drawing.Point(456, 13)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 332)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Note:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label2.Location = New System.Drawing.Point(11, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(263, 239)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Value of Returned Goods is not available for labels using Form 2976"
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Location = New System.Drawing.Point(483, 355)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(169, 42)
        Me.cmdExit.TabIndex = 2
        Me.cmdExit.Text = "Cancel"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdApply
        '
        Me.cmdApply.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdApply.ForeColor = System.Drawing.Color.Black
        Me.cmdApply.Location = New System.Drawing.Point(141, 355)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(169, 42)
        Me.cmdApply.TabIndex = 1
        Me.cmdApply.Text = "Apply"
        Me.cmdApply.UseVisualStyleBackColor = True
        '
        'gpbPassPhrase
        '
        Me.gpbPassPhrase.Controls.Add(Me.Label1)
        Me.gpbPassPhrase.Controls.Add(Me.Label4)
        Me.gpbPassPhrase.Controls.Add(Me.txtExplanation)
        Me.gpbPassPhrase.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbPassPhrase.ForeColor = System.Drawing.Color.RoyalBlue
        Me.gpbPassPhrase.Location = New System.Drawing.Point(12, 217)
        Me.gpbPassPhrase.Name = "gpbPassPhrase"
        Me.gpbPassPhrase.Size = New System.Drawing.Size(438, 128)
        Me.gpbPassPhrase.TabIndex = 40
        Me.gpbPassPhrase.TabStop = False
        Me.gpbPassPhrase.Text = "Explanation of the customs items:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label1.Location = New System.Drawing.Point(22, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(214, 20)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Required if ContentsType is Other:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label4.Location = New System.Drawing.Point(127, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(171, 20)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Max length is 25 characters"
        '
        'txtExplanation
        '
        Me.txtExplanation.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExplanation.ForeColor = System.Drawing.Color.Navy
        Me.txtExplanation.Location = New System.Drawing.Point(87, 63)
        Me.txtExplanation.MaxLength = 25
        Me.txtExplanation.Name = "txtExplanation"
        Me.txtExplanation.Size = New System.Drawing.Size(253, 29)
        Me.txtExplanation.TabIndex = 0
        Me.txtExplanation.Text = "Explanation of the custom"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.dymo_endicia_logo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(180, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 37
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optDonation)
        Me.GroupBox1.Controls.Add(Me.optReturnedGoods)
        Me.GroupBox1.Controls.Add(Me.optMerchandise)
        Me.GroupBox1.Controls.Add(Me.optOther)
        Me.GroupBox1.Controls.Add(Me.optGift)
        Me.GroupBox1.Controls.Add(Me.optSample)
        Me.GroupBox1.Controls.Add(Me.optDocuments)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 84)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(438, 127)
        Me.GroupBox1.TabIndex = 43
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Category of the customs items:"
        '
        'optDonation
        '
        Me.optDonation.AutoSize = True
        Me.optDonation.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDonation.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.optDonation.Location = New System.Drawing.Point(17, 91)
        Me.optDonation.Name = "optDonation"
        Me.optDonation.Size = New System.Drawing.Size(202, 27)
        Me.optDonation.TabIndex = 5
        Me.optDonation.TabStop = True
        Me.optDonation.Text = "Humanitarian Donation"
        Me.optDonation.UseVisualStyleBackColor = True
        '
        'optReturnedGoods
        '
        Me.optReturnedGoods.AutoSize = True
        Me.optReturnedGoods.Enabled = False
        Me.optReturnedGoods.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optReturnedGoods.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.optReturnedGoods.Location = New System.Drawing.Point(279, 25)
        Me.optReturnedGoods.Name = "optReturnedGoods"
        Me.optReturnedGoods.Size = New System.Drawing.Size(153, 27)
        Me.optReturnedGoods.TabIndex = 8
        Me.optReturnedGoods.TabStop = True
        Me.optReturnedGoods.Text = "Returned Goods"
        Me.optReturnedGoods.UseVisualStyleBackColor = True
        '
        'optMerchandise
        '
        Me.optMerchandise.AutoSize = True
        Me.optMerchandise.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMerchandise.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.optMerchandise.Location = New System.Drawing.Point(131, 58)
        Me.optMerchandise.Name = "optMerchandise"
        Me.optMerchandise.Size = New System.Drawing.Size(126, 27)
        Me.optMerchandise.TabIndex = 7
        Me.optMerchandise.TabStop = True
        Me.optMerchandise.Text = "Merchandise"
        Me.optMerchandise.UseVisualStyleBackColor = True
        '
        'optOther
        '
        Me.optOther.AutoSize = True
        Me.optOther.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optOther.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.optOther.Location = New System.Drawing.Point(279, 58)
        Me.optOther.Name = "optOther"
        Me.optOther.Size = New System.Drawing.Size(70, 27)
        Me.optOther.TabIndex = 9
        Me.optOther.TabStop = True
        Me.optOther.Text = "Other"
        Me.optOther.UseVisualStyleBackColor = True
        '
        'optGift
        '
        Me.optGift.AutoSize = True
        Me.optGift.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGift.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.optGift.Location = New System.Drawing.Point(17, 25)
        Me.optGift.Name = "optGift"
        Me.optGift.Size = New System.Drawing.Size(54, 27)
        Me.optGift.TabIndex = 3
        Me.optGift.TabStop = True
        Me.optGift.Text = "Gift"
        Me.optGift.UseVisualStyleBackColor = True
        '
        'optSample
        '
        Me.optSample.AutoSize = True
        Me.optSample.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSample.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.optSample.Location = New System.Drawing.Point(17, 58)
        Me.optSample.Name = "optSample"
        Me.optSample.Size = New System.Drawing.Size(84, 27)
        Me.optSample.TabIndex = 4
        Me.optSample.TabStop = True
        Me.optSample.Text = "Sample"
        Me.optSample.UseVisualStyleBackColor = True
        '
        'optDocuments
        '
        Me.optDocuments.AutoSize = True
        Me.optDocuments.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDocuments.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.optDocuments.Location = New System.Drawing.Point(131, 25)
        Me.optDocuments.Name = "optDocuments"
        Me.optDocuments.Size = New System.Drawing.Size(115, 27)
        Me.optDocuments.TabIndex = 6
        Me.optDocuments.TabStop = True
        Me.optDocuments.Text = "Documents"
        Me.optDocuments.UseVisualStyleBackColor = True
        '
        'ContentsExplanation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(748, 408)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.gpbPassPhrase)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ContentsExplanation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contents Explanation"
        Me.GroupBox3.ResumeLayout(False)
        Me.gpbPassPhrase.ResumeLayout(False)
        Me.gpbPassPhrase.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdApply As System.Windows.Forms.Button
    Friend WithEvents gpbPassPhrase As System.Windows.Forms.GroupBox
    Friend WithEvents txtExplanation As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents optDonation As System.Windows.Forms.RadioButton
    Friend WithEvents optReturnedGoods As System.Windows.Forms.RadioButton
    Friend WithEvents optMerchandise As System.Windows.Forms.RadioButton
    Friend WithEvents optOther As System.Windows.Forms.RadioButton
    Friend WithEvents optGift As System.Windows.Forms.RadioButton
    Friend WithEvents optSample As System.Windows.Forms.RadioButton
    Friend WithEvents optDocuments As System.Windows.Forms.RadioButton
End Class
