' Loads the sales screen's data through its table adapters when the form opens, then sets up
' product-code suggestions, the quantity box and the report view. The quantity box is also kept
' numeric as the user types. Loading runs as one fixed sequence, so the first exception skips
' every later step and is shown in a message box.
Partial Public Class Sales_Form
    Inherits System.Windows.Forms.Form

    Private Sub Sales_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Sales_All_CustTableAdapter.Fill(Me.MainDataSet.Sales_All_Cust)
            Me.InvoiceID_TableTableAdapter.Fill(Me.DataSet1.InvoiceID_Table)
            Me.Owner_TableTableAdapter.Fill(Me.DataSet1.Owner_Table)
            Me.Product_Sum_SellTableAdapter.Fill(Me.MainDataSet.Product_Sum_Sell)
            Me.Product_Sum_PurchaseTableAdapter.Fill(Me.MainDataSet.Product_Sum_Purchase)
            Me.Sales_TableTableAdapter.Fill(Me.MainDataSet.Sales_Table)
            ' The cart query takes whatever Txt_Table_No holds at load time.
            Me.Sales_TableTableAdapter.FillBy_Cart(Me.MainDataSet.Sales_Table, Txt_Table_No.Text)
            Me.Product_Sell_ViewTableAdapter.Fill(Me.MainDataSet.Product_Sell_View)

            Txt_Ent_Item_Code.AutoCompleteMode = AutoCompleteMode.Suggest
            Txt_Ent_Item_Code.AutoCompleteSource = AutoCompleteSource.CustomSource
            ' Every product code loaded into Product_Sell_View becomes an autocomplete suggestion.
            For Each row As DataRow In Me.MainDataSet.Product_Sell_View.Rows
                Txt_Ent_Item_Code.AutoCompleteCustomSource.Add(row("Product_Code").ToString())
            Next
            Me.Product_Sell_ViewTableAdapter.FillBy_Pro_Code(Me.MainDataSet.Product_Sell_View, Txt_Ent_Item_Code.Text)
            ' Quantity entry is enabled only when a product name is shown, so an empty label keeps
            ' it disabled.
            If Product_NameLabel1.Text = "" Then
                Txt_Qty.Enabled = False
            Else
                Txt_Qty.Enabled = True
            End If
            Sales_TableDataGridView.Columns.Item(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            ComboPay_Method.Text = "Cash"
            Sales_InvIDTableAdapter.Fill(Me.DataSet1.Sales_InvID)
            Sales_TotalsTableAdapter.Fill(Me.DataSet1.Sales_Totals)
            Sales_ReportTableAdapter.Fill(Me.DataSet1.Sales_Report)
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Txt_Qty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Qty.TextChanged
        Try
            If IsNumeric(Txt_Qty.Text) Then


            Else
                ' Typing "5a" fails IsNumeric and clears the whole box, not just the last
                ' character.
                Txt_Qty.Text = ""

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
