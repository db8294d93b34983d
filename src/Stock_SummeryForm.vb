''' <summary>
''' Rebuilds a per-product stock ledger table when the form loads, then shows a stock summary in a
''' report viewer. The load handler fills four tables and deletes ledger rows. It then writes ledger
''' rows for products (zero quantities), purchase records (purchased quantity) and sales records
''' (sold quantity), saving each change to the database as it goes. The summary is read only after
''' that rebuild. The combo box narrows it to one product, and the button reloads all products.
''' </summary>
Public Class Stock_SummeryForm
    Private Sub Stock_SummeryForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Sales_TableTableAdapter.Fill(Me.DataSet1.Sales_Table)
        Me.Purchase_Product_TableTableAdapter.Fill(Me.DataSet1.Purchase_Product_Table)
        Me.Product_TableTableAdapter.Fill(Me.DataSet1.Product_Table)
        Me.Pur_Non_Pur_TableTableAdapter.Fill(Me.DataSet1.Pur_Non_Pur_Table)
        Try
            Pur_Non_Pur_TableBindingSource.MoveFirst()
            ' The For bound is evaluated once, before the first removal shrinks the count.
            For i As Integer = 0 To Pur_Non_Pur_TableBindingSource.Count - 1
                Pur_Non_Pur_TableBindingSource.RemoveCurrent()
                ' Validate and EndEdit commit pending edits so that Update sends each deletion to
                ' the database straight away.
                Me.Validate()
                Pur_Non_Pur_TableBindingSource.EndEdit()
                Pur_Non_Pur_TableTableAdapter.Update(Me.DataSet1.Pur_Non_Pur_Table)
                Pur_Non_Pur_TableBindingSource.MoveNext()
            Next
            ' An empty product ID means there is nothing to rebuild, but Exit Sub here also skips
            ' the summary fill and report refresh at the end of the handler.
            If ProductIDTextBox.Text = "" Then
                Exit Sub
            End If
            Product_TableBindingSource.MoveFirst()
            For i As Integer = 0 To Product_TableBindingSource.Count - 1
                ' Values are copied from the text boxes of the source being walked, then committed
                ' and saved before that source moves to its next record.
                Pur_Non_Pur_TableBindingSource.AddNew()
                ProIDTextBox.Text = ProductIDTextBox.Text
                ' The Integer 0 is converted to the string "0".
                Pur_QtyTextBox.Text = 0
                Sell_QtyTextBox.Text = 0
                Me.Validate()
                Pur_Non_Pur_TableBindingSource.EndEdit()
                Pur_Non_Pur_TableTableAdapter.Update(Me.DataSet1.Pur_Non_Pur_Table)
                Product_TableBindingSource.MoveNext()
            Next
            ' When no purchase record is shown, no purchase quantities are added to the ledger.
            If PP_ProIDTextBox.Text = "" Then

            Else
                Purchase_Product_TableBindingSource.MoveFirst()
                For i As Integer = 0 To Purchase_Product_TableBindingSource.Count - 1
                    Pur_Non_Pur_TableBindingSource.AddNew()
                    ProIDTextBox.Text = PP_ProIDTextBox.Text
                    Pur_QtyTextBox.Text = PP_QtyTextBox.Text
                    Sell_QtyTextBox.Text = 0
                    Me.Validate()
                    Pur_Non_Pur_TableBindingSource.EndEdit()
                    Pur_Non_Pur_TableTableAdapter.Update(Me.DataSet1.Pur_Non_Pur_Table)
                    Purchase_Product_TableBindingSource.MoveNext()
                Next
            End If
            ' A sale adds its sold quantity with zero purchased, mirroring the purchase loop.
            If Sell_Pro_IDTextBox.Text = "" Then

            Else
                Sales_TableBindingSource.MoveFirst()
                For i As Integer = 0 To Sales_TableBindingSource.Count - 1
                    Pur_Non_Pur_TableBindingSource.AddNew()
                    ProIDTextBox.Text = Sell_Pro_IDTextBox.Text
                    Pur_QtyTextBox.Text = 0
                    Sell_QtyTextBox.Text = Sell_QtyTextBox1.Text
                    Me.Validate()
                    Pur_Non_Pur_TableBindingSource.EndEdit()
                    Pur_Non_Pur_TableTableAdapter.Update(Me.DataSet1.Pur_Non_Pur_Table)
                    Sales_TableBindingSource.MoveNext()
                Next
            End If
        Catch ex As Exception
            ' After an error, the handler still goes on to the summary fill below.
            MessageBox.Show(ex.Message)
        End Try
        ' The summery is read after the rebuild above, so the report shows the new figures.
        Me.Stock_SummeryTableAdapter.Fill(Me.DataSet1.Stock_Summery)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' The selected value is passed as the product filter for the summary query.
            Stock_SummeryTableAdapter.FillBy_ProID(Me.DataSet1.Stock_Summery, ComboBox1.SelectedValue)
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Reloads every product, undoing the combo box filter.
            Me.Stock_SummeryTableAdapter.Fill(Me.DataSet1.Stock_Summery)
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
