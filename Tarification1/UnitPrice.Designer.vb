<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitPrice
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
        Dim PricesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UnitPrice))
        Me.PricesDataSet = New Tarification1.PricesDataSet1()
        Me.PriceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriceTableAdapter = New Tarification1.PricesDataSetTableAdapters.PriceTableAdapter()
        Me.TableAdapterManager = New Tarification1.PricesDataSetTableAdapters.TableAdapterManager()
        Me.PriceBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PriceBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PricesTextBox = New System.Windows.Forms.TextBox()
        PricesLabel = New System.Windows.Forms.Label()
        CType(Me.PricesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PriceBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'PricesLabel
        '
        PricesLabel.AutoSize = True
        PricesLabel.Location = New System.Drawing.Point(12, 50)
        PricesLabel.Name = "PricesLabel"
        PricesLabel.Size = New System.Drawing.Size(39, 13)
        PricesLabel.TabIndex = 1
        PricesLabel.Text = "Prices:"
        '
        'PricesDataSet
        '
        Me.PricesDataSet.DataSetName = "PricesDataSet"
        Me.PricesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PriceBindingSource
        '
        Me.PriceBindingSource.DataMember = "Price"
        Me.PriceBindingSource.DataSource = Me.PricesDataSet
        '
        'PriceTableAdapter
        '
        Me.PriceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PriceTableAdapter = Me.PriceTableAdapter
        Me.TableAdapterManager.UpdateOrder = Tarification1.PricesDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PriceBindingNavigator
        '
        Me.PriceBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PriceBindingNavigator.BindingSource = Me.PriceBindingSource
        Me.PriceBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PriceBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PriceBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PriceBindingNavigatorSaveItem})
        Me.PriceBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PriceBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PriceBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PriceBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PriceBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PriceBindingNavigator.Name = "PriceBindingNavigator"
        Me.PriceBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PriceBindingNavigator.Size = New System.Drawing.Size(306, 25)
        Me.PriceBindingNavigator.TabIndex = 0
        Me.PriceBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'PriceBindingNavigatorSaveItem
        '
        Me.PriceBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PriceBindingNavigatorSaveItem.Image = CType(resources.GetObject("PriceBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PriceBindingNavigatorSaveItem.Name = "PriceBindingNavigatorSaveItem"
        Me.PriceBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PriceBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PricesTextBox
        '
        Me.PricesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PriceBindingSource, "Prices", True))
        Me.PricesTextBox.Location = New System.Drawing.Point(57, 47)
        Me.PricesTextBox.Name = "PricesTextBox"
        Me.PricesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PricesTextBox.TabIndex = 2
        '
        'UnitPrice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(306, 91)
        Me.Controls.Add(PricesLabel)
        Me.Controls.Add(Me.PricesTextBox)
        Me.Controls.Add(Me.PriceBindingNavigator)
        Me.Name = "UnitPrice"
        Me.Text = "UnitPrice"
        CType(Me.PricesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PriceBindingNavigator.ResumeLayout(False)
        Me.PriceBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PricesDataSet As Tarification1.PricesDataSet1
    Friend WithEvents PriceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PriceTableAdapter As Tarification1.PricesDataSetTableAdapters.PriceTableAdapter
    Friend WithEvents TableAdapterManager As Tarification1.PricesDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PriceBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PriceBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PricesTextBox As System.Windows.Forms.TextBox
End Class
