''' <summary>
''' Fills a customer list and sales rows into one dataset and shows them in a report viewer, then
''' lets the button reload sales for the combo box's selected value; any error appears only as a
''' message box.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Customers are loaded before sales.
            Me.Sales_All_CustomersTableAdapter.Fill(Me.DataSet1.Sales_All_Customers)
            Me.Sales_TableTableAdapter.Fill(Me.DataSet1.Sales_Table)

            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
       
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' Only the sales table is refilled; customer rows stay as loaded at startup.
            Sales_TableTableAdapter.FillBy_Cus_Mob(Me.DataSet1.Sales_Table, CStr(ComboBox1.SelectedValue))
            ' Without this refresh the report keeps showing the previous rows.
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
End Class
