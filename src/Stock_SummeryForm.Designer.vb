<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stock_SummeryForm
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
        Dim PIDsLabel As System.Windows.Forms.Label
        Dim PP_ProIDLabel As System.Windows.Forms.Label
        Dim PP_QtyLabel As System.Windows.Forms.Label
        Dim ProductIDLabel As System.Windows.Forms.Label
        Dim ProIDLabel As System.Windows.Forms.Label
        Dim Pur_QtyLabel As System.Windows.Forms.Label
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stock_SummeryForm))
        Me.Stock_SummeryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.Pur_Non_Pur_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pur_Non_Pur_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Pur_Non_Pur_TableTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        Me.Product_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Product_TableTableAdapter()
        Me.Purchase_Product_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Purchase_Product_TableTableAdapter()
        Me.Sales_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TableTableAdapter()
        Me.PIDsTextBox = New System.Windows.Forms.TextBox()
        Me.ProIDTextBox = New System.Windows.Forms.TextBox()
        Me.Pur_QtyTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_QtyTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Sell_QtyTextBox1 = New System.Windows.Forms.TextBox()
        Me.Sales_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sell_Pro_IDTextBox = New System.Windows.Forms.TextBox()
        Me.PP_QtyTextBox = New System.Windows.Forms.TextBox()
        Me.Purchase_Product_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PP_ProIDTextBox = New System.Windows.Forms.TextBox()
        Me.ProductIDTextBox = New System.Windows.Forms.TextBox()
        Me.Product_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Stock_SummeryTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Stock_SummeryTableAdapter()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        PIDsLabel = New System.Windows.Forms.Label()
        ProIDLabel = New System.Windows.Forms.Label()
        Pur_QtyLabel = New System.Windows.Forms.Label()
        Dim Sell_QtyLabel As System.Windows.Forms.Label
        Dim Sell_Pro_IDLabel As System.Windows.Forms.Label
        Sell_QtyLabel = New System.Windows.Forms.Label()
        ProductIDLabel = New System.Windows.Forms.Label()
        PP_ProIDLabel = New System.Windows.Forms.Label()
        PP_QtyLabel = New System.Windows.Forms.Label()
        Sell_Pro_IDLabel = New System.Windows.Forms.Label()
        Dim Sell_QtyLabel1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.Stock_SummeryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pur_Non_Pur_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purchase_Product_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PIDsLabel
        '
        PIDsLabel.AutoSize = True
        PIDsLabel.Location = New System.Drawing.Point(45, 17)
        PIDsLabel.Name = "PIDsLabel"
        PIDsLabel.Size = New System.Drawing.Size(33, 13)
        PIDsLabel.TabIndex = 1
        PIDsLabel.Text = "PIDs:"
        '
        'ProIDLabel
        '
        ProIDLabel.AutoSize = True
        ProIDLabel.Location = New System.Drawing.Point(38, 43)
        ProIDLabel.Name = "ProIDLabel"
        ProIDLabel.Size = New System.Drawing.Size(40, 13)
        ProIDLabel.TabIndex = 3
        ProIDLabel.Text = "Pro ID:"
        '
        'Pur_QtyLabel
        '
        Pur_QtyLabel.AutoSize = True
        Pur_QtyLabel.Location = New System.Drawing.Point(33, 69)
        Pur_QtyLabel.Name = "Pur_QtyLabel"
        Pur_QtyLabel.Size = New System.Drawing.Size(45, 13)
        Pur_QtyLabel.TabIndex = 5
        Pur_QtyLabel.Text = "Pur Qty:"
        '
        'Sell_QtyLabel
        '
        Sell_QtyLabel.AutoSize = True
        Sell_QtyLabel.Location = New System.Drawing.Point(32, 95)
        Sell_QtyLabel.Name = "Sell_QtyLabel"
        Sell_QtyLabel.Size = New System.Drawing.Size(46, 13)
        Sell_QtyLabel.TabIndex = 9
        Sell_QtyLabel.Text = "Sell Qty:"
        '
        'ProductIDLabel
        '
        ProductIDLabel.AutoSize = True
        ProductIDLabel.Location = New System.Drawing.Point(211, 17)
        ProductIDLabel.Name = "ProductIDLabel"
        ProductIDLabel.Size = New System.Drawing.Size(61, 13)
        ProductIDLabel.TabIndex = 13
        ProductIDLabel.Text = "Product ID:"
        '
        'PP_ProIDLabel
        '
        PP_ProIDLabel.AutoSize = True
        PP_ProIDLabel.Location = New System.Drawing.Point(215, 43)
        PP_ProIDLabel.Name = "PP_ProIDLabel"
        PP_ProIDLabel.Size = New System.Drawing.Size(57, 13)
        PP_ProIDLabel.TabIndex = 15
        PP_ProIDLabel.Text = "PP Pro ID:"
        '
        'PP_QtyLabel
        '
        PP_QtyLabel.AutoSize = True
        PP_QtyLabel.Location = New System.Drawing.Point(229, 69)
        PP_QtyLabel.Name = "PP_QtyLabel"
        PP_QtyLabel.Size = New System.Drawing.Size(43, 13)
        PP_QtyLabel.TabIndex = 16
        PP_QtyLabel.Text = "PP Qty:"
        '
        'Sell_Pro_IDLabel
        '
        Sell_Pro_IDLabel.AutoSize = True
        Sell_Pro_IDLabel.Location = New System.Drawing.Point(212, 95)
        Sell_Pro_IDLabel.Name = "Sell_Pro_IDLabel"
        Sell_Pro_IDLabel.Size = New System.Drawing.Size(60, 13)
        Sell_Pro_IDLabel.TabIndex = 17
        Sell_Pro_IDLabel.Text = "Sell Pro ID:"
        '
        'Sell_QtyLabel1
        '
        Sell_QtyLabel1.AutoSize = True
        Sell_QtyLabel1.Location = New System.Drawing.Point(226, 121)
        Sell_QtyLabel1.Name = "Sell_QtyLabel1"
        Sell_QtyLabel1.Size = New System.Drawing.Size(46, 13)
        Sell_QtyLabel1.TabIndex = 18
        Sell_QtyLabel1.Text = "Sell Qty:"
        '
        'Stock_SummeryBindingSource
        '
        Me.Stock_SummeryBindingSource.DataMember = "Stock_Summery"
        Me.Stock_SummeryBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Pur_Non_Pur_TableBindingSource
        '
        Me.Pur_Non_Pur_TableBindingSource.DataMember = "Pur_Non_Pur_Table"
        Me.Pur_Non_Pur_TableBindingSource.DataSource = Me.DataSet1
        '
        'Pur_Non_Pur_TableTableAdapter
        '
        Me.Pur_Non_Pur_TableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.InvoiceID_TableTableAdapter = Nothing
        Me.TableAdapterManager.Owner_TableTableAdapter = Nothing
        Me.TableAdapterManager.Product_TableTableAdapter = Me.Product_TableTableAdapter
        Me.TableAdapterManager.Pur_Non_Pur_TableTableAdapter = Me.Pur_Non_Pur_TableTableAdapter
        Me.TableAdapterManager.Purchase_Product_TableTableAdapter = Me.Purchase_Product_TableTableAdapter
        Me.TableAdapterManager.Report_Tran_TableTableAdapter = Nothing
        Me.TableAdapterManager.Sales_All_CustomersTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ALL_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_Payment_MethodsTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReportTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReptTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Me.Sales_TableTableAdapter
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.User_TableTableAdapter = Nothing
        '
        'Product_TableTableAdapter
        '
        Me.Product_TableTableAdapter.ClearBeforeFill = True
        '
        'Purchase_Product_TableTableAdapter
        '
        Me.Purchase_Product_TableTableAdapter.ClearBeforeFill = True
        '
        'Sales_TableTableAdapter
        '
        Me.Sales_TableTableAdapter.ClearBeforeFill = True
        '
        'PIDsTextBox
        '
        Me.PIDsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Pur_Non_Pur_TableBindingSource, "PIDs", True))
        Me.PIDsTextBox.Location = New System.Drawing.Point(84, 14)
        Me.PIDsTextBox.Name = "PIDsTextBox"
        Me.PIDsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PIDsTextBox.TabIndex = 2
        '
        'ProIDTextBox
        '
        Me.ProIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Pur_Non_Pur_TableBindingSource, "ProID", True))
        Me.ProIDTextBox.Location = New System.Drawing.Point(84, 40)
        Me.ProIDTextBox.Name = "ProIDTextBox"
        Me.ProIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProIDTextBox.TabIndex = 4
        '
        'Pur_QtyTextBox
        '
        Me.Pur_QtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Pur_Non_Pur_TableBindingSource, "Pur_Qty", True))
        Me.Pur_QtyTextBox.Location = New System.Drawing.Point(84, 66)
        Me.Pur_QtyTextBox.Name = "Pur_QtyTextBox"
        Me.Pur_QtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Pur_QtyTextBox.TabIndex = 6
        '
        'Sell_QtyTextBox
        '
        Me.Sell_QtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Pur_Non_Pur_TableBindingSource, "Sell_Qry", True))
        Me.Sell_QtyTextBox.Location = New System.Drawing.Point(84, 92)
        Me.Sell_QtyTextBox.Name = "Sell_QtyTextBox"
        Me.Sell_QtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_QtyTextBox.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Sell_QtyLabel1)
        Me.Panel1.Controls.Add(Me.PIDsTextBox)
        Me.Panel1.Controls.Add(Me.Sell_QtyTextBox1)
        Me.Panel1.Controls.Add(PIDsLabel)
        Me.Panel1.Controls.Add(Sell_Pro_IDLabel)
        Me.Panel1.Controls.Add(Me.ProIDTextBox)
        Me.Panel1.Controls.Add(Me.Sell_Pro_IDTextBox)
        Me.Panel1.Controls.Add(Sell_QtyLabel)
        Me.Panel1.Controls.Add(PP_QtyLabel)
        Me.Panel1.Controls.Add(ProIDLabel)
        Me.Panel1.Controls.Add(Me.PP_QtyTextBox)
        Me.Panel1.Controls.Add(Me.Sell_QtyTextBox)
        Me.Panel1.Controls.Add(PP_ProIDLabel)
        Me.Panel1.Controls.Add(Me.Pur_QtyTextBox)
        Me.Panel1.Controls.Add(Me.PP_ProIDTextBox)
        Me.Panel1.Controls.Add(Pur_QtyLabel)
        Me.Panel1.Controls.Add(Me.ProductIDTextBox)
        Me.Panel1.Controls.Add(ProductIDLabel)
        Me.Panel1.Location = New System.Drawing.Point(204, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(65, 10)
        Me.Panel1.TabIndex = 13
        '
        'Sell_QtyTextBox1
        '
        Me.Sell_QtyTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Qty", True))
        Me.Sell_QtyTextBox1.Location = New System.Drawing.Point(278, 118)
        Me.Sell_QtyTextBox1.Name = "Sell_QtyTextBox1"
        Me.Sell_QtyTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Sell_QtyTextBox1.TabIndex = 19
        '
        'Sales_TableBindingSource
        '
        Me.Sales_TableBindingSource.DataMember = "Sales_Table"
        Me.Sales_TableBindingSource.DataSource = Me.DataSet1
        '
        'Sell_Pro_IDTextBox
        '
        Me.Sell_Pro_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Pro_ID", True))
        Me.Sell_Pro_IDTextBox.Location = New System.Drawing.Point(278, 92)
        Me.Sell_Pro_IDTextBox.Name = "Sell_Pro_IDTextBox"
        Me.Sell_Pro_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Pro_IDTextBox.TabIndex = 18
        '
        'PP_QtyTextBox
        '
        Me.PP_QtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Purchase_Product_TableBindingSource, "PP_Qty", True))
        Me.PP_QtyTextBox.Location = New System.Drawing.Point(278, 66)
        Me.PP_QtyTextBox.Name = "PP_QtyTextBox"
        Me.PP_QtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PP_QtyTextBox.TabIndex = 17
        '
        'Purchase_Product_TableBindingSource
        '
        Me.Purchase_Product_TableBindingSource.DataMember = "Purchase_Product_Table"
        Me.Purchase_Product_TableBindingSource.DataSource = Me.DataSet1
        '
        'PP_ProIDTextBox
        '
        Me.PP_ProIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Purchase_Product_TableBindingSource, "PP_ProID", True))
        Me.PP_ProIDTextBox.Location = New System.Drawing.Point(278, 40)
        Me.PP_ProIDTextBox.Name = "PP_ProIDTextBox"
        Me.PP_ProIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PP_ProIDTextBox.TabIndex = 16
        '
        'ProductIDTextBox
        '
        Me.ProductIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_TableBindingSource, "ProductID", True))
        Me.ProductIDTextBox.Location = New System.Drawing.Point(278, 14)
        Me.ProductIDTextBox.Name = "ProductIDTextBox"
        Me.ProductIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProductIDTextBox.TabIndex = 14
        '
        'Product_TableBindingSource
        '
        Me.Product_TableBindingSource.DataMember = "Product_Table"
        Me.Product_TableBindingSource.DataSource = Me.DataSet1
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Stock_SummeryBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DisplayName = "Stock Summery"
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Restaurant_Master_Pro.Stock_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(8, 34)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(672, 367)
        Me.ReportViewer1.TabIndex = 16
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'Stock_SummeryTableAdapter
        '
        Me.Stock_SummeryTableAdapter.ClearBeforeFill = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.Product_TableBindingSource
        Me.ComboBox1.DisplayMember = "Product_Name"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(8, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox1.TabIndex = 17
        Me.ComboBox1.ValueMember = "ProductID"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(605, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "View All"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Stock_SummeryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 405)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Stock_SummeryForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stock Summery"
        CType(Me.Stock_SummeryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pur_Non_Pur_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purchase_Product_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataSet1 As Restaurant_Master_Pro.DataSet1
    Friend WithEvents Pur_Non_Pur_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Pur_Non_Pur_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Pur_Non_Pur_TableTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents PIDsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pur_QtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_QtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Product_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Product_TableTableAdapter
    Friend WithEvents Product_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Purchase_Product_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Purchase_Product_TableTableAdapter
    Friend WithEvents ProductIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Purchase_Product_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TableTableAdapter
    Friend WithEvents PP_ProIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PP_QtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sales_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sell_Pro_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_QtyTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Stock_SummeryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Stock_SummeryTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Stock_SummeryTableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
