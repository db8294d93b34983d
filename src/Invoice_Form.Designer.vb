<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Invoice_Form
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
        Dim Sell_Inv_IDLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Invoice_Form))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Sales_ReptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.Owner_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sales_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Sales_ALL_InvIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sales_ALL_InvIDTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_ALL_InvIDTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        Me.Sales_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TableTableAdapter()
        Me.Sales_TableDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Totals = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Ist_Disc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Txt_InsDisco = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_Sum = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txt_Discount = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_Total = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Sell_Inv_IDTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Sales_ReptTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_ReptTableAdapter()
        Me.Owner_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Owner_TableTableAdapter()
        Sell_Inv_IDLabel = New System.Windows.Forms.Label()
        CType(Me.Sales_ReptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Owner_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_ALL_InvIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_TableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sell_Inv_IDLabel
        '
        Sell_Inv_IDLabel.AutoSize = True
        Sell_Inv_IDLabel.Location = New System.Drawing.Point(23, 14)
        Sell_Inv_IDLabel.Name = "Sell_Inv_IDLabel"
        Sell_Inv_IDLabel.Size = New System.Drawing.Size(59, 13)
        Sell_Inv_IDLabel.TabIndex = 46
        Sell_Inv_IDLabel.Text = "Sell Inv ID:"
        '
        'Sales_ReptBindingSource
        '
        Me.Sales_ReptBindingSource.DataMember = "Sales_Rept"
        Me.Sales_ReptBindingSource.DataSource = Me.DataSet1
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
        'Sales_TableBindingSource
        '
        Me.Sales_TableBindingSource.DataMember = "Sales_Table"
        Me.Sales_TableBindingSource.DataSource = Me.DataSet1
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.DataSource = Me.Sales_ALL_InvIDBindingSource
        Me.ListBox1.DisplayMember = "Sell_Inv_ID"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 6)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(133, 394)
        Me.ListBox1.TabIndex = 0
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.InvoiceID_TableTableAdapter = Nothing
        Me.TableAdapterManager.Owner_TableTableAdapter = Nothing
        Me.TableAdapterManager.Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Pur_Non_Pur_TableTableAdapter = Nothing
        Me.TableAdapterManager.Purchase_Product_TableTableAdapter = Nothing
        Me.TableAdapterManager.Report_Tran_TableTableAdapter = Nothing
        Me.TableAdapterManager.Sales_All_CustomersTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ALL_InvIDTableAdapter = Me.Sales_ALL_InvIDTableAdapter
        Me.TableAdapterManager.Sales_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_Payment_MethodsTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReportTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReptTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Me.Sales_TableTableAdapter
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.User_TableTableAdapter = Nothing
        '
        'Sales_TableTableAdapter
        '
        Me.Sales_TableTableAdapter.ClearBeforeFill = True
        '
        'Sales_TableDataGridView
        '
        Me.Sales_TableDataGridView.AllowUserToAddRows = False
        Me.Sales_TableDataGridView.AllowUserToDeleteRows = False
        Me.Sales_TableDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Sales_TableDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Sales_TableDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Sales_TableDataGridView.AutoGenerateColumns = False
        Me.Sales_TableDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.Sales_TableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sales_TableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn13, Me.Sell_Totals, Me.DataGridViewTextBoxColumn7, Me.Sell_Ist_Disc, Me.DataGridViewTextBoxColumn6, Me.Total, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn8})
        Me.Sales_TableDataGridView.DataSource = Me.Sales_TableBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Sales_TableDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.Sales_TableDataGridView.Location = New System.Drawing.Point(9, 6)
        Me.Sales_TableDataGridView.MultiSelect = False
        Me.Sales_TableDataGridView.Name = "Sales_TableDataGridView"
        Me.Sales_TableDataGridView.ReadOnly = True
        Me.Sales_TableDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Sales_TableDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.Sales_TableDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Sales_TableDataGridView.Size = New System.Drawing.Size(522, 244)
        Me.Sales_TableDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Sell_Inv_ID"
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn14.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 65
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Sell_Pro_Code"
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn11.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Sell_Pro_Name"
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn10.HeaderText = "Product"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Sell_Price"
        DataGridViewCellStyle5.Format = "n"
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn3.HeaderText = "Each"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Sell_Qty"
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn13.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 70
        '
        'Sell_Totals
        '
        Me.Sell_Totals.DataPropertyName = "Sell_Totals"
        DataGridViewCellStyle10.Format = "n"
        Me.Sell_Totals.DefaultCellStyle = DataGridViewCellStyle10
        Me.Sell_Totals.HeaderText = "Total"
        Me.Sell_Totals.Name = "Sell_Totals"
        Me.Sell_Totals.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Sell_Discount"
        DataGridViewCellStyle3.Format = "n"
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn7.HeaderText = "Offer"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'Sell_Ist_Disc
        '
        Me.Sell_Ist_Disc.DataPropertyName = "Sell_Ist_Disc"
        DataGridViewCellStyle11.Format = "n"
        Me.Sell_Ist_Disc.DefaultCellStyle = DataGridViewCellStyle11
        Me.Sell_Ist_Disc.HeaderText = "Discount"
        Me.Sell_Ist_Disc.Name = "Sell_Ist_Disc"
        Me.Sell_Ist_Disc.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Sell_TAX"
        DataGridViewCellStyle13.Format = "n"
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn6.HeaderText = "VAT"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'Total
        '
        DataGridViewCellStyle12.Format = "n"
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Total.DefaultCellStyle = DataGridViewCellStyle12
        Me.Total.HeaderText = "Raw Total"
        Me.Total.Name = "Total"
        Me.Total.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Sell_Date"
        DataGridViewCellStyle14.Format = "d/MMM/yyy"
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn9.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Sell_Inputer"
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn8.HeaderText = "Inputer"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(145, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(545, 410)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.Sales_TableDataGridView)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(537, 384)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Invoices"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(85, 256)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(53, 23)
        Me.Button2.TabIndex = 46
        Me.Button2.Text = "Print"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(9, 256)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 23)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "Remove"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Txt_InsDisco)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Txt_Sum)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Txt_Discount)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Txt_Vat)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Txt_Total)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(353, 251)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 130)
        Me.GroupBox2.TabIndex = 44
        Me.GroupBox2.TabStop = False
        '
        'Txt_InsDisco
        '
        Me.Txt_InsDisco.Location = New System.Drawing.Point(68, 60)
        Me.Txt_InsDisco.Name = "Txt_InsDisco"
        Me.Txt_InsDisco.ReadOnly = True
        Me.Txt_InsDisco.Size = New System.Drawing.Size(100, 20)
        Me.Txt_InsDisco.TabIndex = 43
        Me.Txt_InsDisco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Discount:"
        '
        'Txt_Sum
        '
        Me.Txt_Sum.Location = New System.Drawing.Point(68, 13)
        Me.Txt_Sum.Name = "Txt_Sum"
        Me.Txt_Sum.ReadOnly = True
        Me.Txt_Sum.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Sum.TabIndex = 31
        Me.Txt_Sum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(28, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Total:"
        '
        'Txt_Discount
        '
        Me.Txt_Discount.Location = New System.Drawing.Point(68, 37)
        Me.Txt_Discount.Name = "Txt_Discount"
        Me.Txt_Discount.ReadOnly = True
        Me.Txt_Discount.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Discount.TabIndex = 34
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
        Me.Txt_Vat.Location = New System.Drawing.Point(68, 82)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.ReadOnly = True
        Me.Txt_Vat.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Vat.TabIndex = 37
        Me.Txt_Vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(28, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Offer:"
        '
        'Txt_Total
        '
        Me.Txt_Total.Location = New System.Drawing.Point(68, 105)
        Me.Txt_Total.Name = "Txt_Total"
        Me.Txt_Total.ReadOnly = True
        Me.Txt_Total.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Total.TabIndex = 38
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
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.Sell_Inv_IDTextBox)
        Me.Panel1.Controls.Add(Sell_Inv_IDLabel)
        Me.Panel1.Location = New System.Drawing.Point(154, 269)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(27, 10)
        Me.Panel1.TabIndex = 48
        '
        'Sell_Inv_IDTextBox
        '
        Me.Sell_Inv_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Inv_ID", True))
        Me.Sell_Inv_IDTextBox.Location = New System.Drawing.Point(88, 11)
        Me.Sell_Inv_IDTextBox.Name = "Sell_Inv_IDTextBox"
        Me.Sell_Inv_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Inv_IDTextBox.TabIndex = 47
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ReportViewer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(537, 384)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Report"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Sales_ReptBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.Owner_TableBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Restaurant_Master_Pro.Invoice_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(531, 378)
        Me.ReportViewer1.TabIndex = 0
        '
        'Sales_ReptTableAdapter
        '
        Me.Sales_ReptTableAdapter.ClearBeforeFill = True
        '
        'Owner_TableTableAdapter
        '
        Me.Owner_TableTableAdapter.ClearBeforeFill = True
        '
        'Invoice_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 419)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Invoice_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoices"
        CType(Me.Sales_ReptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Owner_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sales_ALL_InvIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sales_TableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DataSet1 As Restaurant_Master_Pro.DataSet1
    Friend WithEvents Sales_ALL_InvIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_ALL_InvIDTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_ALL_InvIDTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents Sales_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TableTableAdapter
    Friend WithEvents Sales_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_TableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Sum As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_Discount As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_Vat As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Sell_Inv_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Sales_ReptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Owner_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_ReptTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_ReptTableAdapter
    Friend WithEvents Owner_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Owner_TableTableAdapter
    Friend WithEvents Txt_InsDisco As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Totals As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Ist_Disc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
