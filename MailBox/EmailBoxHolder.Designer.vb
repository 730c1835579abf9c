<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmailBoxHolder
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
        Me.lvBoxHolders = New System.Windows.Forms.ListView
        Me.colMboxNo = New System.Windows.Forms.ColumnHeader
        Me.colMboxName = New System.Windows.Forms.ColumnHeader
        Me.colMboxEmail = New System.Windows.Forms.ColumnHeader
        Me.cmdEmailLetter = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lvBoxHolders
        '
        Me.lvBoxHolders.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colMboxNo, Me.colMboxName, Me.colMboxEmail})
        Me.lvBoxHolders.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvBoxHolders.FullRowSelect = True
        Me.lvBoxHolders.HideSelection = False
        Me.lvBoxHolders.Location = New System.Drawing.Point(12, 12)
        Me.lvBoxHolders.MultiSelect = False
        Me.lvBoxHolders.Name = "lvBoxHolders"
        Me.lvBoxHolders.Size = New System.Drawing.Size(480, 300)
        Me.lvBoxHolders.TabIndex = 0
        Me.lvBoxHolders.UseCompatibleStateImageBehavior = False
        Me.lvBoxHolders.View = System.Windows.Forms.View.Details
        '
        'colMboxNo
        '
        Me.colMboxNo.Text = "Mbox #"
        Me.colMboxNo.Width = 70
        '
        'colMboxName
        '
        Me.colMboxName.Text = "Name"
        Me.colMboxName.Width = 200
        '
        'colMboxEmail
        '
        Me.colMboxEmail.Text = "Email"
        Me.colMboxEmail.Width = 200
        '
        'cmdEmailLetter
        '
        Me.cmdEmailLetter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEmailLetter.Location = New System.Drawing.Point(212, 320)
        Me.cmdEmailLetter.Name = "cmdEmailLetter"
        Me.cmdEmailLetter.Size = New System.Drawing.Size(160, 36)
        Me.cmdEmailLetter.TabIndex = 1
        Me.cmdEmailLetter.Text = "Email Letter Notice"
        Me.cmdEmailLetter.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(382, 320)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(110, 36)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'EmailBoxHolder
        '
        Me.AcceptButton = Me.cmdEmailLetter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(504, 366)
        Me.Controls.Add(Me.lvBoxHolders)
        Me.Controls.Add(Me.cmdEmailLetter)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EmailBoxHolder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Email Box Holder: You have a letter in your Mailbox"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvBoxHolders As System.Windows.Forms.ListView
    Friend WithEvents colMboxNo As System.Windows.Forms.ColumnHeader
    Friend WithEvents colMboxName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colMboxEmail As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdEmailLetter As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
