<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddressValidation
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
        Me.cmdResubmit = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblVerificationCodes = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdApply = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkVerifiedResidential = New System.Windows.Forms.CheckBox
        Me.chkOriginalResidential = New System.Windows.Forms.CheckBox
        Me.txtOriginalZip = New System.Windows.Forms.TextBox
        Me.txtOriginalState = New System.Windows.Forms.TextBox
        Me.txtOriginalCity = New System.Windows.Forms.TextBox
        Me.txtOriginalAddr2 = New System.Windows.Forms.TextBox
        Me.txtOriginalAddr1 = New System.Windows.Forms.TextBox
        Me.txtVerifiedZip = New System.Windows.Forms.TextBox
        Me.txtVerifiedState = New System.Windows.Forms.TextBox
        Me.txtVerifiedCity = New System.Windows.Forms.TextBox
        Me.txtVerifiedAddr2 = New System.Windows.Forms.TextBox
        Me.txtVerifiedAddr1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.picEndicia = New System.Windows.Forms.PictureBox
        Me.picFedEx = New System.Windows.Forms.PictureBox
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.picEndicia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFedEx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdResubmit
        '
        Me.cmdResubmit.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdResubmit.ForeColor = System.Drawing.Color.Black
        Me.cmdResubmit.Location = New System.Drawing.Point(508, 350)
        Me.cmdResubmit.Name = "cmdResubmit"
        Me.cmdResubmit.Size = New System.Drawing.Size(169, 42)
        Me.cmdResubmit.TabIndex = 56
        Me.cmdResubmit.Text = "Dial-A-Zip"
        Me.cmdResubmit.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblVerificationCodes)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox3.Location = New System.Drawing.Point(452, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 332)
        Me.GroupBox3.TabIndex = 55
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Verification Codes:"
        '
        'lblVerificationCodes
        '
        Me.lblVerificationCodes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerificationCodes.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblVerificationCodes.Location = New System.Drawing.Point(11, 33)
        Me.lblVerificationCodes.Name = "lblVerificationCodes"
        Me.lblVerificationCodes.Size = New System.Drawing.Size(259, 289)
        Me.lblVerificationCodes.TabIndex = 34
        Me.lblVerificationCodes.Text = "No codes were returned..."
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Location = New System.Drawing.Point(38, 350)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(169, 42)
        Me.cmdExit.TabIndex = 52
        Me.cmdExit.Text = "Use Original"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdApply
        '
        Me.cmdApply.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdApply.ForeColor = System.Drawing.Color.Black
        Me.cmdApply.Location = New System.Drawing.Point(253, 350)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(169, 42)
        Me.cmdApply.TabIndex = 51
        Me.cmdApply.Text = "Use Verified"
        Me.cmdApply.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkVerifiedResidential)
        Me.GroupBox2.Controls.Add(Me.chkOriginalResidential)
        Me.GroupBox2.Controls.Add(Me.txtOriginalZip)
        Me.GroupBox2.Controls.Add(Me.txtOriginalState)
        Me.GroupBox2.Controls.Add(Me.txtOriginalCity)
        Me.GroupBox2.Controls.Add(Me.txtOriginalAddr2)
        Me.GroupBox2.Controls.Add(Me.txtOriginalAddr1)
        Me.GroupBox2.Controls.Add(Me.txtVerifiedZip)
        Me.GroupBox2.Controls.Add(Me.txtVerifiedState)
        Me.GroupBox2.Controls.Add(Me.txtVerifiedCity)
        Me.GroupBox2.Controls.Add(Me.txtVerifiedAddr2)
        Me.GroupBox2.Controls.Add(Me.txtVerifiedAddr1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 66)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(438, 274)
        Me.GroupBox2.TabIndex = 54
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Compare two Addresses:"
        '
        'chkVerifiedResidential
        '
        Me.chkVerifiedResidential.AutoSize = True
        Me.chkVerifiedResidential.BackColor = System.Drawing.SystemColors.Control
        Me.chkVerifiedResidential.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVerifiedResidential.ForeColor = System.Drawing.Color.Purple
        Me.chkVerifiedResidential.Location = New System.Drawing.Point(269, 234)
        Me.chkVerifiedResidential.Name = "chkVerifiedResidential"
        Me.chkVerifiedResidential.Size = New System.Drawing.Size(113, 27)
        Me.chkVerifiedResidential.TabIndex = 43
        Me.chkVerifiedResidential.Text = "Residential"
        Me.chkVerifiedResidential.UseVisualStyleBackColor = False
        '
        'chkOriginalResidential
        '
        Me.chkOriginalResidential.AutoSize = True
        Me.chkOriginalResidential.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOriginalResidential.ForeColor = System.Drawing.Color.Navy
        Me.chkOriginalResidential.Location = New System.Drawing.Point(54, 234)
        Me.chkOriginalResidential.Name = "chkOriginalResidential"
        Me.chkOriginalResidential.Size = New System.Drawing.Size(113, 27)
        Me.chkOriginalResidential.TabIndex = 49
        Me.chkOriginalResidential.Text = "Residential"
        Me.chkOriginalResidential.UseVisualStyleBackColor = True
        '
        'txtOriginalZip
        '
        Me.txtOriginalZip.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOriginalZip.ForeColor = System.Drawing.Color.Navy
        Me.txtOriginalZip.Location = New System.Drawing.Point(101, 189)
        Me.txtOriginalZip.Name = "txtOriginalZip"
        Me.txtOriginalZip.Size = New System.Drawing.Size(112, 29)
        Me.txtOriginalZip.TabIndex = 48
        Me.txtOriginalZip.Text = "Zip"
        '
        'txtOriginalState
        '
        Me.txtOriginalState.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOriginalState.ForeColor = System.Drawing.Color.Navy
        Me.txtOriginalState.Location = New System.Drawing.Point(6, 189)
        Me.txtOriginalState.Name = "txtOriginalState"
        Me.txtOriginalState.Size = New System.Drawing.Size(79, 29)
        Me.txtOriginalState.TabIndex = 47
        Me.txtOriginalState.Text = "State"
        '
        'txtOriginalCity
        '
        Me.txtOriginalCity.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOriginalCity.ForeColor = System.Drawing.Color.Navy
        Me.txtOriginalCity.Location = New System.Drawing.Point(6, 154)
        Me.txtOriginalCity.Name = "txtOriginalCity"
        Me.txtOriginalCity.Size = New System.Drawing.Size(207, 29)
        Me.txtOriginalCity.TabIndex = 46
        Me.txtOriginalCity.Text = "City"
        '
        'txtOriginalAddr2
        '
        Me.txtOriginalAddr2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOriginalAddr2.ForeColor = System.Drawing.Color.Navy
        Me.txtOriginalAddr2.Location = New System.Drawing.Point(6, 119)
        Me.txtOriginalAddr2.Name = "txtOriginalAddr2"
        Me.txtOriginalAddr2.Size = New System.Drawing.Size(207, 29)
        Me.txtOriginalAddr2.TabIndex = 45
        Me.txtOriginalAddr2.Text = "Address 2"
        '
        'txtOriginalAddr1
        '
        Me.txtOriginalAddr1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOriginalAddr1.ForeColor = System.Drawing.Color.Navy
        Me.txtOriginalAddr1.Location = New System.Drawing.Point(6, 84)
        Me.txtOriginalAddr1.Name = "txtOriginalAddr1"
        Me.txtOriginalAddr1.Size = New System.Drawing.Size(207, 29)
        Me.txtOriginalAddr1.TabIndex = 44
        Me.txtOriginalAddr1.Text = "Address 1"
        '
        'txtVerifiedZip
        '
        Me.txtVerifiedZip.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVerifiedZip.ForeColor = System.Drawing.Color.Purple
        Me.txtVerifiedZip.Location = New System.Drawing.Point(320, 189)
        Me.txtVerifiedZip.Name = "txtVerifiedZip"
        Me.txtVerifiedZip.Size = New System.Drawing.Size(112, 29)
        Me.txtVerifiedZip.TabIndex = 42
        Me.txtVerifiedZip.Text = "Zip"
        '
        'txtVerifiedState
        '
        Me.txtVerifiedState.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVerifiedState.ForeColor = System.Drawing.Color.Purple
        Me.txtVerifiedState.Location = New System.Drawing.Point(225, 189)
        Me.txtVerifiedState.Name = "txtVerifiedState"
        Me.txtVerifiedState.Size = New System.Drawing.Size(79, 29)
        Me.txtVerifiedState.TabIndex = 41
        Me.txtVerifiedState.Text = "State"
        '
        'txtVerifiedCity
        '
        Me.txtVerifiedCity.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVerifiedCity.ForeColor = System.Drawing.Color.Purple
        Me.txtVerifiedCity.Location = New System.Drawing.Point(225, 154)
        Me.txtVerifiedCity.Name = "txtVerifiedCity"
        Me.txtVerifiedCity.Size = New System.Drawing.Size(207, 29)
        Me.txtVerifiedCity.TabIndex = 40
        Me.txtVerifiedCity.Text = "City"
        '
        'txtVerifiedAddr2
        '
        Me.txtVerifiedAddr2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVerifiedAddr2.ForeColor = System.Drawing.Color.Purple
        Me.txtVerifiedAddr2.Location = New System.Drawing.Point(225, 119)
        Me.txtVerifiedAddr2.Name = "txtVerifiedAddr2"
        Me.txtVerifiedAddr2.Size = New System.Drawing.Size(207, 29)
        Me.txtVerifiedAddr2.TabIndex = 39
        Me.txtVerifiedAddr2.Text = "Address 2"
        '
        'txtVerifiedAddr1
        '
        Me.txtVerifiedAddr1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtVerifiedAddr1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVerifiedAddr1.ForeColor = System.Drawing.Color.Purple
        Me.txtVerifiedAddr1.Location = New System.Drawing.Point(225, 84)
        Me.txtVerifiedAddr1.Name = "txtVerifiedAddr1"
        Me.txtVerifiedAddr1.Size = New System.Drawing.Size(207, 29)
        Me.txtVerifiedAddr1.TabIndex = 38
        Me.txtVerifiedAddr1.Text = "Address 1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label1.Location = New System.Drawing.Point(282, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 23)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Verified:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label6.Location = New System.Drawing.Point(50, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 23)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Original:"
        '
        'picEndicia
        '
        Me.picEndicia.Image = My.Resources.Resources.dymo_endicia_logo
        Me.picEndicia.Location = New System.Drawing.Point(14, 8)
        Me.picEndicia.Name = "picEndicia"
        Me.picEndicia.Size = New System.Drawing.Size(180, 51)
        Me.picEndicia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picEndicia.TabIndex = 57
        Me.picEndicia.TabStop = False
        Me.picEndicia.Visible = False
        '
        'picFedEx
        '
        Me.picFedEx.Image = My.Resources.Resources.logo_header_fedex
        Me.picFedEx.Location = New System.Drawing.Point(33, 18)
        Me.picFedEx.Name = "picFedEx"
        Me.picFedEx.Size = New System.Drawing.Size(92, 26)
        Me.picFedEx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picFedEx.TabIndex = 53
        Me.picFedEx.TabStop = False
        '
        'AddressValidation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 400)
        Me.Controls.Add(Me.cmdResubmit)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.picFedEx)
        Me.Controls.Add(Me.picEndicia)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddressValidation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Address Validation"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.picEndicia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFedEx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdResubmit As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblVerificationCodes As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdApply As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkVerifiedResidential As System.Windows.Forms.CheckBox
    Friend WithEvents chkOriginalResidential As System.Windows.Forms.CheckBox
    Friend WithEvents txtOriginalZip As System.Windows.Forms.TextBox
    Friend WithEvents txtOriginalState As System.Windows.Forms.TextBox
    Friend WithEvents txtOriginalCity As System.Windows.Forms.TextBox
    Friend WithEvents txtOriginalAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOriginalAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVerifiedZip As System.Windows.Forms.TextBox
    Friend WithEvents txtVerifiedState As System.Windows.Forms.TextBox
    Friend WithEvents txtVerifiedCity As System.Windows.Forms.TextBox
    Friend WithEvents txtVerifiedAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVerifiedAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents picFedEx As System.Windows.Forms.PictureBox
    Friend WithEvents picEndicia As System.Windows.Forms.PictureBox
End Class
