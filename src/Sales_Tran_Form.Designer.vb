<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sales_Tran_Form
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
        Dim Sell_DateLabel As System.Windows.Forms.Label
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sales_Tran_Form))
        Dim Sell_Pro_CodeLabel As System.Windows.Forms.Label
        Dim Sell_QtyLabel As System.Windows.Forms.Label
        Dim Sell_TotalsLabel As System.Windows.Forms.Label
        Dim Sell_DiscountLabel As System.Windows.Forms.Label
        Dim Sell_Ist_DiscLabel As System.Windows.Forms.Label
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim Rep_idLabel As System.Windows.Forms.Label
        Dim Rep_Prod_CodeLabel As System.Windows.Forms.Label
        Dim Rep_Sell_QtyLabel As System.Windows.Forms.Label
        Dim Rep_Row_TotalLabel As System.Windows.Forms.Label
        Dim Rep_Offer_DiscLabel As System.Windows.Forms.Label
        Dim Rep_Gen_DiscLabel As System.Windows.Forms.Label
        Dim Rep_VatLabel As System.Windows.Forms.Label
        Dim Sell_TAXLabel As System.Windows.Forms.Label
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Sales_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.Report_Tran_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sales_Cash_MethodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Sales_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TableTableAdapter()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Sell_DateTextBox = New System.Windows.Forms.TextBox()
        Me.TableAdapterManager = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Sell_TAXTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Ist_DiscTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_DiscountTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_TotalsTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_QtyTextBox = New System.Windows.Forms.TextBox()
        Me.Sell_Pro_CodeTextBox = New System.Windows.Forms.TextBox()
        Me.Report_Tran_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Report_Tran_TableTableAdapter()
        Me.Rep_idTextBox = New System.Windows.Forms.TextBox()
        Me.Rep_Prod_CodeTextBox = New System.Windows.Forms.TextBox()
        Me.Rep_Sell_QtyTextBox = New System.Windows.Forms.TextBox()
        Me.Rep_Row_TotalTextBox = New System.Windows.Forms.TextBox()
        Me.Rep_Offer_DiscTextBox = New System.Windows.Forms.TextBox()
        Me.Rep_Gen_DiscTextBox = New System.Windows.Forms.TextBox()
        Me.Rep_VatTextBox = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Sales_Cash_MethodsTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_Cash_MethodsTableAdapter()
        Sell_DateLabel = New System.Windows.Forms.Label()
        Sell_Pro_CodeLabel = New System.Windows.Forms.Label()
        Sell_QtyLabel = New System.Windows.Forms.Label()
        Sell_TotalsLabel = New System.Windows.Forms.Label()
        Sell_DiscountLabel = New System.Windows.Forms.Label()
        Sell_Ist_DiscLabel = New System.Windows.Forms.Label()
        Rep_idLabel = New System.Windows.Forms.Label()
        Rep_Prod_CodeLabel = New System.Windows.Forms.Label()
        Rep_Sell_QtyLabel = New System.Windows.Forms.Label()
        Rep_Row_TotalLabel = New System.Windows.Forms.Label()
        Rep_Offer_DiscLabel = New System.Windows.Forms.Label()
        Rep_Gen_DiscLabel = New System.Windows.Forms.Label()
        Rep_VatLabel = New System.Windows.Forms.Label()
        Sell_TAXLabel = New System.Windows.Forms.Label()
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_Tran_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_Cash_MethodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sell_DateLabel
        '
        Sell_DateLabel.AutoSize = True
        Sell_DateLabel.Location = New System.Drawing.Point(41, 34)
        Sell_DateLabel.Name = "Sell_DateLabel"
        Sell_DateLabel.Size = New System.Drawing.Size(53, 13)
        Sell_DateLabel.TabIndex = 0
        Sell_DateLabel.Text = "Sell Date:"
        '
        'Sell_Pro_CodeLabel
        '
        Sell_Pro_CodeLabel.AutoSize = True
        Sell_Pro_CodeLabel.Location = New System.Drawing.Point(39, 23)
        Sell_Pro_CodeLabel.Name = "Sell_Pro_CodeLabel"
        Sell_Pro_CodeLabel.Size = New System.Drawing.Size(74, 13)
        Sell_Pro_CodeLabel.TabIndex = 0
        Sell_Pro_CodeLabel.Text = "Sell Pro Code:"
        '
        'Sell_QtyLabel
        '
        Sell_QtyLabel.AutoSize = True
        Sell_QtyLabel.Location = New System.Drawing.Point(67, 49)
        Sell_QtyLabel.Name = "Sell_QtyLabel"
        Sell_QtyLabel.Size = New System.Drawing.Size(46, 13)
        Sell_QtyLabel.TabIndex = 2
        Sell_QtyLabel.Text = "Sell Qty:"
        '
        'Sell_TotalsLabel
        '
        Sell_TotalsLabel.AutoSize = True
        Sell_TotalsLabel.Location = New System.Drawing.Point(54, 75)
        Sell_TotalsLabel.Name = "Sell_TotalsLabel"
        Sell_TotalsLabel.Size = New System.Drawing.Size(59, 13)
        Sell_TotalsLabel.TabIndex = 4
        Sell_TotalsLabel.Text = "Sell Totals:"
        '
        'Sell_DiscountLabel
        '
        Sell_DiscountLabel.AutoSize = True
        Sell_DiscountLabel.Location = New System.Drawing.Point(41, 101)
        Sell_DiscountLabel.Name = "Sell_DiscountLabel"
        Sell_DiscountLabel.Size = New System.Drawing.Size(72, 13)
        Sell_DiscountLabel.TabIndex = 6
        Sell_DiscountLabel.Text = "Sell Discount:"
        '
        'Sell_Ist_DiscLabel
        '
        Sell_Ist_DiscLabel.AutoSize = True
        Sell_Ist_DiscLabel.Location = New System.Drawing.Point(48, 127)
        Sell_Ist_DiscLabel.Name = "Sell_Ist_DiscLabel"
        Sell_Ist_DiscLabel.Size = New System.Drawing.Size(65, 13)
        Sell_Ist_DiscLabel.TabIndex = 8
        Sell_Ist_DiscLabel.Text = "Sell Ist Disc:"
        '
        'Rep_idLabel
        '
        Rep_idLabel.AutoSize = True
        Rep_idLabel.Location = New System.Drawing.Point(56, 26)
        Rep_idLabel.Name = "Rep_idLabel"
        Rep_idLabel.Size = New System.Drawing.Size(41, 13)
        Rep_idLabel.TabIndex = 7
        Rep_idLabel.Text = "Rep id:"
        '
        'Rep_Prod_CodeLabel
        '
        Rep_Prod_CodeLabel.AutoSize = True
        Rep_Prod_CodeLabel.Location = New System.Drawing.Point(14, 52)
        Rep_Prod_CodeLabel.Name = "Rep_Prod_CodeLabel"
        Rep_Prod_CodeLabel.Size = New System.Drawing.Size(83, 13)
        Rep_Prod_CodeLabel.TabIndex = 9
        Rep_Prod_CodeLabel.Text = "Rep Prod Code:"
        '
        'Rep_Sell_QtyLabel
        '
        Rep_Sell_QtyLabel.AutoSize = True
        Rep_Sell_QtyLabel.Location = New System.Drawing.Point(28, 78)
        Rep_Sell_QtyLabel.Name = "Rep_Sell_QtyLabel"
        Rep_Sell_QtyLabel.Size = New System.Drawing.Size(69, 13)
        Rep_Sell_QtyLabel.TabIndex = 11
        Rep_Sell_QtyLabel.Text = "Rep Sell Qty:"
        '
        'Rep_Row_TotalLabel
        '
        Rep_Row_TotalLabel.AutoSize = True
        Rep_Row_TotalLabel.Location = New System.Drawing.Point(15, 104)
        Rep_Row_TotalLabel.Name = "Rep_Row_TotalLabel"
        Rep_Row_TotalLabel.Size = New System.Drawing.Size(82, 13)
        Rep_Row_TotalLabel.TabIndex = 13
        Rep_Row_TotalLabel.Text = "Rep Row Total:"
        '
        'Rep_Offer_DiscLabel
        '
        Rep_Offer_DiscLabel.AutoSize = True
        Rep_Offer_DiscLabel.Location = New System.Drawing.Point(17, 130)
        Rep_Offer_DiscLabel.Name = "Rep_Offer_DiscLabel"
        Rep_Offer_DiscLabel.Size = New System.Drawing.Size(80, 13)
        Rep_Offer_DiscLabel.TabIndex = 15
        Rep_Offer_DiscLabel.Text = "Rep Offer Disc:"
        '
        'Rep_Gen_DiscLabel
        '
        Rep_Gen_DiscLabel.AutoSize = True
        Rep_Gen_DiscLabel.Location = New System.Drawing.Point(20, 156)
        Rep_Gen_DiscLabel.Name = "Rep_Gen_DiscLabel"
        Rep_Gen_DiscLabel.Size = New System.Drawing.Size(77, 13)
        Rep_Gen_DiscLabel.TabIndex = 17
        Rep_Gen_DiscLabel.Text = "Rep Gen Disc:"
        '
        'Rep_VatLabel
        '
        Rep_VatLabel.AutoSize = True
        Rep_VatLabel.Location = New System.Drawing.Point(48, 182)
        Rep_VatLabel.Name = "Rep_VatLabel"
        Rep_VatLabel.Size = New System.Drawing.Size(49, 13)
        Rep_VatLabel.TabIndex = 19
        Rep_VatLabel.Text = "Rep Vat:"
        '
        'Sell_TAXLabel
        '
        Sell_TAXLabel.AutoSize = True
        Sell_TAXLabel.Location = New System.Drawing.Point(62, 153)
        Sell_TAXLabel.Name = "Sell_TAXLabel"
        Sell_TAXLabel.Size = New System.Drawing.Size(51, 13)
        Sell_TAXLabel.TabIndex = 10
        Sell_TAXLabel.Text = "Sell TAX:"
        '
        'Sales_TableBindingSource
        '
        Me.Sales_TableBindingSource.DataMember = "Sales_Table"
        Me.Sales_TableBindingSource.DataSource = Me.DataSet1
        Me.Sales_TableBindingSource.Sort = ""
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Report_Tran_TableBindingSource
        '
        Me.Report_Tran_TableBindingSource.DataMember = "Report_Tran_Table"
        Me.Report_Tran_TableBindingSource.DataSource = Me.DataSet1
        '
        'Sales_Cash_MethodsBindingSource
        '
        Me.Sales_Cash_MethodsBindingSource.DataMember = "Sales_Cash_Methods"
        Me.Sales_Cash_MethodsBindingSource.DataSource = Me.DataSet1
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Sales_TableBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DisplayName = "Sales Report"
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Restaurant_Master_Pro.Sales_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(702, 394)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'Sales_TableTableAdapter
        '
        Me.Sales_TableTableAdapter.ClearBeforeFill = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "d/MMM/yyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(6, 8)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(119, 20)
        Me.DateTimePicker1.TabIndex = 1
        Me.DateTimePicker1.Value = New Date(2014, 7, 8, 0, 0, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "d/MMM/yyy"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(155, 8)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(119, 20)
        Me.DateTimePicker2.TabIndex = 2
        Me.DateTimePicker2.Value = New Date(2014, 7, 8, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(129, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "To"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(280, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Find"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Sell_DateLabel)
        Me.Panel1.Controls.Add(Me.Sell_DateTextBox)
        Me.Panel1.Location = New System.Drawing.Point(361, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(14, 13)
        Me.Panel1.TabIndex = 6
        '
        'Sell_DateTextBox
        '
        Me.Sell_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Date", True))
        Me.Sell_DateTextBox.Location = New System.Drawing.Point(100, 31)
        Me.Sell_DateTextBox.Name = "Sell_DateTextBox"
        Me.Sell_DateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_DateTextBox.TabIndex = 1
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
        Me.TableAdapterManager.Sales_ALL_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_InvIDTableAdapter = Nothing
        Me.TableAdapterManager.Sales_Payment_MethodsTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReportTableAdapter = Nothing
        Me.TableAdapterManager.Sales_ReptTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Me.Sales_TableTableAdapter
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.User_TableTableAdapter = Nothing
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Sell_TAXLabel)
        Me.Panel2.Controls.Add(Me.Sell_TAXTextBox)
        Me.Panel2.Controls.Add(Sell_Ist_DiscLabel)
        Me.Panel2.Controls.Add(Me.Sell_Ist_DiscTextBox)
        Me.Panel2.Controls.Add(Sell_DiscountLabel)
        Me.Panel2.Controls.Add(Me.Sell_DiscountTextBox)
        Me.Panel2.Controls.Add(Sell_TotalsLabel)
        Me.Panel2.Controls.Add(Me.Sell_TotalsTextBox)
        Me.Panel2.Controls.Add(Sell_QtyLabel)
        Me.Panel2.Controls.Add(Me.Sell_QtyTextBox)
        Me.Panel2.Controls.Add(Sell_Pro_CodeLabel)
        Me.Panel2.Controls.Add(Me.Sell_Pro_CodeTextBox)
        Me.Panel2.Location = New System.Drawing.Point(416, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(27, 10)
        Me.Panel2.TabIndex = 7
        '
        'Sell_TAXTextBox
        '
        Me.Sell_TAXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_TAX", True))
        Me.Sell_TAXTextBox.Location = New System.Drawing.Point(119, 150)
        Me.Sell_TAXTextBox.Name = "Sell_TAXTextBox"
        Me.Sell_TAXTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_TAXTextBox.TabIndex = 11
        '
        'Sell_Ist_DiscTextBox
        '
        Me.Sell_Ist_DiscTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Ist_Disc", True))
        Me.Sell_Ist_DiscTextBox.Location = New System.Drawing.Point(119, 124)
        Me.Sell_Ist_DiscTextBox.Name = "Sell_Ist_DiscTextBox"
        Me.Sell_Ist_DiscTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Ist_DiscTextBox.TabIndex = 9
        '
        'Sell_DiscountTextBox
        '
        Me.Sell_DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Discount", True))
        Me.Sell_DiscountTextBox.Location = New System.Drawing.Point(119, 98)
        Me.Sell_DiscountTextBox.Name = "Sell_DiscountTextBox"
        Me.Sell_DiscountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_DiscountTextBox.TabIndex = 7
        '
        'Sell_TotalsTextBox
        '
        Me.Sell_TotalsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Totals", True))
        Me.Sell_TotalsTextBox.Location = New System.Drawing.Point(119, 72)
        Me.Sell_TotalsTextBox.Name = "Sell_TotalsTextBox"
        Me.Sell_TotalsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_TotalsTextBox.TabIndex = 5
        '
        'Sell_QtyTextBox
        '
        Me.Sell_QtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Qty", True))
        Me.Sell_QtyTextBox.Location = New System.Drawing.Point(119, 46)
        Me.Sell_QtyTextBox.Name = "Sell_QtyTextBox"
        Me.Sell_QtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_QtyTextBox.TabIndex = 3
        '
        'Sell_Pro_CodeTextBox
        '
        Me.Sell_Pro_CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Pro_Code", True))
        Me.Sell_Pro_CodeTextBox.Location = New System.Drawing.Point(119, 20)
        Me.Sell_Pro_CodeTextBox.Name = "Sell_Pro_CodeTextBox"
        Me.Sell_Pro_CodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sell_Pro_CodeTextBox.TabIndex = 1
        '
        'Report_Tran_TableTableAdapter
        '
        Me.Report_Tran_TableTableAdapter.ClearBeforeFill = True
        '
        'Rep_idTextBox
        '
        Me.Rep_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Report_Tran_TableBindingSource, "Rep_id", True))
        Me.Rep_idTextBox.Location = New System.Drawing.Point(103, 23)
        Me.Rep_idTextBox.Name = "Rep_idTextBox"
        Me.Rep_idTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Rep_idTextBox.TabIndex = 8
        '
        'Rep_Prod_CodeTextBox
        '
        Me.Rep_Prod_CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Report_Tran_TableBindingSource, "Rep_Prod_Code", True))
        Me.Rep_Prod_CodeTextBox.Location = New System.Drawing.Point(103, 49)
        Me.Rep_Prod_CodeTextBox.Name = "Rep_Prod_CodeTextBox"
        Me.Rep_Prod_CodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Rep_Prod_CodeTextBox.TabIndex = 10
        '
        'Rep_Sell_QtyTextBox
        '
        Me.Rep_Sell_QtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Report_Tran_TableBindingSource, "Rep_Sell_Qty", True))
        Me.Rep_Sell_QtyTextBox.Location = New System.Drawing.Point(103, 75)
        Me.Rep_Sell_QtyTextBox.Name = "Rep_Sell_QtyTextBox"
        Me.Rep_Sell_QtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Rep_Sell_QtyTextBox.TabIndex = 12
        '
        'Rep_Row_TotalTextBox
        '
        Me.Rep_Row_TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Report_Tran_TableBindingSource, "Rep_Row_Total", True))
        Me.Rep_Row_TotalTextBox.Location = New System.Drawing.Point(103, 101)
        Me.Rep_Row_TotalTextBox.Name = "Rep_Row_TotalTextBox"
        Me.Rep_Row_TotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Rep_Row_TotalTextBox.TabIndex = 14
        '
        'Rep_Offer_DiscTextBox
        '
        Me.Rep_Offer_DiscTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Report_Tran_TableBindingSource, "Rep_Offer_Disc", True))
        Me.Rep_Offer_DiscTextBox.Location = New System.Drawing.Point(103, 127)
        Me.Rep_Offer_DiscTextBox.Name = "Rep_Offer_DiscTextBox"
        Me.Rep_Offer_DiscTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Rep_Offer_DiscTextBox.TabIndex = 16
        '
        'Rep_Gen_DiscTextBox
        '
        Me.Rep_Gen_DiscTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Report_Tran_TableBindingSource, "Rep_Gen_Disc", True))
        Me.Rep_Gen_DiscTextBox.Location = New System.Drawing.Point(103, 153)
        Me.Rep_Gen_DiscTextBox.Name = "Rep_Gen_DiscTextBox"
        Me.Rep_Gen_DiscTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Rep_Gen_DiscTextBox.TabIndex = 18
        '
        'Rep_VatTextBox
        '
        Me.Rep_VatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Report_Tran_TableBindingSource, "Rep_Vat", True))
        Me.Rep_VatTextBox.Location = New System.Drawing.Point(103, 179)
        Me.Rep_VatTextBox.Name = "Rep_VatTextBox"
        Me.Rep_VatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Rep_VatTextBox.TabIndex = 20
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Rep_idTextBox)
        Me.Panel3.Controls.Add(Rep_VatLabel)
        Me.Panel3.Controls.Add(Rep_idLabel)
        Me.Panel3.Controls.Add(Me.Rep_VatTextBox)
        Me.Panel3.Controls.Add(Me.Rep_Prod_CodeTextBox)
        Me.Panel3.Controls.Add(Rep_Gen_DiscLabel)
        Me.Panel3.Controls.Add(Rep_Prod_CodeLabel)
        Me.Panel3.Controls.Add(Me.Rep_Gen_DiscTextBox)
        Me.Panel3.Controls.Add(Me.Rep_Sell_QtyTextBox)
        Me.Panel3.Controls.Add(Rep_Offer_DiscLabel)
        Me.Panel3.Controls.Add(Rep_Sell_QtyLabel)
        Me.Panel3.Controls.Add(Me.Rep_Offer_DiscTextBox)
        Me.Panel3.Controls.Add(Me.Rep_Row_TotalTextBox)
        Me.Panel3.Controls.Add(Rep_Row_TotalLabel)
        Me.Panel3.Location = New System.Drawing.Point(393, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(10, 10)
        Me.Panel3.TabIndex = 21
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer2.DocumentMapWidth = 88
        ReportDataSource2.Name = "DataSet1"
        ReportDataSource2.Value = Me.Report_Tran_TableBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.DisplayName = "Sales Report"
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "Restaurant_Master_Pro.Sales_Tran_Report.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(702, 394)
        Me.ReportViewer2.TabIndex = 22
        Me.ReportViewer2.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(6, 32)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(716, 426)
        Me.TabControl1.TabIndex = 23
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ReportViewer2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(708, 400)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Report1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReportViewer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(708, 400)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Report2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ReportViewer3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(708, 400)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Report3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "DataSet1"
        ReportDataSource3.Value = Me.Sales_Cash_MethodsBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "Restaurant_Master_Pro.Pay_Methods_Report.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(702, 394)
        Me.ReportViewer3.TabIndex = 0
        '
        'Sales_Cash_MethodsTableAdapter
        '
        Me.Sales_Cash_MethodsTableAdapter.ClearBeforeFill = True
        '
        'Sales_Tran_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(725, 463)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Sales_Tran_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales Transaction"
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_Tran_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sales_Cash_MethodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Sales_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As Restaurant_Master_Pro.DataSet1
    Friend WithEvents Sales_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TableTableAdapter
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Sell_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Sell_Pro_CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Ist_DiscTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_DiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_TotalsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_QtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Report_Tran_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Report_Tran_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Report_Tran_TableTableAdapter
    Friend WithEvents Rep_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rep_Prod_CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rep_Sell_QtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rep_Row_TotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rep_Offer_DiscTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rep_Gen_DiscTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rep_VatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Sell_TAXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Sales_Cash_MethodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_Cash_MethodsTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_Cash_MethodsTableAdapter
End Class
