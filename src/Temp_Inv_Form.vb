' Builds a sales invoice for a restaurant table. On load it fills the typed datasets, loads every
' product code into the item-code autocomplete and refreshes two report viewers. Typing a code
' narrows the product view, and its name label decides whether quantity entry is enabled. Adding
' to the cart copies the invoice and customer details from the first grid row into a new
' Sales_Table row, computes its total, offer discount and VAT, and saves it. Rebinding the grid or
' ending a cell edit reruns a per-row pass that recomputes the line-total, discount and tax
' columns, then reloads the sums for the invoice selected in ListBox1. A timer keeps button
' access, the table number and a stock label in step with the user's role and the current product.
Partial Public Class Temp_Inv_Form
    Inherits System.Windows.Forms.Form

    Private Sub Temp_Inv_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Sales_SumsTableAdapter.Fill(Me.MainDataSet.Sales_Sums)
            Me.Sales_ALL_InvIDTableAdapter.Fill(Me.DataSet1.Sales_ALL_InvID)
            Me.Sales_All_CustTableAdapter.Fill(Me.MainDataSet.Sales_All_Cust)
            Me.InvoiceID_TableTableAdapter.Fill(Me.DataSet1.InvoiceID_Table)
            Me.Owner_TableTableAdapter.Fill(Me.DataSet1.Owner_Table)
            Me.Product_Sum_SellTableAdapter.Fill(Me.MainDataSet.Product_Sum_Sell)
            Me.Product_Sum_PurchaseTableAdapter.Fill(Me.MainDataSet.Product_Sum_Purchase)
            Me.Sales_TableTableAdapter.Fill(Me.MainDataSet.Sales_Table)
            ' Sales_Table is first filled in full and then refilled with only the rows for the
            ' invoice ListBox1 has selected at this moment; the next line narrows Sales_Sums the
            ' same way.
            Me.Sales_TableTableAdapter.FillBy_inv_id(Me.MainDataSet.Sales_Table, ListBox1.SelectedValue)
            Me.Sales_SumsTableAdapter.FillBy(Me.MainDataSet.Sales_Sums, ListBox1.SelectedValue)
            Me.Product_Sell_ViewTableAdapter.Fill(Me.MainDataSet.Product_Sell_View)
            Txt_Ent_Item_Code.AutoCompleteMode = AutoCompleteMode.Suggest
            Txt_Ent_Item_Code.AutoCompleteSource = AutoCompleteSource.CustomSource
            For Each dr As DataRow In Me.MainDataSet.Product_Sell_View.Rows
                Txt_Ent_Item_Code.AutoCompleteCustomSource.Add(dr("Product_Code").ToString)

            Next
            Me.Product_Sell_ViewTableAdapter.FillBy_Pro_Code(Me.MainDataSet.Product_Sell_View, Txt_Ent_Item_Code.Text)
            ' The label is read as the sign of a matched product here, in the label's own
            ' TextChanged handler and in the item-code handler.
            If Product_NameLabel1.Text = "" Then
                Txt_Qty.Enabled = False
            Else
                Txt_Qty.Enabled = True
            End If
            ' Column 3 is the sell price column, which the recalculation passes read.
            Sales_TableDataGridView.Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            ComboPay_Method.Text = "Cash"
            Me.Sales_TotalsTableAdapter.Fill(Me.DataSet1.Sales_Totals)
            Me.Sales_ReportTableAdapter.Fill(Me.DataSet1.Sales_Report)
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer2.RefreshReport()
        Catch ex As Exception
            ' A failing fill skips every later step in the block, including the remaining fills
            ' and the refresh of the first report viewer.
            MessageBox.Show(ex.Message)
        End Try
        ' This refresh sits outside the Try, so the second report viewer is refreshed even when a
        ' step above throws.
        Me.ReportViewer2.RefreshReport()
    End Sub

    Private Sub Txt_Qty_TextChanged(sender As Object, e As EventArgs) Handles Txt_Qty.TextChanged
        Try
            ' Any non-numeric entry is wiped. IsNumeric("") is False, so the wipe re-enters this
            ' handler once, but setting an already empty box to "" raises no further change.
            If IsNumeric(Txt_Qty.Text) = True Then
            Else
                Txt_Qty.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Txt_Ent_Item_Code_TextChanged(sender As Object, e As EventArgs) Handles Txt_Ent_Item_Code.TextChanged
        Dim Offer_value As Decimal
        Dim Prod_Code, prod_Name As String
        Dim Prod_ID As UInt64
        Dim sell_price As Decimal
        Dim Products_Row As DataRowView


        Try
            ' An empty code returns without refiltering, so the product view keeps whatever the
            ' last non-empty code matched.
            If Me.Txt_Ent_Item_Code.Text = "" Then
                Exit Sub
            Else
                Me.Product_Sell_ViewTableAdapter.FillBy_Pro_Code(Me.MainDataSet.Product_Sell_View, Txt_Ent_Item_Code.Text)
                ' An empty name label is taken to mean the filter matched no product, so no row is
                ' read.
                If Me.Product_NameLabel1.Text = "" Then
                    Exit Sub
                End If

                Products_Row = Me.Product_Sell_ViewBindingSource.Current()
                Prod_ID = Products_Row("ProductID")
                Prod_Code = Products_Row("Product_Code")
                prod_Name = Products_Row("Product_Name")
                sell_price = Products_Row("Sell_Price")
                Offer_value = Products_Row("Offer_Value")

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Product_NameLabel1_TextChanged(sender As Object, e As EventArgs) Handles Product_NameLabel1.TextChanged
        Try
            ' Quantity can be typed only while a product name is shown, which makes the later
            ' quantity arithmetic depend on a selected product.
            If Me.Product_NameLabel1.Text = "" Then
                Txt_Qty.Enabled = False
            Else
                Txt_Qty.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Btn_Add_Cart_Click(sender As Object, e As EventArgs) Handles Btn_Add_Cart.Click
        Dim Offer_Value, dis_Amount As Decimal
        Dim Prod_Code, prod_Name As String
        Dim Prod_ID As UInt64
        Dim sell_price, Totals_Before_Dis_Tax, Tax_Amo, Vat_Percent, Tax_Res, Totals_After_Disc, Dis_Q1 As Decimal
        Dim Products_Row As DataRowView
        Dim Inv_id, customer_name, customer_info, customer_mobile, pay_method As Object

        Try

            ' A line can only be added to an invoice that already has at least one row, because
            ' the invoice ID and customer fields of the new row are copied from grid row 0. With
            ' an empty grid only the invoice-ID list is reloaded.
            If Sales_TableDataGridView.RowCount = 0 Then
                Me.Sales_ALL_InvIDTableAdapter.Fill(Me.DataSet1.Sales_ALL_InvID)

                Exit Sub
            Else
                ' An empty table number only moves focus and then falls through to the error
                ' message below. An empty item code moves focus and returns silently.
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                ElseIf Txt_Ent_Item_Code.Text = "" Then
                    Txt_Ent_Item_Code.Focus()
                    Exit Sub
                End If
            End If
            If Txt_Table_No.Text = "" Then
                MsgBox("Table No: is empty!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If

            If Txt_Qty.Text = "" Then

                MsgBox("Product Qty: is empty!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End If

            ' The product used is the current row of the filtered product view, which is the last
            ' item code typed.
            Products_Row = Me.Product_Sell_ViewBindingSource.Current

            Prod_ID = Products_Row("ProductID")
            Prod_Code = Products_Row("Product_Code")
            prod_Name = Products_Row("Product_Name")
            sell_price = Products_Row("Sell_Price")
            Offer_Value = Products_Row("Offer_Value")
            ' Cells 10 to 14 of row 0 hold mobile, name, info, pay method and invoice ID, and
            ' every added line inherits them.
            Inv_id = Convert.ToString(Sales_TableDataGridView.Rows(0).Cells.Item(14).Value)
            customer_mobile = Convert.ToString(Sales_TableDataGridView.Rows(0).Cells.Item(10).Value)
            customer_name = Convert.ToString(Sales_TableDataGridView.Rows(0).Cells.Item(11).Value)
            customer_info = Convert.ToString(Sales_TableDataGridView.Rows(0).Cells.Item(12).Value)
            pay_method = Convert.ToString(Sales_TableDataGridView.Rows(0).Cells.Item(13).Value)
            ' The grid stays unbound while the new row is filled and saved; rebinding it
            ' afterwards raises DataBindingComplete, which recomputes every line. If a step
            ' throws, the catch drops the unsaved row and rebinds the grid.
            Sales_TableDataGridView.DataSource = Nothing


            ' AddNew makes a new Sales_Table row current. The Sell_ text boxes below are filled
            ' while that row is current, and EndEdit commits them.
            Sales_TableBindingSource.AddNew()
            Sell_Cus_MobTextBox.Text = customer_mobile
            Sell_Cus_NameTextBox.Text = customer_name
            Sell_Cus_InfoTextBox.Text = customer_info
            Sell_Pro_IDTextBox.Text = Prod_ID
            Sell_PriceTextBox.Text = sell_price

            ' Totals_Before_Dis_Tax is price times quantity: 12.50 x 4 = 50; with a 10 percent offer
            ' the discount is 500 / 100 = 5.
            Totals_Before_Dis_Tax = Val(sell_price) * CDec(Txt_Qty.Text)
            Dis_Q1 = Totals_Before_Dis_Tax * Offer_Value
            dis_Amount = Dis_Q1 / 100
            ' VAT is charged on the total after the offer discount. With the example total of 50,
            ' a discount of 5 and Vat_Amo of 15, the tax is 45 x 15 / 100 = 6.75. Any setting
            ' other than "Yes" stores 0 tax.
            If My.Settings.Vats = "Yes" Then

                Totals_After_Disc = Totals_Before_Dis_Tax - dis_Amount
                Vat_Percent = My.Settings.Vat_Amo

                Tax_Res = Totals_After_Disc * Vat_Percent
                Tax_Amo = Tax_Res / 100
                Sell_TAXTextBox.Text = Tax_Amo
            Else
                Sell_TAXTextBox.Text = 0
            End If
            Sell_DiscountTextBox.Text = dis_Amount
            Sell_InputerTextBox.Text = My.Settings.InputerID
            Sell_DateTextBox.Text = Date.Today
            Sell_Pro_CodeTextBox.Text = Prod_Code
            Sell_Pro_NameTextBox.Text = prod_Name
            Sell_StatusTextBox.Text = "Sell"

            Sell_QtyTextBox.Text = CDec(Txt_Qty.Text)
            Sell_Table_NoTextBox.Text = Txt_Table_No.Text
            Sell_Pay_MethodTextBox.Text = pay_method
            Sell_Inv_IDTextBox.Text = Inv_id
            Sell_Ist_DiscTextBox.Text = 0
            ' The stored total is price times quantity, before discount and tax.
            Sell_TotalsTextBox.Text = Totals_Before_Dis_Tax
            Sell_Edit_ValidTextBox.Text = "Yes"
            Sell_Dis_PercentageTextBox.Text = Offer_Value

            ' Validate pushes pending control edits, EndEdit commits the new row to the table, and
            ' Update writes it to the database. The grid is still unbound at this point.
            Me.Validate()
            Me.Sales_TableBindingSource.EndEdit()
            Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)
            Me.Sales_TableDataGridView.DataSource = Sales_TableBindingSource
            Me.Sales_SumsTableAdapter.Fill(Me.MainDataSet.Sales_Sums)
            ' Sums are reloaded for the invoice ID copied from row 0, not for the ListBox1
            ' selection.
            Me.Sales_SumsTableAdapter.FillBy(Me.MainDataSet.Sales_Sums, Inv_id)
            'This line used to refresh combo
            Txt_Ent_Item_Code.Text = "1a"
            ' The non-empty value just set made the item-code handler refilter the product view.
            ' This empty value then returns early from it, so the view keeps that refilter's
            ' result rather than the product just added, and the name label follows it.
            Txt_Ent_Item_Code.Text = ""
            Txt_Qty.Text = ""
            Txt_Ent_Item_Code.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Me.Sales_TableBindingSource.CancelEdit()
            ' RejectChanges reverts every unsaved change in Sales_Table, not only the row added
            ' here.
            Me.MainDataSet.Sales_Table.RejectChanges()
            Me.Sales_TableDataGridView.DataSource = Sales_TableBindingSource
        End Try

    End Sub


    ''' <summary>
    ''' Recomputes each line after the grid is bound. Column 4 becomes quantity times price, column
    ''' 6 the offer discount and, when VAT is on, column 7 the tax on the discounted amount less an
    ''' even share of the invoice discount.
    ''' </summary>
    Private Sub Sales_TableDataGridView_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles Sales_TableDataGridView.DataBindingComplete
        Dim Offer_Percent, Offer_Percent2, totals_Result, tots2, SecondQty, SecondSellPrice As Decimal
        Dim rows_Count, i2 As Integer
        Dim Tot, Tot2, Vat_Total, Tax_Amo, Tax_Res, totals_Result2, vp2, Vat_Percent As Decimal
        Try
            rows_Count = Sales_TableDataGridView.RowCount
            Dim dis_first_Row As Decimal = 0
            ' With no rows the share stays 0, which also keeps the division below from using a
            ' zero count.
            If Sales_TableDataGridView.RowCount = 0 Then

            Else
                If Txt_Ins_Discount.Text = "" Then
                    dis_first_Row = 0

                Else
                    Dim first As Decimal = 0
                    first = Val(Txt_Ins_Discount.Text)
                    ' The invoice discount is split evenly across lines. A discount of 30 over 3
                    ' rows gives 10 per row, which only lowers each row's taxable amount and is
                    ' never written to a cell. Val reads only the leading number of the text.
                    dis_first_Row = first / rows_Count '''''''''( Dis/Rows Count =Discount for each row)

                End If
            End If

            Dim Qty_Totals As Decimal = 0
            Offer_Percent = 0
            Totals_Result = 0
            Tot = 0
            Vat_Total = 0
            Tax_Res = 0
            Tot2 = 0
            Vat_Percent = My.Settings.Vat_Amo
            totals_Result2 = 0
            vp2 = 0
            Tax_Amo = 0
            For i2 = 0 To Sales_TableDataGridView.Rows.Count - 1 '''''''Calculations
                ' Per-row example: quantity 4 at price 12.50 gives 50, a 10 percent offer gives 5,
                ' and with a share of 10 the taxable amount is 35. At 15 percent VAT the tax is
                ' 5.25.
                SecondQty = Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(2).Value)
                SecondSellPrice = Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(3).Value)
                tots2 = SecondQty * SecondSellPrice
                Sales_TableDataGridView.Rows(i2).Cells.Item(4).Value = tots2
                Qty_Totals = Qty_Totals + Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(4).Value)
                Offer_Percent2 = Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(9).Value)
                Totals_Result2 = tots2 * Offer_Percent2

                vp2 = Totals_Result2 / 100

                Sales_TableDataGridView.Rows(i2).Cells.Item(6).Value = vp2
                Tot2 = Tot2 + Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(6).Value)
                Dim Taxable_Amount As Decimal = (tots2 - vp2) - dis_first_Row

                ' When VAT is off, column 7 keeps the value already stored for that row.
                If My.Settings.Vats = "Yes" Then

                    Tax_Res = Vat_Percent * Taxable_Amount
                    Tax_Amo = Tax_Res / 100
                    Sales_TableDataGridView.Rows(i2).Cells.Item(7).Value = Tax_Amo
                    Vat_Total = Vat_Total + Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(7).Value)

                End If


            Next i2


            Me.Sales_SumsTableAdapter.Fill(Me.MainDataSet.Sales_Sums)

            ' Sums are reloaded for the ListBox1 selection, which may differ from the invoice
            ' shown after an add.
            Me.Sales_SumsTableAdapter.FillBy(Me.MainDataSet.Sales_Sums, ListBox1.SelectedValue)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Btn_Remove_Click(sender As Object, e As EventArgs) Handles Btn_Remove.Click
        Try
            If My.Settings.U_role = "admin" Or My.Settings.U_role = "master" Then
            Else
                Exit Sub
            End If
            If Sales_TableDataGridView.RowCount = 0 Then
                Exit Sub
            End If
            Sales_TableBindingSource.RemoveCurrent()
            Me.Validate()
            Me.Sales_TableBindingSource.EndEdit()
            Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)
            Me.Product_Sum_SellTableAdapter.Fill(Me.MainDataSet.Product_Sum_Sell)
            Me.Sales_TableTableAdapter.FillBy_inv_id(Me.MainDataSet.Sales_Table, ListBox1.SelectedValue)
            Me.Sales_ALL_InvIDTableAdapter.Fill(Me.DataSet1.Sales_ALL_InvID)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same recalculation as the binding pass after a cell edit, but also writes the offer
    ''' discount into column 5.
    ''' </summary>
    Private Sub Sales_TableDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Sales_TableDataGridView.CellEndEdit
        Dim Offer_Percent, Offer_Percent2, totals_Result, tots2, SecondQty, SecondSellPrice As Decimal
        Dim rows_Count, i2 As Integer
        Dim Tot, Tot2, Vat_Total, Tax_Amo, Tax_Res, totals_Result2, vp2, Vat_Percent As Decimal
        Try
            ' Clears any error that CellValidating set on this row, now that the edit has been
            ' accepted.
            Sales_TableDataGridView.Rows(e.RowIndex).ErrorText = String.Empty

            rows_Count = Sales_TableDataGridView.RowCount
            Dim dis_first_Row As Decimal = 0
            ' There is no zero-row guard here. An edit implies at least one row, so the per-row
            ' share divides by a non-zero count.
            If Txt_Ins_Discount.Text = "" Then
                dis_first_Row = 0
            Else
                Dim first As Decimal = 0
                first = Val(Txt_Ins_Discount.Text)
                dis_first_Row = first / rows_Count '''''''''( Dis/Rows Count =Discount for each row)
            End If
            Dim Qty_Totals As Decimal = 0
            Offer_Percent = 0
            Totals_Result = 0
            Tot = 0
            Vat_Total = 0
            Tax_Res = 0
            Tot2 = 0
            Vat_Percent = My.Settings.Vat_Amo
            totals_Result2 = 0
            vp2 = 0
            Tax_Amo = 0
            For i2 = 0 To Sales_TableDataGridView.Rows.Count - 1 '''''''Calculations
                SecondQty = Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(2).Value)
                SecondSellPrice = Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(3).Value)
                tots2 = SecondQty * SecondSellPrice
                Sales_TableDataGridView.Rows(i2).Cells.Item(4).Value = tots2
                Qty_Totals = Qty_Totals + Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(4).Value)

                Offer_Percent2 = Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(9).Value)
                Totals_Result2 = tots2 * Offer_Percent2
                vp2 = Totals_Result2 / 100
                Sales_TableDataGridView.Rows(i2).Cells.Item(6).Value = vp2
                ' Unlike the binding pass, column 5 also receives the offer discount amount.
                Sales_TableDataGridView.Rows(i2).Cells.Item(5).Value = vp2
                Tot2 = Tot2 + Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(6).Value)
                Dim Taxable_Amount As Decimal = (tots2 - vp2) - dis_first_Row


                If My.Settings.Vats = "Yes" Then

                    If My.Settings.Vats = "Yes" Then
                        Tax_Res = Vat_Percent * Taxable_Amount
                        Tax_Amo = Tax_Res / 100
                        Sales_TableDataGridView.Rows(i2).Cells.Item(7).Value = Tax_Amo
                        Vat_Total = Vat_Total + Convert.ToDecimal(Sales_TableDataGridView.Rows(i2).Cells.Item(7).Value)

                    End If
                End If
            Next i2

            Me.Sales_SumsTableAdapter.Fill(Me.MainDataSet.Sales_Sums)
            Me.Sales_SumsTableAdapter.FillBy(Me.MainDataSet.Sales_Sums, ListBox1.SelectedValue)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rejects an empty value in the two checked columns. Cancelling keeps the user in the cell,
    ''' and the row error text stays until CellEndEdit clears it.
    ''' </summary>
    Private Sub Sales_TableDataGridView_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles Sales_TableDataGridView.CellValidating
        If Sales_TableDataGridView.Columns(e.ColumnIndex).Name = "DataGridViewTextBoxColumn3" Then
            ' A Nothing formatted value is let through; only a value whose text is empty is
            ' refused.
            If (e.FormattedValue IsNot Nothing AndAlso [String].IsNullOrEmpty(e.FormattedValue.ToString())) Then
                Sales_TableDataGridView.Rows(e.RowIndex).ErrorText = "Each Value must not be empty"
                e.Cancel = True
            End If
        End If

        If Sales_TableDataGridView.Columns(e.ColumnIndex).Name = "Sell_Qty" Then
            If (e.FormattedValue IsNot Nothing AndAlso [String].IsNullOrEmpty(e.FormattedValue.ToString())) Then
                Sales_TableDataGridView.Rows(e.RowIndex).ErrorText = "Sell_Qty must not be empty"
                e.Cancel = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs on each tick. It keeps the save and add buttons limited to the admin and master roles,
    ''' locks the table number once the invoice has lines, and shows the remaining stock of the
    ''' current product.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim cur_sell_qty As Long
        Dim Pur_id As UInt64
        Dim Current_Pur_Qty As DataRowView
        Dim Row_Pur_current As DataRowView
        Dim Current_Sell_Qty As DataRowView
        Try
            If My.Settings.U_role = "admin" Or My.Settings.U_role = "master" Then
                Btn_Save.Enabled = True
                Btn_Add_Cart.Enabled = True
            Else
                Btn_Save.Enabled = False
                Btn_Add_Cart.Enabled = False
            End If
            ' With an empty grid the table number can be typed. Otherwise it is taken from the
            ' current row and shown in the window title.
            If Sales_TableDataGridView.RowCount = 0 Then
                Txt_Table_No.Enabled = True
                Me.Text = "Table No: No Pacified"
            Else
                Txt_Table_No.Enabled = False
                Txt_Table_No.Text = Sell_Table_NoTextBox.Text
                Me.Text = "Table No: " & Sell_Table_NoTextBox.Text
            End If
            If ProductIDTextBox.Text = "" Then
                Label9.Text = ""
                Exit Sub
            Else
                ' Each tick with a product shown runs two filtered queries, first the purchase sum
                ' and then the sell sum for that product ID.
                Current_Pur_Qty = Me.Product_Sell_ViewBindingSource.Current()
                Pur_id = Current_Pur_Qty("ProductID")
                Me.Product_Sum_PurchaseTableAdapter.FillBy_ProID(Me.MainDataSet.Product_Sum_Purchase, Pur_id)

                Row_Pur_current = Me.Product_Sum_PurchaseBindingSource.Current()
                ' A product with no purchases has a DBNull sum, so no stock is shown.
                If IsDBNull(Row_Pur_current("Pur_Qty")) Then

                    Label9.Text = ""
                    Exit Sub
                End If


                Me.Product_Sum_SellTableAdapter.FillBy_ProID(Me.MainDataSet.Product_Sum_Sell, Pur_id)
                ' An empty sell-sum product box is treated as no sales for the product, and the
                ' label is cleared.
                If Sell_Pro_IDTextBox1.Text = "" Then
                    Label9.Text = ""
                    Exit Sub
                Else
                    Current_Sell_Qty = Me.Product_Sum_SellBindingSource.Current()
                    cur_sell_qty = Current_Sell_Qty("Sell_Qty")

                    Dim Pur_cur_qty As Long = Row_Pur_current("Pur_Qty")
                    ' Stock is the purchased quantity minus the sold quantity: purchases of 120
                    ' and sales of 45 show "(Current Stock: 75)".
                    Dim Sell_Ris_qty As Long = Pur_cur_qty - cur_sell_qty
                    Label9.Text = "(Current Stock: " & Sell_Ris_qty & ")"

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' GroupBox3 grows to 164 high while the pointer is over it or over the customer mobile box,
    ''' and leaving that box keeps it expanded.
    ''' </summary>
    Private Sub GroupBox3_MouseHover(sender As Object, e As EventArgs) Handles GroupBox3.MouseHover
        GroupBox3.Size = New System.Drawing.Point(207, 164)
    End Sub

    Private Sub Txt_Cus_Mob_MouseHover(sender As Object, e As EventArgs) Handles Txt_Cus_Mob.MouseHover
        GroupBox3.Size = New System.Drawing.Point(207, 164)
    End Sub

    Private Sub Txt_Cus_Mob_MouseLeave(sender As Object, e As EventArgs) Handles Txt_Cus_Mob.MouseLeave
        GroupBox3.Size = New System.Drawing.Point(207, 164)
    End Sub

    Private Sub Temp_Inv_Form_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        ' Clicking the form or hovering over the form, Panel2, GroupBox2 or the grid collapses
        ' GroupBox3 back to 57 high.
        GroupBox3.Size = New System.Drawing.Point(207, 57)
    End Sub

    Private Sub Temp_Inv_Form_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        GroupBox3.Size = New System.Drawing.Point(207, 57)
    End Sub

    Private Sub Panel2_MouseHover(sender As Object, e As EventArgs) Handles Panel2.MouseHover
        GroupBox3.Size = New System.Drawing.Point(207, 57)
    End Sub

    Private Sub GroupBox2_MouseHover(sender As Object, e As EventArgs) Handles GroupBox2.MouseHover
        GroupBox3.Size = New System.Drawing.Point(207, 57)
    End Sub

    Private Sub Sales_TableDataGridView_MouseHover(sender As Object, e As EventArgs) Handles Sales_TableDataGridView.MouseHover
        GroupBox3.Size = New System.Drawing.Point(207, 57)
    End Sub

    Private Sub RemoveCurrentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveCurrentToolStripMenuItem.Click
        Try
            If My.Settings.U_role = "admin" Or My.Settings.U_role = "master" Then
            Else
                Exit Sub
            End If


            If Sales_TableDataGridView.RowCount = 0 Then
                Exit Sub
            End If
            ' Deletes the current grid line through the binding source, and Update sends the
            ' delete to the database. Only admin and master users get this far.
            Sales_TableBindingSource.RemoveCurrent()
            Me.Validate()
            Me.Sales_TableBindingSource.EndEdit()
            Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)
            ' Reloads the invoice selected in ListBox1, as the remove button does.
            Me.Sales_TableTableAdapter.FillBy_inv_id(Me.MainDataSet.Sales_Table, ListBox1.SelectedValue)

            ' The sell sums are reloaded so the stock label shows the removed quantity on the next
            ' timer tick.
            Me.Product_Sum_SellTableAdapter.Fill(Me.MainDataSet.Product_Sum_Sell)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
