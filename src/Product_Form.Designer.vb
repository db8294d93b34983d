<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Product_Form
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainDataSet = New Restaurant_Master_Pro.MainDataSet()
        Me.Product_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Product_TableTableAdapter = New Restaurant_Master_Pro.MainDataSetTableAdapters.Product_TableTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager()
        Me.Product_TableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.Product_TableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Product_CodeLabel = New System.Windows.Forms.Label()
        Me.Product_CodeTextBox = New System.Windows.Forms.TextBox()
        Me.Product_NameLabel = New System.Windows.Forms.Label()
        Me.Product_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_PriceLabel = New System.Windows.Forms.Label()
        Me.Sell_PriceTextBox = New System.Windows.Forms.TextBox()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product_TableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Product_TableBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainDataSet
        '
        Me.MainDataSet.DataSetName = "MainDataSet"
        Me.MainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Product_TableBindingSource
        '
        Me.Product_TableBindingSource.DataMember = "Product_Table"
        Me.Product_TableBindingSource.DataSource = Me.MainDataSet
        '
        'Product_TableTableAdapter
        '
        Me.Product_TableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Product_TableTableAdapter = Me.Product_TableTableAdapter
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Product_TableBindingNavigator
        '
        Me.Product_TableBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Product_TableBindingNavigator.BindingSource = Me.Product_TableBindingSource
        Me.Product_TableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Product_TableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Product_TableBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Product_TableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.Product_TableBindingNavigatorSaveItem})
        Me.Product_TableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Product_TableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Product_TableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Product_TableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Product_TableBindingNavigator.Name = "Product_TableBindingNavigator"
        Me.Product_TableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Product_TableBindingNavigator.TabIndex = 6
        Me.Product_TableBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(40, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        '
        'Product_TableBindingNavigatorSaveItem
        '
        Me.Product_TableBindingNavigatorSaveItem.Name = "Product_TableBindingNavigatorSaveItem"
        Me.Product_TableBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Product_CodeLabel
        '
        Me.Product_CodeLabel.AutoSize = True
        Me.Product_CodeLabel.Location = New System.Drawing.Point(20, 23)
        Me.Product_CodeLabel.Name = "Product_CodeLabel"
        Me.Product_CodeLabel.TabIndex = 0
        Me.Product_CodeLabel.Text = "Product Code:"
        '
        'Product_CodeTextBox
        '
        Me.Product_CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_TableBindingSource, "Product_Code", True))
        Me.Product_CodeTextBox.Location = New System.Drawing.Point(120, 20)
        Me.Product_CodeTextBox.Name = "Product_CodeTextBox"
        Me.Product_CodeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Product_CodeTextBox.TabIndex = 1
        '
        'Product_NameLabel
        '
        Me.Product_NameLabel.AutoSize = True
        Me.Product_NameLabel.Location = New System.Drawing.Point(20, 53)
        Me.Product_NameLabel.Name = "Product_NameLabel"
        Me.Product_NameLabel.TabIndex = 2
        Me.Product_NameLabel.Text = "Product Name:"
        '
        'Product_NameTextBox
        '
        Me.Product_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_TableBindingSource, "Product_Name", True))
        Me.Product_NameTextBox.Location = New System.Drawing.Point(120, 50)
        Me.Product_NameTextBox.Name = "Product_NameTextBox"
        Me.Product_NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Product_NameTextBox.TabIndex = 3
        '
        'Sell_PriceLabel
        '
        Me.Sell_PriceLabel.AutoSize = True
        Me.Sell_PriceLabel.Location = New System.Drawing.Point(20, 83)
        Me.Sell_PriceLabel.Name = "Sell_PriceLabel"
        Me.Sell_PriceLabel.TabIndex = 4
        Me.Sell_PriceLabel.Text = "Sell Price:"
        '
        'Sell_PriceTextBox
        '
        Me.Sell_PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_TableBindingSource, "Sell_Price", True))
        Me.Sell_PriceTextBox.Location = New System.Drawing.Point(120, 80)
        Me.Sell_PriceTextBox.Name = "Sell_PriceTextBox"
        Me.Sell_PriceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Sell_PriceTextBox.TabIndex = 5
        '
        'Product_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 150)
        Me.Controls.Add(Me.Product_CodeLabel)
        Me.Controls.Add(Me.Product_CodeTextBox)
        Me.Controls.Add(Me.Product_NameLabel)
        Me.Controls.Add(Me.Product_NameTextBox)
        Me.Controls.Add(Me.Sell_PriceLabel)
        Me.Controls.Add(Me.Sell_PriceTextBox)
        Me.Controls.Add(Me.Product_TableBindingNavigator)
        Me.Name = "Product_Form"
        Me.Text = "Product"
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product_TableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Product_TableBindingNavigator.ResumeLayout(False)
        Me.Product_TableBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainDataSet As Restaurant_Master_Pro.MainDataSet
    Friend WithEvents Product_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Product_TableTableAdapter As Restaurant_Master_Pro.MainDataSetTableAdapters.Product_TableTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Product_TableBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Product_TableBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Product_CodeLabel As System.Windows.Forms.Label
    Friend WithEvents Product_CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Product_NameLabel As System.Windows.Forms.Label
    Friend WithEvents Product_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_PriceLabel As System.Windows.Forms.Label
    Friend WithEvents Sell_PriceTextBox As System.Windows.Forms.TextBox
End Class
