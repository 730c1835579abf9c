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
        Me.cmdTestReport = New System.Windows.Forms.Button
        Me.cmdSetupVersion = New System.Windows.Forms.Button
        Me.cmdEmail = New System.Windows.Forms.Button
        Me.txtInvoiceNo = New System.Windows.Forms.TextBox
        Me.cmdDropOff = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdTestReport
        '
        Me.cmdTestReport.Location = New System.Drawing.Point(24, 12)
        Me.cmdTestReport.Name = "cmdTestReport"
        Me.cmdTestReport.Size = New System.Drawing.Size(161, 38)
        Me.cmdTestReport.TabIndex = 0
        Me.cmdTestReport.Text = "Test Report"
        Me.cmdTestReport.UseVisualStyleBackColor = True
        '
        'cmdSetupVersion
        '
        Me.cmdSetupVersion.Location = New System.Drawing.Point(24, 80)
        Me.cmdSetupVersion.Name = "cmdSetupVersion"
        Me.cmdSetupVersion.Size = New System.Drawing.Size(161, 36)
        Me.cmdSetupVersion.TabIndex = 1
        Me.cmdSetupVersion.Text = "Write Version"
        Me.cmdSetupVersion.UseVisualStyleBackColor = True
        '
        'cmdEmail
        '
        Me.cmdEmail.Location = New System.Drawing.Point(24, 229)
        Me.cmdEmail.Name = "cmdEmail"
        Me.cmdEmail.Size = New System.Drawing.Size(161, 36)
        Me.cmdEmail.TabIndex = 2
        Me.cmdEmail.Text = "Email Receipt"
        Me.cmdEmail.UseVisualStyleBackColor = True
        '
        'txtInvoiceNo
        '
        Me.txtInvoiceNo.Location = New System.Drawing.Point(24, 194)
        Me.txtInvoiceNo.Name = "txtInvoiceNo"
        Me.txtInvoiceNo.Size = New System.Drawing.Size(161, 20)
        Me.txtInvoiceNo.TabIndex = 3
        Me.txtInvoiceNo.Text = "10005"
        '
        'cmdDropOff
        '
        Me.cmdDropOff.Location = New System.Drawing.Point(191, 229)
        Me.cmdDropOff.Name = "cmdDropOff"
        Me.cmdDropOff.Size = New System.Drawing.Size(161, 36)
        Me.cmdDropOff.TabIndex = 4
        Me.cmdDropOff.Text = "Email Drop Off Receipt"
        Me.cmdDropOff.UseVisualStyleBackColor = True
        '
        'TestForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 277)
        Me.Controls.Add(Me.cmdDropOff)
        Me.Controls.Add(Me.txtInvoiceNo)
        Me.Controls.Add(Me.cmdEmail)
        Me.Controls.Add(Me.cmdSetupVersion)
        Me.Controls.Add(Me.cmdTestReport)
        Me.Name = "TestForm"
        Me.Text = "Test Form"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdTestReport As System.Windows.Forms.Button
    Friend WithEvents cmdSetupVersion As System.Windows.Forms.Button
    Friend WithEvents cmdEmail As System.Windows.Forms.Button
    Friend WithEvents txtInvoiceNo As System.Windows.Forms.TextBox
    Friend WithEvents cmdDropOff As System.Windows.Forms.Button
End Class
