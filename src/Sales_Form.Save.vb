' Saves the cart shown for one table number as an invoice, and the print shortcut also fills and
' refreshes an invoice report. Each save path takes the same steps in the same order. It creates
' and stores a new row in InvoiceID_Table to get an invoice ID, then splits the typed invoice
' discount evenly over the cart rows. It reloads the cart rows, stamps each one with customer,
' payment, invoice ID, totals, line discount and tax, and writes them back. Finally it reloads the
' data and clears the inputs. The button and Ctrl/Alt+S only save, while Ctrl/Alt+P saves and then
' picks a report viewer by the Rep_Print setting.
Imports Microsoft.Reporting.WinForms

Partial Public Class Sales_Form
    Inherits System.Windows.Forms.Form

    'Save Method
    Private Sub Btn_Save_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Save.Click
        ' Any exception from a fill, update or conversion stops the remaining steps and is shown
        ' as a message. Rows already written by an earlier Update stay written, because nothing
        ' here groups the writes.
        Try
            ' An empty cart makes no invoice.
            If Sales_TableDataGridView.RowCount = 0 Then : Exit Sub
            End If
            ' The invoice table is loaded first so AddNew appends to current data. Validate pushes
            ' any pending edit from the focused control, EndEdit commits the new row, and Update
            ' writes it to the database.
            InvoiceID_TableTableAdapter.Fill(DataSet1.InvoiceID_Table)
            InvoiceID_TableBindingSource.AddNew()
            Me.Validate()
            InvoiceID_TableBindingSource.EndEdit()
            InvoiceID_TableTableAdapter.Update(DataSet1.InvoiceID_Table)

            Dim NewInvoiceRow As DataRowView
            ' The ID is read only after Update, from the row AddNew made current. Every cart line
            ' is then stamped with the ID of the saved invoice row.
            NewInvoiceRow = DirectCast(InvoiceID_TableBindingSource.Current, DataRowView)
            Dim NewInvoiceID As Integer
            NewInvoiceID = NewInvoiceRow.Item("InvId")

            'Get Item Amount
            Dim AllItem_Amount As Integer
            ' The grid's row count is the divisor for the invoice discount. It is at least one
            ' here because an empty grid returns above.
            AllItem_Amount = Sales_TableDataGridView.RowCount

            'Calculate Item Discount
            Dim ItemDis As Decimal = 0
            ' Val reads the leading number of the text and gives 0 when there is none, so "12abc"
            ' counts as 12 and plain letters count as 0. Example: a discount of 30 over 3 rows
            ' gives ItemDis 10 per row, and an empty box gives 0.
            If Txt_Ins_Discount.Text = "" Then
                ItemDis = 0
            Else : ItemDis = 0
                Dim Invoice_Discount As Decimal = 0
                Invoice_Discount = CDec(Val(Txt_Ins_Discount.Text))
                ItemDis = Invoice_Discount / AllItem_Amount
            End If

            ' Loads the cart rows for the table number typed in Txt_Table_No. The loop below edits
            ' exactly what this fill leaves in the binding source.
            Sales_TableTableAdapter.Fill(MainDataSet.Sales_Table)
            Sales_TableTableAdapter.FillBy_Cart(MainDataSet.Sales_Table, Txt_Table_No.Text)

            ' The loop does not index rows. It starts at the first position and moves Current
            ' forward once per pass, so each pass edits the row at that position.
            Sales_TableBindingSource.MoveFirst()
            Dim i As Integer
            For i = 0 To Sales_TableBindingSource.Count - 1
                Dim CurrentRowView As DataRowView
                CurrentRowView = DirectCast(Sales_TableBindingSource.Current, DataRowView)

                ' An empty customer name blanks all three customer columns, even if a mobile
                ' number or info was typed.
                If Txt_Cus_Name.Text = "" Then
                    CurrentRowView.Item("Sell_Cus_Name") = ""
                    CurrentRowView.Item("Sell_Cus_Mob") = ""
                    CurrentRowView.Item("Sell_Cus_Info") = ""
                Else
                    CurrentRowView.Item("Sell_Cus_Name") = Txt_Cus_Name.Text
                    CurrentRowView.Item("Sell_Cus_Mob") = Txt_Cus_Mob.Text
                    CurrentRowView.Item("Sell_Cus_Info") = Txt_Cus_Info.Text
                End If

                CurrentRowView.Item("Sell_Pay_Method") = ComboPay_Method.Text
                ' Every row in the cart gets the same status, invoice ID and per-row share of the
                ' invoice discount.
                CurrentRowView.Item("Sell_Status") = "Sell"
                CurrentRowView.Item("Sell_Inv_ID") = NewInvoiceID
                CurrentRowView.Item("Sell_Ist_Disc") = ItemDis
                Dim Sell_Price As Decimal = CDec(CurrentRowView.Item("Sell_Price"))
                Dim Sell_Qty As Integer = CInt(CurrentRowView.Item("Sell_Qty"))

                Dim Totals As Decimal = 0

                ' Sell_Totals is the gross line amount before any discount or tax, e.g. price 50
                ' and quantity 2 give 100.
                Totals = Sell_Price * Sell_Qty
                CurrentRowView.Item("Sell_Totals") = Totals

                Dim Disc As Decimal = 0

                ' On entry Sell_Discount is read as a percentage and is replaced by the money
                ' amount it stands for. Example: price 50, quantity 2 and Sell_Discount 10 give
                ' 100 * 10 / 100 = 10 stored. The comparison with 0 is made late-bound on the
                ' column value.
                If CurrentRowView.Item("Sell_Discount") = 0 Then
                    CurrentRowView.Item("Sell_Discount") = 0
                Else : 
                    Dim Disc_Percent As Decimal = CDec(CurrentRowView.Item("Sell_Discount"))
                    Dim x As Decimal = CDec(CurrentRowView.Item("Sell_Price"))
                    Dim y As Integer = CInt(CurrentRowView.Item("Sell_Qty"))
                    Disc = x * y
                    Dim Disc_By_Percent As Decimal = 0
                    Dim MainDisc As Decimal = 0
                    Disc_By_Percent = Disc * Disc_Percent
                    MainDisc = Disc_By_Percent / 100
                    CurrentRowView.Item("Sell_Discount") = MainDisc
                End If

                ' Tax applies only when the Vats setting is exactly "Yes". It is taken on the line
                ' net of its discount amount and its share of the invoice discount. Continuing the
                ' example with a share of 10 and Vat_Amo 5: (100 - 10 - 10) * 5 / 100 = 4. The
                ' percent must be converted above first, since this step reads Sell_Discount as an
                ' amount.
                If My.Settings.Vats = "Yes" Then
                    Dim Tax_By_Rate As Decimal = 0
                    Dim Tax_Amount As Decimal = 0
                    Dim x As Decimal = CDec(CurrentRowView.Item("Sell_Price"))
                    Dim y As Integer = CInt(CurrentRowView.Item("Sell_Qty"))
                    Disc = x * y
                    Dim Line_Discount As Decimal = CDec(CurrentRowView.Item("Sell_Discount"))
                    Disc = Disc - Line_Discount - ItemDis
                    Dim Vat_Rate As Decimal = My.Settings.Vat_Amo
                    Tax_By_Rate = Disc * Vat_Rate
                    Tax_Amount = Tax_By_Rate / 100
                    CurrentRowView.Item("Sell_TAX") = Tax_Amount
                Else : CurrentRowView.Item("Sell_TAX") = 0
                End If

                ' Records the operator ID from settings on each row before Current moves on.
                CurrentRowView("Sell_Inputer") = My.Settings.InputerID
                Sales_TableBindingSource.MoveNext()
            Next i


            ' Commits the last row's edit, then writes all edited cart rows back in one Update.
            Me.Validate()
            Sales_TableBindingSource.EndEdit()
            Sales_TableTableAdapter.Update(MainDataSet.Sales_Table)



            ' Reloads the cart after the save so the grid shows what is now stored. It then
            ' refreshes the customer list and resets the customer inputs and the discount box to
            ' "0" for the next sale.
            Sales_TableTableAdapter.Fill(MainDataSet.Sales_Table)
            Sales_TableTableAdapter.FillBy_Cart(MainDataSet.Sales_Table, Txt_Table_No.Text)

            Sales_All_CustTableAdapter.Fill(MainDataSet.Sales_All_Cust)
            Txt_Cus_Name.Text = ""
            Txt_Cus_Info.Text = ""
            Txt_Cus_Mob.Text = ""
            Txt_Ins_Discount.Text = "0"
        Catch ex As Exception
            ' A failure is only reported; nothing already saved is undone.
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    'shortcut key
    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        ' A form only sees keys pressed in its child controls when KeyPreview is set. Alt or Ctrl
        ' counts as the modifier for every shortcut.
        Try


            'Save
            If e.KeyCode = Keys.P AndAlso (e.Alt OrElse e.Control) Then

                ' Ctrl/Alt+P first runs the same save steps as the Save button. It keeps
                ' NewInvoiceID so the report can be filtered to this invoice afterwards.
                If Sales_TableDataGridView.RowCount = 0 Then : Exit Sub
                End If

                ' Same order as the button: the new invoice row must be stored before its ID is
                ' read from the current row.
                InvoiceID_TableTableAdapter.Fill(DataSet1.InvoiceID_Table)
                InvoiceID_TableBindingSource.AddNew()
                Me.Validate()
                InvoiceID_TableBindingSource.EndEdit()
                InvoiceID_TableTableAdapter.Update(DataSet1.InvoiceID_Table)

                Dim NewInvoiceRow As DataRowView
                NewInvoiceRow = DirectCast(InvoiceID_TableBindingSource.Current, DataRowView)
                Dim NewInvoiceID As Integer
                NewInvoiceID = NewInvoiceRow.Item("InvId")


                'Get Item Amount
                Dim AllItem_Amount As Integer
                AllItem_Amount = Sales_TableDataGridView.RowCount

                'Calculate Item Discount
                Dim ItemDis As Decimal = 0
                If Txt_Ins_Discount.Text = "" Then
                    ItemDis = 0
                Else : ItemDis = 0
                    Dim Invoice_Discount As Decimal = 0
                    Invoice_Discount = CDec(Val(Txt_Ins_Discount.Text))
                    ' Same even split as the button, e.g. a discount of 20 over 4 grid rows puts 5
                    ' on each row.
                    ItemDis = Invoice_Discount / AllItem_Amount
                End If

                Sales_TableTableAdapter.Fill(MainDataSet.Sales_Table)
                Sales_TableTableAdapter.FillBy_Cart(MainDataSet.Sales_Table, Txt_Table_No.Text)

                Sales_TableBindingSource.MoveFirst()
                Dim i As Integer
                For i = 0 To Sales_TableBindingSource.Count - 1
                    Dim CurrentRowView As DataRowView
                    CurrentRowView = DirectCast(Sales_TableBindingSource.Current, DataRowView)


                    If Txt_Cus_Name.Text = "" Then
                        CurrentRowView.Item("Sell_Cus_Name") = ""
                        CurrentRowView.Item("Sell_Cus_Mob") = ""
                        CurrentRowView.Item("Sell_Cus_Info") = ""
                    Else
                        CurrentRowView.Item("Sell_Cus_Name") = Txt_Cus_Name.Text
                        CurrentRowView.Item("Sell_Cus_Mob") = Txt_Cus_Mob.Text
                        CurrentRowView.Item("Sell_Cus_Info") = Txt_Cus_Info.Text
                    End If

                    CurrentRowView.Item("Sell_Pay_Method") = ComboPay_Method.Text
                    CurrentRowView.Item("Sell_Status") = "Sell"
                    CurrentRowView.Item("Sell_Inv_ID") = NewInvoiceID
                    CurrentRowView.Item("Sell_Ist_Disc") = ItemDis
                    Dim Sell_Price As Decimal = CDec(CurrentRowView.Item("Sell_Price"))
                    Dim Sell_Qty As Integer = CInt(CurrentRowView.Item("Sell_Qty"))

                    Dim Totals As Decimal = 0

                    Totals = Sell_Price * Sell_Qty
                    CurrentRowView.Item("Sell_Totals") = Totals

                    Dim Disc As Decimal = 0

                    ' Converts the stored percent to an amount, as in the button handler. A row
                    ' already at 0 stays 0.
                    If CurrentRowView.Item("Sell_Discount") = 0 Then
                        CurrentRowView.Item("Sell_Discount") = 0
                    Else : 
                        Dim Disc_Percent As Decimal = CDec(CurrentRowView.Item("Sell_Discount"))
                        Dim x As Decimal = CDec(CurrentRowView.Item("Sell_Price"))
                        Dim y As Integer = CInt(CurrentRowView.Item("Sell_Qty"))
                        Disc = x * y
                        Dim Disc_By_Percent As Decimal = 0
                        Dim MainDisc As Decimal = 0
                        Disc_By_Percent = Disc * Disc_Percent
                        MainDisc = Disc_By_Percent / 100
                        CurrentRowView.Item("Sell_Discount") = MainDisc
                    End If

                    If My.Settings.Vats = "Yes" Then
                        Dim Tax_By_Rate As Decimal = 0
                        Dim Tax_Amount As Decimal = 0
                        Dim x As Decimal = CDec(CurrentRowView.Item("Sell_Price"))
                        Dim y As Integer = CInt(CurrentRowView.Item("Sell_Qty"))
                        Disc = x * y
                        Dim Line_Discount As Decimal = CDec(CurrentRowView.Item("Sell_Discount"))
                        ' Nothing clamps the tax base at zero. Gross 20 with discounts of 15 and
                        ' 10 gives a base of -5, and a tax of -0.25 at rate 5.
                        Disc = Disc - Line_Discount - ItemDis
                        Dim Vat_Rate As Decimal = My.Settings.Vat_Amo
                        Tax_By_Rate = Disc * Vat_Rate
                        Tax_Amount = Tax_By_Rate / 100
                        CurrentRowView.Item("Sell_TAX") = Tax_Amount
                    Else : CurrentRowView.Item("Sell_TAX") = 0
                    End If

                    CurrentRowView("Sell_Inputer") = My.Settings.InputerID

                    Sales_TableBindingSource.MoveNext()
                Next i


                Me.Validate()
                Sales_TableBindingSource.EndEdit()
                Sales_TableTableAdapter.Update(MainDataSet.Sales_Table)

                ' Reloads the data after the save, as in the button path, before any report table
                ' is filled.
                Sales_TableTableAdapter.Fill(MainDataSet.Sales_Table)
                Sales_TableTableAdapter.FillBy_Cart(MainDataSet.Sales_Table, Txt_Table_No.Text)

                Sales_All_CustTableAdapter.Fill(MainDataSet.Sales_All_Cust)
                Txt_Cus_Name.Text = ""
                Txt_Cus_Info.Text = ""
                Txt_Cus_Mob.Text = ""
                Txt_Ins_Discount.Text = "0"


                'Print
                If My.Settings.Rep_Print = "Normals" Then

                    'Save
                    Sales_InvIDTableAdapter.Fill(DataSet1.Sales_InvID)
                    ' With Rep_Print set to "Normals", the three report tables are loaded and then
                    ' narrowed to this invoice for ReportViewer1. Any other value uses
                    ' ReportViewer2 with fewer parameters.
                    Sales_TotalsTableAdapter.Fill(DataSet1.Sales_Totals)
                    Sales_ReportTableAdapter.Fill(DataSet1.Sales_Report)

                    Dim InvoiceIDSRow As DataRowView
                    InvoiceIDSRow = DirectCast(Sales_InvIDBindingSource.Current, DataRowView)
                    Dim InvoiceIDs As Integer
                    InvoiceIDs = InvoiceIDSRow.Item("Sell_Inv_ID")


                    ' The report rows and totals are filtered by NewInvoiceID, the invoice just
                    ' saved, so the report shows only this sale.
                    Sales_ReportTableAdapter.FillBy_InvID(DataSet1.Sales_Report, NewInvoiceID)
                    Sales_TotalsTableAdapter.FillBy(DataSet1.Sales_Totals, NewInvoiceID)

                    ' The grand total text is rounded to a whole number before being spelled out.
                    ' Math.Round defaults to round-half-to-even, so 12.5 gives 12 and 13.5 gives
                    ' 14. A total text that is not numeric throws and ends in the message box.
                    txtResult.Text = NumberToWords(CLng(Math.Round(CDbl(Grand_TotalTextBox.Text))))
                    ' Each SetParameters call names one parameter, so the separate calls below set
                    ' different parameters one after another.
                    Dim p1 As New ReportParameter("ReportParameter1", txtResult.Text)
                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1})


                    'Vendor Reports
                    If My.Settings.Remove_Vendor_ads = "No" Then
                        ' The vendor line is filled only when Remove_Vendor_ads is exactly "No".
                        ' Any other value sets that parameter to an empty string.
                        Dim Vendors As New ReportParameter("VendorParameter", "Develop by: Sample Soft Ltd, www.samplesoft.example")
                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Vendors})
                    Else : Dim Vendors As New ReportParameter("VendorParameter", "")
                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Vendors})
                    End If

                    'Vendor Reports
                    Dim p2 As New ReportParameter("Personal_ads", My.Settings.Rep_web_ads)
                    ' The personal footer text comes straight from the Rep_web_ads setting.
                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p2})

                    'In Charge
                    If My.Settings.Show_inCherge = "Yes" Then
                        Dim incharge As String
                        ' Builds a separator line, then a line feed and carriage return, then the
                        ' caption. It is set only when Show_inCherge is exactly "Yes".
                        incharge = "----------------------------------" + vbLf _
                            + vbCr + "In Charge"

                        Dim incherges As New ReportParameter("In_Charge_Parameter", incharge)
                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {incherges})
                    End If

                    ' Refreshing after all parameters are set renders the report with this
                    ' invoice's data.
                    ReportViewer1.RefreshReport()
                    TextBox1.Text = "Print"

                Else

                    'Save
                    Sales_InvIDTableAdapter.Fill(DataSet1.Sales_InvID)
                    ' For the other print setting, the same loading and filtering feed
                    ' ReportViewer2. That viewer gets the amount in words and the vendor line, but
                    ' no personal footer or in-charge line.
                    Sales_TotalsTableAdapter.Fill(DataSet1.Sales_Totals)
                    Sales_ReportTableAdapter.Fill(DataSet1.Sales_Report)

                    Dim InvoiceIDSRow As DataRowView
                    InvoiceIDSRow = DirectCast(Sales_InvIDBindingSource.Current, DataRowView)
                    Dim InvoiceIDs As Integer
                    InvoiceIDs = InvoiceIDSRow.Item("Sell_Inv_ID")


                    Sales_ReportTableAdapter.FillBy_InvID(DataSet1.Sales_Report, NewInvoiceID)
                    Sales_TotalsTableAdapter.FillBy(DataSet1.Sales_Totals, NewInvoiceID)

                    ' Same rounding and spelling-out of the grand total as in the "Normals"
                    ' branch.
                    txtResult.Text = NumberToWords(CLng(Math.Round(CDbl(Grand_TotalTextBox.Text))))
                    Dim p1 As New ReportParameter("ReportParameter1", txtResult.Text)
                    Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {p1})

                    'Vendor Reports
                    If My.Settings.Remove_Vendor_ads = "No" Then
                        Dim Vendors As New ReportParameter("VendorParameter", "Develop by: Sample Soft Ltd, www.samplesoft.example")
                        Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {Vendors})
                    Else : Dim Vendors As New ReportParameter("VendorParameter", "")
                        Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {Vendors})
                    End If

                    ReportViewer2.RefreshReport()
                    TextBox1.Text = "Print"

                End If


                'Only Save
            ElseIf e.KeyCode = Keys.S AndAlso (e.Alt OrElse e.Control) Then
                ' Ctrl/Alt+S saves exactly as the button does and shows no report. Here the new
                ' invoice ID is held in InvoiceIDs.
                If Sales_TableDataGridView.RowCount = 0 Then : Exit Sub
                End If

                InvoiceID_TableTableAdapter.Fill(DataSet1.InvoiceID_Table)
                InvoiceID_TableBindingSource.AddNew()
                Me.Validate()
                InvoiceID_TableBindingSource.EndEdit()
                InvoiceID_TableTableAdapter.Update(DataSet1.InvoiceID_Table)

                Dim InvoiceIDSRow As DataRowView
                InvoiceIDSRow = DirectCast(InvoiceID_TableBindingSource.Current, DataRowView)
                Dim InvoiceIDs As Integer
                InvoiceIDs = InvoiceIDSRow.Item("InvId")

                'Get Item Amount
                Dim AllItem_Amount As Integer
                AllItem_Amount = Sales_TableDataGridView.RowCount

                'Calculate Item Discount
                Dim ItemDis As Decimal = 0
                If Txt_Ins_Discount.Text = "" Then
                    ItemDis = 0
                Else : ItemDis = 0
                    Dim Invoice_Discount As Decimal = 0
                    Invoice_Discount = CDec(Val(Txt_Ins_Discount.Text))
                    ' Even split of the invoice discount, e.g. 25 over 2 rows gives 12.5 each.
                    ItemDis = Invoice_Discount / AllItem_Amount
                End If

                Sales_TableTableAdapter.Fill(MainDataSet.Sales_Table)
                Sales_TableTableAdapter.FillBy_Cart(MainDataSet.Sales_Table, Txt_Table_No.Text)

                Sales_TableBindingSource.MoveFirst()
                Dim i As Integer
                For i = 0 To Sales_TableBindingSource.Count - 1
                    Dim CurrentRowView As DataRowView
                    CurrentRowView = DirectCast(Sales_TableBindingSource.Current, DataRowView)


                    If Txt_Cus_Name.Text = "" Then
                        CurrentRowView.Item("Sell_Cus_Name") = ""
                        CurrentRowView.Item("Sell_Cus_Mob") = ""
                        CurrentRowView.Item("Sell_Cus_Info") = ""
                    Else
                        CurrentRowView.Item("Sell_Cus_Name") = Txt_Cus_Name.Text
                        CurrentRowView.Item("Sell_Cus_Mob") = Txt_Cus_Mob.Text
                        CurrentRowView.Item("Sell_Cus_Info") = Txt_Cus_Info.Text
                    End If

                    CurrentRowView.Item("Sell_Pay_Method") = ComboPay_Method.Text
                    CurrentRowView.Item("Sell_Status") = "Sell"
                    CurrentRowView.Item("Sell_Inv_ID") = InvoiceIDs
                    CurrentRowView.Item("Sell_Ist_Disc") = ItemDis
                    Dim Sell_Price As Decimal = CDec(CurrentRowView.Item("Sell_Price"))
                    Dim Sell_Qty As Integer = CInt(CurrentRowView.Item("Sell_Qty"))

                    Dim Totals As Decimal = 0

                    Totals = Sell_Price * Sell_Qty
                    CurrentRowView.Item("Sell_Totals") = Totals

                    Dim Disc As Decimal = 0

                    ' Percent-to-amount conversion, as in the other save paths.
                    If CurrentRowView.Item("Sell_Discount") = 0 Then
                        CurrentRowView.Item("Sell_Discount") = 0
                    Else : 
                        Dim Disc_Percent As Decimal = CDec(CurrentRowView.Item("Sell_Discount"))
                        Dim x As Decimal = CDec(CurrentRowView.Item("Sell_Price"))
                        Dim y As Integer = CInt(CurrentRowView.Item("Sell_Qty"))
                        Disc = x * y
                        Dim Disc_By_Percent As Decimal = 0
                        Dim MainDisc As Decimal = 0
                        Disc_By_Percent = Disc * Disc_Percent
                        MainDisc = Disc_By_Percent / 100
                        CurrentRowView.Item("Sell_Discount") = MainDisc
                    End If

                    If My.Settings.Vats = "Yes" Then
                        Dim Tax_By_Rate As Decimal = 0
                        Dim Tax_Amount As Decimal = 0
                        Dim x As Decimal = CDec(CurrentRowView.Item("Sell_Price"))
                        Dim y As Integer = CInt(CurrentRowView.Item("Sell_Qty"))
                        Disc = x * y
                        Dim Line_Discount As Decimal = CDec(CurrentRowView.Item("Sell_Discount"))
                        ' The tax base is the gross amount minus the line discount amount minus
                        ' the invoice-discount share, as in the button handler.
                        Disc = Disc - Line_Discount - ItemDis
                        Dim Vat_Rate As Decimal = My.Settings.Vat_Amo
                        Tax_By_Rate = Disc * Vat_Rate
                        Tax_Amount = Tax_By_Rate / 100
                        CurrentRowView.Item("Sell_TAX") = Tax_Amount
                    Else : CurrentRowView.Item("Sell_TAX") = 0
                    End If

                    CurrentRowView("Sell_Inputer") = My.Settings.InputerID

                    Sales_TableBindingSource.MoveNext()
                Next i


                Me.Validate()
                Sales_TableBindingSource.EndEdit()
                Sales_TableTableAdapter.Update(MainDataSet.Sales_Table)

                Sales_TableTableAdapter.Fill(MainDataSet.Sales_Table)
                Sales_TableTableAdapter.FillBy_Cart(MainDataSet.Sales_Table, Txt_Table_No.Text)

                ' Resets for the next sale, as after the other saves.
                Sales_All_CustTableAdapter.Fill(MainDataSet.Sales_All_Cust)
                Txt_Cus_Name.Text = ""
                Txt_Cus_Info.Text = ""
                Txt_Cus_Mob.Text = ""
                Txt_Ins_Discount.Text = "0"


            ElseIf e.KeyCode = Keys.M AndAlso (e.Alt OrElse e.Control) Then
                ' Ctrl/Alt+M, D and C only move focus. C also resizes GroupBox3 to 207 by 164
                ' before focusing the mobile box.
                ComboPay_Method.Focus()
            ElseIf e.KeyCode = Keys.D AndAlso (e.Alt OrElse e.Control) Then
                Txt_Ins_Discount.Focus()
            ElseIf e.KeyCode = Keys.C AndAlso (e.Alt OrElse e.Control) Then
                GroupBox3.Size = New System.Drawing.Point(207, 164)
                Txt_Cus_Mob.Focus()


            End If
        Catch ex As Exception
            ' Errors from any shortcut, including the save and print steps, are shown as a message
            ' and skip the remaining steps.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
