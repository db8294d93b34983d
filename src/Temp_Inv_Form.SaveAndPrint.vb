' Saves the open invoice's sales lines, prints the invoice through one of two report viewers, and
' moves keyboard focus across the entry boxes. SaveInvoice writes customer details, line totals,
' discounts and VAT into each bound row, sends the table to the database and reloads the summary
' tables. Both the Save button and the Save-and-Print button call it, but only for the admin and
' master roles. Save-and-Print then loads the report data for the invoice id, sets the report
' parameters, refreshes a viewer and leaves "Print" in TextBox1; that viewer's RenderingComplete
' handler reads the flag, opens the print dialog and clears it. The key handlers move focus from
' mobile to name to info, then to the table number or item code, and the item code box stays
' disabled while the table number is empty.
Imports System.Data.Sql
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports Microsoft.Reporting.WinForms
Imports Restaurant_Master_Pro.Temp_Inv_Form

Partial Public Class Temp_Inv_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recalculates customer data, discounts and VAT on every line of the open invoice and saves
    ''' them, as Save and Save and Print do for admin and master. False when the grid is empty.
    ''' </summary>
    Private Function SaveInvoice() As Boolean
        ' An empty grid means there is nothing to save, and Button1_Click treats False as a reason
        ' to stop before printing.
        If Sales_TableDataGridView.RowCount() = 0 Then
            Return False
        End If


        ' The row count divides the whole-invoice discount below, so each line carries an equal
        ' share of it.
        Dim C_Num As Integer = Sales_TableDataGridView.RowCount


        Dim Cus_Mob As String
        Dim C_Name As String
        Dim Cus_Info As String


        Dim Discount As Decimal = Nothing
        ' Nothing for a Decimal is 0, so an empty discount box gives every line a zero share.
        ' Otherwise Val reads the leading number of the text and splits it across the rows: a
        ' discount of 30 over 3 rows gives 10 per row.
        If Txt_Ins_Discount.Text = "" Then
            Discount = Nothing
        Else
            Dim iteminsdisc As Decimal = Nothing
            iteminsdisc = Val(Txt_Ins_Discount.Text)
            Discount = iteminsdisc / C_Num
        End If
        ' Mobile and info are saved only when a name is entered. With no name, all three fields
        ' are written as empty strings even if the other boxes hold text.
        If Txt_Cus_Name.Text = "" Then
            C_Name = ""
            Cus_Mob = ""
            Cus_Info = ""
        Else
            C_Name = Txt_Cus_Name.Text
            Cus_Mob = Txt_Cus_Mob.Text
            Cus_Info = Txt_Cus_Info.Text
        End If


        ' The loop walks the binding source by position rather than by index, so it must start at
        ' the first row and advance exactly once per pass; Current is the row being edited.
        Sales_TableBindingSource.MoveFirst()

        For Y = 0 To Sales_TableBindingSource.Count - 1
            Dim rowView As DataRowView = CType(Sales_TableBindingSource.Current, DataRowView)
            rowView.Item("Sell_Cus_Mob") = Cus_Mob
            rowView.Item("Sell_Cus_Name") = C_Name
            rowView.Item("Sell_Cus_Info") = Cus_Info
            rowView.Item("Sell_Pay_Method") = ComboPay_Method.Text
            ' Each row stores its equal share of the invoice discount, and that share also lowers
            ' the VAT base below.
            rowView.Item("Sell_Ist_Disc") = Discount

            Dim unitprice As Decimal = rowView.Item("Sell_Price")
            Dim unitqty As Integer = rowView.Item("Sell_Qty")
            Dim totalprice As Decimal = Nothing

            totalprice = unitprice * unitqty
            ' Sell_Totals is the gross line amount, before either discount is taken off.
            rowView.Item("Sell_Totals") = totalprice

            Dim Sellsoriginalprice As Decimal = Nothing

            ' A percentage of 0 clears any earlier line discount. Otherwise the discount is gross
            ' times percentage over 100: price 50, qty 2 and 10 percent give 100 × 10 / 100 = 10.
            If rowView.Item("Sell_Dis_Percentage") = 0 Then
                rowView.Item("Sell_Discount") = 0
            Else

                Dim unitprice2 As Decimal = rowView.Item("Sell_Price")
                Dim unitqty2 As Integer = rowView.Item("Sell_Qty")
                Sellsoriginalprice = unitprice2 * unitqty2

                Dim newdiscountprice1 As Decimal = Nothing
                Dim Post_Sale_Dis As Decimal = Nothing
                Dim Dis_Percentage As Decimal = rowView.Item("Sell_Dis_Percentage")
                newdiscountprice1 = Sellsoriginalprice * Dis_Percentage
                Post_Sale_Dis = newdiscountprice1 / 100
                rowView.Item("Sell_Discount") = Post_Sale_Dis

            End If

            ' VAT is charged on the line after both its own discount and its share of the invoice
            ' discount. Gross 100, line discount 10, share 10 and a Vat_Amo of 5 give (100 − 10 −
            ' 10) × 5 / 100 = 4. When the Vats setting is not "Yes", the tax is stored as 0.
            If My.Settings.Vats = "Yes" Then

                Dim saleprice As Decimal = rowView.Item("Sell_Price")
                Dim saleqty As Integer = rowView.Item("Sell_Qty")
                Sellsoriginalprice = saleprice * saleqty

                Dim Discount_item As Decimal = rowView.Item("Sell_Discount")
                Sellsoriginalprice = (Sellsoriginalprice - Discount_item) - Discount

                Dim taxmoneyprice As Decimal = Nothing
                Dim taxmoneysell As Decimal = Nothing
                Dim taxpricetaka As Decimal = My.Settings.Vat_Amo
                taxmoneyprice = Sellsoriginalprice * taxpricetaka
                taxmoneysell = taxmoneyprice / 100
                rowView.Item("Sell_TAX") = taxmoneysell

            Else
                rowView.Item("Sell_TAX") = 0
            End If
            ' Stamps each row with the InputerID setting.
            rowView.Item("Sell_Inputer") = My.Settings.InputerID


            Sales_TableBindingSource.MoveNext()
        Next
        ' Validate and EndEdit commit the edit still pending on the current row. Without them the
        ' last change might not reach the DataTable before Update writes it to the database.
        Me.Validate()
        Sales_TableBindingSource.EndEdit()

        Sales_TableTableAdapter.Update(MainDataSet.Sales_Table)

        ' After the write, the customer and sums tables are reloaded so controls bound to them
        ' show the saved figures. The final FillBy narrows Sales_Sums to the current invoice id.
        Sales_All_CustTableAdapter.Fill(Me.MainDataSet.Sales_All_Cust)

        Sales_SumsTableAdapter.Fill(Me.MainDataSet.Sales_Sums)

        Sales_SumsTableAdapter.FillBy(Me.MainDataSet.Sales_Sums, Sell_Inv_IDTextBox.Text)
        Return True
    End Function

    ''' <summary>
    ''' Only admin and master can save; for other roles the click has no effect. Any error from the
    ''' save or the database is shown in a message box.
    ''' </summary>
    Private Sub Btn_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Save.Click
        Try
            If My.Settings.U_role = "admin" Or My.Settings.U_role = "master" Then SaveInvoice()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For admin and master, saves the invoice and then prints it. Other roles skip the save and
    ''' print whatever is already stored for this invoice id.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            If My.Settings.U_role = "admin" Or My.Settings.U_role = "master" Then
                ' A False result from an empty grid stops the handler before any report is loaded.
                If Not SaveInvoice() Then Return

                If Sell_Inv_IDTextBox1.Text = "" Then
                    Return
                End If

                ' The invoice id being printed is kept in the PIID setting.
                My.Settings.PIID = Sell_Inv_IDTextBox1.Text

                ' The Rep_Print setting picks the layout. "Normals" uses ReportViewer1 with the
                ' vendor, personal-ad and optional in-charge parameters. Any other value uses
                ' ReportViewer2 with only the amount-in-words and vendor parameters.
                If My.Settings.Rep_Print = "Normals" Then
                    Me.Sales_TotalsTableAdapter.Fill(Me.DataSet1.Sales_Totals)
                    Me.Sales_ReportTableAdapter.Fill(Me.DataSet1.Sales_Report)
                    ' The full Fill runs first, and then the FillBy_InvID query loads this
                    ' invoice's rows for the report.
                    Me.Sales_ReportTableAdapter.FillBy_InvID(Me.DataSet1.Sales_Report, Sell_Inv_IDTextBox1.Text)
                    Me.Sales_TotalsTableAdapter.FillBy(Me.DataSet1.Sales_Totals, Sell_Inv_IDTextBox1.Text)
                    ' CLng rounds the grand total to a whole number before it is written out in
                    ' words, using banker's rounding: 120.5 becomes 120 and 121.5 becomes 122. A
                    ' non-numeric total makes CDbl throw, which lands in the Catch.
                    txtResult.Text = NumberToWords(CLng(CDbl(Grand_TotalTextBox.Text)))

                    Dim ReportParameter1 As New ReportParameter("ReportParameter1", txtResult.Text)
                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter1})

                    If My.Settings.Remove_Vendor_ads = "No" Then
                        Dim ReportParameter3 As New ReportParameter("VendorParameter", "Develop by: Sample Vendor Ltd, www.samplevendor.example")
                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter3})
                    Else
                        Dim ReportParameter3 As New ReportParameter("VendorParameter", "")
                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter3})
                    End If
                    Dim ReportParameter2 As New ReportParameter("Personal_ads", My.Settings.Rep_web_ads)
                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter2})

                    If My.Settings.Show_inCherge = "Yes" Then
                        ' The dashes and "In Charge" are joined by a line feed and carriage
                        ' return, so a signature line prints above the label.
                        Dim incharge As String = "----------------------------------" + vbLf & vbCr + "In Charge"
                        Dim ReportParameter5 As New ReportParameter("In_Charge_Parameter", incharge)
                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter5})
                    End If
                    Me.ReportViewer1.RefreshReport()
                    ' Marks this render as one to print; the viewer's RenderingComplete handler
                    ' acts on the flag.
                    TextBox1.Text = "Print"
                Else


                    Me.Sales_TotalsTableAdapter.Fill(Me.DataSet1.Sales_Totals)
                    Me.Sales_ReportTableAdapter.Fill(Me.DataSet1.Sales_Report)
                    Me.Sales_ReportTableAdapter.FillBy_InvID(Me.DataSet1.Sales_Report, Sell_Inv_IDTextBox1.Text)
                    Me.Sales_TotalsTableAdapter.FillBy(Me.DataSet1.Sales_Totals, Sell_Inv_IDTextBox1.Text)
                    txtResult.Text = NumberToWords(CLng(CDbl(Grand_TotalTextBox.Text)))

                    Dim ReportParameter1 As New ReportParameter("ReportParameter1", txtResult.Text)
                    Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {ReportParameter1})

                    If My.Settings.Remove_Vendor_ads = "No" Then
                        Dim ReportParameter3 As New ReportParameter("VendorParameter", "Develop by: Sample Vendor Ltd, www.samplevendor.example")
                        Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {ReportParameter3})
                    Else
                        ' When vendor text is turned off, this layout receives a placeholder of
                        ' dots rather than an empty string.
                        Dim ReportParameter3 As New ReportParameter("VendorParameter", "... ... ...")
                        Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {ReportParameter3})
                    End If

                    Me.ReportViewer2.RefreshReport()
                    TextBox1.Text = "Print"
                End If

            Else

                ' Non-admin path: nothing is saved, and the same report steps run on the data
                ' already stored for this invoice id.
                If Sell_Inv_IDTextBox1.Text = "" Then
                    Return
                End If

                My.Settings.PIID = Sell_Inv_IDTextBox1.Text

                If My.Settings.Rep_Print = "Normals" Then
                    Me.Sales_TotalsTableAdapter.Fill(Me.DataSet1.Sales_Totals)
                    Me.Sales_ReportTableAdapter.Fill(Me.DataSet1.Sales_Report)
                    Me.Sales_ReportTableAdapter.FillBy_InvID(Me.DataSet1.Sales_Report, Sell_Inv_IDTextBox1.Text)
                    Me.Sales_TotalsTableAdapter.FillBy(Me.DataSet1.Sales_Totals, Sell_Inv_IDTextBox1.Text)
                    txtResult.Text = NumberToWords(CLng(CDbl(Grand_TotalTextBox.Text)))

                    Dim ReportParameter1 As New ReportParameter("ReportParameter1", txtResult.Text)
                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter1})

                    If My.Settings.Remove_Vendor_ads = "No" Then
                        Dim ReportParameter3 As New ReportParameter("VendorParameter", "Develop by: Sample Vendor Ltd, www.samplevendor.example")
                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter3})
                    Else
                        Dim ReportParameter3 As New ReportParameter("VendorParameter", "")
                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter3})
                    End If
                    Dim ReportParameter2 As New ReportParameter("Personal_ads", My.Settings.Rep_web_ads)
                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter2})

                    If My.Settings.Show_inCherge = "Yes" Then
                        Dim incharge As String = "----------------------------------" + vbLf & vbCr + "In Charge"
                        Dim ReportParameter5 As New ReportParameter("In_Charge_Parameter", incharge)
                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter5})
                    End If
                    Me.ReportViewer1.RefreshReport()
                    TextBox1.Text = "Print"
                Else
                    Me.Sales_TotalsTableAdapter.Fill(Me.DataSet1.Sales_Totals)
                    Me.Sales_ReportTableAdapter.Fill(Me.DataSet1.Sales_Report)
                    Me.Sales_ReportTableAdapter.FillBy_InvID(Me.DataSet1.Sales_Report, Sell_Inv_IDTextBox1.Text)
                    Me.Sales_TotalsTableAdapter.FillBy(Me.DataSet1.Sales_Totals, Sell_Inv_IDTextBox1.Text)
                    txtResult.Text = NumberToWords(CLng(CDbl(Grand_TotalTextBox.Text)))

                    Dim ReportParameter1 As New ReportParameter("ReportParameter1", txtResult.Text)
                    Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {ReportParameter1})

                    If My.Settings.Remove_Vendor_ads = "No" Then
                        Dim ReportParameter3 As New ReportParameter("VendorParameter", "Develop by: Sample Vendor Ltd, www.samplevendor.example")
                        Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {ReportParameter3})
                    Else
                        Dim ReportParameter3 As New ReportParameter("VendorParameter", "... ... ...")
                        Me.ReportViewer2.LocalReport.SetParameters(New ReportParameter() {ReportParameter3})
                    End If

                    Me.ReportViewer2.RefreshReport()
                    TextBox1.Text = "Print"
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Runs after every render but opens the print dialog only when Button1 has set the flag.
    ''' Clearing the flag afterwards keeps later refreshes from prompting again.
    ''' </summary>
    Private Sub ReportViewer2_RenderingComplete(sender As System.Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer2.RenderingComplete
        Try
            If TextBox1.Text = "Print" Then
                ReportViewer2.PrintDialog()
                TextBox1.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Mirrors the ReportViewer2 handler for the Normals layout: it prints once per flag and then
    ''' clears the flag.
    ''' </summary>
    Private Sub ReportViewer1_RenderingComplete(sender As System.Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer1.RenderingComplete
        Try
            If TextBox1.Text = "Print" Then
                ReportViewer1.PrintDialog()
                TextBox1.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Txt_Table_No_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Table_No.TextChanged
        Try
            If Txt_Table_No.Text = "" Then
                ' Setting a dummy value and then clearing it guarantees the item code text
                ' actually changes. Its TextChanged event therefore fires even when the box was
                ' already empty.
                Txt_Ent_Item_Code.Text = "1a"
                Txt_Ent_Item_Code.Text = ""
                ' Item codes can't be entered until a table number exists.
                Txt_Ent_Item_Code.Enabled = False
            Else
                Txt_Ent_Item_Code.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Txt_Table_No_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Table_No.KeyDown
        Try
            ' Down arrow jumps to the grid. Enter moves on to the item code, or keeps focus here
            ' while the table number is empty.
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

    Private Sub Txt_Ent_Item_Code_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Ent_Item_Code.KeyDown
        Try

            If e.KeyCode = Keys.Down Then
                Sales_TableDataGridView.Focus()
            ElseIf e.KeyCode = Keys.Enter Then
                ' Enter goes to the quantity box only when a table number is set. Otherwise focus
                ' returns to the table number, because the item code box is disabled then.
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

    Private Sub Txt_Cus_Name_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Cus_Name.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Txt_Cus_Name.Text = "" Then
                ' An empty name on Enter collapses GroupBox3 to 207 by 57 and returns to order
                ' entry. A typed name moves on to the info box.
                GroupBox3.Size = New System.Drawing.Point(207, 57)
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

    Private Sub Txt_Cus_Mob_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Cus_Mob.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Mobile is the first customer box. An empty value collapses the group and returns to
            ' order entry; a typed one moves to the name.
            If Txt_Cus_Mob.Text = "" Then
                GroupBox3.Size = New System.Drawing.Point(207, 57)

                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                Else
                    Txt_Ent_Item_Code.Focus()
                End If
            Else
                Txt_Cus_Name.Focus()
            End If
        End If
    End Sub
    Private Sub Txt_Cus_Info_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Cus_Info.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Info is the last customer box, so Enter always collapses the group and returns to
            ' order entry.
            GroupBox3.Size = New System.Drawing.Point(207, 57)

            If Txt_Table_No.Text = "" Then
                Txt_Table_No.Focus()
            Else
                Txt_Ent_Item_Code.Focus()
            End If
        End If
    End Sub

End Class
