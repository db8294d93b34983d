' Runs the checkout and keyboard flow of a sales screen. Items are added to a cart in Sales_Table,
' keyed by the table number, and Button1 turns that cart into a sale with a new invoice ID and
' prints it through a local report. Enter moves focus from table number to item code to quantity,
' and Enter in the quantity box saves a cart row for the current product. Every write goes through
' Validate, EndEdit and the adapter's Update, then FillBy_Cart reloads only the current table's
' rows. Cart discounts are stored as percentages and turned into amounts, with VAT, at checkout.
Imports Microsoft.Reporting.WinForms
Partial Public Class Sales_Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checks out the current table's cart. It inserts a new invoice row to get an ID, stamps that
    ''' ID and the customer, payment, discount and tax values on every cart row, and saves the rows
    ''' with status "Sell". It then reloads the data, clears the input boxes and fills the report
    ''' chosen by the Rep_Print setting. Any exception is shown in a message box and stops the
    ''' remaining steps.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' An empty cart grid means there is nothing to sell, so no invoice row is created.
            If Sales_TableDataGridView.RowCount = 0 Then
                Exit Sub
            End If
            Dim load_ID As Integer
            Me.InvoiceID_TableTableAdapter.Fill(Me.DataSet1.InvoiceID_Table)
            Me.InvoiceID_TableBindingSource.AddNew()
            Me.Validate()
            Me.InvoiceID_TableBindingSource.EndEdit()
            Me.InvoiceID_TableTableAdapter.Update(Me.DataSet1.InvoiceID_Table)
            Dim drv_ID As DataRowView
            drv_ID = Me.InvoiceID_TableBindingSource.Current
            load_ID = drv_ID("InvId")

            Dim Total_Row As Integer = Me.Sales_TableDataGridView.RowCount
            Dim Ist_Part_Val As Decimal = 0
            Dim Total_Ist_Disc As Decimal = 0

            ' The invoice-level discount is split evenly across the grid rows. For example, 30
            ' over 3 rows gives 10 per row, stored in Sell_Ist_Disc.
            If Txt_Ins_Discount.Text = "" Then
                Ist_Part_Val = 0
            Else
                Total_Ist_Disc = 0
                Total_Ist_Disc = Val(Txt_Ins_Discount.Text)
                Ist_Part_Val = Total_Ist_Disc / Total_Row
            End If

            Dim tax_val As Decimal
            Dim percent_val As Decimal
            Dim dis_val As Decimal
            Dim total_load As Decimal
            Dim results_value As Decimal
            Dim Main_Disc As Decimal
            Dim Item_Qty As Integer
            Dim Item_Price As Decimal

            ' The plain Fill is followed by FillBy_Cart, which narrows the table to the rows whose
            ' cart belongs to Txt_Table_No.
            Me.Sales_TableTableAdapter.Fill(Me.MainDataSet.Sales_Table)
            Me.Sales_TableTableAdapter.FillBy_Cart(Me.MainDataSet.Sales_Table, Txt_Table_No.Text)
            Sales_TableBindingSource.MoveFirst()
            Dim drv As DataRowView
            ' The loop reads each row through Current, so the binding source must start at
            ' MoveFirst and step with MoveNext at the end of each pass.
            For i As Integer = 0 To Sales_TableBindingSource.Count - 1
                drv = Me.Sales_TableBindingSource.Current
                If Txt_Cus_Name.Text = "" Then
                    drv("Sell_Cus_Name") = ""
                    drv("Sell_Cus_Mob") = ""
                    drv("Sell_Cus_Info") = ""
                Else
                    drv("Sell_Cus_Name") = Txt_Cus_Name.Text
                    drv("Sell_Cus_Mob") = Txt_Cus_Mob.Text
                    drv("Sell_Cus_Info") = Txt_Cus_Info.Text
                End If
                drv("Sell_Pay_Method") = ComboPay_Method.Text
                drv("Sell_Status") = "Sell"
                drv("Sell_Inv_ID") = load_ID
                drv("Sell_Ist_Disc") = Ist_Part_Val
                Item_Price = drv("Sell_Price")
                Item_Qty = drv("Sell_Qty")
                ' The line total is price times quantity. For example, 50 × 2 gives 100.
                total_load = 0
                total_load = Item_Price * Item_Qty
                drv("Sell_Totals") = total_load
                results_value = 0
                ' While in the cart, Sell_Discount holds the offer percentage copied in
                ' Txt_Qty_KeyDown. Here it becomes an amount: 100 at 10 percent gives 100 × 10 /
                ' 100 = 10. A zero discount is left as zero.
                If drv("Sell_Discount") = 0 Then
                    drv("Sell_Discount") = 0
                Else
                    Dim disc_value As Decimal
                    Main_Disc = drv("Sell_Discount")
                    Dim picess_price As Decimal = drv("Sell_Price")
                    Dim pices_qty As Integer = drv("Sell_Qty")
                    disc_value = picess_price * pices_qty
                    Dim parts As Decimal = 0
                    Dim answers As Decimal = 0
                    parts = (disc_value * Main_Disc)
                    answers = parts / 100
                    drv("Sell_Discount") = answers
                End If
                ' VAT is charged on the line total after both discounts. For example, (100 − 10 −
                ' 10) × 15 / 100 = 12 when Vat_Amo is 15. When Vats is not "Yes", the tax is
                ' stored as 0.
                If My.Settings.Vats = "Yes" Then
                    percent_val = 0
                    tax_val = 0
                    Dim pic_prices As Decimal = drv("Sell_Price")
                    Dim pic_qty As Integer = drv("Sell_Qty")
                    results_value = pic_prices * pic_qty
                    dis_val = drv("Sell_Discount")
                    results_value = results_value - dis_val - Ist_Part_Val
                    percent_val = My.Settings.Vat_Amo
                    Dim part_tax As Decimal = 0
                    Dim answers_tax As Decimal = 0
                    part_tax = (results_value * percent_val)
                    answers_tax = part_tax / 100
                    drv("Sell_TAX") = answers_tax
                Else
                    drv("Sell_TAX") = 0
                End If
                drv("Sell_Inputer") = My.Settings.InputerID
                Sales_TableBindingSource.MoveNext()
            Next i
            ' The edits are committed and saved in one Update. The cart is then reloaded for the
            ' same table number, and the customer list is refreshed.
            Me.Validate()
            Sales_TableBindingSource.EndEdit()
            Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)
            Me.Sales_TableTableAdapter.Fill(Me.MainDataSet.Sales_Table)
            Me.Sales_TableTableAdapter.FillBy_Cart(Me.MainDataSet.Sales_Table, Txt_Table_No.Text)
            Me.Sales_All_CustTableAdapter.Fill(Me.MainDataSet.Sales_All_Cust)

            Txt_Cus_Name.Text = ""
            Txt_Cus_Info.Text = ""
            Txt_Cus_Mob.Text = ""
            ' Setting the invoice discount to 0 raises Txt_Ins_Discount_TextChanged, which
            ' recalculates the total shown.
            Txt_Ins_Discount.Text = 0
            Txt_Total.Text = 0

            ' "Normals" selects ReportViewer1. Any other value uses ReportViewer2, which receives
            ' only the amount-in-words and vendor parameters.
            If My.Settings.Rep_Print = "Normals" Then
                Me.Sales_InvIDTableAdapter.Fill(Me.DataSet1.Sales_InvID)
                Me.Sales_TotalsTableAdapter.Fill(Me.DataSet1.Sales_Totals)
                Me.Sales_ReportTableAdapter.Fill(Me.DataSet1.Sales_Report)
                Dim drv_IDs As DataRowView
                drv_IDs = Me.Sales_InvIDBindingSource.Current
                Dim load_IDs As Integer

                load_IDs = drv_IDs("Sell_Inv_ID")
                ' The report and totals datasets are filtered by load_ID, the invoice just
                ' created, not by load_IDs read from the binding source.
                Me.Sales_ReportTableAdapter.FillBy_InvID(Me.DataSet1.Sales_Report, CStr(load_ID))
                Me.Sales_TotalsTableAdapter.FillBy(Me.DataSet1.Sales_Totals, CStr(load_ID))
                ' CLng rounds the grand total to a whole number before NumberToWords runs, using
                ' banker's rounding. For example, 178.5 becomes 178 and 179.5 becomes 180. The
                ' result is shown in txtResult and passed as ReportParameter1.
                txtResult.Text = NumberToWords(CLng(CDbl(Grand_TotalTextBox.Text)))
                Dim param1 As New ReportParameter("ReportParameter1", txtResult.Text)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param1})
                ' Remove_Vendor_ads set to "No" prints the vendor line. Any other value sends
                ' VendorParameter as blank.
                If My.Settings.Remove_Vendor_ads = "No" Then
                    Dim param3 As New ReportParameter("VendorParameter", "Develop by: Sample Soft Ltd, www.samplesoft.example")
                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param3})
                Else
                    Dim param3 As New ReportParameter("VendorParameter", "")
                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param3})
                End If

                Dim param2 As New ReportParameter("Personal_ads", My.Settings.Rep_web_ads)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param2})
                ' When Show_inCherge is "Yes", the report gets a signature rule with an "In
                ' Charge" label under it.
                If My.Settings.Show_inCherge = "Yes" Then
                    Dim In_Charge_Data As String
                    In_Charge_Data = "----------------------------------" + vbLf + vbCr + "In Charge"
                    Dim param4 As New ReportParameter("In_Charge_Parameter", In_Charge_Data)
                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param4})
                End If
                Me.ReportViewer1.RefreshReport()
                TextBox1.Text = "Print"
            Else
                Me.Sales_InvIDTableAdapter.Fill(Me.DataSet1.Sales_InvID)
                Me.Sales_TotalsTableAdapter.Fill(Me.DataSet1.Sales_Totals)
                Me.Sales_ReportTableAdapter.Fill(Me.DataSet1.Sales_Report)
                Dim drv_IDs As DataRowView
                drv_IDs = Me.Sales_InvIDBindingSource.Current
                Dim load_IDs As Integer
                load_IDs = drv_IDs("Sell_Inv_ID")
                Me.Sales_ReportTableAdapter.FillBy_InvID(Me.DataSet1.Sales_Report, CStr(load_ID))
                Me.Sales_TotalsTableAdapter.FillBy(Me.DataSet1.Sales_Totals, CStr(load_ID))
                txtResult.Text = NumberToWords(CLng(CDbl(Grand_TotalTextBox.Text)))
                Dim param1 As New ReportParameter("ReportParameter1", txtResult.Text)
                Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {param1})
                If My.Settings.Remove_Vendor_ads = "No" Then
                    Dim param3 As New ReportParameter("VendorParameter", "Develop by: Sample Soft Ltd, www.samplesoft.example")
                    Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {param3})
                Else
                    Dim param3 As New ReportParameter("VendorParameter", "")
                    Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {param3})
                End If
                Me.ReportViewer2.RefreshReport()
                TextBox1.Text = "Print"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the running total as the invoice discount is typed. The total is the sum minus the
    ''' item discount minus the invoice discount, with VAT added when Vats is "Yes". For example,
    ''' 200 − 20 − 10 = 170, and at 5 percent VAT is 8.5, giving 178.5.
    ''' </summary>
    Private Sub Txt_Ins_Discount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Ins_Discount.TextChanged
        Try
            ' An empty or zero sum forces the discount back to 0, so no total is calculated
            ' without items.
            If Txt_Sum.Text = "" Then
                Txt_Ins_Discount.Text = 0
                Exit Sub
            End If
            If Txt_Sum.Text = 0 Then
                Txt_Ins_Discount.Text = 0
                Exit Sub
            End If
            ' Non-numeric input is replaced with 0, which raises this handler again and
            ' recalculates with a zero discount.
            If IsNumeric(Txt_Ins_Discount.Text) = True Then
                If My.Settings.Vats = "Yes" Then
                    Dim sums As Decimal = Val(Txt_Sum.Text)
                    Dim discount As Decimal = Val(Txt_Discount.Text)
                    Dim Ins_Discount As Decimal = Val(Txt_Ins_Discount.Text)
                    Dim minus_value As Decimal = sums - discount - Ins_Discount
                    Dim percent As Decimal = My.Settings.Vat_Amo
                    Dim vat_parts As Decimal = 0
                    Dim vat_result As Decimal = 0
                    vat_parts = minus_value * percent
                    vat_result = vat_parts / 100
                    Dim total_result As Decimal = 0
                    total_result = minus_value + vat_result
                    Txt_Vat.Text = Format(vat_result, "")
                    Txt_Total.Text = Format(total_result, "")
                Else
                    Dim sums As Decimal = Val(Txt_Sum.Text)
                    Dim discount As Decimal = Val(Txt_Discount.Text)
                    Dim total_result As Decimal = 0
                    Dim Ins_Discount As Decimal = Val(Txt_Ins_Discount.Text)
                    total_result = sums - discount - Ins_Discount
                    ' The "N" format shows group separators and two decimals. The VAT branch uses
                    ' a different format string for its two boxes.
                    Txt_Total.Text = Format(total_result, "N")
                End If
            Else
                Txt_Ins_Discount.Text = 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Item codes can only be entered once a table number is set. Clearing the table number also
    ''' clears the item code box.
    ''' </summary>
    Private Sub Txt_Table_No_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Table_No.TextChanged
        Try
            If Txt_Table_No.Text = "" Then
                ' Setting "1a" and then clearing the box makes sure its text really changes. This
                ' raises its TextChanged even when the box was already empty.
                Txt_Ent_Item_Code.Text = "1a"
                Txt_Ent_Item_Code.Text = ""
                Txt_Ent_Item_Code.Enabled = False
            Else
                Txt_Ent_Item_Code.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Down moves to the cart grid. Enter moves to the item code box, or stays on the table number
    ''' while it is empty.
    ''' </summary>
    Private Sub Txt_Table_No_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Table_No.KeyDown
        Try
            If e.KeyCode = Keys.Down Then
                Sales_TableDataGridView.Focus()
            ElseIf e.KeyCode = Keys.Enter Then
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                Else
                    Txt_Ent_Item_Code.Focus()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter moves to quantity only when a table number exists. Otherwise focus goes back to the
    ''' table number.
    ''' </summary>
    Private Sub Txt_Ent_Item_Code_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Ent_Item_Code.KeyDown
        Try
            If e.KeyCode = Keys.Down Then
                Sales_TableDataGridView.Focus()
            ElseIf e.KeyCode = Keys.Enter Then
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                Else
                    Txt_Qty.Focus()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty name shrinks GroupBox3 to 207 by 57 and returns to item entry. A filled
    ''' name moves on to the info box.
    ''' </summary>
    Private Sub Txt_Cus_Name_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Cus_Name.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Txt_Cus_Name.Text = "" Then
                Me.GroupBox3.Size = New Point(207, 57)
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                Else
                    Txt_Ent_Item_Code.Focus()
                End If
            Else
                Txt_Cus_Info.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter with a mobile number moves to the name box. Enter on an empty box collapses GroupBox3
    ''' like the name handler does. Down enters the customer grid only while it is visible.
    ''' </summary>
    Private Sub Txt_Cus_Mob_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Cus_Mob.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Txt_Cus_Mob.Text = "" Then
                Me.GroupBox3.Size = New Point(207, 57)
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                Else
                    Txt_Ent_Item_Code.Focus()
                End If
            Else
                Txt_Cus_Name.Focus()
            End If
        ElseIf e.KeyCode = Keys.Down Then
            If DataGridView1.Visible = True Then
                DataGridView1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Info is the last customer field. Enter always collapses GroupBox3 and returns focus to item
    ''' entry.
    ''' </summary>
    Private Sub Txt_Cus_Info_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Cus_Info.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GroupBox3.Size = New Point(207, 57)
            If Txt_Table_No.Text = "" Then
                Txt_Table_No.Focus()
            Else
                Txt_Ent_Item_Code.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter adds one cart row for the product currently selected in
    ''' Product_Sell_ViewBindingSource. It needs a table number and an item code; otherwise focus
    ''' moves to whichever is missing first.
    ''' </summary>
    Private Sub Txt_Qty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Qty.KeyDown
        Try
            If e.KeyCode = Keys.Down Then
                Sales_TableDataGridView.Focus()
            ElseIf e.KeyCode = Keys.Enter Then
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                ElseIf Txt_Ent_Item_Code.Text = "" Then
                    Txt_Ent_Item_Code.Focus()
                Else
                    If Txt_Table_No.Text = "" Then
                        MsgBox("Table No: is empty!", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    If Txt_Qty.Text = "" Then
                        MsgBox("Product Qty: is empty!", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    Dim load_ID As ULong
                    Dim load_Code As String
                    Dim load_Name As String
                    Dim load_Sell_Price As Decimal
                    Dim load_Discount As Decimal
                    Dim drv As DataRowView
                    ' Product fields are read from the current product row before AddNew, because
                    ' AddNew moves Sales_TableBindingSource to the new row.
                    drv = Me.Product_Sell_ViewBindingSource.Current
                    load_ID = drv("ProductID")
                    load_Code = drv("Product_Code")
                    load_Name = drv("Product_Name")
                    load_Sell_Price = drv("Sell_Price")
                    load_Discount = drv("Offer_Value")
                    Me.Sales_TableDataGridView.DataSource = Nothing
                    Me.Sales_TableBindingSource.AddNew()
                    Me.Sell_Pro_IDTextBox.Text = load_ID
                    Me.Sell_PriceTextBox.Text = load_Sell_Price
                    If Txt_Cus_Name.Text = "" Then
                        Me.Sell_Cus_NameTextBox.Text = ""
                        Me.Sell_Cus_InfoTextBox.Text = ""
                        Me.Sell_Cus_MobTextBox.Text = ""
                    Else
                        Me.Sell_Cus_NameTextBox.Text = Txt_Cus_Name.Text
                        Me.Sell_Cus_InfoTextBox.Text = Txt_Cus_Info.Text
                        Me.Sell_Cus_MobTextBox.Text = Txt_Cus_Mob.Text
                    End If
                    Me.Sell_TAXTextBox.Text = 0
                    ' The offer value goes into both discount fields as a percentage. Button1
                    ' later turns Sell_Discount into an amount.
                    Me.Sell_DiscountTextBox.Text = load_Discount
                    Me.Sell_Dis_PercentageTextBox.Text = load_Discount
                    Me.Sell_InputerTextBox.Text = ""
                    Me.Sell_DateTextBox.Text = Date.Today
                    Me.Sell_Pro_CodeTextBox.Text = load_Code
                    Me.Sell_Pro_NameTextBox.Text = load_Name
                    ' The status "Cart" and an invoice ID of 0 mark the row as unsold until
                    ' checkout writes "Sell" and the real ID.
                    Me.Sell_StatusTextBox.Text = "Cart"
                    Me.Sell_QtyTextBox.Text = Txt_Qty.Text
                    Me.Sell_Table_NoTextBox.Text = Txt_Table_No.Text
                    Me.Sell_Pay_MethodTextBox.Text = "Cash"
                    Me.Sell_Inv_IDTextBox.Text = 0
                    Me.Sell_Ist_DiscTextBox.Text = 0
                    Me.Sell_TotalsTextBox.Text = 0
                    Me.Sell_Edit_ValidTextBox.Text = "Yes"
                    Me.Validate()
                    Me.Sales_TableBindingSource.EndEdit()
                    Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)
                    Me.Sales_TableTableAdapter.FillBy_Cart(Me.MainDataSet.Sales_Table, Txt_Table_No.Text)
                    Me.Sales_TableDataGridView.DataSource = Sales_TableBindingSource
                    Txt_Ent_Item_Code.Text = "1a"
                    Txt_Ent_Item_Code.Text = ""
                    Txt_Qty.Text = ""
                    Txt_Ent_Item_Code.Focus()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter sends focus to whichever entry box is empty first. Delete removes the selected cart
    ''' row.
    ''' </summary>
    Private Sub Sales_TableDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Sales_TableDataGridView.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                ElseIf Txt_Ent_Item_Code.Text = "" Then
                    Txt_Ent_Item_Code.Focus()
                End If
            ElseIf e.KeyCode = Keys.Delete Then
                If Me.Sales_TableDataGridView.RowCount = 0 Then
                    If Txt_Table_No.Text = "" Then
                        Txt_Table_No.Focus()
                    ElseIf Txt_Ent_Item_Code.Text = "" Then
                        Txt_Ent_Item_Code.Focus()
                    End If
                    Exit Sub
                End If
                ' RemoveCurrent only marks the row as deleted in the dataset. Update writes the
                ' delete to the database, and the two Fill calls reload the cart and the
                ' Product_Sum_Sell summary.
                Me.Sales_TableBindingSource.RemoveCurrent()
                Me.Validate()
                Me.Sales_TableBindingSource.EndEdit()
                Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)
                Me.Sales_TableTableAdapter.FillBy_Cart(Me.MainDataSet.Sales_Table, Txt_Table_No.Text)
                Me.Product_Sum_SellTableAdapter.Fill(Me.MainDataSet.Product_Sum_Sell)
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                ElseIf Txt_Ent_Item_Code.Text = "" Then
                    Txt_Ent_Item_Code.Focus()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the clicked customer's name, mobile and info from the first three columns into the
    ''' entry boxes, then hides the list.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            Txt_Cus_Name.Text = Me.DataGridView1.CurrentRow.Cells(0).Value
            Txt_Cus_Mob.Text = Me.DataGridView1.CurrentRow.Cells(1).Value
            Txt_Cus_Info.Text = Me.DataGridView1.CurrentRow.Cells(2).Value
            DataGridView1.Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter takes the customer from the three ...TextBox1 boxes rather than from the grid cells,
    ''' then hides the list.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Txt_Cus_Name.Text = Sell_Cus_NameTextBox1.Text
                Txt_Cus_Mob.Text = Sell_Cus_MobTextBox1.Text
                Txt_Cus_Info.Text = Sell_Cus_InfoTextBox1.Text
                DataGridView1.Visible = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
