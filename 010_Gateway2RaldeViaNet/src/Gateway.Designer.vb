<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gateway
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gateway))
        Me.cmdPackMasterII = New System.Windows.Forms.Button
        Me.cmdFtpUpload = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdPackMasterII
        '
        Me.cmdPackMasterII.Location = New System.Drawing.Point(12, 12)
        Me.cmdPackMasterII.Name = "cmdPackMasterII"
        Me.cmdPackMasterII.Size = New System.Drawing.Size(98, 30)
        Me.cmdPackMasterII.TabIndex = 0
        Me.cmdPackMasterII.Text = "PackMasterII"
        Me.cmdPackMasterII.UseVisualStyleBackColor = True
        '
        'cmdFtpUpload
        '
        Me.cmdFtpUpload.Location = New System.Drawing.Point(12, 61)
        Me.cmdFtpUpload.Name = "cmdFtpUpload"
        Me.cmdFtpUpload.Size = New System.Drawing.Size(98, 30)
        Me.cmdFtpUpload.TabIndex = 1
        Me.cmdFtpUpload.Text = "Upload File"
        Me.cmdFtpUpload.UseVisualStyleBackColor = True
        '
        'Gateway
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 174)
        Me.Controls.Add(Me.cmdFtpUpload)
        Me.Controls.Add(Me.cmdPackMasterII)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Gateway"
        Me.Text = "InteropForm1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdPackMasterII As System.Windows.Forms.Button
    Friend WithEvents cmdFtpUpload As System.Windows.Forms.Button

End Class
