' Shows the sales lines and a report for one invoice picked from a list, recomputes each line's
' net amount and the invoice totals, and lets the user delete a line or pass the invoice ID on to
' Form1. Load fills the tables and the invoice-ID list, then narrows Sales_Table and Sales_Rept to
' the invoice selected in ListBox1, and clicking the list repeats that narrowing. Whenever the
' grid finishes binding, its DataBindingComplete handler rewrites column 9 and the total boxes.
' Errors inside each Try are shown in a message box rather than raised.
Imports Restaurant_Master_Pro.DataSet1TableAdapters

Public Class Invoice_Form
    Private Sub Invoice_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Sales_ReptTableAdapter.Fill(Me.DataSet1.Sales_Rept)
        Me.Owner_TableTableAdapter.Fill(Me.DataSet1.Owner_Table)
        Try
            Sales_TableTableAdapter.Fill(DataSet1.Sales_Table)
            Sales_ALL_InvIDTableAdapter.Fill(Me.DataSet1.Sales_ALL_InvID)

            ' A SelectedValue of 0 leaves Sales_Table holding every invoice's lines from the
            ' unfiltered fill above.
            If ListBox1.SelectedValue = 0 Then Exit Sub
            Sales_TableTableAdapter.FillBy_InvID(DataSet1.Sales_Table, ListBox1.SelectedValue)
            Sales_ReptTableAdapter.FillBy_InvID(DataSet1.Sales_Rept, ListBox1.SelectedValue)

            ' Only the Data Operator role is checked, and for it the remove button follows the
            ' AC_Edit_Inv setting; other roles keep Button1's current state.
            If My.Settings.U_role = "Data Operator" Then
                If My.Settings.AC_Edit_Inv = "Yes" Then
                    Button1.Enabled = True
                Else
                    Button1.Enabled = False
                End If
            End If

            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Sales_TableDataGridView_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles Sales_TableDataGridView.DataBindingComplete
        Try
            ' On an empty grid the total boxes are cleared, not left on the previous invoice.
            If Sales_TableDataGridView.RowCount = 0 Then
                Txt_Sum.Text = "" : Txt_Vat.Text = "" : Txt_Discount.Text = "" : Txt_InsDisco.Text = "" : Txt_Total.Text = ""
                Exit Sub
            End If
            Dim discount, after_discount, vat, sum_totals, sum_offer, line_offer, sum_discount, unit_price, line_total, quantity, line_vat As Decimal
            line_total = 0
            discount = 0
            after_discount = 0
            vat = 0
            quantity = 0
            unit_price = 0
            line_offer = 0
            sum_offer = 0
            sum_totals = 0
            line_vat = 0
            sum_discount = 0
            ' Columns read by position are 3 price, 4 quantity, 5 summed total, 6 offer, 7
            ' discount and 8 VAT, with the result written to 9. For example, price 10, quantity 3,
            ' VAT 1.5, offer 2 and discount 1 give 30 + 1.5 - 2 - 1 = 28.5.
            For i = 0 To Sales_TableDataGridView.Rows.Count - 1
                unit_price = Convert.ToDecimal(Sales_TableDataGridView.Rows.Item(i).Cells(3).Value)
                quantity = Convert.ToDecimal(Sales_TableDataGridView.Rows.Item(i).Cells(4).Value)
                discount = Convert.ToDecimal(Sales_TableDataGridView.Rows.Item(i).Cells(7).Value)
                vat = vat + Convert.ToDecimal(Sales_TableDataGridView.Rows.Item(i).Cells(8).Value)
                sum_offer = sum_offer + Convert.ToDecimal(Sales_TableDataGridView.Rows.Item(i).Cells(6).Value)
                line_offer = Convert.ToDecimal(Sales_TableDataGridView.Rows.Item(i).Cells(6).Value)
                line_vat = Convert.ToDecimal(Sales_TableDataGridView.Rows.Item(i).Cells(8).Value)
                sum_discount += Sales_TableDataGridView.Rows.Item(i).Cells(7).Value
                line_total = quantity * unit_price
                after_discount = (line_total + line_vat) - line_offer - discount
                Sales_TableDataGridView.Rows(i).Cells(9).Value = after_discount
                ' The grand total sums column 5 rather than the computed line_total, so the two
                ' can differ if column 5 holds another amount.
                sum_totals = sum_totals + Sales_TableDataGridView.Rows.Item(i).Cells(5).Value
            Next
            ' The "n" format adds group separators and two decimals in the current culture, so
            ' 1234.5 shows as 1,234.50 under en-US.
            Txt_Sum.Text = Format(sum_totals, "n")
            Txt_Vat.Text = Format(vat, "n")
            Txt_Discount.Text = Format(sum_offer, "n")
            Txt_InsDisco.Text = Format(sum_discount, "n")
            Txt_Total.Text = Format((sum_totals + vat) - sum_discount - sum_offer, "n")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ListBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseClick
        Try
            ' A selection of 0 leaves the grid and report unchanged.
            If ListBox1.SelectedValue = 0 Then Exit Sub
            Sales_TableTableAdapter.FillBy_InvID(DataSet1.Sales_Table, ListBox1.SelectedValue)
            Sales_ReptTableAdapter.FillBy_InvID(DataSet1.Sales_Rept, ListBox1.SelectedValue)
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If Sales_TableDataGridView.RowCount = 0 Then Exit Sub
            If MsgBox("Do you want to remove the selected item?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Remove") = vbYes Then
                ' The row is removed from the bound table first, so Update sends it to the
                ' database as a delete, after Validate and EndEdit commit any open cell edit.
                Sales_TableBindingSource.RemoveCurrent()
                Me.Validate()
                Sales_TableBindingSource.EndEdit()
                Me.Sales_TableTableAdapter.Update(Me.DataSet1.Sales_Table)
                ' The ID list is refilled after the delete, so the selection used just below
                ' reflects the refreshed list.
                Sales_ALL_InvIDTableAdapter.Fill(Me.DataSet1.Sales_ALL_InvID)

                If ListBox1.SelectedValue = 0 Then Exit Sub
                Sales_TableTableAdapter.FillBy_InvID(DataSet1.Sales_Table, ListBox1.SelectedValue)
                Sales_ReptTableAdapter.FillBy_InvID(DataSet1.Sales_Rept, ListBox1.SelectedValue)

                ReportViewer1.RefreshReport()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            If Sell_Inv_IDTextBox.Text = "" Then Exit Sub
            ' Show raises Form1's Load with PIID already set, and Close then dismisses it straight
            ' away.
            My.Settings.PIID = Sell_Inv_IDTextBox.Text
            Form1.Show()
            Form1.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
