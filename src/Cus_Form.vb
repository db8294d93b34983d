''' <summary>
''' On load, fills the sales table from its adapter, then refreshes the report viewer to show it.
''' </summary>
Public Class Cus_Form

    Private Sub Cus_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Sales_TableTableAdapter.Fill(DataSet1.Sales_Table)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
