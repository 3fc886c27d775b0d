<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangePassword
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
        Me.components = New System.ComponentModel.Container()
        Me.PasswordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PasswordDataSet1 = New Tarification1.PasswordDataSet1()
        Me.PasswordTableAdapter = New Tarification1.PasswordDataSet1TableAdapters.PasswordTableAdapter()
        Me.TableAdapterManager = New Tarification1.PasswordDataSet1TableAdapters.TableAdapterManager()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Password = New System.Windows.Forms.TextBox()
        Me.UserName = New System.Windows.Forms.TextBox()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Dim PasswordLabel As New System.Windows.Forms.Label
        Dim User_NameLabel As New System.Windows.Forms.Label
        CType(Me.PasswordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PasswordLabel
        '
        PasswordLabel.AutoSize = True
        PasswordLabel.Location = New System.Drawing.Point(13, 63)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.Size = New System.Drawing.Size(84, 13)
        PasswordLabel.TabIndex = 9
        PasswordLabel.Text = "New_Password:"
        '
        'User_NameLabel
        '
        User_NameLabel.AutoSize = True
        User_NameLabel.Location = New System.Drawing.Point(13, 27)
        User_NameLabel.Name = "User_NameLabel"
        User_NameLabel.Size = New System.Drawing.Size(91, 13)
        User_NameLabel.TabIndex = 8
        User_NameLabel.Text = "New_User Name:"
        '
        'PasswordBindingSource
        '
        Me.PasswordBindingSource.DataMember = "Password"
        Me.PasswordBindingSource.DataSource = Me.PasswordDataSet1
        '
        'PasswordDataSet1
        '
        Me.PasswordDataSet1.DataSetName = "PasswordDataSet1"
        Me.PasswordDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PasswordTableAdapter
        '
        Me.PasswordTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PasswordTableAdapter = Me.PasswordTableAdapter
        Me.TableAdapterManager.UpdateOrder = Tarification1.PasswordDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(PasswordLabel)
        Me.GroupBox1.Controls.Add(Me.Password)
        Me.GroupBox1.Controls.Add(User_NameLabel)
        Me.GroupBox1.Controls.Add(Me.UserName)
        Me.GroupBox1.Controls.Add(Me.BtnCancel)
        Me.GroupBox1.Controls.Add(Me.BtnEnter)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(324, 88)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(285, 27)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(42, 17)
        Me.RadioButton1.TabIndex = 12
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Opt"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Password
        '
        Me.Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password.Location = New System.Drawing.Point(110, 56)
        Me.Password.MaxLength = 8
        Me.Password.Name = "Password"
        Me.Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.Password.Size = New System.Drawing.Size(100, 20)
        Me.Password.TabIndex = 10
        '
        'UserName
        '
        Me.UserName.Location = New System.Drawing.Point(110, 24)
        Me.UserName.Name = "UserName"
        Me.UserName.Size = New System.Drawing.Size(100, 20)
        Me.UserName.TabIndex = 9
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Location = New System.Drawing.Point(216, 54)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(63, 23)
        Me.BtnCancel.TabIndex = 8
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'BtnEnter
        '
        Me.BtnEnter.Location = New System.Drawing.Point(216, 24)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(63, 23)
        Me.BtnEnter.TabIndex = 5
        Me.BtnEnter.Text = "Ok"
        Me.BtnEnter.UseVisualStyleBackColor = True
        '
        'ChangePassword
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(342, 110)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "ChangePassword"
        Me.Text = "Password change"
        CType(Me.PasswordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PasswordDataSet1 As Tarification1.PasswordDataSet1
    Friend WithEvents PasswordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PasswordTableAdapter As Tarification1.PasswordDataSet1TableAdapters.PasswordTableAdapter
    Friend WithEvents TableAdapterManager As Tarification1.PasswordDataSet1TableAdapters.TableAdapterManager
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Password As System.Windows.Forms.TextBox
    Friend WithEvents UserName As System.Windows.Forms.TextBox
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
End Class
