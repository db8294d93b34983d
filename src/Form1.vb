''' <summary>
''' Builds and prints a receipt-sized sales bill. On load it fills the data set, reloads the sales
''' rows for the invoice stored in the PIID setting, then sizes the grid by row count. It stacks the
''' totals, footer and line below the grid and sets a matching custom paper size before printing the
''' whole window. Each time the grid finishes binding, the second handler recomputes each line
''' amount and writes the totals into the labels. These totals are ready before printing because the
''' fills that bind the grid run first.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.Sales_TableTableAdapter.Fill(Me.DataSet1.Sales_Table)
            Me.Sales_InvIDTableAdapter.Fill(Me.DataSet1.Sales_InvID)
            Me.Owner_TableTableAdapter.Fill(Me.DataSet1.Owner_Table)
            Dim myView As DataRowView = Sales_InvIDBindingSource.Current
            Dim InvID As Integer = myView("Sell_Inv_ID")
            ' Refills Sales_Table with only the rows of the saved invoice, so the grid rebinds and
            ' the totals handler runs again for this bill.
            Me.Sales_TableTableAdapter.FillBy_InvID(Me.DataSet1.Sales_Table, My.Settings.PIID)

            If My.Settings.Rep_Foot_Thenkyou = "Yes" Then
                Txt_Thank_you.Visible = True
            Else
                Txt_Thank_you.Visible = False
            End If
            Lbl_Date.Text = "Date: " & Format(Date.Today, "d-MMM-yyy")
            Dim rowcount As Integer = DataGridView1.RowCount
            ' The height grows 26 pixels per row at a fixed width of 216. For example, 4 rows give
            ' 104, so the totals sit at 228 and 242, the footer at 258 and the thank-you text at
            ' 278.
            DataGridView1.Size = New Point(216, rowcount * 26)
            Txt_Discount.Location = New Point(10, DataGridView1.Size.Height + 124)
            Txt_Total.Location = New Point(106, DataGridView1.Size.Height + 124)
            Txt_Vat.Location = New Point(10, DataGridView1.Size.Height + 138)
            Txt_Sub_Total.Location = New Point(78, DataGridView1.Size.Height + 138)
            Lbl_OW_Rep_Footer.Location = New Point(10, DataGridView1.Size.Height + 154)
            Txt_Thank_you.Location = New Point(10, DataGridView1.Size.Height + 174)
            LineShape3.X1 = 10
            LineShape3.X2 = 216
            LineShape3.Y1 = DataGridView1.Size.Height + 120
            LineShape3.Y2 = DataGridView1.Size.Height + 120
            ' The form is 220 pixels taller than the grid, so 4 rows give a 324-high window. The
            ' paper below uses the same numbers.
            Me.Size = New Point(240, DataGridView1.Size.Height + 220)
            'Clear all printer setting
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Bottom = 0

            ' PaperSize takes hundredths of an inch, so the page is 2.4 inches wide and its height
            ' follows the grid.
            Dim mysize As New System.Drawing.Printing.PaperSize("Custom", 240, DataGridView1.Size.Height + 220)
            PrintForm1.PrinterSettings.DefaultPageSettings.PaperSize = mysize
            ' The form is shown and drawn first, so the capture holds the whole bill.
            Me.Show()
            Me.Refresh()
            PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
        Catch ex As Exception
            ' Any failure during load or printing ends in a message box, and nothing is printed.
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub DataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        Try
            Dim Qty_ As Decimal = 0
            Dim Sell_Price_ As Decimal = 0
            Dim T_Ist_Disc_ As Decimal = 0
            Dim T_Vat_ As Decimal = 0
            Dim T_Dis_ As Decimal = 0
            Dim Amount_ As Decimal = 0
            Dim T_Amount As Decimal = 0
            ' Cells are read by position: 1 is quantity, 2 is price, 3 is the line amount, 4 and 6
            ' are discounts and 5 is VAT.
            For i = 0 To DataGridView1.Rows.Count - 1

                Qty_ = Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value)
                Sell_Price_ = Convert.ToDecimal(DataGridView1.Rows(i).Cells(2).Value)
                T_Dis_ = T_Dis_ + Convert.ToDecimal(DataGridView1.Rows(i).Cells(4).Value)
                T_Vat_ = T_Vat_ + Convert.ToDecimal(DataGridView1.Rows(i).Cells(5).Value)
                T_Ist_Disc_ = T_Ist_Disc_ + Convert.ToDecimal(DataGridView1.Rows(i).Cells(6).Value)
                Amount_ = Sell_Price_ * Qty_
                ' The line amount is written into cell 3 and then read back to add it to the
                ' total.
                DataGridView1.Rows(i).Cells(3).Value = Amount_
                T_Amount = T_Amount + Convert.ToDecimal(DataGridView1.Rows(i).Cells(3).Value)
            Next

            Txt_Total.Text = "Total: " & Format(T_Amount, "N")
            Txt_Discount.Text = "Discount: " & Format(T_Dis_ + T_Ist_Disc_, "N")
            Txt_Vat.Text = "Vat: " & Format(T_Vat_, "N")
            ' Sub total is total minus both discounts plus VAT. For example, 100 − 5 − 5 + 15
            ' gives 105.
            Txt_Sub_Total.Text = "Sub total: " & Format((T_Amount - T_Dis_ - T_Ist_Disc_) + T_Vat_, "N")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        
    End Sub
End Class
