' Runs a table-based sales cart. Typing an item code looks up the product, and adding it to the
' cart writes a new Sales_Table row through the Sell_* text boxes, saves it, reloads that table's
' cart and rebinds the grid. Rebinding the grid or editing a cell recomputes line totals, per-line
' discounts, VAT and the form totals, then saves those cells back. Removing a row deletes it,
' saves, and reloads both the cart and the sold-quantity sums. A timer keeps the layout fixed,
' locks the table number while the cart has rows, and shows stock as purchased minus sold quantity
' for the looked-up product.
Partial Public Class Sales_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs a product lookup on every keystroke, so partial codes are queried too;
    ''' Btn_Add_Cart_Click relies on the product view's current row this lookup leaves behind.
    ''' </summary>
    Private Sub Txt_Ent_Item_Code_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Ent_Item_Code.TextChanged
        Try
            ' An empty box skips the query, which also makes the clearing step in
            ' Btn_Add_Cart_Click a no-op here.
            If Txt_Ent_Item_Code.Text = "" Then Exit Sub

            Product_Sell_ViewTableAdapter.FillBy_Pro_Code(MainDataSet.Product_Sell_View, Txt_Ent_Item_Code.Text)

            ' An empty product name after the fill is treated as no matching product, and the row
            ' is not read.
            If Product_NameLabel1.Text = "" Then Exit Sub

            Dim row As DataRowView
            Dim procode As String
            Dim proname As String
            Dim price As Decimal

            Dim offer_value As Decimal
            Dim proid As ULong


            row = CType(Product_Sell_ViewBindingSource.Current, DataRowView)
            proid = row.Item("ProductID")

            procode = row.Item("Product_Code")
            proname = row.Item("Product_Name")
            price = row.Item("Sell_Price")

            offer_value = row.Item("Offer_Value")


        Catch ex As Exception
            ' Failures such as a DBNull column that cannot convert are shown and swallowed, so
            ' typing can continue.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Quantity entry is only possible while a product name is shown, so a quantity can't be typed
    ''' without a looked-up product.
    ''' </summary>
    Private Sub Product_NameLabel1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Product_NameLabel1.TextChanged

        Try
            If Product_NameLabel1.Text = "" Then
                Txt_Qty.Enabled = False
            Else
                Txt_Qty.Enabled = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Focus moves to the first empty field among table number and item code before the messages
    ''' are checked; the messages test table number, then quantity.
    ''' </summary>
    Private Sub Btn_Add_Cart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Add_Cart.Click
        Try

            If Txt_Table_No.Text = "" Then
                Txt_Table_No.Focus()
            ElseIf Txt_Ent_Item_Code.Text = "" Then
                Txt_Ent_Item_Code.Focus()
            End If

            If Txt_Table_No.Text = "" Then
                MsgBox("Table No: is empty!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
            ElseIf Txt_Qty.Text = "" Then
                MsgBox("Product Qty: is empty!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
            Else

                Dim row As DataRowView
                Dim procode As String
                Dim proname As String
                Dim price As Decimal
                Dim offer_value As Decimal
                Dim proid As ULong

                ' Reads the product left current by the item-code lookup in
                ' Txt_Ent_Item_Code_TextChanged.
                row = CType(Product_Sell_ViewBindingSource.Current, DataRowView)
                proid = row.Item("ProductID")

                procode = row.Item("Product_Code")
                proname = row.Item("Product_Name")
                price = row.Item("Sell_Price")

                offer_value = row.Item("Offer_Value")

                ' \\ Up\\ This code handel non binding .net Grid

                Sales_TableDataGridView.DataSource = Nothing 'Replace non-Built .net Gridview Contant to Binding System

                ' \\ Up\\ This code handel non binding .net Grid

                Sales_TableBindingSource.AddNew()

                ' These assignments follow AddNew so they fill the new pending row that EndEdit
                ' commits below.
                Sell_Pro_IDTextBox.Text = proid
                Sell_PriceTextBox.Text = price


                ' Customer info and mobile are copied only when a name is given; without a name
                ' all three are blanked.
                If Txt_Cus_Name.Text = "" Then
                    Sell_Cus_NameTextBox.Text = ""
                    Sell_Cus_InfoTextBox.Text = ""
                    Sell_Cus_MobTextBox.Text = ""
                Else
                    Sell_Cus_NameTextBox.Text = Txt_Cus_Name.Text
                    Sell_Cus_InfoTextBox.Text = Txt_Cus_Info.Text
                    Sell_Cus_MobTextBox.Text = Txt_Cus_Mob.Text
                End If


                Sell_TAXTextBox.Text = 0
                ' Discount and its percentage both take the offer value; the grid recalculation
                ' reads column 5 as a percentage of the line total.
                Sell_DiscountTextBox.Text = offer_value
                Sell_Dis_PercentageTextBox.Text = offer_value
                Sell_InputerTextBox.Text = ""

                Sell_DateTextBox.Text = Date.Today
                Sell_Pro_CodeTextBox.Text = procode
                Sell_Pro_NameTextBox.Text = proname
                Sell_StatusTextBox.Text = "Cart"
                Sell_QtyTextBox.Text = Txt_Qty.Text
                Sell_Table_NoTextBox.Text = Txt_Table_No.Text

                Sell_Pay_MethodTextBox.Text = "Cash"
                ' Invoice ID, invoice discount and totals start at zero for a cart row.
                Sell_Inv_IDTextBox.Text = 0
                Sell_Ist_DiscTextBox.Text = 0
                Sell_TotalsTextBox.Text = 0
                Sell_Edit_ValidTextBox.Text = "Yes"

                ' Order matters: Validate pushes pending control edits, EndEdit commits the new
                ' row to the table, and only then does Update send it to the database; skipping
                ' EndEdit would leave the row pending and unsaved.
                Me.Validate()
                Me.Sales_TableBindingSource.EndEdit()
                Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)

                ' Reloads only the rows for the entered table number, so the grid shows one
                ' table's cart.
                Sales_TableTableAdapter.FillBy_Cart(MainDataSet.Sales_Table, Txt_Table_No.Text)


                ' Rebinding raises DataBindingComplete, which recomputes and saves all totals.
                With Me.Sales_TableDataGridView
                    .DataSource = Me.Sales_TableBindingSource
                End With


                ' A non-empty value first forces a TextChanged that reruns the product lookup
                ' before the box is cleared; the empty assignment then returns early in that
                ' handler.
                Txt_Ent_Item_Code.Text = "1a"
                Txt_Ent_Item_Code.Text = ""
                Txt_Qty.Text = ""
                Txt_Ent_Item_Code.Focus()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Recomputes all cart figures whenever the grid is bound. The invoice discount is split evenly
    ''' across rows and taken off each row's taxable amount.
    ''' </summary>
    Private Sub Sales_TableDataGridView_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles Sales_TableDataGridView.DataBindingComplete
        Try
            Dim countrows As Integer = Sales_TableDataGridView.RowCount

            Dim divided1 As Decimal = 0
            ' With zero rows the per-row share stays 0, which avoids dividing by zero.
            If Sales_TableDataGridView.RowCount = 0 Then
            Else
                If Txt_Ins_Discount.Text = "" Then
                    divided1 = 0
                Else
                    Dim ins_dis As Decimal = 0
                    ' Val parses only a leading number and yields 0 for text such as "abc", while
                    ' the CDec further down throws on the same text and lands in the Catch.
                    ins_dis = Val(Txt_Ins_Discount.Text)
                    ' Example: an invoice discount of 30 over 3 rows gives 10 per row.
                    divided1 = ins_dis / countrows
                End If
            End If

            Dim sum_total As Decimal = 0
            Dim price As Decimal = 0
            Dim qt As Decimal = 0
            Dim line_total As Decimal = 0
            Dim discount As Decimal = 0
            Dim discount_persent As Decimal = 0
            Dim discount_value As Decimal = 0
            Dim sum_discount As Decimal = 0
            Dim pretax, taxvalue As Decimal

            pretax = 0
            taxvalue = 0

            Dim sum_tax As Decimal = 0
            ' The VAT rate is a percentage, divided by 100 below.
            Dim vat_x As Decimal = My.Settings.Vat_Amo

            For i As Integer = 0 To Sales_TableDataGridView.Rows.Count - 1
                price = Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(2).Value)
                qt = Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(3).Value)
                line_total = price * qt

                Sales_TableDataGridView.Rows(i).Cells(4).Value = line_total
                ' Sums are read back from the cells just written, so they match what the grid
                ' shows.
                sum_total += Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(4).Value)


                discount_persent = Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(5).Value)
                discount = line_total * discount_persent
                discount_value = discount / 100

                Sales_TableDataGridView.Rows(i).Cells(6).Value = discount_value
                sum_discount += Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(6).Value)

                pretax = line_total - discount_value - divided1
                ' Tax is computed only when the setting is exactly "Yes"; otherwise column 7 is
                ' left as it was and the tax total stays 0.
                If My.Settings.Vats = "Yes" Then
                    taxvalue = pretax * vat_x
                    taxvalue = taxvalue / 100
                    Sales_TableDataGridView.Rows(i).Cells(7).Value = taxvalue
                    sum_tax += Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(7).Value)
                End If

            Next

            Dim DiscountAmount As Decimal

            ' The invoice discount reduces each row's tax base above and is also subtracted in
            ' full from the grand total.
            If Txt_Ins_Discount.Text = "" Then
                DiscountAmount = 0
            Else
                DiscountAmount = CDec(Txt_Ins_Discount.Text)
            End If

            ' An empty format string gives general formatting; the grand total uses "N" for
            ' grouped digits.
            Txt_Sum.Text = Format(sum_total, "")
            Txt_Discount.Text = Format(sum_discount, "")

            Txt_Vat.Text = Format(sum_tax, "")
            ' Continuing the example: 100 + 12 - 10 - 30 = 72.
            Txt_Total.Text = Format((sum_total + sum_tax) - sum_discount - DiscountAmount, "N")

            ' Saves the computed cells so stored line totals, discounts and tax match the display.
            Me.Validate()
            Me.Sales_TableBindingSource.EndEdit()
            Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected cart row, saves the deletion, reloads the table's cart, and refreshes
    ''' sold-quantity sums so the stock label reflects the removal.
    ''' </summary>
    Private Sub Btn_Remove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Remove.Click
        Try
            If Sales_TableDataGridView.RowCount = 0 Then Exit Sub
            Sales_TableBindingSource.RemoveCurrent()

            Me.Validate()
            Me.Sales_TableBindingSource.EndEdit()
            Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)

            Sales_TableTableAdapter.FillBy_Cart(MainDataSet.Sales_Table, Txt_Table_No.Text)

            Product_Sum_SellTableAdapter.Fill(Me.MainDataSet.Product_Sum_Sell)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the DataBindingComplete calculation after a cell edit; a change to the formula must
    ''' be made in both handlers.
    ''' </summary>
    Private Sub Sales_TableDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Sales_TableDataGridView.CellEndEdit

        Try

            ' Clears any error text CellValidating left on the row once the edit has been
            ' accepted.
            Sales_TableDataGridView.Rows(e.RowIndex).ErrorText = String.Empty

            Dim countrows As Integer = Sales_TableDataGridView.RowCount

            Dim divided1 As Decimal = 0

            If Txt_Ins_Discount.Text = "" Then
                divided1 = 0
            Else
                Dim ins_dis As Decimal = 0
                ins_dis = Val(Txt_Ins_Discount.Text)
                ' No zero-row guard here; a finished cell edit implies at least one row.
                divided1 = ins_dis / countrows
            End If


            Dim sum_total As Decimal = 0
            Dim price As Decimal = 0
            Dim qt As Decimal = 0
            Dim line_total As Decimal = 0
            Dim discount As Decimal = 0
            Dim discount_persent As Decimal = 0
            Dim discount_value As Decimal = 0
            Dim sum_discount As Decimal = 0
            Dim pretax, taxvalue As Decimal

            pretax = 0
            taxvalue = 0

            Dim sum_tax As Decimal = 0
            Dim vat_x As Decimal = My.Settings.Vat_Amo

            For i As Integer = 0 To Sales_TableDataGridView.Rows.Count - 1
                price = Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(2).Value)
                qt = Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(3).Value)
                line_total = price * qt

                Sales_TableDataGridView.Rows(i).Cells(4).Value = line_total
                sum_total += Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(4).Value)


                discount_persent = Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(5).Value)
                discount = line_total * discount_persent
                discount_value = discount / 100

                Sales_TableDataGridView.Rows(i).Cells(6).Value = discount_value
                sum_discount += Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(6).Value)

                pretax = line_total - discount_value - divided1
                If My.Settings.Vats = "Yes" Then
                    taxvalue = pretax * vat_x
                    taxvalue = taxvalue / 100

                    Sales_TableDataGridView.Rows(i).Cells(7).Value = taxvalue
                    sum_tax += Convert.ToDecimal(Sales_TableDataGridView.Rows(i).Cells(7).Value)

                End If

            Next

            Dim DiscountAmount As Decimal

            If Txt_Ins_Discount.Text = "" Then
                DiscountAmount = 0
            Else
                DiscountAmount = CDec(Txt_Ins_Discount.Text)
            End If

            Txt_Sum.Text = Format(sum_total, "")
            Txt_Discount.Text = Format(sum_discount, "")

            Txt_Vat.Text = Format(sum_tax, "")
            Txt_Total.Text = Format((sum_total + sum_tax) - sum_discount - DiscountAmount, "N")

            Me.Validate()
            Me.Sales_TableBindingSource.EndEdit()
            Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rejects an empty value in either checked column and keeps the user in the cell by
    ''' cancelling; a Nothing FormattedValue passes.
    ''' </summary>
    Private Sub Sales_TableDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles Sales_TableDataGridView.CellValidating

        If Sales_TableDataGridView.Columns(e.ColumnIndex).Name = "DataGridViewTextBoxColumn3" Then
            If e.FormattedValue IsNot Nothing AndAlso String.IsNullOrEmpty(e.FormattedValue.ToString()) Then
                Sales_TableDataGridView.Rows(e.RowIndex).ErrorText = "Each Value must not be empty"
                e.Cancel = True

            End If
        End If

        If Sales_TableDataGridView.Columns(e.ColumnIndex).Name = "Sell_Qty" Then
            If e.FormattedValue IsNot Nothing AndAlso String.IsNullOrEmpty(e.FormattedValue.ToString()) Then
                Sales_TableDataGridView.Rows(e.RowIndex).ErrorText = "Sell_Qty must not be empty"
                e.Cancel = True

            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs on every tick, so the size and positions set here override any manual resizing or
    ''' moving.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Try

            Me.Size = New Point(548, 445)

            Sales_TableDataGridView.Location = New Point(12, 108)
            Panel2.Location = New Point(12, 70)
            Btn_Remove.Location = New Point(12, 269)

            GroupBox2.Location = New Point(348, 266)
            GroupBox3.Location = New Point(319, 7)

            GroupBox3.Visible = True

            ' The table number is locked once the cart has rows and is taken from the current cart
            ' row, so every item goes to the same table.
            If Sales_TableDataGridView.RowCount = 0 Then
                Txt_Table_No.Enabled = True
                Me.Text = "Table No: No Pacified"
            Else
                Txt_Table_No.Enabled = False
                Txt_Table_No.Text = Sell_Table_NoTextBox.Text
                Me.Text = "Table No: " & Sell_Table_NoTextBox.Text
            End If



            ' Stock is shown only for a looked-up product; otherwise the label is cleared.
            If ProductIDTextBox.Text = "" Then
                Label9.Text = ""
                Exit Sub
            ElseIf ProductIDTextBox.Text <> "" Then


                Dim row_sell As DataRowView
                row_sell = CType(Product_Sell_ViewBindingSource.Current, DataRowView)

                Dim proid As ULong
                proid = row_sell.Item("ProductID")

                ' Loads the purchased-quantity total for the product to compare with its sold
                ' total.
                Product_Sum_PurchaseTableAdapter.FillBy_ProID(Me.MainDataSet.Product_Sum_Purchase, proid)

                Dim row_sum_pur As DataRowView
                row_sum_pur = CType(Product_Sum_PurchaseBindingSource.Current, DataRowView)
                ' A product with no purchase total shows no stock figure.
                If IsDBNull(row_sum_pur.Item("Pur_Qty")) Then
                    Label9.Text = ""
                    Exit Sub
                Else

                    'Compare Qty ***** Start ******

                    Product_Sum_SellTableAdapter.FillBy_ProID(Me.MainDataSet.Product_Sum_Sell, proid)
                    ' With no sold-quantity row for the product, the label is cleared rather than
                    ' showing the purchased total.
                    If Sell_Pro_IDTextBox1.Text = "" Then
                        Label9.Text = ""
                        Exit Sub
                    Else

                        Dim row_sum_sell As DataRowView
                        Dim qtysell As Long
                        row_sum_sell = CType(Product_Sum_SellBindingSource.Current, DataRowView)
                        qtysell = row_sum_sell.Item("Sell_Qty")

                        '*****************Catch Purchase Sum "Paid" Qty Start 
                        Dim qtypurcs As Long
                        qtypurcs = row_sum_pur.Item("Pur_Qty")
                        '*****************Catch Purchase Sum "Paid" Qty  End.

                        Dim DQty As Long

                        ' Example: 40 purchased and 25 sold gives a current stock of 15; the
                        ' result goes negative if more was sold than purchased.
                        DQty = qtypurcs - qtysell

                        Label9.Text = "(Current Stock: " & DQty & ")"

                        'Compare Qty ***** End ********
                        Exit Sub
                    End If

                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Hovering the group box expands it to height 164 to reveal the customer fields.
    ''' </summary>
    Private Sub GroupBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox3.MouseHover
        GroupBox3.Size = New Point(207, 164)
    End Sub

    Private Sub Txt_Cus_Mob_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Cus_Mob.MouseHover
        GroupBox3.Size = New Point(207, 164)
    End Sub

    ''' <summary>
    ''' Leaving the mobile box keeps the group expanded; only the form, panel, other group box or
    ''' grid collapse it.
    ''' </summary>
    Private Sub Txt_Cus_Mob_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Cus_Mob.MouseLeave
        GroupBox3.Size = New Point(207, 164)
    End Sub

    ''' <summary>
    ''' Clicking or hovering elsewhere collapses the group back to height 57.
    ''' </summary>
    Private Sub Sales_Form_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        GroupBox3.Size = New Point(207, 57)
    End Sub

    Private Sub Sales_Form_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        GroupBox3.Size = New Point(207, 57)
    End Sub

    Private Sub Panel2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.MouseHover
        GroupBox3.Size = New Point(207, 57)
    End Sub

    Private Sub GroupBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox2.MouseHover
        GroupBox3.Size = New Point(207, 57)
    End Sub

    Private Sub Sales_TableDataGridView_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sales_TableDataGridView.MouseHover
        GroupBox3.Size = New Point(207, 57)
    End Sub

    ''' <summary>
    ''' Context-menu version of Btn_Remove_Click with the same delete, save and reload steps; keep
    ''' the two in step.
    ''' </summary>
    Private Sub RemoveCurrentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveCurrentToolStripMenuItem.Click
        Try
            If Sales_TableDataGridView.RowCount = 0 Then Exit Sub
            Sales_TableBindingSource.RemoveCurrent()

            Me.Validate()
            Me.Sales_TableBindingSource.EndEdit()
            Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)

            Sales_TableTableAdapter.FillBy_Cart(MainDataSet.Sales_Table, Txt_Table_No.Text)

            Product_Sum_SellTableAdapter.Fill(Me.MainDataSet.Product_Sum_Sell)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
