<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Temp_Inv_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents MainDataSet As Restaurant_Master_Pro.MainDataSet
    Friend WithEvents Product_Sum_SellTableAdapter As Restaurant_Master_Pro.MainDataSetTableAdapters.Product_Sum_SellTableAdapter
    Friend WithEvents Sales_All_CustBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager1 As Restaurant_Master_Pro.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents InvoiceID_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.InvoiceID_TableTableAdapter
    Friend WithEvents Product_Sum_SellBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceID_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager As Restaurant_Master_Pro.MainDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Product_Sum_PurchaseTableAdapter As Restaurant_Master_Pro.MainDataSetTableAdapters.Product_Sum_PurchaseTableAdapter
    Friend WithEvents Product_Sell_ViewTableAdapter As Restaurant_Master_Pro.MainDataSetTableAdapters.Product_Sell_ViewTableAdapter
    Friend WithEvents Sales_TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Product_Sell_ViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Product_Sum_PurchaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_TableTableAdapter As Restaurant_Master_Pro.MainDataSetTableAdapters.Sales_TableTableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Sales_All_CustTableAdapter As Restaurant_Master_Pro.MainDataSetTableAdapters.Sales_All_CustTableAdapter
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemoveCurrentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboPay_Method As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Sell_Cus_MobTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Cus_InfoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Cus_NameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Txt_Cus_Mob As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txt_Cus_Info As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txt_Cus_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Btn_Add_Cart As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Sell_Edit_ValidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Cus_MobTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_TotalsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Ist_DiscTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Inv_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Pay_MethodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Table_NoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Pro_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_QtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Cus_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Cus_InfoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Pro_CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_TAXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Pro_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_DiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_InputerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ProductIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Pro_IDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txt_Table_No As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Qty As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Save As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Product_NameLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ins_Discount As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Txt_Sum As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_Discount As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_Vat As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Btn_Remove As System.Windows.Forms.Button
    Friend WithEvents Sales_TableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OW_LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Txt_Ent_Item_Code As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Sales_ALL_InvIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_ALL_InvIDTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_ALL_InvIDTableAdapter
    Friend WithEvents Sales_SumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_SumsTableAdapter As Restaurant_Master_Pro.MainDataSetTableAdapters.Sales_SumsTableAdapter
    Friend WithEvents Sell_TotalsTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Sell_OfferTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_DiscTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_VatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Dis_PercentageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sell_Inv_IDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discounts As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Ist_Disc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Dis_Percentage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Cus_Mob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Cus_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Pay_Method As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sell_Inv_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Sales_ReportBindingSource As BindingSource
    Friend WithEvents Sales_ReportTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_ReportTableAdapter
    Friend WithEvents Sales_TotalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_TotalsTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Sales_TotalsTableAdapter
    Friend WithEvents Grand_TotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents txtResult As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Timer3 As Timer
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Owner_TableBindingSource As BindingSource
    Friend WithEvents DataSet1 As DataSet1
    Friend WithEvents Owner_TableTableAdapter As Restaurant_Master_Pro.DataSet1TableAdapters.Owner_TableTableAdapter
End Class
