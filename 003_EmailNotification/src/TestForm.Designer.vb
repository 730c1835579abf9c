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
        Me.cmdEmailTest = New System.Windows.Forms.Button()
        Me.cmdOpenEmailSetup = New System.Windows.Forms.Button()
        Me.cmdSMTP = New System.Windows.Forms.Button()
        Me.cmdTestHTML = New System.Windows.Forms.Button()
        Me.cmdTestPDF = New System.Windows.Forms.Button()
        Me.cmdTestEmail = New System.Windows.Forms.Button()
        Me.cmdTestARStatement = New System.Windows.Forms.Button()
        Me.cmdTestMbxStatement = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdEmailTest
        '
        Me.cmdEmailTest.Location = New System.Drawing.Point(28, 22)
        Me.cmdEmailTest.Name = "cmdEmailTest"
        Me.cmdEmailTest.Size = New System.Drawing.Size(206, 40)
        Me.cmdEmailTest.TabIndex = 0
        Me.cmdEmailTest.Text = "Open Default Email Client"
        Me.cmdEmailTest.UseVisualStyleBackColor = True
        '
        'cmdOpenEmailSetup
        '
        Me.cmdOpenEmailSetup.Location = New System.Drawing.Point(28, 135)
        Me.cmdOpenEmailSetup.Name = "cmdOpenEmailSetup"
        Me.cmdOpenEmailSetup.Size = New System.Drawing.Size(206, 40)
        Me.cmdOpenEmailSetup.TabIndex = 1
        Me.cmdOpenEmailSetup.Text = "Open EmailSetup Form"
        Me.cmdOpenEmailSetup.UseVisualStyleBackColor = True
        '
        'cmdSMTP
        '
        Me.cmdSMTP.Location = New System.Drawing.Point(28, 79)
        Me.cmdSMTP.Name = "cmdSMTP"
        Me.cmdSMTP.Size = New System.Drawing.Size(206, 40)
        Me.cmdSMTP.TabIndex = 2
        Me.cmdSMTP.Text = "Test Error Email SMTP"
        Me.cmdSMTP.UseVisualStyleBackColor = True
        '
        'cmdTestHTML
        '
        Me.cmdTestHTML.Location = New System.Drawing.Point(28, 201)
        Me.cmdTestHTML.Name = "cmdTestHTML"
        Me.cmdTestHTML.Size = New System.Drawing.Size(206, 40)
        Me.cmdTestHTML.TabIndex = 3
        Me.cmdTestHTML.Text = "Test HTML"
        Me.cmdTestHTML.UseVisualStyleBackColor = True
        '
        'cmdTestPDF
        '
        Me.cmdTestPDF.Location = New System.Drawing.Point(28, 247)
        Me.cmdTestPDF.Name = "cmdTestPDF"
        Me.cmdTestPDF.Size = New System.Drawing.Size(206, 40)
        Me.cmdTestPDF.TabIndex = 4
        Me.cmdTestPDF.Text = "Test PDF Attachment"
        Me.cmdTestPDF.UseVisualStyleBackColor = True
        '
        'cmdTestEmail
        '
        Me.cmdTestEmail.Location = New System.Drawing.Point(28, 302)
        Me.cmdTestEmail.Name = "cmdTestEmail"
        Me.cmdTestEmail.Size = New System.Drawing.Size(206, 40)
        Me.cmdTestEmail.TabIndex = 5
        Me.cmdTestEmail.Text = "Test Send Email"
        Me.cmdTestEmail.UseVisualStyleBackColor = True
        '
        'cmdTestARStatement
        '
        Me.cmdTestARStatement.Location = New System.Drawing.Point(240, 22)
        Me.cmdTestARStatement.Name = "cmdTestARStatement"
        Me.cmdTestARStatement.Size = New System.Drawing.Size(206, 40)
        Me.cmdTestARStatement.TabIndex = 6
        Me.cmdTestARStatement.Text = "Test Send AR Email"
        Me.cmdTestARStatement.UseVisualStyleBackColor = True
        '
        'cmdTestMbxStatement
        '
        Me.cmdTestMbxStatement.Location = New System.Drawing.Point(240, 79)
        Me.cmdTestMbxStatement.Name = "cmdTestMbxStatement"
        Me.cmdTestMbxStatement.Size = New System.Drawing.Size(206, 40)
        Me.cmdTestMbxStatement.TabIndex = 7
        Me.cmdTestMbxStatement.Text = "Test Send MBX Email"
        Me.cmdTestMbxStatement.UseVisualStyleBackColor = True
        '
        'TestForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 354)
        Me.Controls.Add(Me.cmdTestMbxStatement)
        Me.Controls.Add(Me.cmdTestARStatement)
        Me.Controls.Add(Me.cmdTestEmail)
        Me.Controls.Add(Me.cmdTestPDF)
        Me.Controls.Add(Me.cmdTestHTML)
        Me.Controls.Add(Me.cmdSMTP)
        Me.Controls.Add(Me.cmdOpenEmailSetup)
        Me.Controls.Add(Me.cmdEmailTest)
        Me.Name = "TestForm"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdEmailTest As System.Windows.Forms.Button
    Friend WithEvents cmdOpenEmailSetup As System.Windows.Forms.Button
    Friend WithEvents cmdSMTP As System.Windows.Forms.Button
    Friend WithEvents cmdTestHTML As System.Windows.Forms.Button
    Friend WithEvents cmdTestPDF As System.Windows.Forms.Button
    Friend WithEvents cmdTestEmail As System.Windows.Forms.Button
    Friend WithEvents cmdTestARStatement As System.Windows.Forms.Button
    Friend WithEvents cmdTestMbxStatement As System.Windows.Forms.Button

End Class
