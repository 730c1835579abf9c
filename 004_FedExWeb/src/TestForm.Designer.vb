<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestForm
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
        Me.cmdShip = New System.Windows.Forms.Button
        Me.cmdPrint2Debug = New System.Windows.Forms.Button
        Me.cmdRate = New System.Windows.Forms.Button
        Me.cmdTestResponse = New System.Windows.Forms.Button
        Me.cmdRateOne = New System.Windows.Forms.Button
        Me.cmdCreateOpenShip = New System.Windows.Forms.Button
        Me.cmdDeleteOpenShip = New System.Windows.Forms.Button
        Me.cmdAddToOpenShip = New System.Windows.Forms.Button
        Me.cmdEditToOpenShip = New System.Windows.Forms.Button
        Me.cmdDeleteFromOpenShip = New System.Windows.Forms.Button
        Me.cmdConfirmOpenShip = New System.Windows.Forms.Button
        Me.cmdReadRequestFile = New System.Windows.Forms.Button
        Me.cmdValidateAddress = New System.Windows.Forms.Button
        Me.cmdDeletePackage = New System.Windows.Forms.Button
        Me.cmdRegisterUser = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdShip
        '
        Me.cmdShip.Location = New System.Drawing.Point(219, 76)
        Me.cmdShip.Name = "cmdShip"
        Me.cmdShip.Size = New System.Drawing.Size(159, 31)
        Me.cmdShip.TabIndex = 0
        Me.cmdShip.Text = "Ship A Package"
        Me.cmdShip.UseVisualStyleBackColor = True
        '
        'cmdPrint2Debug
        '
        Me.cmdPrint2Debug.Location = New System.Drawing.Point(29, 12)
        Me.cmdPrint2Debug.Name = "cmdPrint2Debug"
        Me.cmdPrint2Debug.Size = New System.Drawing.Size(159, 31)
        Me.cmdPrint2Debug.TabIndex = 1
        Me.cmdPrint2Debug.Text = "Is _Debug.Print Works?"
        Me.cmdPrint2Debug.UseVisualStyleBackColor = True
        '
        'cmdRate
        '
        Me.cmdRate.Location = New System.Drawing.Point(29, 76)
        Me.cmdRate.Name = "cmdRate"
        Me.cmdRate.Size = New System.Drawing.Size(159, 31)
        Me.cmdRate.TabIndex = 2
        Me.cmdRate.Text = "Rate a Package"
        Me.cmdRate.UseVisualStyleBackColor = True
        '
        'cmdTestResponse
        '
        Me.cmdTestResponse.Location = New System.Drawing.Point(219, 12)
        Me.cmdTestResponse.Name = "cmdTestResponse"
        Me.cmdTestResponse.Size = New System.Drawing.Size(159, 29)
        Me.cmdTestResponse.TabIndex = 3
        Me.cmdTestResponse.Text = "Read Response from File"
        Me.cmdTestResponse.UseVisualStyleBackColor = True
        '
        'cmdRateOne
        '
        Me.cmdRateOne.Location = New System.Drawing.Point(29, 113)
        Me.cmdRateOne.Name = "cmdRateOne"
        Me.cmdRateOne.Size = New System.Drawing.Size(159, 31)
        Me.cmdRateOne.TabIndex = 4
        Me.cmdRateOne.Text = "One Rate a Package"
        Me.cmdRateOne.UseVisualStyleBackColor = True
        '
        'cmdCreateOpenShip
        '
        Me.cmdCreateOpenShip.Location = New System.Drawing.Point(29, 221)
        Me.cmdCreateOpenShip.Name = "cmdCreateOpenShip"
        Me.cmdCreateOpenShip.Size = New System.Drawing.Size(159, 31)
        Me.cmdCreateOpenShip.TabIndex = 6
        Me.cmdCreateOpenShip.Text = "Create Open Shipment"
        Me.cmdCreateOpenShip.UseVisualStyleBackColor = True
        '
        'cmdDeleteOpenShip
        '
        Me.cmdDeleteOpenShip.Location = New System.Drawing.Point(29, 258)
        Me.cmdDeleteOpenShip.Name = "cmdDeleteOpenShip"
        Me.cmdDeleteOpenShip.Size = New System.Drawing.Size(159, 31)
        Me.cmdDeleteOpenShip.TabIndex = 7
        Me.cmdDeleteOpenShip.Text = "Delete Open Shipment"
        Me.cmdDeleteOpenShip.UseVisualStyleBackColor = True
        '
        'cmdAddToOpenShip
        '
        Me.cmdAddToOpenShip.Location = New System.Drawing.Point(219, 221)
        Me.cmdAddToOpenShip.Name = "cmdAddToOpenShip"
        Me.cmdAddToOpenShip.Size = New System.Drawing.Size(159, 31)
        Me.cmdAddToOpenShip.TabIndex = 8
        Me.cmdAddToOpenShip.Text = "Add Package to Open Ship"
        Me.cmdAddToOpenShip.UseVisualStyleBackColor = True
        '
        'cmdEditToOpenShip
        '
        Me.cmdEditToOpenShip.Location = New System.Drawing.Point(219, 258)
        Me.cmdEditToOpenShip.Name = "cmdEditToOpenShip"
        Me.cmdEditToOpenShip.Size = New System.Drawing.Size(159, 31)
        Me.cmdEditToOpenShip.TabIndex = 9
        Me.cmdEditToOpenShip.Text = "Edit Package to Open Ship"
        Me.cmdEditToOpenShip.UseVisualStyleBackColor = True
        '
        'cmdDeleteFromOpenShip
        '
        Me.cmdDeleteFromOpenShip.Location = New System.Drawing.Point(219, 295)
        Me.cmdDeleteFromOpenShip.Name = "cmdDeleteFromOpenShip"
        Me.cmdDeleteFromOpenShip.Size = New System.Drawing.Size(159, 31)
        Me.cmdDeleteFromOpenShip.TabIndex = 10
        Me.cmdDeleteFromOpenShip.Text = "Delete Package to Open Ship"
        Me.cmdDeleteFromOpenShip.UseVisualStyleBackColor = True
        '
        'cmdConfirmOpenShip
        '
        Me.cmdConfirmOpenShip.Location = New System.Drawing.Point(29, 295)
        Me.cmdConfirmOpenShip.Name = "cmdConfirmOpenShip"
        Me.cmdConfirmOpenShip.Size = New System.Drawing.Size(159, 31)
        Me.cmdConfirmOpenShip.TabIndex = 11
        Me.cmdConfirmOpenShip.Text = "Confirm Open Shipment"
        Me.cmdConfirmOpenShip.UseVisualStyleBackColor = True
        '
        'cmdReadRequestFile
        '
        Me.cmdReadRequestFile.Location = New System.Drawing.Point(29, 377)
        Me.cmdReadRequestFile.Name = "cmdReadRequestFile"
        Me.cmdReadRequestFile.Size = New System.Drawing.Size(159, 31)
        Me.cmdReadRequestFile.TabIndex = 12
        Me.cmdReadRequestFile.Text = "Read From a Request file"
        Me.cmdReadRequestFile.UseVisualStyleBackColor = True
        '
        'cmdValidateAddress
        '
        Me.cmdValidateAddress.Location = New System.Drawing.Point(219, 377)
        Me.cmdValidateAddress.Name = "cmdValidateAddress"
        Me.cmdValidateAddress.Size = New System.Drawing.Size(159, 31)
        Me.cmdValidateAddress.TabIndex = 13
        Me.cmdValidateAddress.Text = "Validate Address"
        Me.cmdValidateAddress.UseVisualStyleBackColor = True
        '
        'cmdDeletePackage
        '
        Me.cmdDeletePackage.Location = New System.Drawing.Point(219, 113)
        Me.cmdDeletePackage.Name = "cmdDeletePackage"
        Me.cmdDeletePackage.Size = New System.Drawing.Size(159, 31)
        Me.cmdDeletePackage.TabIndex = 14
        Me.cmdDeletePackage.Text = "Delete a Package"
        Me.cmdDeletePackage.UseVisualStyleBackColor = True
        '
        'cmdRegisterUser
        '
        Me.cmdRegisterUser.Location = New System.Drawing.Point(29, 442)
        Me.cmdRegisterUser.Name = "cmdRegisterUser"
        Me.cmdRegisterUser.Size = New System.Drawing.Size(159, 31)
        Me.cmdRegisterUser.TabIndex = 15
        Me.cmdRegisterUser.Text = "Register User"
        Me.cmdRegisterUser.UseVisualStyleBackColor = True
        '
        'TestForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 514)
        Me.Controls.Add(Me.cmdRegisterUser)
        Me.Controls.Add(Me.cmdDeletePackage)
        Me.Controls.Add(Me.cmdValidateAddress)
        Me.Controls.Add(Me.cmdReadRequestFile)
        Me.Controls.Add(Me.cmdConfirmOpenShip)
        Me.Controls.Add(Me.cmdDeleteFromOpenShip)
        Me.Controls.Add(Me.cmdEditToOpenShip)
        Me.Controls.Add(Me.cmdAddToOpenShip)
        Me.Controls.Add(Me.cmdDeleteOpenShip)
        Me.Controls.Add(Me.cmdCreateOpenShip)
        Me.Controls.Add(Me.cmdRateOne)
        Me.Controls.Add(Me.cmdTestResponse)
        Me.Controls.Add(Me.cmdRate)
        Me.Controls.Add(Me.cmdPrint2Debug)
        Me.Controls.Add(Me.cmdShip)
        Me.Name = "TestForm"
        Me.Text = "TestForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdShip As System.Windows.Forms.Button
    Friend WithEvents cmdPrint2Debug As System.Windows.Forms.Button
    Friend WithEvents cmdRate As System.Windows.Forms.Button
    Friend WithEvents cmdTestResponse As System.Windows.Forms.Button
    Friend WithEvents cmdRateOne As System.Windows.Forms.Button
    Friend WithEvents cmdCreateOpenShip As System.Windows.Forms.Button
    Friend WithEvents cmdDeleteOpenShip As System.Windows.Forms.Button
    Friend WithEvents cmdAddToOpenShip As System.Windows.Forms.Button
    Friend WithEvents cmdEditToOpenShip As System.Windows.Forms.Button
    Friend WithEvents cmdDeleteFromOpenShip As System.Windows.Forms.Button
    Friend WithEvents cmdConfirmOpenShip As System.Windows.Forms.Button
    Friend WithEvents cmdReadRequestFile As System.Windows.Forms.Button
    Friend WithEvents cmdValidateAddress As System.Windows.Forms.Button
    Friend WithEvents cmdDeletePackage As System.Windows.Forms.Button
    Friend WithEvents cmdRegisterUser As System.Windows.Forms.Button
End Class
