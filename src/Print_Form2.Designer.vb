<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Print_Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Form2))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Sales_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.Sales_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TableTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        Me.Owner_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Owner_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Owner_TableTableAdapter()
        Me.Sales_InvIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sales_InvIDTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_InvIDTableAdapter()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Inv_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Table_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Ist_Disc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_TAX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Cus_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lbl_Cus_Info = New System.Windows.Forms.Label()
        Me.Lbl_Cus_Name = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lbl_Date = New System.Windows.Forms.Label()
        Me.SellPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lbl_Table_No = New System.Windows.Forms.Label()
        Me.Sell_Cus_Info = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lbl_OW_Rep_Footer = New System.Windows.Forms.Label()
        Me.Lbl_Cont_Info = New System.Windows.Forms.Label()
        Me.SellQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt_Thank_you = New System.Windows.Forms.TextBox()
        Me.Sell_Inv_IDLabel1 = New System.Windows.Forms.Label()
        Me.Txt_Discount = New System.Windows.Forms.TextBox()
        Me.SellProNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt_Total = New System.Windows.Forms.TextBox()
        Me.Txt_Sub_Total = New System.Windows.Forms.TextBox()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Sell_Pro_NameLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Owner_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_InvIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'Sales_TableBindingSource
        '
        Me.Sales_TableBindingSource.DataMember = "Sales_Table"
        Me.Sales_TableBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sales_TableTableAdapter
        '
        Me.Sales_TableTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Sales_ReptTableAdapter = Nothing
        Me.TableAdapterManager.Sales_TableTableAdapter = Me.Sales_TableTableAdapter
        Me.TableAdapterManager.UpdateOrder = Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.User_TableTableAdapter = Nothing
        '
        'Owner_TableBindingSource
        '
        Me.Owner_TableBindingSource.DataMember = "Owner_Table"
        Me.Owner_TableBindingSource.DataSource = Me.DataSet1
        '
        'Owner_TableTableAdapter
        '
        Me.Owner_TableTableAdapter.ClearBeforeFill = True
        '
        'Sales_InvIDBindingSource
        '
        Me.Sales_InvIDBindingSource.DataMember = "Sales_InvID"
        Me.Sales_InvIDBindingSource.DataSource = Me.DataSet1
        '
        'Sales_InvIDTableAdapter
        '
        Me.Sales_InvIDTableAdapter.ClearBeforeFill = True
        '
        'Amount
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.Amount.DefaultCellStyle = DataGridViewCellStyle4
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        Me.Amount.Width = 47
        '
        'Sell_Inv_ID
        '
        Me.Sell_Inv_ID.DataPropertyName = "Sell_Inv_ID"
        Me.Sell_Inv_ID.HeaderText = "Sell_Inv_ID"
        Me.Sell_Inv_ID.Name = "Sell_Inv_ID"
        Me.Sell_Inv_ID.ReadOnly = True
        Me.Sell_Inv_ID.Visible = False
        '
        'Sell_Table_No
        '
        Me.Sell_Table_No.DataPropertyName = "Sell_Table_No"
        Me.Sell_Table_No.HeaderText = "Sell_Table_No"
        Me.Sell_Table_No.Name = "Sell_Table_No"
        Me.Sell_Table_No.ReadOnly = True
        Me.Sell_Table_No.Visible = False
        '
        'Sell_Ist_Disc
        '
        Me.Sell_Ist_Disc.DataPropertyName = "Sell_Ist_Disc"
        Me.Sell_Ist_Disc.HeaderText = "Sell_Ist_Disc"
        Me.Sell_Ist_Disc.Name = "Sell_Ist_Disc"
        Me.Sell_Ist_Disc.ReadOnly = True
        Me.Sell_Ist_Disc.Visible = False
        '
        'Sell_TAX
        '
        Me.Sell_TAX.DataPropertyName = "Sell_TAX"
        Me.Sell_TAX.HeaderText = "Sell_TAX"
        Me.Sell_TAX.Name = "Sell_TAX"
        Me.Sell_TAX.ReadOnly = True
        Me.Sell_TAX.Visible = False
        '
        'Sell_Discount
        '
        Me.Sell_Discount.DataPropertyName = "Sell_Discount"
        Me.Sell_Discount.HeaderText = "Sell_Discount"
        Me.Sell_Discount.Name = "Sell_Discount"
        Me.Sell_Discount.ReadOnly = True
        Me.Sell_Discount.Visible = False
        '
        'Sell_Cus_Name
        '
        Me.Sell_Cus_Name.DataPropertyName = "Sell_Cus_Name"
        Me.Sell_Cus_Name.HeaderText = "Sell_Cus_Name"
        Me.Sell_Cus_Name.Name = "Sell_Cus_Name"
        Me.Sell_Cus_Name.ReadOnly = True
        Me.Sell_Cus_Name.Visible = False
        '
        'Lbl_Cus_Info
        '
        Me.Lbl_Cus_Info.Location = New System.Drawing.Point(10, 98)
        Me.Lbl_Cus_Info.Name = "Lbl_Cus_Info"
        Me.Lbl_Cus_Info.Size = New System.Drawing.Size(207, 13)
        Me.Lbl_Cus_Info.TabIndex = 82
        Me.Lbl_Cus_Info.Text = "..........."
        '
        'Lbl_Cus_Name
        '
        Me.Lbl_Cus_Name.Location = New System.Drawing.Point(11, 83)
        Me.Lbl_Cus_Name.Name = "Lbl_Cus_Name"
        Me.Lbl_Cus_Name.Size = New System.Drawing.Size(132, 13)
        Me.Lbl_Cus_Name.TabIndex = 81
        Me.Lbl_Cus_Name.Text = "..........."
        '
        'Label2
        '
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Owner_TableBindingSource, "OW_Ins_Name", True))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 24)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "..........."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_Date
        '
        Me.Lbl_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Date.Location = New System.Drawing.Point(121, 67)
        Me.Lbl_Date.Name = "Lbl_Date"
        Me.Lbl_Date.Size = New System.Drawing.Size(100, 13)
        Me.Lbl_Date.TabIndex = 80
        Me.Lbl_Date.Text = "......."
        Me.Lbl_Date.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SellPriceDataGridViewTextBoxColumn
        '
        Me.SellPriceDataGridViewTextBoxColumn.DataPropertyName = "Sell_Price"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.SellPriceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.SellPriceDataGridViewTextBoxColumn.HeaderText = "Sell_Price"
        Me.SellPriceDataGridViewTextBoxColumn.Name = "SellPriceDataGridViewTextBoxColumn"
        Me.SellPriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.SellPriceDataGridViewTextBoxColumn.Width = 46
        '
        'Lbl_Table_No
        '
        Me.Lbl_Table_No.Location = New System.Drawing.Point(149, 83)
        Me.Lbl_Table_No.Name = "Lbl_Table_No"
        Me.Lbl_Table_No.Size = New System.Drawing.Size(72, 13)
        Me.Lbl_Table_No.TabIndex = 79
        Me.Lbl_Table_No.Text = "......."
        Me.Lbl_Table_No.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Sell_Cus_Info
        '
        Me.Sell_Cus_Info.DataPropertyName = "Sell_Cus_Info"
        Me.Sell_Cus_Info.HeaderText = "Sell_Cus_Info"
        Me.Sell_Cus_Info.Name = "Sell_Cus_Info"
        Me.Sell_Cus_Info.ReadOnly = True
        Me.Sell_Cus_Info.Visible = False
        '
        'Lbl_OW_Rep_Footer
        '
        Me.Lbl_OW_Rep_Footer.BackColor = System.Drawing.Color.White
        Me.Lbl_OW_Rep_Footer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Owner_TableBindingSource, "OW_Rep_Footer", True))
        Me.Lbl_OW_Rep_Footer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_OW_Rep_Footer.Location = New System.Drawing.Point(10, 204)
        Me.Lbl_OW_Rep_Footer.Name = "Lbl_OW_Rep_Footer"
        Me.Lbl_OW_Rep_Footer.Size = New System.Drawing.Size(207, 15)
        Me.Lbl_OW_Rep_Footer.TabIndex = 78
        Me.Lbl_OW_Rep_Footer.Text = "FB"
        Me.Lbl_OW_Rep_Footer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_Cont_Info
        '
        Me.Lbl_Cont_Info.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Owner_TableBindingSource, "OW_Ins_Con_info", True))
        Me.Lbl_Cont_Info.Location = New System.Drawing.Point(10, 31)
        Me.Lbl_Cont_Info.Name = "Lbl_Cont_Info"
        Me.Lbl_Cont_Info.Size = New System.Drawing.Size(207, 25)
        Me.Lbl_Cont_Info.TabIndex = 76
        Me.Lbl_Cont_Info.Text = "12 Sample Road, Example Town" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Exampleland, Mob: 555-0100"
        Me.Lbl_Cont_Info.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SellQtyDataGridViewTextBoxColumn
        '
        Me.SellQtyDataGridViewTextBoxColumn.DataPropertyName = "Sell_Qty"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.SellQtyDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.SellQtyDataGridViewTextBoxColumn.HeaderText = "Sell_Qty"
        Me.SellQtyDataGridViewTextBoxColumn.Name = "SellQtyDataGridViewTextBoxColumn"
        Me.SellQtyDataGridViewTextBoxColumn.ReadOnly = True
        Me.SellQtyDataGridViewTextBoxColumn.Width = 32
        '
        'Txt_Thank_you
        '
        Me.Txt_Thank_you.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Thank_you.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Thank_you.Location = New System.Drawing.Point(10, 220)
        Me.Txt_Thank_you.Name = "Txt_Thank_you"
        Me.Txt_Thank_you.Size = New System.Drawing.Size(207, 15)
        Me.Txt_Thank_you.TabIndex = 75
        Me.Txt_Thank_you.Text = "Thank you"
        Me.Txt_Thank_you.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sell_Inv_IDLabel1
        '
        Me.Sell_Inv_IDLabel1.Location = New System.Drawing.Point(11, 67)
        Me.Sell_Inv_IDLabel1.Name = "Sell_Inv_IDLabel1"
        Me.Sell_Inv_IDLabel1.Size = New System.Drawing.Size(104, 13)
        Me.Sell_Inv_IDLabel1.TabIndex = 66
        Me.Sell_Inv_IDLabel1.Text = "..........."
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(132, 119)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(42, 13)
        Label5.TabIndex = 68
        Label5.Text = "U.Price"
        '
        'Sell_Pro_NameLabel
        '
        Sell_Pro_NameLabel.AutoSize = True
        Sell_Pro_NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Sell_Pro_NameLabel.Location = New System.Drawing.Point(10, 119)
        Sell_Pro_NameLabel.Name = "Sell_Pro_NameLabel"
        Sell_Pro_NameLabel.Size = New System.Drawing.Size(44, 13)
        Sell_Pro_NameLabel.TabIndex = 65
        Sell_Pro_NameLabel.Text = "Product"
        '
        'Txt_Discount
        '
        Me.Txt_Discount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Discount.Location = New System.Drawing.Point(10, 173)
        Me.Txt_Discount.Name = "Txt_Discount"
        Me.Txt_Discount.Size = New System.Drawing.Size(102, 13)
        Me.Txt_Discount.TabIndex = 72
        Me.Txt_Discount.Text = "Discount: 100000.00"
        '
        'SellProNameDataGridViewTextBoxColumn
        '
        Me.SellProNameDataGridViewTextBoxColumn.DataPropertyName = "Sell_Pro_Name"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SellProNameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.SellProNameDataGridViewTextBoxColumn.HeaderText = "Sell_Pro_Name"
        Me.SellProNameDataGridViewTextBoxColumn.Name = "SellProNameDataGridViewTextBoxColumn"
        Me.SellProNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.SellProNameDataGridViewTextBoxColumn.Width = 87
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(179, 119)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(43, 13)
        Label6.TabIndex = 69
        Label6.Text = "Amount"
        '
        'Txt_Total
        '
        Me.Txt_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total.Location = New System.Drawing.Point(106, 173)
        Me.Txt_Total.Name = "Txt_Total"
        Me.Txt_Total.Size = New System.Drawing.Size(111, 13)
        Me.Txt_Total.TabIndex = 71
        Me.Txt_Total.Text = "Total: 100000.00"
        Me.Txt_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sub_Total
        '
        Me.Txt_Sub_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Sub_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Total.Location = New System.Drawing.Point(78, 187)
        Me.Txt_Sub_Total.Name = "Txt_Sub_Total"
        Me.Txt_Sub_Total.Size = New System.Drawing.Size(139, 14)
        Me.Txt_Sub_Total.TabIndex = 74
        Me.Txt_Sub_Total.Text = "Sub Total: 100000.00"
        Me.Txt_Sub_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vat
        '
        Me.Txt_Vat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Vat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vat.Location = New System.Drawing.Point(11, 189)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.Size = New System.Drawing.Size(87, 13)
        Me.Txt_Vat.TabIndex = 73
        Me.Txt_Vat.Text = "Vat: 100000.00"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(102, 119)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(23, 13)
        Label4.TabIndex = 67
        Label4.Text = "Qty"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeight = 25
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SellProNameDataGridViewTextBoxColumn, Me.SellQtyDataGridViewTextBoxColumn, Me.SellPriceDataGridViewTextBoxColumn, Me.Amount, Me.Sell_Discount, Me.Sell_TAX, Me.Sell_Ist_Disc, Me.Sell_Table_No, Me.Sell_Inv_ID, Me.Sell_Cus_Name, Me.Sell_Cus_Info})
        Me.DataGridView1.DataSource = Me.Sales_TableBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.AppWorkspace
        Me.DataGridView1.Location = New System.Drawing.Point(10, 135)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(210, 36)
        Me.DataGridView1.TabIndex = 70
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 10
        Me.LineShape1.X2 = 216
        Me.LineShape1.Y1 = 63
        Me.LineShape1.Y2 = 63
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(234, 274)
        Me.ShapeContainer1.TabIndex = 83
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 10
        Me.LineShape2.X2 = 216
        Me.LineShape2.Y1 = 134
        Me.LineShape2.Y2 = 134
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 10
        Me.LineShape3.X2 = 216
        Me.LineShape3.Y1 = 172
        Me.LineShape3.Y2 = 172
        '
        'Print_Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(234, 274)
        Me.Controls.Add(Me.Lbl_Cus_Info)
        Me.Controls.Add(Me.Lbl_Cus_Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Lbl_Date)
        Me.Controls.Add(Me.Lbl_Table_No)
        Me.Controls.Add(Me.Lbl_OW_Rep_Footer)
        Me.Controls.Add(Me.Lbl_Cont_Info)
        Me.Controls.Add(Me.Txt_Thank_you)
        Me.Controls.Add(Me.Sell_Inv_IDLabel1)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Sell_Pro_NameLabel)
        Me.Controls.Add(Me.Txt_Discount)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.Txt_Total)
        Me.Controls.Add(Me.Txt_Sub_Total)
        Me.Controls.Add(Me.Txt_Vat)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Print_Form2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Form"
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Owner_TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sales_InvIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Sales_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As Restaurant_Master_Pro.DataSet1
    Friend WithEvents Sales_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TableTableAdapter
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents Owner_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Owner_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Owner_TableTableAdapter
    Friend WithEvents Sales_InvIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_InvIDTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_InvIDTableAdapter
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Inv_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Table_No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Ist_Disc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_TAX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Cus_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lbl_Cus_Info As System.Windows.Forms.Label
    Friend WithEvents Lbl_Cus_Name As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Date As System.Windows.Forms.Label
    Friend WithEvents SellPriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lbl_Table_No As System.Windows.Forms.Label
    Friend WithEvents Sell_Cus_Info As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lbl_OW_Rep_Footer As System.Windows.Forms.Label
    Friend WithEvents Lbl_Cont_Info As System.Windows.Forms.Label
    Friend WithEvents SellQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt_Thank_you As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Inv_IDLabel1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Discount As System.Windows.Forms.TextBox
    Friend WithEvents SellProNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt_Total As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sub_Total As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vat As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
