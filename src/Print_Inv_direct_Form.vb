''' <summary>
''' Loads the owner and sales report tables into the shared dataset, then sets the report viewer's
''' local report parameters from user settings. The vendor credit parameter gets one of two fixed
''' texts, and the personal ads text is passed straight through. An in-charge signature line is
''' added only when its setting is exactly "Yes". Refreshing comes last so the report renders with
''' the filled data and every parameter.
''' </summary>
Public Class Print_Inv_direct_Form

    Private Sub Print_Inv_direct_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Owner_TableTableAdapter.Fill(Me.DataSet1.Owner_Table)
        Me.Sales_ReportTableAdapter.Fill(Me.DataSet1.Sales_Report)

        '----------------- This code for vendor and ther ads----------------------


        If My.Settings.Remove_Vendor_ads = "No" Then

            ' Reached only when the setting equals "No" exactly; any other value, including blank,
            ' takes the placeholder text below.
            Dim p_remove_vendor As New Microsoft.Reporting.WinForms.ReportParameter("VendorParameter", "Develop by: Sample Soft Ltd, www.samplesoft.example")
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {p_remove_vendor})
        Else
            Dim p_remove_vendor As New Microsoft.Reporting.WinForms.ReportParameter("VendorParameter", "... ... ...")
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {p_remove_vendor})
        End If

        Dim p_personal_ads As New Microsoft.Reporting.WinForms.ReportParameter("Personal_ads", My.Settings.Rep_web_ads)
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {p_personal_ads})

        If My.Settings.Show_inCherge = "Yes" Then

            Dim incharge As String
            Dim p_incharge As Microsoft.Reporting.WinForms.ReportParameter

            ' The line feed and carriage return put the label on its own line beneath the rule.
            incharge = "--------------------------------------" & vbLf & vbCr _
            & "In Charge"

            p_incharge = New Microsoft.Reporting.WinForms.ReportParameter("In_Charge_Parameter", incharge)
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {p_incharge})

        End If

        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
