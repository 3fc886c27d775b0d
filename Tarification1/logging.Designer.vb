<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class logging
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.User_NameTextBox = New System.Windows.Forms.TextBox
        Me.btnModify = New System.Windows.Forms.Button
        Me.BtnEnter = New System.Windows.Forms.Button
        Dim PasswordLabel As System.Windows.Forms.Label
        Dim User_NameLabel As System.Windows.Forms.Label
        PasswordLabel = New System.Windows.Forms.Label
        User_NameLabel = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PasswordLabel
        '
        PasswordLabel.AutoSize = True
        PasswordLabel.Location = New System.Drawing.Point(13, 63)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.Size = New System.Drawing.Size(56, 13)
        PasswordLabel.TabIndex = 9
        PasswordLabel.Text = "Password:"
        '
        'User_NameLabel
        '
        User_NameLabel.AutoSize = True
        User_NameLabel.Location = New System.Drawing.Point(13, 27)
        User_NameLabel.Name = "User_NameLabel"
        User_NameLabel.Size = New System.Drawing.Size(63, 13)
        User_NameLabel.TabIndex = 8
        User_NameLabel.Text = "User Name:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(PasswordLabel)
        Me.GroupBox1.Controls.Add(Me.PasswordTextBox)
        Me.GroupBox1.Controls.Add(User_NameLabel)
        Me.GroupBox1.Controls.Add(Me.User_NameTextBox)
        Me.GroupBox1.Controls.Add(Me.btnModify)
        Me.GroupBox1.Controls.Add(Me.BtnEnter)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(283, 103)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox.Location = New System.Drawing.Point(87, 63)
        Me.PasswordTextBox.MaxLength = 8
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.PasswordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PasswordTextBox.TabIndex = 10
        '
        'User_NameTextBox
        '
        Me.User_NameTextBox.Location = New System.Drawing.Point(87, 27)
        Me.User_NameTextBox.Name = "User_NameTextBox"
        Me.User_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.User_NameTextBox.TabIndex = 9
        '
        'btnModify
        '
        Me.btnModify.Location = New System.Drawing.Point(198, 59)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(63, 23)
        Me.btnModify.TabIndex = 8
        Me.btnModify.Text = "Edit"
        Me.btnModify.UseVisualStyleBackColor = True
        '
        'BtnEnter
        '
        Me.BtnEnter.Location = New System.Drawing.Point(198, 28)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(63, 23)
        Me.BtnEnter.TabIndex = 5
        Me.BtnEnter.Text = "Enter"
        Me.BtnEnter.UseVisualStyleBackColor = True
        '
        'logging
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 126)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "logging"
        Me.Text = "logging"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents User_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnModify As System.Windows.Forms.Button
    Friend WithEvents BtnEnter As System.Windows.Forms.Button

End Class
