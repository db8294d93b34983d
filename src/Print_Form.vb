''' <summary>
''' Prints a receipt for one invoice from a form. Load fills the dataset, narrows the sales rows to
''' the invoice selected in the invoice-ID binding source, then sizes the form, its footer controls
''' and a custom paper size from the grid's row count, and prints the whole window. Line amounts and
''' the total labels are computed separately, in the grid's DataBindingComplete handler.
''' </summary>
Public Class Print_Form

    Private Sub Print_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'print invoice data list
            Me.Sales_TableTableAdapter.Fill(Me.DataSet1.Sales_Table)
            Me.Sales_InvIDTableAdapter.Fill(Me.DataSet1.Sales_InvID)
            Me.Owner_TableTableAdapter.Fill(Me.DataSet1.Owner_Table)

            'find invoice id
            Dim drv As DataRowView = Me.Sales_InvIDBindingSource.Current
            ' When the invoice-ID source has no rows, Current returns Nothing and this access
            ' throws; the catch shows the message and nothing is printed.
            Dim invid As Integer = drv.Item("Sell_Inv_ID")
            ' The refill replaces the whole sales table with only this invoice's rows, so the grid
            ' and its totals cover one bill.
            Me.Sales_TableTableAdapter.FillBy_InvID(Me.DataSet1.Sales_Table, invid)


            'thank you
            If My.Settings.Rep_Foot_Thenkyou = "Yes" Then
                ' Only the exact text "Yes" in the setting shows the line; any other value hides
                ' it.
                Me.Txt_Thank_you.Visible = True
            Else
                Me.Txt_Thank_you.Visible = False
            End If


            'date
            Me.Lbl_Date.Text = "Date: " & Format(Date.Today, "d-MMM-yyy")


            'print form size
            Dim rowcount As Integer
            rowcount = Me.DataGridView1.RowCount
            ' Each row is given 26 pixels. For example, 4 rows make a grid 104 high, so the footer
            ' controls sit from 249 down and the form becomes 351 high.
            Me.DataGridView1.Size = New Point(216, rowcount * 26)
            Me.Txt_Discount.Location = New Point(10, Me.DataGridView1.Size.Height + 145)
            Me.Txt_Total.Location = New Point(106, Me.DataGridView1.Size.Height + 145)
            Me.Txt_Vat.Location = New Point(10, Me.DataGridView1.Size.Height + 158)
            Me.Txt_Sub_Total.Location = New Point(78, Me.DataGridView1.Size.Height + 158)
            Me.Lbl_OW_Rep_Footer.Location = New Point(10, Me.DataGridView1.Size.Height + 174)
            Me.Txt_Thank_you.Location = New Point(10, Me.DataGridView1.Size.Height + 194)
            Me.LineShape3.X1 = 10
            Me.LineShape3.X2 = 216
            Me.LineShape3.Y1 = Me.DataGridView1.Size.Height + 137
            Me.LineShape3.Y2 = Me.DataGridView1.Size.Height + 137
            Me.Size = New Point(240, (Me.DataGridView1.Size.Height + 247))

            'print form
            Dim ps As Drawing.Printing.PaperSize
            ' Zero margins let the captured window start at the paper edge.
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Bottom = 0
            ' PaperSize is in hundredths of an inch, so the page is 2.4 inches wide and 230 units
            ' taller than the grid.
            ps = New Drawing.Printing.PaperSize("Custom", 240, Me.DataGridView1.Size.Height + 230)
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.PaperSize = ps
            ' FullWindow captures the form including its frame.
            Me.PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView1_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        Try

            'calculate in grid
            Dim Qty As Decimal = 0
            Dim Price As Decimal = 0
            Dim Dis As Decimal = 0
            Dim Tax As Decimal = 0
            Dim Ist_Disc As Decimal = 0
            Dim Amount As Decimal = 0
            Dim Total As Decimal = 0
            Dim TB_No As String = ""
            Dim InvID As String = ""
            Dim Cus_Name As String = ""
            Dim Cus_Info As String = ""

            For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                ' Columns are read by index: 1 is quantity, 2 is price, 4 to 6 are summed as
                ' discount, tax and a second discount, and 7 to 10 are text fields. A value that
                ' cannot convert throws, and the catch reports it.
                Qty = Convert.ToDecimal(Me.DataGridView1.Rows(i).Cells(1).Value)
                Price = Convert.ToDecimal(Me.DataGridView1.Rows(i).Cells(2).Value)
                Dis = Dis + Convert.ToDecimal(Me.DataGridView1.Rows(i).Cells(4).Value)
                Tax = Tax + Convert.ToDecimal(Me.DataGridView1.Rows(i).Cells(5).Value)
                Ist_Disc = Ist_Disc + Convert.ToDecimal(Me.DataGridView1.Rows(i).Cells(6).Value)
                Amount = Price * Qty
                ' Column 3 is overwritten with price times quantity, so any stored amount is
                ' ignored.
                Me.DataGridView1.Rows(i).Cells(3).Value = Amount
                Total = Total + Convert.ToDecimal(Me.DataGridView1.Rows(i).Cells(3).Value)
                ' These four fields are overwritten on each row, so the labels show the last row's
                ' values. An empty grid leaves them blank and every total at 0.
                TB_No = Convert.ToString(Me.DataGridView1.Rows(i).Cells(7).Value)
                InvID = Convert.ToString(Me.DataGridView1.Rows(i).Cells(8).Value)
                Cus_Name = Convert.ToString(Me.DataGridView1.Rows(i).Cells(9).Value)
                Cus_Info = Convert.ToString(Me.DataGridView1.Rows(i).Cells(10).Value)
            Next

            ' The "N" format adds group separators and two decimals for the current culture.
            Me.Txt_Total.Text = "Total: " & Format(Total, "N")
            Me.Txt_Discount.Text = "Discount: " & Format(Dis + Ist_Disc, "N")
            Me.Txt_Vat.Text = "Vat: " & Format(Tax, "N")
            ' Example: Total 500, Dis 20, Ist_Disc 10, Tax 30 gives 500.
            Me.Txt_Sub_Total.Text = "Sub To: " & Format(Total - Dis - Ist_Disc + Tax, "N")
            Me.Lbl_Table_No.Text = "TB No:" & TB_No
            Me.Sell_Inv_IDLabel1.Text = "Bill No:" & InvID
            Me.Lbl_Cus_Name.Text = Cus_Name
            Me.Lbl_Cus_Info.Text = Cus_Info
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
