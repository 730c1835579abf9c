<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Test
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
        Me.cmdRequestShippingLabel = New System.Windows.Forms.Button
        Me.cmdChangePassPhrase = New System.Windows.Forms.Button
        Me.cmdDialAZIP = New System.Windows.Forms.Button
        Me.cmdBuyPostage = New System.Windows.Forms.Button
        Me.cmdSCANform = New System.Windows.Forms.Button
        Me.cmdAccountStatus = New System.Windows.Forms.Button
        Me.cmdChangePickupLocation = New System.Windows.Forms.Button
        Me.cmdSchedulePickup = New System.Windows.Forms.Button
        Me.cmdCancelPickup = New System.Windows.Forms.Button
        Me.cmdChangePickup = New System.Windows.Forms.Button
        Me.cmdPackageStatus = New System.Windows.Forms.Button
        Me.cmdPackageRefund = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdDYMOStamp = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdRequestShippingLabel
        '
        Me.cmdRequestShippingLabel.Location = New System.Drawing.Point(39, 12)
        Me.cmdRequestShippingLabel.Name = "cmdRequestShippingLabel"
        Me.cmdRequestShippingLabel.Size = New System.Drawing.Size(170, 34)
        Me.cmdRequestShippingLabel.TabIndex = 0
        Me.cmdRequestShippingLabel.Text = "Request a Shipping Label"
        Me.cmdRequestShippingLabel.UseVisualStyleBackColor = True
        '
        'cmdChangePassPhrase
        '
        Me.cmdChangePassPhrase.Location = New System.Drawing.Point(39, 66)
        Me.cmdChangePassPhrase.Name = "cmdChangePassPhrase"
        Me.cmdChangePassPhrase.Size = New System.Drawing.Size(170, 34)
        Me.cmdChangePassPhrase.TabIndex = 1
        Me.cmdChangePassPhrase.Text = "Request a Change Pass Phrase"
        Me.cmdChangePassPhrase.UseVisualStyleBackColor = True
        '
        'cmdDialAZIP
        '
        Me.cmdDialAZIP.Location = New System.Drawing.Point(39, 371)
        Me.cmdDialAZIP.Name = "cmdDialAZIP"
        Me.cmdDialAZIP.Size = New System.Drawing.Size(170, 34)
        Me.cmdDialAZIP.TabIndex = 2
        Me.cmdDialAZIP.Text = "Dial-A-ZIP"
        Me.cmdDialAZIP.UseVisualStyleBackColor = True
        '
        'cmdBuyPostage
        '
        Me.cmdBuyPostage.Location = New System.Drawing.Point(39, 106)
        Me.cmdBuyPostage.Name = "cmdBuyPostage"
        Me.cmdBuyPostage.Size = New System.Drawing.Size(170, 34)
        Me.cmdBuyPostage.TabIndex = 3
        Me.cmdBuyPostage.Text = "Request a Buying Postage"
        Me.cmdBuyPostage.UseVisualStyleBackColor = True
        '
        'cmdSCANform
        '
        Me.cmdSCANform.Location = New System.Drawing.Point(39, 331)
        Me.cmdSCANform.Name = "cmdSCANform"
        Me.cmdSCANform.Size = New System.Drawing.Size(170, 34)
        Me.cmdSCANform.TabIndex = 4
        Me.cmdSCANform.Text = "Request a SCAN form"
        Me.cmdSCANform.UseVisualStyleBackColor = True
        '
        'cmdAccountStatus
        '
        Me.cmdAccountStatus.Location = New System.Drawing.Point(39, 146)
        Me.cmdAccountStatus.Name = "cmdAccountStatus"
        Me.cmdAccountStatus.Size = New System.Drawing.Size(170, 34)
        Me.cmdAccountStatus.TabIndex = 5
        Me.cmdAccountStatus.Text = "Request a Account Status"
        Me.cmdAccountStatus.UseVisualStyleBackColor = True
        '
        'cmdChangePickupLocation
        '
        Me.cmdChangePickupLocation.Location = New System.Drawing.Point(232, 66)
        Me.cmdChangePickupLocation.Name = "cmdChangePickupLocation"
        Me.cmdChangePickupLocation.Size = New System.Drawing.Size(170, 34)
        Me.cmdChangePickupLocation.TabIndex = 6
        Me.cmdChangePickupLocation.Text = "Change Pickup Location"
        Me.cmdChangePickupLocation.UseVisualStyleBackColor = True
        '
        'cmdSchedulePickup
        '
        Me.cmdSchedulePickup.Location = New System.Drawing.Point(232, 106)
        Me.cmdSchedulePickup.Name = "cmdSchedulePickup"
        Me.cmdSchedulePickup.Size = New System.Drawing.Size(170, 34)
        Me.cmdSchedulePickup.TabIndex = 7
        Me.cmdSchedulePickup.Text = "Schedule Pickup"
        Me.cmdSchedulePickup.UseVisualStyleBackColor = True
        '
        'cmdCancelPickup
        '
        Me.cmdCancelPickup.Location = New System.Drawing.Point(232, 146)
        Me.cmdCancelPickup.Name = "cmdCancelPickup"
        Me.cmdCancelPickup.Size = New System.Drawing.Size(170, 34)
        Me.cmdCancelPickup.TabIndex = 8
        Me.cmdCancelPickup.Text = "Cancel Pickup"
        Me.cmdCancelPickup.UseVisualStyleBackColor = True
        '
        'cmdChangePickup
        '
        Me.cmdChangePickup.Location = New System.Drawing.Point(232, 186)
        Me.cmdChangePickup.Name = "cmdChangePickup"
        Me.cmdChangePickup.Size = New System.Drawing.Size(170, 34)
        Me.cmdChangePickup.TabIndex = 9
        Me.cmdChangePickup.Text = "Change Pickup"
        Me.cmdChangePickup.UseVisualStyleBackColor = True
        '
        'cmdPackageStatus
        '
        Me.cmdPackageStatus.Location = New System.Drawing.Point(39, 226)
        Me.cmdPackageStatus.Name = "cmdPackageStatus"
        Me.cmdPackageStatus.Size = New System.Drawing.Size(170, 34)
        Me.cmdPackageStatus.TabIndex = 10
        Me.cmdPackageStatus.Text = "Request: Package Status"
        Me.cmdPackageStatus.UseVisualStyleBackColor = True
        '
        'cmdPackageRefund
        '
        Me.cmdPackageRefund.Location = New System.Drawing.Point(39, 266)
        Me.cmdPackageRefund.Name = "cmdPackageRefund"
        Me.cmdPackageRefund.Size = New System.Drawing.Size(170, 34)
        Me.cmdPackageRefund.TabIndex = 11
        Me.cmdPackageRefund.Text = "Request: Package Refund"
        Me.cmdPackageRefund.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(232, 331)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(170, 34)
        Me.cmdPrint.TabIndex = 12
        Me.cmdPrint.Text = "Print Label Image"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdDYMOStamp
        '
        Me.cmdDYMOStamp.Location = New System.Drawing.Point(232, 419)
        Me.cmdDYMOStamp.Name = "cmdDYMOStamp"
        Me.cmdDYMOStamp.Size = New System.Drawing.Size(170, 34)
        Me.cmdDYMOStamp.TabIndex = 13
        Me.cmdDYMOStamp.Text = "Request DYMO Stamp"
        Me.cmdDYMOStamp.UseVisualStyleBackColor = True
        '
        'Test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 480)
        Me.Controls.Add(Me.cmdDYMOStamp)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdPackageRefund)
        Me.Controls.Add(Me.cmdPackageStatus)
        Me.Controls.Add(Me.cmdChangePickup)
        Me.Controls.Add(Me.cmdCancelPickup)
        Me.Controls.Add(Me.cmdSchedulePickup)
        Me.Controls.Add(Me.cmdChangePickupLocation)
        Me.Controls.Add(Me.cmdAccountStatus)
        Me.Controls.Add(Me.cmdSCANform)
        Me.Controls.Add(Me.cmdBuyPostage)
        Me.Controls.Add(Me.cmdDialAZIP)
        Me.Controls.Add(Me.cmdChangePassPhrase)
        Me.Controls.Add(Me.cmdRequestShippingLabel)
        Me.Name = "Test"
        Me.Text = "Test"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdRequestShippingLabel As System.Windows.Forms.Button
    Friend WithEvents cmdChangePassPhrase As System.Windows.Forms.Button
    Friend WithEvents cmdDialAZIP As System.Windows.Forms.Button
    Friend WithEvents cmdBuyPostage As System.Windows.Forms.Button
    Friend WithEvents cmdSCANform As System.Windows.Forms.Button
    Friend WithEvents cmdAccountStatus As System.Windows.Forms.Button
    Friend WithEvents cmdChangePickupLocation As System.Windows.Forms.Button
    Friend WithEvents cmdSchedulePickup As System.Windows.Forms.Button
    Friend WithEvents cmdCancelPickup As System.Windows.Forms.Button
    Friend WithEvents cmdChangePickup As System.Windows.Forms.Button
    Friend WithEvents cmdPackageStatus As System.Windows.Forms.Button
    Friend WithEvents cmdPackageRefund As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdDYMOStamp As System.Windows.Forms.Button
End Class
