<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangePassPhrase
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChangePassPhrase))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.gpbPassPhrase = New System.Windows.Forms.GroupBox
        Me.lblChangeTo = New System.Windows.Forms.Label
        Me.txtChangeTo = New System.Windows.Forms.TextBox
        Me.lblChangeFrom = New System.Windows.Forms.Label
        Me.txtChangeFrom = New System.Windows.Forms.TextBox
        Me.gpbAccount = New System.Windows.Forms.GroupBox
        Me.txtAccount = New System.Windows.Forms.TextBox
        Me.cmdApply = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbPassPhrase.SuspendLayout()
        Me.gpbAccount.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.dymo_endicia_logo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(180, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'gpbPassPhrase
        '
        Me.gpbPassPhrase.Controls.Add(Me.lblChangeTo)
        Me.gpbPassPhrase.Controls.Add(Me.txtChangeTo)
        Me.gpbPassPhrase.Controls.Add(Me.lblChangeFrom)
        Me.gpbPassPhrase.Controls.Add(Me.txtChangeFrom)
        Me.gpbPassPhrase.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbPassPhrase.ForeColor = System.Drawing.Color.RoyalBlue
        Me.gpbPassPhrase.Location = New System.Drawing.Point(12, 90)
        Me.gpbPassPhrase.Name = "gpbPassPhrase"
        Me.gpbPassPhrase.Size = New System.Drawing.Size(438, 254)
        Me.gpbPassPhrase.TabIndex = 6
        Me.gpbPassPhrase.TabStop = False
        Me.gpbPassPhrase.Text = "Change the Pass Phrase for your account:"
        '
        'lblChangeTo
        '
        Me.lblChangeTo.AutoSize = True
        Me.lblChangeTo.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChangeTo.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblChangeTo.Location = New System.Drawing.Point(11, 147)
        Me.lblChangeTo.Name = "lblChangeTo"
        Me.lblChangeTo.Size = New System.Drawing.Size(93, 23)
        Me.lblChangeTo.TabIndex = 35
        Me.lblChangeTo.Text = "Change to:"
        '
        'txtChangeTo
        '
        Me.txtChangeTo.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChangeTo.ForeColor = System.Drawing.Color.Purple
        Me.txtChangeTo.Location = New System.Drawing.Point(15, 176)
        Me.txtChangeTo.MaxLength = 63
        Me.txtChangeTo.Multiline = True
        Me.txtChangeTo.Name = "txtChangeTo"
        Me.txtChangeTo.Size = New System.Drawing.Size(406, 59)
        Me.txtChangeTo.TabIndex = 0
        Me.txtChangeTo.Text = "Very simple pass phrase Very simple pass phrase Very simple pas"
        '
        'lblChangeFrom
        '
        Me.lblChangeFrom.AutoSize = True
        Me.lblChangeFrom.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChangeFrom.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblChangeFrom.Location = New System.Drawing.Point(11, 39)
        Me.lblChangeFrom.Name = "lblChangeFrom"
        Me.lblChangeFrom.Size = New System.Drawing.Size(113, 23)
        Me.lblChangeFrom.TabIndex = 33
        Me.lblChangeFrom.Text = "Change from:"
        '
        'txtChangeFrom
        '
        Me.txtChangeFrom.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChangeFrom.ForeColor = System.Drawing.Color.Navy
        Me.txtChangeFrom.Location = New System.Drawing.Point(15, 68)
        Me.txtChangeFrom.MaxLength = 63
        Me.txtChangeFrom.Multiline = True
        Me.txtChangeFrom.Name = "txtChangeFrom"
        Me.txtChangeFrom.Size = New System.Drawing.Size(406, 59)
        Me.txtChangeFrom.TabIndex = 4
        Me.txtChangeFrom.Text = "Very simple pass phrase Very simple pass phrase Very simple pas"
        '
        'gpbAccount
        '
        Me.gpbAccount.Controls.Add(Me.txtAccount)
        Me.gpbAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbAccount.ForeColor = System.Drawing.Color.RoyalBlue
        Me.gpbAccount.Location = New System.Drawing.Point(254, 11)
        Me.gpbAccount.Name = "gpbAccount"
        Me.gpbAccount.Size = New System.Drawing.Size(158, 61)
        Me.gpbAccount.TabIndex = 7
        Me.gpbAccount.TabStop = False
        Me.gpbAccount.Text = "Account:"
        '
        'txtAccount
        '
        Me.txtAccount.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccount.ForeColor = System.Drawing.Color.Navy
        Me.txtAccount.Location = New System.Drawing.Point(18, 25)
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.Size = New System.Drawing.Size(120, 29)
        Me.txtAccount.TabIndex = 3
        Me.txtAccount.Text = "123456"
        '
        'cmdApply
        '
        Me.cmdApply.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdApply.ForeColor = System.Drawing.Color.Black
        Me.cmdApply.Location = New System.Drawing.Point(118, 354)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(213, 42)
        Me.cmdApply.TabIndex = 1
        Me.cmdApply.Text = "Change Pass Phrase"
        Me.cmdApply.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Location = New System.Drawing.Point(483, 354)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(169, 42)
        Me.cmdExit.TabIndex = 2
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox3.Location = New System.Drawing.Point(456, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 332)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Note:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label2.Location = New System.Drawing.Point(11, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(259, 300)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'ChangePassPhrase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(748, 408)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.gpbAccount)
        Me.Controls.Add(Me.gpbPassPhrase)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChangePassPhrase"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change Pass Phrase"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbPassPhrase.ResumeLayout(False)
        Me.gpbPassPhrase.PerformLayout()
        Me.gpbAccount.ResumeLayout(False)
        Me.gpbAccount.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents gpbPassPhrase As System.Windows.Forms.GroupBox
    Friend WithEvents txtChangeFrom As System.Windows.Forms.TextBox
    Friend WithEvents gpbAccount As System.Windows.Forms.GroupBox
    Friend WithEvents txtAccount As System.Windows.Forms.TextBox
    Friend WithEvents lblChangeTo As System.Windows.Forms.Label
    Friend WithEvents txtChangeTo As System.Windows.Forms.TextBox
    Friend WithEvents lblChangeFrom As System.Windows.Forms.Label
    Friend WithEvents cmdApply As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
