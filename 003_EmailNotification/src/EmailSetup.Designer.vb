<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmailSetup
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
        Me.grb = New System.Windows.Forms.GroupBox
        Me.cmdOpenLog = New System.Windows.Forms.Button
        Me.chkEmailLog = New System.Windows.Forms.CheckBox
        Me.chkEmailCopy = New System.Windows.Forms.CheckBox
        Me.chkShowPassword = New System.Windows.Forms.CheckBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkEncryptedConnection = New System.Windows.Forms.CheckBox
        Me.cmdHowToSMTP = New System.Windows.Forms.Button
        Me.cmdTestSMTP = New System.Windows.Forms.Button
        Me.cmdSaveSMTP = New System.Windows.Forms.Button
        Me.txtPort = New System.Windows.Forms.TextBox
        Me.txtServer = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdSaveSubject = New System.Windows.Forms.Button
        Me.cmdTestEmail = New System.Windows.Forms.Button
        Me.cmdResetFile = New System.Windows.Forms.Button
        Me.cmdEditFile = New System.Windows.Forms.Button
        Me.cmbFileName = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.grb.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grb
        '
        Me.grb.Controls.Add(Me.cmdOpenLog)
        Me.grb.Controls.Add(Me.chkEmailLog)
        Me.grb.Controls.Add(Me.chkEmailCopy)
        Me.grb.Controls.Add(Me.chkShowPassword)
        Me.grb.Controls.Add(Me.txtPassword)
        Me.grb.Controls.Add(Me.txtUserName)
        Me.grb.Controls.Add(Me.Label1)
        Me.grb.Controls.Add(Me.Label6)
        Me.grb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grb.ForeColor = System.Drawing.Color.RoyalBlue
        Me.grb.Location = New System.Drawing.Point(12, 12)
        Me.grb.Name = "grb"
        Me.grb.Size = New System.Drawing.Size(384, 177)
        Me.grb.TabIndex = 37
        Me.grb.TabStop = False
        Me.grb.Text = "Account Credentials:"
        '
        'cmdOpenLog
        '
        Me.cmdOpenLog.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpenLog.ForeColor = System.Drawing.Color.Black
        Me.cmdOpenLog.Location = New System.Drawing.Point(242, 133)
        Me.cmdOpenLog.Name = "cmdOpenLog"
        Me.cmdOpenLog.Size = New System.Drawing.Size(121, 34)
        Me.cmdOpenLog.TabIndex = 63
        Me.cmdOpenLog.Text = "Open Log"
        Me.cmdOpenLog.UseVisualStyleBackColor = True
        '
        'chkEmailLog
        '
        Me.chkEmailLog.AutoSize = True
        Me.chkEmailLog.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEmailLog.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.chkEmailLog.Location = New System.Drawing.Point(26, 139)
        Me.chkEmailLog.Name = "chkEmailLog"
        Me.chkEmailLog.Size = New System.Drawing.Size(210, 24)
        Me.chkEmailLog.TabIndex = 62
        Me.chkEmailLog.Text = "Keep a Log of Email Notifications"
        Me.chkEmailLog.UseVisualStyleBackColor = True
        '
        'chkEmailCopy
        '
        Me.chkEmailCopy.AutoSize = True
        Me.chkEmailCopy.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEmailCopy.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.chkEmailCopy.Location = New System.Drawing.Point(26, 107)
        Me.chkEmailCopy.Name = "chkEmailCopy"
        Me.chkEmailCopy.Size = New System.Drawing.Size(345, 24)
        Me.chkEmailCopy.TabIndex = 61
        Me.chkEmailCopy.Text = "Always send a copy of Notification to the above User Email"
        Me.chkEmailCopy.UseVisualStyleBackColor = True
        '
        'chkShowPassword
        '
        Me.chkShowPassword.AutoSize = True
        Me.chkShowPassword.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowPassword.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.chkShowPassword.Location = New System.Drawing.Point(284, 72)
        Me.chkShowPassword.Name = "chkShowPassword"
        Me.chkShowPassword.Size = New System.Drawing.Size(79, 24)
        Me.chkShowPassword.TabIndex = 60
        Me.chkShowPassword.Text = "show text"
        Me.chkShowPassword.UseVisualStyleBackColor = True
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.ForeColor = System.Drawing.Color.Navy
        Me.txtPassword.Location = New System.Drawing.Point(118, 69)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(160, 29)
        Me.txtPassword.TabIndex = 36
        Me.txtPassword.Text = "YOUR_PASSWORD"
        '
        'txtUserName
        '
        Me.txtUserName.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.ForeColor = System.Drawing.Color.Navy
        Me.txtUserName.Location = New System.Drawing.Point(118, 30)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(246, 29)
        Me.txtUserName.TabIndex = 35
        Me.txtUserName.Text = "user@mail.example"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label1.Location = New System.Drawing.Point(22, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 23)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Password:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label6.Location = New System.Drawing.Point(17, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 23)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "User Email:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkEncryptedConnection)
        Me.GroupBox1.Controls.Add(Me.cmdHowToSMTP)
        Me.GroupBox1.Controls.Add(Me.cmdTestSMTP)
        Me.GroupBox1.Controls.Add(Me.cmdSaveSMTP)
        Me.GroupBox1.Controls.Add(Me.txtPort)
        Me.GroupBox1.Controls.Add(Me.txtServer)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox1.Location = New System.Drawing.Point(411, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(348, 177)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Outgoing Mail (SMTP) Settings:"
        '
        'chkEncryptedConnection
        '
        Me.chkEncryptedConnection.AutoSize = True
        Me.chkEncryptedConnection.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEncryptedConnection.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.chkEncryptedConnection.Location = New System.Drawing.Point(169, 74)
        Me.chkEncryptedConnection.Name = "chkEncryptedConnection"
        Me.chkEncryptedConnection.Size = New System.Drawing.Size(147, 24)
        Me.chkEncryptedConnection.TabIndex = 61
        Me.chkEncryptedConnection.Text = "encrypted connection"
        Me.chkEncryptedConnection.UseVisualStyleBackColor = True
        '
        'cmdHowToSMTP
        '
        Me.cmdHowToSMTP.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHowToSMTP.ForeColor = System.Drawing.Color.Black
        Me.cmdHowToSMTP.Location = New System.Drawing.Point(288, 27)
        Me.cmdHowToSMTP.Name = "cmdHowToSMTP"
        Me.cmdHowToSMTP.Size = New System.Drawing.Size(41, 34)
        Me.cmdHowToSMTP.TabIndex = 35
        Me.cmdHowToSMTP.Text = "?"
        Me.cmdHowToSMTP.UseVisualStyleBackColor = True
        '
        'cmdTestSMTP
        '
        Me.cmdTestSMTP.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestSMTP.ForeColor = System.Drawing.Color.Black
        Me.cmdTestSMTP.Location = New System.Drawing.Point(144, 114)
        Me.cmdTestSMTP.Name = "cmdTestSMTP"
        Me.cmdTestSMTP.Size = New System.Drawing.Size(84, 34)
        Me.cmdTestSMTP.TabIndex = 2
        Me.cmdTestSMTP.Text = "Test"
        Me.cmdTestSMTP.UseVisualStyleBackColor = True
        '
        'cmdSaveSMTP
        '
        Me.cmdSaveSMTP.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveSMTP.ForeColor = System.Drawing.Color.Black
        Me.cmdSaveSMTP.Location = New System.Drawing.Point(247, 114)
        Me.cmdSaveSMTP.Name = "cmdSaveSMTP"
        Me.cmdSaveSMTP.Size = New System.Drawing.Size(82, 34)
        Me.cmdSaveSMTP.TabIndex = 3
        Me.cmdSaveSMTP.Text = "Save"
        Me.cmdSaveSMTP.UseVisualStyleBackColor = True
        '
        'txtPort
        '
        Me.txtPort.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort.ForeColor = System.Drawing.Color.Navy
        Me.txtPort.Location = New System.Drawing.Point(87, 69)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(65, 29)
        Me.txtPort.TabIndex = 1
        Me.txtPort.Text = "587"
        '
        'txtServer
        '
        Me.txtServer.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServer.ForeColor = System.Drawing.Color.Navy
        Me.txtServer.Location = New System.Drawing.Point(87, 30)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(201, 29)
        Me.txtServer.TabIndex = 0
        Me.txtServer.Text = "smtp-mail.outlook.com"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label2.Location = New System.Drawing.Point(35, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 23)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Port:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label3.Location = New System.Drawing.Point(17, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 23)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Server:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdSaveSubject)
        Me.GroupBox2.Controls.Add(Me.cmdTestEmail)
        Me.GroupBox2.Controls.Add(Me.cmdResetFile)
        Me.GroupBox2.Controls.Add(Me.cmdEditFile)
        Me.GroupBox2.Controls.Add(Me.cmbFileName)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox2.Location = New System.Drawing.Point(13, 206)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(747, 130)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Available Email Notifications:"
        '
        'cmdSaveSubject
        '
        Me.cmdSaveSubject.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveSubject.ForeColor = System.Drawing.Color.Black
        Me.cmdSaveSubject.Location = New System.Drawing.Point(93, 79)
        Me.cmdSaveSubject.Name = "cmdSaveSubject"
        Me.cmdSaveSubject.Size = New System.Drawing.Size(185, 34)
        Me.cmdSaveSubject.TabIndex = 6
        Me.cmdSaveSubject.Text = "Update Subject"
        Me.cmdSaveSubject.UseVisualStyleBackColor = True
        '
        'cmdTestEmail
        '
        Me.cmdTestEmail.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestEmail.ForeColor = System.Drawing.Color.Black
        Me.cmdTestEmail.Location = New System.Drawing.Point(305, 79)
        Me.cmdTestEmail.Name = "cmdTestEmail"
        Me.cmdTestEmail.Size = New System.Drawing.Size(205, 34)
        Me.cmdTestEmail.TabIndex = 7
        Me.cmdTestEmail.Text = "Send Test Email"
        Me.cmdTestEmail.UseVisualStyleBackColor = True
        '
        'cmdResetFile
        '
        Me.cmdResetFile.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdResetFile.ForeColor = System.Drawing.Color.Black
        Me.cmdResetFile.Location = New System.Drawing.Point(543, 79)
        Me.cmdResetFile.Name = "cmdResetFile"
        Me.cmdResetFile.Size = New System.Drawing.Size(185, 34)
        Me.cmdResetFile.TabIndex = 8
        Me.cmdResetFile.Text = "Restore Email Body"
        Me.cmdResetFile.UseVisualStyleBackColor = True
        '
        'cmdEditFile
        '
        Me.cmdEditFile.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEditFile.ForeColor = System.Drawing.Color.Black
        Me.cmdEditFile.Location = New System.Drawing.Point(543, 27)
        Me.cmdEditFile.Name = "cmdEditFile"
        Me.cmdEditFile.Size = New System.Drawing.Size(185, 34)
        Me.cmdEditFile.TabIndex = 5
        Me.cmdEditFile.Text = "Edit Email Body"
        Me.cmdEditFile.UseVisualStyleBackColor = True
        '
        'cmbFileName
        '
        Me.cmbFileName.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFileName.ForeColor = System.Drawing.Color.Navy
        Me.cmbFileName.FormattingEnabled = True
        Me.cmbFileName.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbFileName.Location = New System.Drawing.Point(93, 30)
        Me.cmbFileName.Name = "cmbFileName"
        Me.cmbFileName.Size = New System.Drawing.Size(417, 31)
        Me.cmbFileName.TabIndex = 4
        Me.cmbFileName.Text = "You have a package in your Mailbox"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label5.Location = New System.Drawing.Point(15, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 23)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Subject:"
        '
        'EmailSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 350)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grb)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EmailSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Email Setup"
        Me.grb.ResumeLayout(False)
        Me.grb.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grb As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbFileName As System.Windows.Forms.ComboBox
    Friend WithEvents cmdEditFile As System.Windows.Forms.Button
    Friend WithEvents cmdSaveSMTP As System.Windows.Forms.Button
    Friend WithEvents cmdResetFile As System.Windows.Forms.Button
    Friend WithEvents cmdTestSMTP As System.Windows.Forms.Button
    Friend WithEvents cmdTestEmail As System.Windows.Forms.Button
    Friend WithEvents chkShowPassword As System.Windows.Forms.CheckBox
    Friend WithEvents cmdSaveSubject As System.Windows.Forms.Button
    Friend WithEvents cmdHowToSMTP As System.Windows.Forms.Button
    Friend WithEvents chkEncryptedConnection As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmailCopy As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOpenLog As System.Windows.Forms.Button
    Friend WithEvents chkEmailLog As System.Windows.Forms.CheckBox
End Class
