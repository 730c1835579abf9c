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
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.cmdPreview = New System.Windows.Forms.Button
        Me.cmdDirectPrint = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.cmdPrinterSetup = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(75, 119)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(162, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Print Text"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(75, 213)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(162, 32)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Print File"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cmdPreview
        '
        Me.cmdPreview.Location = New System.Drawing.Point(75, 166)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Size = New System.Drawing.Size(162, 32)
        Me.cmdPreview.TabIndex = 3
        Me.cmdPreview.Text = "Preview File"
        Me.cmdPreview.UseVisualStyleBackColor = True
        '
        'cmdDirectPrint
        '
        Me.cmdDirectPrint.Location = New System.Drawing.Point(75, 264)
        Me.cmdDirectPrint.Name = "cmdDirectPrint"
        Me.cmdDirectPrint.Size = New System.Drawing.Size(162, 32)
        Me.cmdDirectPrint.TabIndex = 4
        Me.cmdDirectPrint.Text = "Direct Print"
        Me.cmdDirectPrint.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Merchant Copy Doublesize", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(322, 110)
        Me.TextBox1.TabIndex = 1
        '
        'cmdPrinterSetup
        '
        Me.cmdPrinterSetup.Location = New System.Drawing.Point(75, 401)
        Me.cmdPrinterSetup.Name = "cmdPrinterSetup"
        Me.cmdPrinterSetup.Size = New System.Drawing.Size(162, 32)
        Me.cmdPrinterSetup.TabIndex = 5
        Me.cmdPrinterSetup.Text = "Open Printer Setup"
        Me.cmdPrinterSetup.UseVisualStyleBackColor = True
        '
        'Test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(328, 475)
        Me.Controls.Add(Me.cmdPrinterSetup)
        Me.Controls.Add(Me.cmdDirectPrint)
        Me.Controls.Add(Me.cmdPreview)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Test"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmdPreview As System.Windows.Forms.Button
    Friend WithEvents cmdDirectPrint As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdPrinterSetup As System.Windows.Forms.Button
End Class
