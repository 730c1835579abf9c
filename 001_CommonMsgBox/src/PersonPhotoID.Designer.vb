<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PersonPhotoID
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
        Dim ListViewItem117 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Alice Morgan", "13208", "Computer Apps & Concepts 1"}, -1)
        Dim ListViewItem118 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Brian Hale", "11174", "Intro General Psychology"}, -1)
        Dim ListViewItem119 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Carmen Ortiz")
        Dim ListViewItem120 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Derek Lane")
        Dim ListViewItem121 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Sam Winter", "15105", "Intermediate Mathematics"}, -1)
        Dim ListViewItem122 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Tina Walsh", "11013", "Property Damage Insurance"}, -1)
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.opt = New System.Windows.Forms.RadioButton
        Me.cmd = New System.Windows.Forms.Button
        Me.chk = New System.Windows.Forms.CheckBox
        Me.lvTutor = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.grb = New System.Windows.Forms.GroupBox
        Me.dtp = New System.Windows.Forms.DateTimePicker
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label6.Location = New System.Drawing.Point(21, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 23)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "First Name:"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Navy
        Me.TextBox1.Location = New System.Drawing.Point(242, 98)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(102, 29)
        Me.TextBox1.TabIndex = 31
        Me.TextBox1.Text = "Alex"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.Navy
        Me.MaskedTextBox1.Location = New System.Drawing.Point(118, 133)
        Me.MaskedTextBox1.Mask = "00/00/0000"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(102, 29)
        Me.MaskedTextBox1.TabIndex = 30
        Me.MaskedTextBox1.Text = "06181968"
        Me.MaskedTextBox1.ValidatingType = GetType(Date)
        '
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox3.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.Color.Navy
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Male", "Female"})
        Me.ComboBox3.Location = New System.Drawing.Point(118, 92)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(74, 31)
        Me.ComboBox3.TabIndex = 29
        Me.ComboBox3.Text = "2'0"""
        '
        'opt
        '
        Me.opt.AutoSize = True
        Me.opt.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.opt.Location = New System.Drawing.Point(25, 133)
        Me.opt.Name = "opt"
        Me.opt.Size = New System.Drawing.Size(74, 27)
        Me.opt.TabIndex = 14
        Me.opt.TabStop = True
        Me.opt.Text = "Type I"
        Me.opt.UseVisualStyleBackColor = True
        '
        'cmd
        '
        Me.cmd.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd.ForeColor = System.Drawing.Color.Black
        Me.cmd.Location = New System.Drawing.Point(14, 85)
        Me.cmd.Name = "cmd"
        Me.cmd.Size = New System.Drawing.Size(98, 42)
        Me.cmd.TabIndex = 33
        Me.cmd.Text = "Apply"
        Me.cmd.UseVisualStyleBackColor = True
        '
        'chk
        '
        Me.chk.AutoSize = True
        Me.chk.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.chk.Location = New System.Drawing.Point(25, 173)
        Me.chk.Name = "chk"
        Me.chk.Size = New System.Drawing.Size(107, 27)
        Me.chk.TabIndex = 34
        Me.chk.Text = "CheckBox"
        Me.chk.UseVisualStyleBackColor = True
        '
        'lvTutor
        '
        Me.lvTutor.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvTutor.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvTutor.ForeColor = System.Drawing.Color.Purple
        Me.lvTutor.FullRowSelect = True
        Me.lvTutor.GridLines = True
        Me.lvTutor.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvTutor.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem117, ListViewItem118, ListViewItem119, ListViewItem120, ListViewItem121, ListViewItem122})
        Me.lvTutor.Location = New System.Drawing.Point(12, 229)
        Me.lvTutor.MultiSelect = False
        Me.lvTutor.Name = "lvTutor"
        Me.lvTutor.Size = New System.Drawing.Size(266, 171)
        Me.lvTutor.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvTutor.TabIndex = 35
        Me.lvTutor.UseCompatibleStateImageBehavior = False
        Me.lvTutor.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "TITLE"
        Me.ColumnHeader1.Width = 240
        '
        'grb
        '
        Me.grb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grb.ForeColor = System.Drawing.Color.RoyalBlue
        Me.grb.Location = New System.Drawing.Point(14, 12)
        Me.grb.Name = "grb"
        Me.grb.Size = New System.Drawing.Size(136, 57)
        Me.grb.TabIndex = 36
        Me.grb.TabStop = False
        Me.grb.Text = "Example:"
        '
        'dtp
        '
        Me.dtp.CalendarForeColor = System.Drawing.Color.DarkSlateGray
        Me.dtp.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.dtp.CustomFormat = "MMMM dd, yyyy"
        Me.dtp.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtp.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp.Location = New System.Drawing.Point(165, 174)
        Me.dtp.Name = "dtp"
        Me.dtp.Size = New System.Drawing.Size(179, 29)
        Me.dtp.TabIndex = 55
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.CheckBox1.Location = New System.Drawing.Point(187, 25)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(91, 44)
        Me.CheckBox1.TabIndex = 59
        Me.CheckBox1.Text = "Remember" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dates"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PersonPhotoID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 414)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.dtp)
        Me.Controls.Add(Me.grb)
        Me.Controls.Add(Me.lvTutor)
        Me.Controls.Add(Me.chk)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmd)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.opt)
        Me.Controls.Add(Me.ComboBox3)
        Me.MaximizeBox = False
        Me.Name = "PersonPhotoID"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Examples"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents opt As System.Windows.Forms.RadioButton
    Friend WithEvents cmd As System.Windows.Forms.Button
    Friend WithEvents chk As System.Windows.Forms.CheckBox
    Friend WithEvents lvTutor As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents grb As System.Windows.Forms.GroupBox
    Friend WithEvents dtp As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
