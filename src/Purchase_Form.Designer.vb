<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Purchase_Form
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
        Dim PPIDLabel As System.Windows.Forms.Label
        Dim PPIDLabel1 As System.Windows.Forms.Label
        Dim ProductIDLabel As System.Windows.Forms.Label
        Dim PP_ProIDLabel As System.Windows.Forms.Label
        Dim PP_QtyLabel As System.Windows.Forms.Label
        Dim PP_DateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Purchase_Form))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.Purchase_Product_ViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Purchase_Product_ViewTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Purchase_Product_ViewTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        Me.Purchase_Product_ViewDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_Remove = New System.Windows.Forms.Button()
        Me.Purchase_Product_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Purchase_Product_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Purchase_Product_TableTableAdapter()
        Me.PPIDTextBox = New System.Windows.Forms.TextBox()
        Me.PPIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.Product_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Product_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Product_TableTableAdapter()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Txt_Qty = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProductIDTextBox = New System.Windows.Forms.TextBox()
        Me.PP_ProIDTextBox = New System.Windows.Forms.TextBox()
        Me.PP_QtyTextBox = New System.Windows.Forms.TextBox()
        Me.PP_DateTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        PPIDLabel = New System.Windows.Forms.Label()
        PPIDLabel1 = New System.Windows.Forms.Label()
        ProductIDLabel = New System.Windows.Forms.Label()
        PP_ProIDLabel = New System.Windows.Forms.Label()
        PP_QtyLabel = New System.Windows.Forms.Label()
        PP_DateLabel = New System.Windows.Forms.Label()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purchase_Product_ViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purchase_Product_ViewDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purchase_Product_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PPIDLabel
        '
        PPIDLabel.AutoSize = True
        PPIDLabel.Location = New System.Drawing.Point(40, 120)
        PPIDLabel.Name = "PPIDLabel"
        PPIDLabel.Size = New System.Drawing.Size(35, 13)
        PPIDLabel.TabIndex = 2
        PPIDLabel.Text = "PPID:"
        '
        'PPIDLabel1
        '
        PPIDLabel1.AutoSize = True
        PPIDLabel1.Location = New System.Drawing.Point(40, 146)
        PPIDLabel1.Name = "PPIDLabel1"
        PPIDLabel1.Size = New System.Drawing.Size(35, 13)
        PPIDLabel1.TabIndex = 4
        PPIDLabel1.Text = "PPID:"
        '
        'ProductIDLabel
        '
        ProductIDLabel.AutoSize = True
        ProductIDLabel.Location = New System.Drawing.Point(14, 16)
        ProductIDLabel.Name = "ProductIDLabel"
        ProductIDLabel.Size = New System.Drawing.Size(61, 13)
        ProductIDLabel.TabIndex = 10
        ProductIDLabel.Text = "Product ID:"
        '
        'PP_ProIDLabel
        '
        PP_ProIDLabel.AutoSize = True
        PP_ProIDLabel.Location = New System.Drawing.Point(20, 42)
        PP_ProIDLabel.Name = "PP_ProIDLabel"
        PP_ProIDLabel.Size = New System.Drawing.Size(57, 13)
        PP_ProIDLabel.TabIndex = 12
        PP_ProIDLabel.Text = "PP Pro ID:"
        '
        'PP_QtyLabel
        '
        PP_QtyLabel.AutoSize = True
        PP_QtyLabel.Location = New System.Drawing.Point(34, 68)
        PP_QtyLabel.Name = "PP_QtyLabel"
        PP_QtyLabel.Size = New System.Drawing.Size(43, 13)
        PP_QtyLabel.TabIndex = 14
        PP_QtyLabel.Text = "PP Qty:"
        '
        'PP_DateLabel
        '
        PP_DateLabel.AutoSize = True
        PP_DateLabel.Location = New System.Drawing.Point(27, 94)
        PP_DateLabel.Name = "PP_DateLabel"
        PP_DateLabel.Size = New System.Drawing.Size(50, 13)
        PP_DateLabel.TabIndex = 16
        PP_DateLabel.Text = "PP Date:"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Purchase_Product_ViewBindingSource
        '
        Me.Purchase_Product_ViewBindingSource.DataMember = "Purchase_Product_View"
        Me.Purchase_Product_ViewBindingSource.DataSource = Me.DataSet1
        '
        'Purchase_Product_ViewTableAdapter
        '
        Me.Purchase_Product_ViewTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.InvoiceID_TableTableAdapter = Nothing
        Me.TableAdapterManager.Owner_TableTableAdapter = Nothing
        Me.TableAdapterManager.Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Pur_Non_Pur_TableTableAdapter = Nothing
        Me.TableAdapterManager.Purchase_Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Report_Tran_TableTableAdapter = Nothing
        Me.TableAdapterManager.Sales_All_CustomersTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ALL_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_Payment_MethodsTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReportTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReptTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.User_TableTableAdapter = Nothing
        '
        'Purchase_Product_ViewDataGridView
        '
        Me.Purchase_Product_ViewDataGridView.AllowUserToAddRows = False
        Me.Purchase_Product_ViewDataGridView.AllowUserToDeleteRows = False
        Me.Purchase_Product_ViewDataGridView.AllowUserToResizeRows = False
        Me.Purchase_Product_ViewDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Purchase_Product_ViewDataGridView.AutoGenerateColumns = False
        Me.Purchase_Product_ViewDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Purchase_Product_ViewDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.Purchase_Product_ViewDataGridView.DataSource = Me.Purchase_Product_ViewBindingSource
        Me.Purchase_Product_ViewDataGridView.Location = New System.Drawing.Point(255, 21)
        Me.Purchase_Product_ViewDataGridView.MultiSelect = False
        Me.Purchase_Product_ViewDataGridView.Name = "Purchase_Product_ViewDataGridView"
        Me.Purchase_Product_ViewDataGridView.ReadOnly = True
        Me.Purchase_Product_ViewDataGridView.RowHeadersVisible = False
        Me.Purchase_Product_ViewDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Purchase_Product_ViewDataGridView.Size = New System.Drawing.Size(361, 220)
        Me.Purchase_Product_ViewDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Product_Code"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Product Code"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Product_Name"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Product Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PP_Qty"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PP_Date"
        DataGridViewCellStyle1.Format = "d/MMM/yyy"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'Btn_Remove
        '
        Me.Btn_Remove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Remove.Image = CType(resources.GetObject("Btn_Remove.Image"), System.Drawing.Image)
        Me.Btn_Remove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Remove.Location = New System.Drawing.Point(508, 247)
        Me.Btn_Remove.Name = "Btn_Remove"
        Me.Btn_Remove.Size = New System.Drawing.Size(108, 23)
        Me.Btn_Remove.TabIndex = 1
        Me.Btn_Remove.Text = "Remove Current"
        Me.Btn_Remove.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Remove.UseVisualStyleBackColor = True
        '
        'Purchase_Product_TableBindingSource
        '
        Me.Purchase_Product_TableBindingSource.DataMember = "Purchase_Product_Table"
        Me.Purchase_Product_TableBindingSource.DataSource = Me.DataSet1
        '
        'Purchase_Product_TableTableAdapter
        '
        Me.Purchase_Product_TableTableAdapter.ClearBeforeFill = True
        '
        'PPIDTextBox
        '
        Me.PPIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Purchase_Product_TableBindingSource, "PPID", True))
        Me.PPIDTextBox.Location = New System.Drawing.Point(81, 117)
        Me.PPIDTextBox.Name = "PPIDTextBox"
        Me.PPIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PPIDTextBox.TabIndex = 3
        '
        'PPIDTextBox1
        '
        Me.PPIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Purchase_Product_ViewBindingSource, "PPID", True))
        Me.PPIDTextBox1.Location = New System.Drawing.Point(81, 143)
        Me.PPIDTextBox1.Name = "PPIDTextBox1"
        Me.PPIDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.PPIDTextBox1.TabIndex = 5
        '
        'Product_TableBindingSource
        '
        Me.Product_TableBindingSource.DataMember = "Product_Table"
        Me.Product_TableBindingSource.DataSource = Me.DataSet1
        '
        'Product_TableTableAdapter
        '
        Me.Product_TableTableAdapter.ClearBeforeFill = True
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.DataSource = Me.Product_TableBindingSource
        Me.ListBox1.DisplayMember = "Product_Name"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 21)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(165, 225)
        Me.ListBox1.TabIndex = 6
        Me.ListBox1.ValueMember = "ProductID"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Location = New System.Drawing.Point(193, 123)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(47, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = ">>>"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Txt_Qty
        '
        Me.Txt_Qty.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Txt_Qty.Location = New System.Drawing.Point(188, 97)
        Me.Txt_Qty.Name = "Txt_Qty"
        Me.Txt_Qty.Size = New System.Drawing.Size(56, 20)
        Me.Txt_Qty.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(193, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Quantity"
        '
        'ProductIDTextBox
        '
        Me.ProductIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_TableBindingSource, "ProductID", True))
        Me.ProductIDTextBox.Location = New System.Drawing.Point(81, 13)
        Me.ProductIDTextBox.Name = "ProductIDTextBox"
        Me.ProductIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProductIDTextBox.TabIndex = 11
        '
        'PP_ProIDTextBox
        '
        Me.PP_ProIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Purchase_Product_TableBindingSource, "PP_ProID", True))
        Me.PP_ProIDTextBox.Location = New System.Drawing.Point(83, 39)
        Me.PP_ProIDTextBox.Name = "PP_ProIDTextBox"
        Me.PP_ProIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PP_ProIDTextBox.TabIndex = 13
        '
        'PP_QtyTextBox
        '
        Me.PP_QtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Purchase_Product_TableBindingSource, "PP_Qty", True))
        Me.PP_QtyTextBox.Location = New System.Drawing.Point(83, 65)
        Me.PP_QtyTextBox.Name = "PP_QtyTextBox"
        Me.PP_QtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PP_QtyTextBox.TabIndex = 15
        '
        'PP_DateTextBox
        '
        Me.PP_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Purchase_Product_TableBindingSource, "PP_Date", True))
        Me.PP_DateTextBox.Location = New System.Drawing.Point(83, 91)
        Me.PP_DateTextBox.Name = "PP_DateTextBox"
        Me.PP_DateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PP_DateTextBox.TabIndex = 17
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ProductIDTextBox)
        Me.Panel1.Controls.Add(PP_DateLabel)
        Me.Panel1.Controls.Add(Me.PPIDTextBox)
        Me.Panel1.Controls.Add(Me.PP_DateTextBox)
        Me.Panel1.Controls.Add(PPIDLabel)
        Me.Panel1.Controls.Add(PP_QtyLabel)
        Me.Panel1.Controls.Add(Me.PPIDTextBox1)
        Me.Panel1.Controls.Add(Me.PP_QtyTextBox)
        Me.Panel1.Controls.Add(PPIDLabel1)
        Me.Panel1.Controls.Add(PP_ProIDLabel)
        Me.Panel1.Controls.Add(ProductIDLabel)
        Me.Panel1.Controls.Add(Me.PP_ProIDTextBox)
        Me.Panel1.Location = New System.Drawing.Point(146, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(31, 10)
        Me.Panel1.TabIndex = 18
        '
        'Purchase_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(626, 278)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txt_Qty)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Btn_Remove)
        Me.Controls.Add(Me.Purchase_Product_ViewDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Purchase_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add/Remove Stocks"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purchase_Product_ViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purchase_Product_ViewDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purchase_Product_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet1 As Restaurant_Master_Pro.DataSet1
    Friend WithEvents Purchase_Product_ViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Purchase_Product_ViewTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Purchase_Product_ViewTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents Purchase_Product_ViewDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Btn_Remove As System.Windows.Forms.Button
    Friend WithEvents Purchase_Product_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Purchase_Product_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Purchase_Product_TableTableAdapter
    Friend WithEvents PPIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PPIDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Product_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Product_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Product_TableTableAdapter
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Txt_Qty As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProductIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PP_ProIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PP_QtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PP_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
