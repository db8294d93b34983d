Partial Class Temp_Inv_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Sell_Cus_MobLabel1 As System.Windows.Forms.Label
        Dim Sell_Cus_InfoLabel1 As System.Windows.Forms.Label
        Dim Sell_Cus_NameLabel1 As System.Windows.Forms.Label
        Dim Sell_Edit_ValidLabel As System.Windows.Forms.Label
        Dim Sell_Cus_MobLabel As System.Windows.Forms.Label
        Dim Sell_TotalsLabel As System.Windows.Forms.Label
        Dim Sell_Ist_DiscLabel As System.Windows.Forms.Label
        Dim Sell_Inv_IDLabel As System.Windows.Forms.Label
        Dim Sell_Pay_MethodLabel As System.Windows.Forms.Label
        Dim Sell_Table_NoLabel As System.Windows.Forms.Label
        Dim Sell_IDLabel As System.Windows.Forms.Label
        Dim Sell_Pro_IDLabel As System.Windows.Forms.Label
        Dim Sell_QtyLabel As System.Windows.Forms.Label
        Dim Sell_PriceLabel As System.Windows.Forms.Label
        Dim Sell_StatusLabel As System.Windows.Forms.Label
        Dim Sell_Cus_NameLabel As System.Windows.Forms.Label
        Dim Sell_Pro_CodeLabel As System.Windows.Forms.Label
        Dim Sell_Cus_InfoLabel As System.Windows.Forms.Label
        Dim Sell_Pro_NameLabel As System.Windows.Forms.Label
        Dim Sell_TAXLabel As System.Windows.Forms.Label
        Dim Sell_DateLabel As System.Windows.Forms.Label
        Dim Sell_DiscountLabel As System.Windows.Forms.Label
        Dim Sell_InputerLabel As System.Windows.Forms.Label
        Dim Sell_Pro_IDLabel1 As System.Windows.Forms.Label
        Dim ProductIDLabel As System.Windows.Forms.Label
        Dim Sell_TotalsLabel1 As System.Windows.Forms.Label
        Dim Sell_OfferLabel As System.Windows.Forms.Label
        Dim Sell_DiscLabel As System.Windows.Forms.Label
        Dim Sell_VatLabel As System.Windows.Forms.Label
        Dim Sell_Dis_PercentageLabel As System.Windows.Forms.Label
        Dim Sell_Inv_IDLabel1 As System.Windows.Forms.Label
        Dim Grand_TotalLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Temp_Inv_Form))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Sales_ReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.Owner_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainDataSet = New Restaurant_Master_Pro.MainDataSet()
        Me.Product_Sum_SellTableAdapter = New Restaurant_Master_Pro.MainDataSetTableAdapters.Product_Sum_SellTableAdapter()
        Me.Sales_All_CustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager1 = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        Me.Owner_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Owner_TableTableAdapter()
        Me.InvoiceID_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.InvoiceID_TableTableAdapter()
        Me.Product_Sum_SellBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceID_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager()
        Me.Product_Sum_PurchaseTableAdapter = New Restaurant_Master_Pro.MainDataSetTableAdapters.Product_Sum_PurchaseTableAdapter()
        Me.Product_Sell_ViewTableAdapter = New Restaurant_Master_Pro.MainDataSetTableAdapters.Product_Sell_ViewTableAdapter()
        Me.Sales_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Product_Sell_ViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Product_Sum_PurchaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sales_TableTableAdapter = New Restaurant_Master_Pro.MainDataSetTableAdapters.Sales_TableTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Sales_All_CustTableAdapter = New Restaurant_Master_Pro.MainDataSetTableAdapters.Sales_All_CustTableAdapter()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemoveCurrentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComboPay_Method = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Sell_Cus_MobTextBox1 = New System.Windows.Forms.TextBox()
        Me.Sell_Cus_InfoTextBox1 = New System.Windows.Forms.TextBox()
        Me.Sell_Cus_NameTextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Txt_Cus_Mob = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Txt_Cus_Info = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Btn_Add_Cart = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Sell_Dis_PercentageTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Edit_ValidTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Cus_MobTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_TotalsTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Ist_DiscTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Inv_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Pay_MethodTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Table_NoTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Pro_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_PriceTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_QtyTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Cus_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_StatusTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Cus_InfoTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Pro_CodeTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_TAXTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Pro_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_DiscountTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_DateTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_InputerTextBox = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ProductIDTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Pro_IDTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Txt_Table_No = New System.Windows.Forms.TextBox()
        Me.Txt_Qty = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_Save = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Product_NameLabel1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Txt_Ins_Discount = New System.Windows.Forms.TextBox()
        Me.Sales_SumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Txt_Sum = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txt_Discount = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_Total = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Btn_Remove = New System.Windows.Forms.Button()
        Me.Sales_TableDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discounts = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Ist_Disc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Dis_Percentage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Cus_Mob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Cus_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Pay_Method = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Inv_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OW_LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.Txt_Ent_Item_Code = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Sales_ALL_InvIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sales_ALL_InvIDTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_ALL_InvIDTableAdapter()
        Me.Sales_SumsTableAdapter = New Restaurant_Master_Pro.MainDataSetTableAdapters.Sales_SumsTableAdapter()
        Me.Sell_TotalsTextBox1 = New System.Windows.Forms.TextBox()
        Me.Sell_OfferTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_DiscTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_VatTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Inv_IDTextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Sales_ReportTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_ReportTableAdapter()
        Me.Sales_TotalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sales_TotalsTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TotalsTableAdapter()
        Me.Grand_TotalTextBox = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Sell_Cus_MobLabel1 = New System.Windows.Forms.Label()
        Sell_Cus_InfoLabel1 = New System.Windows.Forms.Label()
        Sell_Cus_NameLabel1 = New System.Windows.Forms.Label()
        Sell_Edit_ValidLabel = New System.Windows.Forms.Label()
        Sell_Cus_MobLabel = New System.Windows.Forms.Label()
        Sell_TotalsLabel = New System.Windows.Forms.Label()
        Sell_Ist_DiscLabel = New System.Windows.Forms.Label()
        Sell_Inv_IDLabel = New System.Windows.Forms.Label()
        Sell_Pay_MethodLabel = New System.Windows.Forms.Label()
        Sell_Table_NoLabel = New System.Windows.Forms.Label()
        Sell_IDLabel = New System.Windows.Forms.Label()
        Sell_Pro_IDLabel = New System.Windows.Forms.Label()
        Sell_QtyLabel = New System.Windows.Forms.Label()
        Sell_PriceLabel = New System.Windows.Forms.Label()
        Sell_StatusLabel = New System.Windows.Forms.Label()
        Sell_Cus_NameLabel = New System.Windows.Forms.Label()
        Sell_Pro_CodeLabel = New System.Windows.Forms.Label()
        Sell_Cus_InfoLabel = New System.Windows.Forms.Label()
        Sell_Pro_NameLabel = New System.Windows.Forms.Label()
        Sell_TAXLabel = New System.Windows.Forms.Label()
        Sell_DateLabel = New System.Windows.Forms.Label()
        Sell_DiscountLabel = New System.Windows.Forms.Label()
        Sell_InputerLabel = New System.Windows.Forms.Label()
        Sell_Pro_IDLabel1 = New System.Windows.Forms.Label()
        ProductIDLabel = New System.Windows.Forms.Label()
        Sell_TotalsLabel1 = New System.Windows.Forms.Label()
        Sell_OfferLabel = New System.Windows.Forms.Label()
        Sell_DiscLabel = New System.Windows.Forms.Label()
        Sell_VatLabel = New System.Windows.Forms.Label()
        Sell_Dis_PercentageLabel = New System.Windows.Forms.Label()
        Sell_Inv_IDLabel1 = New System.Windows.Forms.Label()
        Grand_TotalLabel = New System.Windows.Forms.Label()
        CType(Me.Sales_ReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Owner_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_All_CustBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product_Sum_SellBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceID_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product_Sell_ViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product_Sum_PurchaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Sales_SumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_TableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OW_LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_ALL_InvIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.Sales_TotalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sell_Cus_MobLabel1
        '
        Sell_Cus_MobLabel1.AutoSize = True
        Sell_Cus_MobLabel1.Location = New System.Drawing.Point(16, 81)
        Sell_Cus_MobLabel1.Name = "Sell_Cus_MobLabel1"
        Sell_Cus_MobLabel1.Size = New System.Drawing.Size(72, 13)
        Sell_Cus_MobLabel1.TabIndex = 4
        Sell_Cus_MobLabel1.Text = "Sell Cus Mob:"
        '
        'Sell_Cus_InfoLabel1
        '
        Sell_Cus_InfoLabel1.AutoSize = True
        Sell_Cus_InfoLabel1.Location = New System.Drawing.Point(19, 55)
        Sell_Cus_InfoLabel1.Name = "Sell_Cus_InfoLabel1"
        Sell_Cus_InfoLabel1.Size = New System.Drawing.Size(69, 13)
        Sell_Cus_InfoLabel1.TabIndex = 2
        Sell_Cus_InfoLabel1.Text = "Sell Cus Info:"
        '
        'Sell_Cus_NameLabel1
        '
        Sell_Cus_NameLabel1.AutoSize = True
        Sell_Cus_NameLabel1.Location = New System.Drawing.Point(9, 30)
        Sell_Cus_NameLabel1.Name = "Sell_Cus_NameLabel1"
        Sell_Cus_NameLabel1.Size = New System.Drawing.Size(79, 13)
        Sell_Cus_NameLabel1.TabIndex = 0
        Sell_Cus_NameLabel1.Text = "Sell Cus Name:"
        '
        'Sell_Edit_ValidLabel
        '
        Sell_Edit_ValidLabel.AutoSize = True
        Sell_Edit_ValidLabel.Location = New System.Drawing.Point(197, 251)
        Sell_Edit_ValidLabel.Name = "Sell_Edit_ValidLabel"
        Sell_Edit_ValidLabel.Size = New System.Drawing.Size(74, 13)
        Sell_Edit_ValidLabel.TabIndex = 38
        Sell_Edit_ValidLabel.Text = "Sell Edit Valid:"
        '
        'Sell_Cus_MobLabel
        '
        Sell_Cus_MobLabel.AutoSize = True
        Sell_Cus_MobLabel.Location = New System.Drawing.Point(7, 251)
        Sell_Cus_MobLabel.Name = "Sell_Cus_MobLabel"
        Sell_Cus_MobLabel.Size = New System.Drawing.Size(72, 13)
        Sell_Cus_MobLabel.TabIndex = 36
        Sell_Cus_MobLabel.Text = "Sell Cus Mob:"
        '
        'Sell_TotalsLabel
        '
        Sell_TotalsLabel.AutoSize = True
        Sell_TotalsLabel.Location = New System.Drawing.Point(212, 225)
        Sell_TotalsLabel.Name = "Sell_TotalsLabel"
        Sell_TotalsLabel.Size = New System.Drawing.Size(59, 13)
        Sell_TotalsLabel.TabIndex = 34
        Sell_TotalsLabel.Text = "Sell Totals:"
        '
        'Sell_Ist_DiscLabel
        '
        Sell_Ist_DiscLabel.AutoSize = True
        Sell_Ist_DiscLabel.Location = New System.Drawing.Point(14, 225)
        Sell_Ist_DiscLabel.Name = "Sell_Ist_DiscLabel"
        Sell_Ist_DiscLabel.Size = New System.Drawing.Size(65, 13)
        Sell_Ist_DiscLabel.TabIndex = 33
        Sell_Ist_DiscLabel.Text = "Sell Ist Disc:"
        '
        'Sell_Inv_IDLabel
        '
        Sell_Inv_IDLabel.AutoSize = True
        Sell_Inv_IDLabel.Location = New System.Drawing.Point(212, 199)
        Sell_Inv_IDLabel.Name = "Sell_Inv_IDLabel"
        Sell_Inv_IDLabel.Size = New System.Drawing.Size(59, 13)
        Sell_Inv_IDLabel.TabIndex = 32
        Sell_Inv_IDLabel.Text = "Sell Inv ID:"
        '
        'Sell_Pay_MethodLabel
        '
        Sell_Pay_MethodLabel.AutoSize = True
        Sell_Pay_MethodLabel.Location = New System.Drawing.Point(-8, 199)
        Sell_Pay_MethodLabel.Name = "Sell_Pay_MethodLabel"
        Sell_Pay_MethodLabel.Size = New System.Drawing.Size(87, 13)
        Sell_Pay_MethodLabel.TabIndex = 31
        Sell_Pay_MethodLabel.Text = "Sell Pay Method:"
        '
        'Sell_Table_NoLabel
        '
        Sell_Table_NoLabel.AutoSize = True
        Sell_Table_NoLabel.Location = New System.Drawing.Point(197, 173)
        Sell_Table_NoLabel.Name = "Sell_Table_NoLabel"
        Sell_Table_NoLabel.Size = New System.Drawing.Size(74, 13)
        Sell_Table_NoLabel.TabIndex = 30
        Sell_Table_NoLabel.Text = "Sell Table No:"
        '
        'Sell_IDLabel
        '
        Sell_IDLabel.AutoSize = True
        Sell_IDLabel.Location = New System.Drawing.Point(38, 17)
        Sell_IDLabel.Name = "Sell_IDLabel"
        Sell_IDLabel.Size = New System.Drawing.Size(41, 13)
        Sell_IDLabel.TabIndex = 14
        Sell_IDLabel.Text = "Sell ID:"
        '
        'Sell_Pro_IDLabel
        '
        Sell_Pro_IDLabel.AutoSize = True
        Sell_Pro_IDLabel.Location = New System.Drawing.Point(19, 43)
        Sell_Pro_IDLabel.Name = "Sell_Pro_IDLabel"
        Sell_Pro_IDLabel.Size = New System.Drawing.Size(60, 13)
        Sell_Pro_IDLabel.TabIndex = 15
        Sell_Pro_IDLabel.Text = "Sell Pro ID:"
        '
        'Sell_QtyLabel
        '
        Sell_QtyLabel.AutoSize = True
        Sell_QtyLabel.Location = New System.Drawing.Point(33, 173)
        Sell_QtyLabel.Name = "Sell_QtyLabel"
        Sell_QtyLabel.Size = New System.Drawing.Size(46, 13)
        Sell_QtyLabel.TabIndex = 29
        Sell_QtyLabel.Text = "Sell Qty:"
        '
        'Sell_PriceLabel
        '
        Sell_PriceLabel.AutoSize = True
        Sell_PriceLabel.Location = New System.Drawing.Point(25, 69)
        Sell_PriceLabel.Name = "Sell_PriceLabel"
        Sell_PriceLabel.Size = New System.Drawing.Size(54, 13)
        Sell_PriceLabel.TabIndex = 16
        Sell_PriceLabel.Text = "Sell Price:"
        '
        'Sell_StatusLabel
        '
        Sell_StatusLabel.AutoSize = True
        Sell_StatusLabel.Location = New System.Drawing.Point(211, 147)
        Sell_StatusLabel.Name = "Sell_StatusLabel"
        Sell_StatusLabel.Size = New System.Drawing.Size(60, 13)
        Sell_StatusLabel.TabIndex = 27
        Sell_StatusLabel.Text = "Sell Status:"
        '
        'Sell_Cus_NameLabel
        '
        Sell_Cus_NameLabel.AutoSize = True
        Sell_Cus_NameLabel.Location = New System.Drawing.Point(0, 95)
        Sell_Cus_NameLabel.Name = "Sell_Cus_NameLabel"
        Sell_Cus_NameLabel.Size = New System.Drawing.Size(79, 13)
        Sell_Cus_NameLabel.TabIndex = 17
        Sell_Cus_NameLabel.Text = "Sell Cus Name:"
        '
        'Sell_Pro_CodeLabel
        '
        Sell_Pro_CodeLabel.AutoSize = True
        Sell_Pro_CodeLabel.Location = New System.Drawing.Point(5, 147)
        Sell_Pro_CodeLabel.Name = "Sell_Pro_CodeLabel"
        Sell_Pro_CodeLabel.Size = New System.Drawing.Size(74, 13)
        Sell_Pro_CodeLabel.TabIndex = 25
        Sell_Pro_CodeLabel.Text = "Sell Pro Code:"
        '
        'Sell_Cus_InfoLabel
        '
        Sell_Cus_InfoLabel.AutoSize = True
        Sell_Cus_InfoLabel.Location = New System.Drawing.Point(10, 121)
        Sell_Cus_InfoLabel.Name = "Sell_Cus_InfoLabel"
        Sell_Cus_InfoLabel.Size = New System.Drawing.Size(69, 13)
        Sell_Cus_InfoLabel.TabIndex = 18
        Sell_Cus_InfoLabel.Text = "Sell Cus Info:"
        '
        'Sell_Pro_NameLabel
        '
        Sell_Pro_NameLabel.AutoSize = True
        Sell_Pro_NameLabel.Location = New System.Drawing.Point(194, 121)
        Sell_Pro_NameLabel.Name = "Sell_Pro_NameLabel"
        Sell_Pro_NameLabel.Size = New System.Drawing.Size(77, 13)
        Sell_Pro_NameLabel.TabIndex = 23
        Sell_Pro_NameLabel.Text = "Sell Pro Name:"
        '
        'Sell_TAXLabel
        '
        Sell_TAXLabel.AutoSize = True
        Sell_TAXLabel.Location = New System.Drawing.Point(220, 46)
        Sell_TAXLabel.Name = "Sell_TAXLabel"
        Sell_TAXLabel.Size = New System.Drawing.Size(51, 13)
        Sell_TAXLabel.TabIndex = 19
        Sell_TAXLabel.Text = "Sell TAX:"
        '
        'Sell_DateLabel
        '
        Sell_DateLabel.AutoSize = True
        Sell_DateLabel.Location = New System.Drawing.Point(218, 95)
        Sell_DateLabel.Name = "Sell_DateLabel"
        Sell_DateLabel.Size = New System.Drawing.Size(53, 13)
        Sell_DateLabel.TabIndex = 22
        Sell_DateLabel.Text = "Sell Date:"
        '
        'Sell_DiscountLabel
        '
        Sell_DiscountLabel.AutoSize = True
        Sell_DiscountLabel.Location = New System.Drawing.Point(199, 20)
        Sell_DiscountLabel.Name = "Sell_DiscountLabel"
        Sell_DiscountLabel.Size = New System.Drawing.Size(72, 13)
        Sell_DiscountLabel.TabIndex = 20
        Sell_DiscountLabel.Text = "Sell Discount:"
        '
        'Sell_InputerLabel
        '
        Sell_InputerLabel.AutoSize = True
        Sell_InputerLabel.Location = New System.Drawing.Point(208, 72)
        Sell_InputerLabel.Name = "Sell_InputerLabel"
        Sell_InputerLabel.Size = New System.Drawing.Size(63, 13)
        Sell_InputerLabel.TabIndex = 21
        Sell_InputerLabel.Text = "Sell Inputer:"
        '
        'Sell_Pro_IDLabel1
        '
        Sell_Pro_IDLabel1.AutoSize = True
        Sell_Pro_IDLabel1.Location = New System.Drawing.Point(21, 55)
        Sell_Pro_IDLabel1.Name = "Sell_Pro_IDLabel1"
        Sell_Pro_IDLabel1.Size = New System.Drawing.Size(60, 13)
        Sell_Pro_IDLabel1.TabIndex = 48
        Sell_Pro_IDLabel1.Text = "Sell Pro ID:"
        '
        'ProductIDLabel
        '
        ProductIDLabel.AutoSize = True
        ProductIDLabel.Location = New System.Drawing.Point(20, 29)
        ProductIDLabel.Name = "ProductIDLabel"
        ProductIDLabel.Size = New System.Drawing.Size(61, 13)
        ProductIDLabel.TabIndex = 47
        ProductIDLabel.Text = "Product ID:"
        '
        'Sell_TotalsLabel1
        '
        Sell_TotalsLabel1.AutoSize = True
        Sell_TotalsLabel1.Location = New System.Drawing.Point(21, 19)
        Sell_TotalsLabel1.Name = "Sell_TotalsLabel1"
        Sell_TotalsLabel1.Size = New System.Drawing.Size(59, 13)
        Sell_TotalsLabel1.TabIndex = 90
        Sell_TotalsLabel1.Text = "Sell Totals:"
        '
        'Sell_OfferLabel
        '
        Sell_OfferLabel.AutoSize = True
        Sell_OfferLabel.Location = New System.Drawing.Point(27, 45)
        Sell_OfferLabel.Name = "Sell_OfferLabel"
        Sell_OfferLabel.Size = New System.Drawing.Size(53, 13)
        Sell_OfferLabel.TabIndex = 91
        Sell_OfferLabel.Text = "Sell Offer:"
        '
        'Sell_DiscLabel
        '
        Sell_DiscLabel.AutoSize = True
        Sell_DiscLabel.Location = New System.Drawing.Point(29, 71)
        Sell_DiscLabel.Name = "Sell_DiscLabel"
        Sell_DiscLabel.Size = New System.Drawing.Size(51, 13)
        Sell_DiscLabel.TabIndex = 92
        Sell_DiscLabel.Text = "Sell Disc:"
        '
        'Sell_VatLabel
        '
        Sell_VatLabel.AutoSize = True
        Sell_VatLabel.Location = New System.Drawing.Point(34, 97)
        Sell_VatLabel.Name = "Sell_VatLabel"
        Sell_VatLabel.Size = New System.Drawing.Size(46, 13)
        Sell_VatLabel.TabIndex = 93
        Sell_VatLabel.Text = "Sell Vat:"
        '
        'Sell_Dis_PercentageLabel
        '
        Sell_Dis_PercentageLabel.AutoSize = True
        Sell_Dis_PercentageLabel.Location = New System.Drawing.Point(73, 289)
        Sell_Dis_PercentageLabel.Name = "Sell_Dis_PercentageLabel"
        Sell_Dis_PercentageLabel.Size = New System.Drawing.Size(103, 13)
        Sell_Dis_PercentageLabel.TabIndex = 40
        Sell_Dis_PercentageLabel.Text = "Sell Dis Percentage:"
        '
        'Sell_Inv_IDLabel1
        '
        Sell_Inv_IDLabel1.AutoSize = True
        Sell_Inv_IDLabel1.Location = New System.Drawing.Point(21, 123)
        Sell_Inv_IDLabel1.Name = "Sell_Inv_IDLabel1"
        Sell_Inv_IDLabel1.Size = New System.Drawing.Size(59, 13)
        Sell_Inv_IDLabel1.TabIndex = 94
        Sell_Inv_IDLabel1.Text = "Sell Inv ID:"
        '
        'Grand_TotalLabel
        '
        Grand_TotalLabel.AutoSize = True
        Grand_TotalLabel.Location = New System.Drawing.Point(46, 120)
        Grand_TotalLabel.Name = "Grand_TotalLabel"
        Grand_TotalLabel.Size = New System.Drawing.Size(66, 13)
        Grand_TotalLabel.TabIndex = 99
        Grand_TotalLabel.Text = "Grand Total:"
        '
        'Sales_ReportBindingSource
        '
        Me.Sales_ReportBindingSource.DataMember = "Sales_Report"
        Me.Sales_ReportBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Owner_TableBindingSource
        '
        Me.Owner_TableBindingSource.DataMember = "Owner_Table"
        Me.Owner_TableBindingSource.DataSource = Me.DataSet1
        '
        'MainDataSet
        '
        Me.MainDataSet.DataSetName = "MainDataSet"
        Me.MainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Product_Sum_SellTableAdapter
        '
        Me.Product_Sum_SellTableAdapter.ClearBeforeFill = True
        '
        'Sales_All_CustBindingSource
        '
        Me.Sales_All_CustBindingSource.DataMember = "Sales_All_Cust"
        Me.Sales_All_CustBindingSource.DataSource = Me.MainDataSet
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.InvoiceID_TableTableAdapter = Nothing
        Me.TableAdapterManager1.Owner_TableTableAdapter = Me.Owner_TableTableAdapter
        Me.TableAdapterManager1.Product_TableTableAdapter = Nothing
        Me.TableAdapterManager1.Pur_Non_Pur_TableTableAdapter = Nothing
        Me.TableAdapterManager1.Purchase_Product_TableTableAdapter = Nothing
        Me.TableAdapterManager1.Report_Tran_TableTableAdapter = Nothing
        Me.TableAdapterManager1.Sales_All_CustomersTableAdapter = Nothing
        Me.TableAdapterManager1.Sales_ALL_InvIDTableAdapter = Nothing
        Me.TableAdapterManager1.Sales_InvIDTableAdapter = Nothing
        Me.TableAdapterManager1.Sales_Payment_MethodsTableAdapter = Nothing
        Me.TableAdapterManager1.Sales_ReportTableAdapter = Nothing
        Me.TableAdapterManager1.Sales_ReptTableAdapter = Nothing
        Me.TableAdapterManager1.Sales_TableTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.User_TableTableAdapter = Nothing
        '
        'Owner_TableTableAdapter
        '
        Me.Owner_TableTableAdapter.ClearBeforeFill = True
        '
        'InvoiceID_TableTableAdapter
        '
        Me.InvoiceID_TableTableAdapter.ClearBeforeFill = True
        '
        'Product_Sum_SellBindingSource
        '
        Me.Product_Sum_SellBindingSource.DataMember = "Product_Sum_Sell"
        Me.Product_Sum_SellBindingSource.DataSource = Me.MainDataSet
        '
        'InvoiceID_TableBindingSource
        '
        Me.InvoiceID_TableBindingSource.DataMember = "InvoiceID_Table"
        Me.InvoiceID_TableBindingSource.DataSource = Me.DataSet1
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.Product_Add_StocksTableAdapter = Nothing
        Me.TableAdapterManager.Product_Offer_noTableAdapter = Nothing
        Me.TableAdapterManager.Product_Offer_yesTableAdapter = Nothing
        Me.TableAdapterManager.Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Purchase_Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Sales_All_CustTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Validation_TableTableAdapter = Nothing
        '
        'Product_Sum_PurchaseTableAdapter
        '
        Me.Product_Sum_PurchaseTableAdapter.ClearBeforeFill = True
        '
        'Product_Sell_ViewTableAdapter
        '
        Me.Product_Sell_ViewTableAdapter.ClearBeforeFill = True
        '
        'Sales_TableBindingSource
        '
        Me.Sales_TableBindingSource.DataMember = "Sales_Table"
        Me.Sales_TableBindingSource.DataSource = Me.MainDataSet
        '
        'Product_Sell_ViewBindingSource
        '
        Me.Product_Sell_ViewBindingSource.DataMember = "Product_Sell_View"
        Me.Product_Sell_ViewBindingSource.DataSource = Me.MainDataSet
        '
        'Product_Sum_PurchaseBindingSource
        '
        Me.Product_Sum_PurchaseBindingSource.DataMember = "Product_Sum_Purchase"
        Me.Product_Sum_PurchaseBindingSource.DataSource = Me.MainDataSet
        '
        'Sales_TableTableAdapter
        '
        Me.Sales_TableTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Sales_All_CustTableAdapter
        '
        Me.Sales_All_CustTableAdapter.ClearBeforeFill = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveCurrentToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(161, 26)
        '
        'RemoveCurrentToolStripMenuItem
        '
        Me.RemoveCurrentToolStripMenuItem.Image = CType(resources.GetObject("RemoveCurrentToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemoveCurrentToolStripMenuItem.Name = "RemoveCurrentToolStripMenuItem"
        Me.RemoveCurrentToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.RemoveCurrentToolStripMenuItem.Text = "Remove Current"
        '
        'ComboPay_Method
        '
        Me.ComboPay_Method.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPay_Method.FormattingEnabled = True
        Me.ComboPay_Method.Items.AddRange(New Object() {"Cash", "Credit Card"})
        Me.ComboPay_Method.Location = New System.Drawing.Point(354, 299)
        Me.ComboPay_Method.Name = "ComboPay_Method"
        Me.ComboPay_Method.Size = New System.Drawing.Size(128, 21)
        Me.ComboPay_Method.TabIndex = 82
        Me.ComboPay_Method.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label18.Location = New System.Drawing.Point(437, 285)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 13)
        Me.Label18.TabIndex = 89
        Me.Label18.Text = "Ctrl+M"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Sell_Cus_MobLabel1)
        Me.Panel4.Controls.Add(Me.Sell_Cus_MobTextBox1)
        Me.Panel4.Controls.Add(Sell_Cus_InfoLabel1)
        Me.Panel4.Controls.Add(Me.Sell_Cus_InfoTextBox1)
        Me.Panel4.Controls.Add(Sell_Cus_NameLabel1)
        Me.Panel4.Controls.Add(Me.Sell_Cus_NameTextBox1)
        Me.Panel4.Location = New System.Drawing.Point(141, 12)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(29, 10)
        Me.Panel4.TabIndex = 84
        '
        'Sell_Cus_MobTextBox1
        '
        Me.Sell_Cus_MobTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_All_CustBindingSource, "Sell_Cus_Mob", True))
        Me.Sell_Cus_MobTextBox1.Location = New System.Drawing.Point(94, 78)
        Me.Sell_Cus_MobTextBox1.Name = "Sell_Cus_MobTextBox1"
        Me.Sell_Cus_MobTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Cus_MobTextBox1.TabIndex = 5
        Me.Sell_Cus_MobTextBox1.TabStop = False
        '
        'Sell_Cus_InfoTextBox1
        '
        Me.Sell_Cus_InfoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_All_CustBindingSource, "Sell_Cus_Info", True))
        Me.Sell_Cus_InfoTextBox1.Location = New System.Drawing.Point(94, 52)
        Me.Sell_Cus_InfoTextBox1.Name = "Sell_Cus_InfoTextBox1"
        Me.Sell_Cus_InfoTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Cus_InfoTextBox1.TabIndex = 3
        Me.Sell_Cus_InfoTextBox1.TabStop = False
        '
        'Sell_Cus_NameTextBox1
        '
        Me.Sell_Cus_NameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_All_CustBindingSource, "Sell_Cus_Name", True))
        Me.Sell_Cus_NameTextBox1.Location = New System.Drawing.Point(94, 27)
        Me.Sell_Cus_NameTextBox1.Name = "Sell_Cus_NameTextBox1"
        Me.Sell_Cus_NameTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Cus_NameTextBox1.TabIndex = 1
        Me.Sell_Cus_NameTextBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Txt_Cus_Mob)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Txt_Cus_Info)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Txt_Cus_Name)
        Me.GroupBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox3.Location = New System.Drawing.Point(466, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(207, 60)
        Me.GroupBox3.TabIndex = 75
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Customer Info: Ctrl+Shift+C"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Mobile No:"
        '
        'Txt_Cus_Mob
        '
        Me.Txt_Cus_Mob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Cus_Mob.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Cus_Mob", True))
        Me.Txt_Cus_Mob.Location = New System.Drawing.Point(9, 34)
        Me.Txt_Cus_Mob.Name = "Txt_Cus_Mob"
        Me.Txt_Cus_Mob.Size = New System.Drawing.Size(188, 20)
        Me.Txt_Cus_Mob.TabIndex = 4
        Me.Txt_Cus_Mob.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Contact Info:"
        '
        'Txt_Cus_Info
        '
        Me.Txt_Cus_Info.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Cus_Info.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Cus_Info", True))
        Me.Txt_Cus_Info.Location = New System.Drawing.Point(9, 116)
        Me.Txt_Cus_Info.Name = "Txt_Cus_Info"
        Me.Txt_Cus_Info.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Cus_Info.Size = New System.Drawing.Size(188, 20)
        Me.Txt_Cus_Info.TabIndex = 2
        Me.Txt_Cus_Info.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Name:"
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Cus_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Cus_Name", True))
        Me.Txt_Cus_Name.Location = New System.Drawing.Point(9, 75)
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.Size = New System.Drawing.Size(188, 20)
        Me.Txt_Cus_Name.TabIndex = 0
        Me.Txt_Cus_Name.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label16.Location = New System.Drawing.Point(326, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 9)
        Me.Label16.TabIndex = 88
        Me.Label16.Text = "Press Enter +"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label15.Location = New System.Drawing.Point(219, 67)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 9)
        Me.Label15.TabIndex = 87
        Me.Label15.Text = "Press Enter >"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label14.Location = New System.Drawing.Point(159, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 9)
        Me.Label14.TabIndex = 86
        Me.Label14.Text = "Press Enter >"
        '
        'Btn_Add_Cart
        '
        Me.Btn_Add_Cart.Location = New System.Drawing.Point(382, 45)
        Me.Btn_Add_Cart.Name = "Btn_Add_Cart"
        Me.Btn_Add_Cart.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Add_Cart.TabIndex = 70
        Me.Btn_Add_Cart.TabStop = False
        Me.Btn_Add_Cart.Text = "Add To Cart"
        Me.Btn_Add_Cart.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(351, 284)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 83
        Me.Label13.Text = "Payment Method:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Sell_Dis_PercentageLabel)
        Me.Panel1.Controls.Add(Me.Sell_Dis_PercentageTextBox)
        Me.Panel1.Controls.Add(Sell_Edit_ValidLabel)
        Me.Panel1.Controls.Add(Me.Sell_Edit_ValidTextBox)
        Me.Panel1.Controls.Add(Sell_Cus_MobLabel)
        Me.Panel1.Controls.Add(Me.Sell_Cus_MobTextBox)
        Me.Panel1.Controls.Add(Sell_TotalsLabel)
        Me.Panel1.Controls.Add(Me.Sell_TotalsTextBox)
        Me.Panel1.Controls.Add(Sell_Ist_DiscLabel)
        Me.Panel1.Controls.Add(Me.Sell_Ist_DiscTextBox)
        Me.Panel1.Controls.Add(Sell_Inv_IDLabel)
        Me.Panel1.Controls.Add(Me.Sell_Inv_IDTextBox)
        Me.Panel1.Controls.Add(Sell_Pay_MethodLabel)
        Me.Panel1.Controls.Add(Me.Sell_Pay_MethodTextBox)
        Me.Panel1.Controls.Add(Sell_Table_NoLabel)
        Me.Panel1.Controls.Add(Me.Sell_Table_NoTextBox)
        Me.Panel1.Controls.Add(Me.Sell_IDTextBox)
        Me.Panel1.Controls.Add(Sell_IDLabel)
        Me.Panel1.Controls.Add(Me.Sell_Pro_IDTextBox)
        Me.Panel1.Controls.Add(Sell_Pro_IDLabel)
        Me.Panel1.Controls.Add(Me.Sell_PriceTextBox)
        Me.Panel1.Controls.Add(Sell_QtyLabel)
        Me.Panel1.Controls.Add(Sell_PriceLabel)
        Me.Panel1.Controls.Add(Me.Sell_QtyTextBox)
        Me.Panel1.Controls.Add(Me.Sell_Cus_NameTextBox)
        Me.Panel1.Controls.Add(Sell_StatusLabel)
        Me.Panel1.Controls.Add(Sell_Cus_NameLabel)
        Me.Panel1.Controls.Add(Me.Sell_StatusTextBox)
        Me.Panel1.Controls.Add(Me.Sell_Cus_InfoTextBox)
        Me.Panel1.Controls.Add(Sell_Pro_CodeLabel)
        Me.Panel1.Controls.Add(Sell_Cus_InfoLabel)
        Me.Panel1.Controls.Add(Me.Sell_Pro_CodeTextBox)
        Me.Panel1.Controls.Add(Me.Sell_TAXTextBox)
        Me.Panel1.Controls.Add(Sell_Pro_NameLabel)
        Me.Panel1.Controls.Add(Sell_TAXLabel)
        Me.Panel1.Controls.Add(Me.Sell_Pro_NameTextBox)
        Me.Panel1.Controls.Add(Me.Sell_DiscountTextBox)
        Me.Panel1.Controls.Add(Sell_DateLabel)
        Me.Panel1.Controls.Add(Sell_DiscountLabel)
        Me.Panel1.Controls.Add(Me.Sell_DateTextBox)
        Me.Panel1.Controls.Add(Me.Sell_InputerTextBox)
        Me.Panel1.Controls.Add(Sell_InputerLabel)
        Me.Panel1.Location = New System.Drawing.Point(209, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(20, 16)
        Me.Panel1.TabIndex = 73
        '
        'Sell_Dis_PercentageTextBox
        '
        Me.Sell_Dis_PercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Dis_Percentage", True))
        Me.Sell_Dis_PercentageTextBox.Location = New System.Drawing.Point(182, 286)
        Me.Sell_Dis_PercentageTextBox.Name = "Sell_Dis_PercentageTextBox"
        Me.Sell_Dis_PercentageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Dis_PercentageTextBox.TabIndex = 41
        Me.Sell_Dis_PercentageTextBox.TabStop = False
        '
        'Sell_Edit_ValidTextBox
        '
        Me.Sell_Edit_ValidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Edit_Valid", True))
        Me.Sell_Edit_ValidTextBox.Location = New System.Drawing.Point(277, 248)
        Me.Sell_Edit_ValidTextBox.Name = "Sell_Edit_ValidTextBox"
        Me.Sell_Edit_ValidTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Edit_ValidTextBox.TabIndex = 39
        Me.Sell_Edit_ValidTextBox.TabStop = False
        '
        'Sell_Cus_MobTextBox
        '
        Me.Sell_Cus_MobTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Cus_Mob", True))
        Me.Sell_Cus_MobTextBox.Location = New System.Drawing.Point(85, 248)
        Me.Sell_Cus_MobTextBox.Name = "Sell_Cus_MobTextBox"
        Me.Sell_Cus_MobTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Cus_MobTextBox.TabIndex = 37
        Me.Sell_Cus_MobTextBox.TabStop = False
        '
        'Sell_TotalsTextBox
        '
        Me.Sell_TotalsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Totals", True))
        Me.Sell_TotalsTextBox.Location = New System.Drawing.Point(277, 222)
        Me.Sell_TotalsTextBox.Name = "Sell_TotalsTextBox"
        Me.Sell_TotalsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_TotalsTextBox.TabIndex = 35
        Me.Sell_TotalsTextBox.TabStop = False
        '
        'Sell_Ist_DiscTextBox
        '
        Me.Sell_Ist_DiscTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Ist_Disc", True))
        Me.Sell_Ist_DiscTextBox.Location = New System.Drawing.Point(85, 222)
        Me.Sell_Ist_DiscTextBox.Name = "Sell_Ist_DiscTextBox"
        Me.Sell_Ist_DiscTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Ist_DiscTextBox.TabIndex = 34
        Me.Sell_Ist_DiscTextBox.TabStop = False
        '
        'Sell_Inv_IDTextBox
        '
        Me.Sell_Inv_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Inv_ID", True))
        Me.Sell_Inv_IDTextBox.Location = New System.Drawing.Point(277, 196)
        Me.Sell_Inv_IDTextBox.Name = "Sell_Inv_IDTextBox"
        Me.Sell_Inv_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Inv_IDTextBox.TabIndex = 33
        Me.Sell_Inv_IDTextBox.TabStop = False
        '
        'Sell_Pay_MethodTextBox
        '
        Me.Sell_Pay_MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Pay_Method", True))
        Me.Sell_Pay_MethodTextBox.Location = New System.Drawing.Point(85, 196)
        Me.Sell_Pay_MethodTextBox.Name = "Sell_Pay_MethodTextBox"
        Me.Sell_Pay_MethodTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Pay_MethodTextBox.TabIndex = 32
        Me.Sell_Pay_MethodTextBox.TabStop = False
        '
        'Sell_Table_NoTextBox
        '
        Me.Sell_Table_NoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Table_No", True))
        Me.Sell_Table_NoTextBox.Location = New System.Drawing.Point(277, 170)
        Me.Sell_Table_NoTextBox.Name = "Sell_Table_NoTextBox"
        Me.Sell_Table_NoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Table_NoTextBox.TabIndex = 31
        Me.Sell_Table_NoTextBox.TabStop = False
        '
        'Sell_IDTextBox
        '
        Me.Sell_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_ID", True))
        Me.Sell_IDTextBox.Location = New System.Drawing.Point(85, 14)
        Me.Sell_IDTextBox.Name = "Sell_IDTextBox"
        Me.Sell_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_IDTextBox.TabIndex = 15
        Me.Sell_IDTextBox.TabStop = False
        '
        'Sell_Pro_IDTextBox
        '
        Me.Sell_Pro_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Pro_ID", True))
        Me.Sell_Pro_IDTextBox.Location = New System.Drawing.Point(85, 40)
        Me.Sell_Pro_IDTextBox.Name = "Sell_Pro_IDTextBox"
        Me.Sell_Pro_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Pro_IDTextBox.TabIndex = 16
        Me.Sell_Pro_IDTextBox.TabStop = False
        '
        'Sell_PriceTextBox
        '
        Me.Sell_PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Price", True))
        Me.Sell_PriceTextBox.Location = New System.Drawing.Point(85, 66)
        Me.Sell_PriceTextBox.Name = "Sell_PriceTextBox"
        Me.Sell_PriceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_PriceTextBox.TabIndex = 17
        Me.Sell_PriceTextBox.TabStop = False
        '
        'Sell_QtyTextBox
        '
        Me.Sell_QtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Qty", True))
        Me.Sell_QtyTextBox.Location = New System.Drawing.Point(85, 170)
        Me.Sell_QtyTextBox.Name = "Sell_QtyTextBox"
        Me.Sell_QtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_QtyTextBox.TabIndex = 30
        Me.Sell_QtyTextBox.TabStop = False
        '
        'Sell_Cus_NameTextBox
        '
        Me.Sell_Cus_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Cus_Name", True))
        Me.Sell_Cus_NameTextBox.Location = New System.Drawing.Point(85, 92)
        Me.Sell_Cus_NameTextBox.Name = "Sell_Cus_NameTextBox"
        Me.Sell_Cus_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Cus_NameTextBox.TabIndex = 18
        Me.Sell_Cus_NameTextBox.TabStop = False
        '
        'Sell_StatusTextBox
        '
        Me.Sell_StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Status", True))
        Me.Sell_StatusTextBox.Location = New System.Drawing.Point(277, 144)
        Me.Sell_StatusTextBox.Name = "Sell_StatusTextBox"
        Me.Sell_StatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_StatusTextBox.TabIndex = 28
        Me.Sell_StatusTextBox.TabStop = False
        '
        'Sell_Cus_InfoTextBox
        '
        Me.Sell_Cus_InfoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Cus_Info", True))
        Me.Sell_Cus_InfoTextBox.Location = New System.Drawing.Point(85, 118)
        Me.Sell_Cus_InfoTextBox.Name = "Sell_Cus_InfoTextBox"
        Me.Sell_Cus_InfoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Cus_InfoTextBox.TabIndex = 19
        Me.Sell_Cus_InfoTextBox.TabStop = False
        '
        'Sell_Pro_CodeTextBox
        '
        Me.Sell_Pro_CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Pro_Code", True))
        Me.Sell_Pro_CodeTextBox.Location = New System.Drawing.Point(85, 144)
        Me.Sell_Pro_CodeTextBox.Name = "Sell_Pro_CodeTextBox"
        Me.Sell_Pro_CodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Pro_CodeTextBox.TabIndex = 26
        Me.Sell_Pro_CodeTextBox.TabStop = False
        '
        'Sell_TAXTextBox
        '
        Me.Sell_TAXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_TAX", True))
        Me.Sell_TAXTextBox.Location = New System.Drawing.Point(277, 43)
        Me.Sell_TAXTextBox.Name = "Sell_TAXTextBox"
        Me.Sell_TAXTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_TAXTextBox.TabIndex = 20
        Me.Sell_TAXTextBox.TabStop = False
        '
        'Sell_Pro_NameTextBox
        '
        Me.Sell_Pro_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Pro_Name", True))
        Me.Sell_Pro_NameTextBox.Location = New System.Drawing.Point(277, 118)
        Me.Sell_Pro_NameTextBox.Name = "Sell_Pro_NameTextBox"
        Me.Sell_Pro_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Pro_NameTextBox.TabIndex = 24
        Me.Sell_Pro_NameTextBox.TabStop = False
        '
        'Sell_DiscountTextBox
        '
        Me.Sell_DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Discount", True))
        Me.Sell_DiscountTextBox.Location = New System.Drawing.Point(277, 17)
        Me.Sell_DiscountTextBox.Name = "Sell_DiscountTextBox"
        Me.Sell_DiscountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_DiscountTextBox.TabIndex = 21
        Me.Sell_DiscountTextBox.TabStop = False
        '
        'Sell_DateTextBox
        '
        Me.Sell_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Date", True))
        Me.Sell_DateTextBox.Location = New System.Drawing.Point(277, 92)
        Me.Sell_DateTextBox.Name = "Sell_DateTextBox"
        Me.Sell_DateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_DateTextBox.TabIndex = 23
        Me.Sell_DateTextBox.TabStop = False
        '
        'Sell_InputerTextBox
        '
        Me.Sell_InputerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Inputer", True))
        Me.Sell_InputerTextBox.Location = New System.Drawing.Point(277, 69)
        Me.Sell_InputerTextBox.Name = "Sell_InputerTextBox"
        Me.Sell_InputerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_InputerTextBox.TabIndex = 22
        Me.Sell_InputerTextBox.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ProductIDTextBox)
        Me.Panel3.Controls.Add(Sell_Pro_IDLabel1)
        Me.Panel3.Controls.Add(ProductIDLabel)
        Me.Panel3.Controls.Add(Me.Sell_Pro_IDTextBox1)
        Me.Panel3.Location = New System.Drawing.Point(176, 10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(17, 10)
        Me.Panel3.TabIndex = 77
        '
        'ProductIDTextBox
        '
        Me.ProductIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_Sell_ViewBindingSource, "ProductID", True))
        Me.ProductIDTextBox.Location = New System.Drawing.Point(87, 26)
        Me.ProductIDTextBox.Name = "ProductIDTextBox"
        Me.ProductIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProductIDTextBox.TabIndex = 48
        Me.ProductIDTextBox.TabStop = False
        '
        'Sell_Pro_IDTextBox1
        '
        Me.Sell_Pro_IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_Sum_SellBindingSource, "Sell_Pro_ID", True))
        Me.Sell_Pro_IDTextBox1.Location = New System.Drawing.Point(87, 52)
        Me.Sell_Pro_IDTextBox1.Name = "Sell_Pro_IDTextBox1"
        Me.Sell_Pro_IDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Pro_IDTextBox1.TabIndex = 49
        Me.Sell_Pro_IDTextBox1.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(156, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 81
        Me.Label12.Text = "Table No:"
        '
        'Txt_Table_No
        '
        Me.Txt_Table_No.Location = New System.Drawing.Point(159, 47)
        Me.Txt_Table_No.Name = "Txt_Table_No"
        Me.Txt_Table_No.Size = New System.Drawing.Size(56, 20)
        Me.Txt_Table_No.TabIndex = 65
        '
        'Txt_Qty
        '
        Me.Txt_Qty.Location = New System.Drawing.Point(326, 47)
        Me.Txt_Qty.Name = "Txt_Qty"
        Me.Txt_Qty.Size = New System.Drawing.Size(53, 20)
        Me.Txt_Qty.TabIndex = 68
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(326, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Qty:"
        '
        'Btn_Save
        '
        Me.Btn_Save.Image = CType(resources.GetObject("Btn_Save.Image"), System.Drawing.Image)
        Me.Btn_Save.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_Save.Location = New System.Drawing.Point(354, 326)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(57, 67)
        Me.Btn_Save.TabIndex = 78
        Me.Btn_Save.TabStop = False
        Me.Btn_Save.Text = "Save Ctrl+S"
        Me.Btn_Save.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_Save.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(417, 326)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 67)
        Me.Button1.TabIndex = 80
        Me.Button1.TabStop = False
        Me.Button1.Text = "Save and Print Ctrl+P"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Product_NameLabel1)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Location = New System.Drawing.Point(159, 78)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(514, 32)
        Me.Panel2.TabIndex = 76
        '
        'Product_NameLabel1
        '
        Me.Product_NameLabel1.AutoSize = True
        Me.Product_NameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Product_Sell_ViewBindingSource, "Product_Name", True))
        Me.Product_NameLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Product_NameLabel1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Product_NameLabel1.Location = New System.Drawing.Point(3, 9)
        Me.Product_NameLabel1.Name = "Product_NameLabel1"
        Me.Product_NameLabel1.Size = New System.Drawing.Size(39, 13)
        Me.Product_NameLabel1.TabIndex = 8
        Me.Product_NameLabel1.Text = "Label2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(154, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 13)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "..."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Txt_Ins_Discount)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Txt_Sum)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Txt_Discount)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Txt_Vat)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Txt_Total)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(495, 274)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 132)
        Me.GroupBox2.TabIndex = 74
        Me.GroupBox2.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label17.Location = New System.Drawing.Point(65, 62)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "Ctrl+D"
        '
        'Txt_Ins_Discount
        '
        Me.Txt_Ins_Discount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_SumsBindingSource, "Sell_Disc", True))
        Me.Txt_Ins_Discount.Location = New System.Drawing.Point(101, 59)
        Me.Txt_Ins_Discount.Name = "Txt_Ins_Discount"
        Me.Txt_Ins_Discount.Size = New System.Drawing.Size(67, 20)
        Me.Txt_Ins_Discount.TabIndex = 43
        Me.Txt_Ins_Discount.TabStop = False
        Me.Txt_Ins_Discount.Text = "0"
        Me.Txt_Ins_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Sales_SumsBindingSource
        '
        Me.Sales_SumsBindingSource.DataMember = "Sales_Sums"
        Me.Sales_SumsBindingSource.DataSource = Me.MainDataSet
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "Discount: "
        '
        'Txt_Sum
        '
        Me.Txt_Sum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_SumsBindingSource, "Sell_Totals", True))
        Me.Txt_Sum.Location = New System.Drawing.Point(68, 13)
        Me.Txt_Sum.Name = "Txt_Sum"
        Me.Txt_Sum.ReadOnly = True
        Me.Txt_Sum.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Sum.TabIndex = 31
        Me.Txt_Sum.TabStop = False
        Me.Txt_Sum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(28, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Total:"
        '
        'Txt_Discount
        '
        Me.Txt_Discount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_SumsBindingSource, "Sell_Offer", True))
        Me.Txt_Discount.Location = New System.Drawing.Point(68, 36)
        Me.Txt_Discount.Name = "Txt_Discount"
        Me.Txt_Discount.ReadOnly = True
        Me.Txt_Discount.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Discount.TabIndex = 34
        Me.Txt_Discount.TabStop = False
        Me.Txt_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(31, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "VAT:"
        '
        'Txt_Vat
        '
        Me.Txt_Vat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_SumsBindingSource, "Sell_Vat", True))
        Me.Txt_Vat.Location = New System.Drawing.Point(68, 82)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.ReadOnly = True
        Me.Txt_Vat.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Vat.TabIndex = 37
        Me.Txt_Vat.TabStop = False
        Me.Txt_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Offer Disc:"
        '
        'Txt_Total
        '
        Me.Txt_Total.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_SumsBindingSource, "RawTotals", True))
        Me.Txt_Total.Location = New System.Drawing.Point(68, 106)
        Me.Txt_Total.Name = "Txt_Total"
        Me.Txt_Total.ReadOnly = True
        Me.Txt_Total.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Total.TabIndex = 38
        Me.Txt_Total.TabStop = False
        Me.Txt_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Balance:"
        '
        'Btn_Remove
        '
        Me.Btn_Remove.Image = CType(resources.GetObject("Btn_Remove.Image"), System.Drawing.Image)
        Me.Btn_Remove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Remove.Location = New System.Drawing.Point(159, 272)
        Me.Btn_Remove.Name = "Btn_Remove"
        Me.Btn_Remove.Size = New System.Drawing.Size(109, 23)
        Me.Btn_Remove.TabIndex = 72
        Me.Btn_Remove.TabStop = False
        Me.Btn_Remove.Text = "Remove Current"
        Me.Btn_Remove.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Remove.UseVisualStyleBackColor = True
        '
        'Sales_TableDataGridView
        '
        Me.Sales_TableDataGridView.AllowUserToAddRows = False
        Me.Sales_TableDataGridView.AllowUserToDeleteRows = False
        Me.Sales_TableDataGridView.AllowUserToResizeRows = False
        Me.Sales_TableDataGridView.AutoGenerateColumns = False
        Me.Sales_TableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sales_TableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn3, Me.Sell_Qty, Me.Column1, Me.Sell_Discount, Me.Discounts, Me.Vat, Me.Sell_Ist_Disc, Me.Sell_Dis_Percentage, Me.Sell_Cus_Mob, Me.Sell_Cus_Name, Me.DataGridViewTextBoxColumn1, Me.Sell_Pay_Method, Me.Sell_Inv_ID})
        Me.Sales_TableDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Sales_TableDataGridView.DataSource = Me.Sales_TableBindingSource
        Me.Sales_TableDataGridView.Location = New System.Drawing.Point(159, 116)
        Me.Sales_TableDataGridView.MultiSelect = False
        Me.Sales_TableDataGridView.Name = "Sales_TableDataGridView"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Sales_TableDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.Sales_TableDataGridView.RowHeadersVisible = False
        Me.Sales_TableDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Sales_TableDataGridView.Size = New System.Drawing.Size(514, 154)
        Me.Sales_TableDataGridView.TabIndex = 71
        Me.Sales_TableDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Sell_Pro_Code"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Sell_Pro_Name"
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn10.HeaderText = "Products"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 140
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Sell_Price"
        DataGridViewCellStyle8.Format = "N"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn3.HeaderText = "Each"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 90
        '
        'Sell_Qty
        '
        Me.Sell_Qty.DataPropertyName = "Sell_Qty"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Sell_Qty.DefaultCellStyle = DataGridViewCellStyle9
        Me.Sell_Qty.HeaderText = "Qty"
        Me.Sell_Qty.Name = "Sell_Qty"
        Me.Sell_Qty.Width = 60
        '
        'Column1
        '
        DataGridViewCellStyle10.Format = "N"
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column1.HeaderText = "Total"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Sell_Discount
        '
        Me.Sell_Discount.DataPropertyName = "Sell_Discount"
        Me.Sell_Discount.HeaderText = "Offer"
        Me.Sell_Discount.Name = "Sell_Discount"
        Me.Sell_Discount.Visible = False
        '
        'Discounts
        '
        Me.Discounts.HeaderText = "Discounts"
        Me.Discounts.Name = "Discounts"
        Me.Discounts.Visible = False
        '
        'Vat
        '
        Me.Vat.HeaderText = "Vat"
        Me.Vat.Name = "Vat"
        Me.Vat.Visible = False
        '
        'Sell_Ist_Disc
        '
        Me.Sell_Ist_Disc.DataPropertyName = "Sell_Ist_Disc"
        Me.Sell_Ist_Disc.HeaderText = "Sell_Ist_Disc"
        Me.Sell_Ist_Disc.Name = "Sell_Ist_Disc"
        Me.Sell_Ist_Disc.Visible = False
        '
        'Sell_Dis_Percentage
        '
        Me.Sell_Dis_Percentage.DataPropertyName = "Sell_Dis_Percentage"
        Me.Sell_Dis_Percentage.HeaderText = "Sell_Dis_Percentage"
        Me.Sell_Dis_Percentage.Name = "Sell_Dis_Percentage"
        Me.Sell_Dis_Percentage.Visible = False
        '
        'Sell_Cus_Mob
        '
        Me.Sell_Cus_Mob.DataPropertyName = "Sell_Cus_Mob"
        Me.Sell_Cus_Mob.HeaderText = "Sell_Cus_Mob"
        Me.Sell_Cus_Mob.Name = "Sell_Cus_Mob"
        Me.Sell_Cus_Mob.Visible = False
        '
        'Sell_Cus_Name
        '
        Me.Sell_Cus_Name.DataPropertyName = "Sell_Cus_Name"
        Me.Sell_Cus_Name.HeaderText = "Sell_Cus_Name"
        Me.Sell_Cus_Name.Name = "Sell_Cus_Name"
        Me.Sell_Cus_Name.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Sell_Cus_Info"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Sell_Cus_Info"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'Sell_Pay_Method
        '
        Me.Sell_Pay_Method.DataPropertyName = "Sell_Pay_Method"
        Me.Sell_Pay_Method.HeaderText = "Sell_Pay_Method"
        Me.Sell_Pay_Method.Name = "Sell_Pay_Method"
        Me.Sell_Pay_Method.Visible = False
        '
        'Sell_Inv_ID
        '
        Me.Sell_Inv_ID.DataPropertyName = "Sell_Inv_ID"
        Me.Sell_Inv_ID.HeaderText = "Sell_Inv_ID"
        Me.Sell_Inv_ID.Name = "Sell_Inv_ID"
        Me.Sell_Inv_ID.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(218, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Enter Item Code:"
        '
        'OW_LogoPictureBox
        '
        Me.OW_LogoPictureBox.Location = New System.Drawing.Point(159, 296)
        Me.OW_LogoPictureBox.Name = "OW_LogoPictureBox"
        Me.OW_LogoPictureBox.Size = New System.Drawing.Size(185, 97)
        Me.OW_LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OW_LogoPictureBox.TabIndex = 79
        Me.OW_LogoPictureBox.TabStop = False
        '
        'Txt_Ent_Item_Code
        '
        Me.Txt_Ent_Item_Code.Enabled = False
        Me.Txt_Ent_Item_Code.Location = New System.Drawing.Point(221, 47)
        Me.Txt_Ent_Item_Code.Name = "Txt_Ent_Item_Code"
        Me.Txt_Ent_Item_Code.Size = New System.Drawing.Size(99, 20)
        Me.Txt_Ent_Item_Code.TabIndex = 67
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.DataSource = Me.Sales_ALL_InvIDBindingSource
        Me.ListBox1.DisplayMember = "Sell_Inv_ID"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(2, 2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(133, 420)
        Me.ListBox1.TabIndex = 90
        Me.ListBox1.ValueMember = "Sell_Inv_ID"
        '
        'Sales_ALL_InvIDBindingSource
        '
        Me.Sales_ALL_InvIDBindingSource.DataMember = "Sales_ALL_InvID"
        Me.Sales_ALL_InvIDBindingSource.DataSource = Me.DataSet1
        '
        'Sales_ALL_InvIDTableAdapter
        '
        Me.Sales_ALL_InvIDTableAdapter.ClearBeforeFill = True
        '
        'Sales_SumsTableAdapter
        '
        Me.Sales_SumsTableAdapter.ClearBeforeFill = True
        '
        'Sell_TotalsTextBox1
        '
        Me.Sell_TotalsTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_SumsBindingSource, "Sell_Totals", True))
        Me.Sell_TotalsTextBox1.Location = New System.Drawing.Point(86, 16)
        Me.Sell_TotalsTextBox1.Name = "Sell_TotalsTextBox1"
        Me.Sell_TotalsTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Sell_TotalsTextBox1.TabIndex = 91
        Me.Sell_TotalsTextBox1.TabStop = False
        '
        'Sell_OfferTextBox
        '
        Me.Sell_OfferTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_SumsBindingSource, "Sell_Offer", True))
        Me.Sell_OfferTextBox.Location = New System.Drawing.Point(86, 42)
        Me.Sell_OfferTextBox.Name = "Sell_OfferTextBox"
        Me.Sell_OfferTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_OfferTextBox.TabIndex = 92
        Me.Sell_OfferTextBox.TabStop = False
        '
        'Sell_DiscTextBox
        '
        Me.Sell_DiscTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_SumsBindingSource, "Sell_Disc", True))
        Me.Sell_DiscTextBox.Location = New System.Drawing.Point(86, 68)
        Me.Sell_DiscTextBox.Name = "Sell_DiscTextBox"
        Me.Sell_DiscTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_DiscTextBox.TabIndex = 93
        Me.Sell_DiscTextBox.TabStop = False
        '
        'Sell_VatTextBox
        '
        Me.Sell_VatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_SumsBindingSource, "Sell_Vat", True))
        Me.Sell_VatTextBox.Location = New System.Drawing.Point(86, 94)
        Me.Sell_VatTextBox.Name = "Sell_VatTextBox"
        Me.Sell_VatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_VatTextBox.TabIndex = 94
        Me.Sell_VatTextBox.TabStop = False
        '
        'Sell_Inv_IDTextBox1
        '
        Me.Sell_Inv_IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_SumsBindingSource, "Sell_Inv_ID", True))
        Me.Sell_Inv_IDTextBox1.Location = New System.Drawing.Point(86, 120)
        Me.Sell_Inv_IDTextBox1.Name = "Sell_Inv_IDTextBox1"
        Me.Sell_Inv_IDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Inv_IDTextBox1.TabIndex = 95
        Me.Sell_Inv_IDTextBox1.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Sell_TotalsTextBox1)
        Me.Panel5.Controls.Add(Sell_TotalsLabel1)
        Me.Panel5.Controls.Add(Me.Sell_OfferTextBox)
        Me.Panel5.Controls.Add(Sell_OfferLabel)
        Me.Panel5.Controls.Add(Me.Sell_DiscTextBox)
        Me.Panel5.Controls.Add(Sell_DiscLabel)
        Me.Panel5.Controls.Add(Sell_Inv_IDLabel1)
        Me.Panel5.Controls.Add(Me.Sell_VatTextBox)
        Me.Panel5.Controls.Add(Me.Sell_Inv_IDTextBox1)
        Me.Panel5.Controls.Add(Sell_VatLabel)
        Me.Panel5.Location = New System.Drawing.Point(248, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(48, 10)
        Me.Panel5.TabIndex = 98
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Sales_ReportBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.Owner_TableBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Restaurant_Master_Pro.Print_inv_direct_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(18, 19)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(236, 85)
        Me.ReportViewer1.TabIndex = 99
        '
        'Sales_ReportTableAdapter
        '
        Me.Sales_ReportTableAdapter.ClearBeforeFill = True
        '
        'Sales_TotalsBindingSource
        '
        Me.Sales_TotalsBindingSource.DataMember = "Sales_Totals"
        Me.Sales_TotalsBindingSource.DataSource = Me.DataSet1
        '
        'Sales_TotalsTableAdapter
        '
        Me.Sales_TotalsTableAdapter.ClearBeforeFill = True
        '
        'Grand_TotalTextBox
        '
        Me.Grand_TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TotalsBindingSource, "Grand_Total", True))
        Me.Grand_TotalTextBox.Location = New System.Drawing.Point(118, 117)
        Me.Grand_TotalTextBox.Name = "Grand_TotalTextBox"
        Me.Grand_TotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Grand_TotalTextBox.TabIndex = 100
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.ReportViewer2)
        Me.Panel6.Controls.Add(Me.TextBox1)
        Me.Panel6.Controls.Add(Me.txtResult)
        Me.Panel6.Controls.Add(Me.ReportViewer1)
        Me.Panel6.Controls.Add(Grand_TotalLabel)
        Me.Panel6.Controls.Add(Me.Grand_TotalTextBox)
        Me.Panel6.Location = New System.Drawing.Point(333, 10)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(61, 10)
        Me.Panel6.TabIndex = 101
        '
        'ReportViewer2
        '
        ReportDataSource3.Name = "DataSet1"
        ReportDataSource3.Value = Me.Sales_ReportBindingSource
        ReportDataSource4.Name = "DataSet2"
        ReportDataSource4.Value = Me.Owner_TableBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "Restaurant_Master_Pro.Print_inv_3in_Report.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(21, 204)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(186, 135)
        Me.ReportViewer2.TabIndex = 103
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(118, 163)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 102
        '
        'txtResult
        '
        Me.txtResult.Location = New System.Drawing.Point(118, 140)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.Size = New System.Drawing.Size(100, 20)
        Me.txtResult.TabIndex = 101
        '
        'Temp_Inv_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 429)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ComboPay_Method)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Btn_Add_Cart)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Txt_Table_No)
        Me.Controls.Add(Me.Txt_Qty)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Btn_Save)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Btn_Remove)
        Me.Controls.Add(Me.Sales_TableDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OW_LogoPictureBox)
        Me.Controls.Add(Me.Txt_Ent_Item_Code)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Temp_Inv_Form"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Temporary Invoices"
        CType(Me.Sales_ReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Owner_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sales_All_CustBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product_Sum_SellBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceID_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product_Sell_ViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product_Sum_PurchaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Sales_SumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sales_TableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OW_LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sales_ALL_InvIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.Sales_TotalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
