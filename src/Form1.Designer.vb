<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Sales_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Restaurant_Master_Pro.DataSet1()
        Me.Sales_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TableTableAdapter()
        Me.TableAdapterManager = New Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager()
        Me.Owner_TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Owner_TableTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Owner_TableTableAdapter()
        Me.Sales_InvIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sales_InvIDTableAdapter = New Restaurant_Master_Pro.DataSet1TableAdapters.Sales_InvIDTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Sell_TAX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lbl_OW_Rep_Footer = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lbl_Cont_Info = New System.Windows.Forms.Label()
        Me.Sell_Ist_Disc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sell_Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt_Thank_you = New System.Windows.Forms.TextBox()
        Me.Sell_Inv_IDLabel1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Lbl_Date = New System.Windows.Forms.Label()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SellPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt_Discount = New System.Windows.Forms.TextBox()
        Me.Txt_Total = New System.Windows.Forms.TextBox()
        Me.Txt_Sub_Total = New System.Windows.Forms.TextBox()
        Me.SellProNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SellQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Label6 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Dim Sell_Pro_NameLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.Sales_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Owner_TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sales_InvIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(179, 97)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(43, 13)
        Label6.TabIndex = 49
        Label6.Text = "Amount"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(102, 97)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(23, 13)
        Label4.TabIndex = 47
        Label4.Text = "Qty"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(132, 97)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(42, 13)
        Label5.TabIndex = 48
        Label5.Text = "U.Price"
        '
        'Sell_Pro_NameLabel
        '
        Sell_Pro_NameLabel.AutoSize = True
        Sell_Pro_NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Sell_Pro_NameLabel.Location = New System.Drawing.Point(10, 97)
        Sell_Pro_NameLabel.Name = "Sell_Pro_NameLabel"
        Sell_Pro_NameLabel.Size = New System.Drawing.Size(44, 13)
        Sell_Pro_NameLabel.TabIndex = 43
        Sell_Pro_NameLabel.Text = "Product"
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
        'Label1
        '
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Cus_Name", True))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(189, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "......."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Sell_TAX
        '
        Me.Sell_TAX.DataPropertyName = "Sell_TAX"
        Me.Sell_TAX.HeaderText = "Sell_TAX"
        Me.Sell_TAX.Name = "Sell_TAX"
        Me.Sell_TAX.ReadOnly = True
        Me.Sell_TAX.Visible = False
        '
        'Lbl_OW_Rep_Footer
        '
        Me.Lbl_OW_Rep_Footer.BackColor = System.Drawing.Color.White
        Me.Lbl_OW_Rep_Footer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Owner_TableBindingSource, "OW_Rep_Footer", True))
        Me.Lbl_OW_Rep_Footer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_OW_Rep_Footer.Location = New System.Drawing.Point(10, 187)
        Me.Lbl_OW_Rep_Footer.Name = "Lbl_OW_Rep_Footer"
        Me.Lbl_OW_Rep_Footer.Size = New System.Drawing.Size(207, 15)
        Me.Lbl_OW_Rep_Footer.TabIndex = 58
        Me.Lbl_OW_Rep_Footer.Text = "FB"
        Me.Lbl_OW_Rep_Footer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Owner_TableBindingSource, "OW_Ins_Name", True))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 24)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "..........."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_Cont_Info
        '
        Me.Lbl_Cont_Info.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Owner_TableBindingSource, "OW_Ins_Con_info", True))
        Me.Lbl_Cont_Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cont_Info.Location = New System.Drawing.Point(10, 33)
        Me.Lbl_Cont_Info.Name = "Lbl_Cont_Info"
        Me.Lbl_Cont_Info.Size = New System.Drawing.Size(207, 13)
        Me.Lbl_Cont_Info.TabIndex = 56
        Me.Lbl_Cont_Info.Text = "..........."
        Me.Lbl_Cont_Info.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Sell_Ist_Disc
        '
        Me.Sell_Ist_Disc.DataPropertyName = "Sell_Ist_Disc"
        Me.Sell_Ist_Disc.HeaderText = "Sell_Ist_Disc"
        Me.Sell_Ist_Disc.Name = "Sell_Ist_Disc"
        Me.Sell_Ist_Disc.ReadOnly = True
        Me.Sell_Ist_Disc.Visible = False
        '
        'Sell_Discount
        '
        Me.Sell_Discount.DataPropertyName = "Sell_Discount"
        Me.Sell_Discount.HeaderText = "Sell_Discount"
        Me.Sell_Discount.Name = "Sell_Discount"
        Me.Sell_Discount.ReadOnly = True
        Me.Sell_Discount.Visible = False
        '
        'Txt_Thank_you
        '
        Me.Txt_Thank_you.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Thank_you.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Thank_you.Location = New System.Drawing.Point(10, 203)
        Me.Txt_Thank_you.Name = "Txt_Thank_you"
        Me.Txt_Thank_you.Size = New System.Drawing.Size(207, 15)
        Me.Txt_Thank_you.TabIndex = 55
        Me.Txt_Thank_you.Text = "Thank you"
        Me.Txt_Thank_you.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sell_Inv_IDLabel1
        '
        Me.Sell_Inv_IDLabel1.AutoSize = True
        Me.Sell_Inv_IDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sales_TableBindingSource, "Sell_Inv_ID", True))
        Me.Sell_Inv_IDLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sell_Inv_IDLabel1.Location = New System.Drawing.Point(48, 79)
        Me.Sell_Inv_IDLabel1.Name = "Sell_Inv_IDLabel1"
        Me.Sell_Inv_IDLabel1.Size = New System.Drawing.Size(40, 13)
        Me.Sell_Inv_IDLabel1.TabIndex = 46
        Me.Sell_Inv_IDLabel1.Text = "..........."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Bill No:"
        '
        'Lbl_Date
        '
        Me.Lbl_Date.AutoSize = True
        Me.Lbl_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Date.Location = New System.Drawing.Point(12, 60)
        Me.Lbl_Date.Name = "Lbl_Date"
        Me.Lbl_Date.Size = New System.Drawing.Size(33, 13)
        Me.Lbl_Date.TabIndex = 44
        Me.Lbl_Date.Text = "Date:"
        '
        'Amount
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.Amount.DefaultCellStyle = DataGridViewCellStyle5
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        Me.Amount.Width = 47
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(139, 79)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "Table No:"
        '
        'SellPriceDataGridViewTextBoxColumn
        '
        Me.SellPriceDataGridViewTextBoxColumn.DataPropertyName = "Sell_Price"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.SellPriceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.SellPriceDataGridViewTextBoxColumn.HeaderText = "Sell_Price"
        Me.SellPriceDataGridViewTextBoxColumn.Name = "SellPriceDataGridViewTextBoxColumn"
        Me.SellPriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.SellPriceDataGridViewTextBoxColumn.Width = 46
        '
        'Txt_Discount
        '
        Me.Txt_Discount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Discount.Location = New System.Drawing.Point(10, 156)
        Me.Txt_Discount.Name = "Txt_Discount"
        Me.Txt_Discount.Size = New System.Drawing.Size(102, 13)
        Me.Txt_Discount.TabIndex = 52
        Me.Txt_Discount.Text = "Discount: 100000.00"
        '
        'Txt_Total
        '
        Me.Txt_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total.Location = New System.Drawing.Point(106, 156)
        Me.Txt_Total.Name = "Txt_Total"
        Me.Txt_Total.Size = New System.Drawing.Size(111, 13)
        Me.Txt_Total.TabIndex = 51
        Me.Txt_Total.Text = "Total: 100000.00"
        Me.Txt_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sub_Total
        '
        Me.Txt_Sub_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Sub_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Total.Location = New System.Drawing.Point(78, 170)
        Me.Txt_Sub_Total.Name = "Txt_Sub_Total"
        Me.Txt_Sub_Total.Size = New System.Drawing.Size(139, 14)
        Me.Txt_Sub_Total.TabIndex = 54
        Me.Txt_Sub_Total.Text = "Sub Total: 100000.00"
        Me.Txt_Sub_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Txt_Vat
        '
        Me.Txt_Vat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Vat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vat.Location = New System.Drawing.Point(11, 172)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.Size = New System.Drawing.Size(87, 13)
        Me.Txt_Vat.TabIndex = 53
        Me.Txt_Vat.Text = "Vat: 100000.00"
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SellProNameDataGridViewTextBoxColumn, Me.SellQtyDataGridViewTextBoxColumn, Me.SellPriceDataGridViewTextBoxColumn, Me.Amount, Me.Sell_Discount, Me.Sell_TAX, Me.Sell_Ist_Disc})
        Me.DataGridView1.DataSource = Me.Sales_TableBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.AppWorkspace
        Me.DataGridView1.Location = New System.Drawing.Point(10, 114)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(216, 36)
        Me.DataGridView1.TabIndex = 50
        '
        'SellQtyDataGridViewTextBoxColumn
        '
        Me.SellQtyDataGridViewTextBoxColumn.DataPropertyName = "Sell_Qty"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.SellQtyDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.SellQtyDataGridViewTextBoxColumn.HeaderText = "Sell_Qty"
        Me.SellQtyDataGridViewTextBoxColumn.Name = "SellQtyDataGridViewTextBoxColumn"
        Me.SellQtyDataGridViewTextBoxColumn.ReadOnly = True
        Me.SellQtyDataGridViewTextBoxColumn.Width = 32
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 10
        Me.LineShape3.X2 = 216
        Me.LineShape3.Y1 = 153
        Me.LineShape3.Y2 = 153
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 10
        Me.LineShape2.X2 = 216
        Me.LineShape2.Y1 = 112
        Me.LineShape2.Y2 = 112
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 11
        Me.LineShape1.X2 = 216
        Me.LineShape1.Y1 = 50
        Me.LineShape1.Y2 = 50
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.LineShape2, Me.LineShape3})
        Me.ShapeContainer1.Size = New System.Drawing.Size(231, 274)
        Me.ShapeContainer1.TabIndex = 61
        Me.ShapeContainer1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(231, 274)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lbl_OW_Rep_Footer)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Lbl_Cont_Info)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.Txt_Thank_you)
        Me.Controls.Add(Me.Sell_Inv_IDLabel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Lbl_Date)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Txt_Discount)
        Me.Controls.Add(Me.Txt_Total)
        Me.Controls.Add(Me.Txt_Sub_Total)
        Me.Controls.Add(Me.Txt_Vat)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Sell_Pro_NameLabel)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Opacity = 0.0R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Form1"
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_OW_Rep_Footer As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Cont_Info As System.Windows.Forms.Label
    Friend WithEvents Txt_Thank_you As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Inv_IDLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Date As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txt_Discount As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Total As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sub_Total As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vat As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents SellProNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SellQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SellPriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_TAX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Ist_Disc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
