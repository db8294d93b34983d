''' <summary>
''' Fills DataSet1's sales, cash-method and report tables, then shows reports either for the date in
''' Sell_DateTextBox at load or for the chosen date range on Button1. Button1 rebuilds
''' Report_Tran_Table from the filtered sales rows by copying bound text boxes, saving each row to
''' the database at once.
''' </summary>
Public Class Sales_Tran_Form

    Private Sub Sales_Tran_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Sales_Cash_MethodsTableAdapter.Fill(Me.DataSet1.Sales_Cash_Methods)
        Me.Report_Tran_TableTableAdapter.Fill(Me.DataSet1.Report_Tran_Table)
        Me.Sales_TableTableAdapter.Fill(Me.DataSet1.Sales_Table)
        ' Sorting by Sell_ID makes MoveLast select the highest Sell_ID row.
        Sales_TableBindingSource.Sort = "Sell_ID"
        ' An empty date would make CDate throw, so the report refresh is skipped.
        If Sell_DateTextBox.Text = "" Then
            Exit Sub
        Else

            Sales_TableBindingSource.MoveLast()
            ' Passing the same date as start and end limits the sales to that one day.
            Sales_TableTableAdapter.FillBy_Date(Me.DataSet1.Sales_Table, CDate(Sell_DateTextBox.Text), CDate(Sell_DateTextBox.Text))
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer2.RefreshReport()
            Me.ReportViewer3.RefreshReport()
        End If


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            Me.Sales_TableTableAdapter.FillBy_Date(Me.DataSet1.Sales_Table, DateTimePicker1.Value, DateTimePicker2.Value)
            ' An empty product code is taken as no filtered sales, so old report rows are kept.
            If Sell_Pro_CodeTextBox.Text = "" Then
                Exit Sub
            Else
                'deleting data in Report_Tran_Table 
                Report_Tran_TableBindingSource.MoveFirst()
                ' The count is read once before the loop, and each removal is saved immediately.
                For i As Integer = 0 To Report_Tran_TableBindingSource.Count - 1
                    Report_Tran_TableBindingSource.RemoveCurrent()
                    Me.Validate()
                    Report_Tran_TableBindingSource.EndEdit()
                    Me.Report_Tran_TableTableAdapter.Update(Me.DataSet1.Report_Tran_Table)
                    Report_Tran_TableBindingSource.MoveNext()
                Next i
                Sales_TableBindingSource.MoveFirst()
                For i As Integer = 0 To Sales_TableBindingSource.Count - 1
                    'adding new data into Report_Tran_Table
                    Report_Tran_TableBindingSource.AddNew()
                    Rep_Prod_CodeTextBox.Text = Sell_Pro_CodeTextBox.Text
                    Rep_Sell_QtyTextBox.Text = Sell_QtyTextBox.Text
                    Rep_Row_TotalTextBox.Text = Sell_TotalsTextBox.Text
                    Rep_Offer_DiscTextBox.Text = Sell_DiscountTextBox.Text
                    Rep_Gen_DiscTextBox.Text = Sell_Ist_DiscTextBox.Text
                    Rep_VatTextBox.Text = Sell_TAXTextBox.Text
                    Me.Validate()
                    Report_Tran_TableBindingSource.EndEdit()
                    Me.Report_Tran_TableTableAdapter.Update(Me.DataSet1.Report_Tran_Table)
                    ' Advancing the sales row makes the next pass copy the next sale.
                    Sales_TableBindingSource.MoveNext()

                Next i
                Me.ReportViewer1.RefreshReport()
                Me.ReportViewer2.RefreshReport()
            End If

        Catch ex As Exception
            ' Rows saved before a failure stay in the database.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
