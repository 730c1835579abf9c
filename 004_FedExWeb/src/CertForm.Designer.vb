<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CertForm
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
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.DGV = New System.Windows.Forms.DataGridView
        Me.cmdReadTestCases = New System.Windows.Forms.Button
        Me.OFD = New System.Windows.Forms.OpenFileDialog
        Me.cmdProcessACase = New System.Windows.Forms.Button
        Me.GroupBox5.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdProcessACase)
        Me.GroupBox5.Controls.Add(Me.DGV)
        Me.GroupBox5.Controls.Add(Me.cmdReadTestCases)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(868, 251)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "CSV Certification Tests:"
        '
        'DGV
        '
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Location = New System.Drawing.Point(6, 50)
        Me.DGV.Name = "DGV"
        Me.DGV.Size = New System.Drawing.Size(856, 195)
        Me.DGV.TabIndex = 12
        '
        'cmdReadTestCases
        '
        Me.cmdReadTestCases.Location = New System.Drawing.Point(131, 15)
        Me.cmdReadTestCases.Name = "cmdReadTestCases"
        Me.cmdReadTestCases.Size = New System.Drawing.Size(199, 29)
        Me.cmdReadTestCases.TabIndex = 5
        Me.cmdReadTestCases.Text = "Read Test Cases from CSV file"
        Me.cmdReadTestCases.UseVisualStyleBackColor = True
        '
        'OFD
        '
        Me.OFD.FileName = "OpenFileDialog1"
        '
        'cmdProcessACase
        '
        Me.cmdProcessACase.Location = New System.Drawing.Point(348, 15)
        Me.cmdProcessACase.Name = "cmdProcessACase"
        Me.cmdProcessACase.Size = New System.Drawing.Size(233, 29)
        Me.cmdProcessACase.TabIndex = 13
        Me.cmdProcessACase.Text = "Process Selected Test Case"
        Me.cmdProcessACase.UseVisualStyleBackColor = True
        '
        'CertForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 438)
        Me.Controls.Add(Me.GroupBox5)
        Me.Name = "CertForm"
        Me.Text = "CertForm"
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdReadTestCases As System.Windows.Forms.Button
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents cmdProcessACase As System.Windows.Forms.Button
End Class
