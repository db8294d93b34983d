' Prints a receipt for the most recent sales invoice. On load, the form reads the invoice ID from
' the current row of the invoice-ID source and loads that invoice's sales rows into the grid. It
' then sizes the grid by row count, moves the totals, footer and separator line below it, and
' prints the form's client area on paper sized to the form. The data-binding handler works out
' each row's amount and the totals, discount, VAT and sub-total text.
Imports Microsoft.VisualBasic.PowerPacks.Printing

Public Class Form2
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try

            Sales_TableTableAdapter.Fill(Me.DataSet1.Sales_Table)
            Sales_InvIDTableAdapter.Fill(Me.DataSet1.Sales_InvID)
            Owner_TableTableAdapter.Fill(Me.DataSet1.Owner_Table)

            Dim Rview_inv As DataRowView
            Dim Inv_ID As Integer
            Dim Rows_Count As Integer

            'Max_InvID Bind
            Rview_inv = Sales_InvIDBindingSource.Current
            ' The invoice shown is the one in the binding source's current row. If there is no
            ' row, this throws, and the message box appears instead of a print.
            Inv_ID = Rview_inv.Item("Sell_Inv_ID")
            'Report Table Bind.
            Sales_TableTableAdapter.FillBy_InvID(Me.DataSet1.Sales_Table, Inv_ID)
            ' End Bind.

            If My.Settings.Rep_Foot_Thenkyou = "Yes" Then
                Txt_Thank_you.Visible = True
            Else
                Txt_Thank_you.Visible = False
            End If
            ' The "d-MMM-yyy" pattern gives a short month name and a four-digit year.
            Lbl_Date.Text = "Date: " + Format(Date.Today, "d-MMM-yyy")


            ' Get Sales Table No. Of Rows. 
            Rows_Count = DataGridView1.RowCount

            ' Calculate Form2 Size and Text Control Location. 
            DataGridView1.Size = New Point(216, Rows_Count * 26) ' DataGridView1 Size Calculate.
            ' Every row is 26 px high. With 5 rows the grid is 130 high, so discount and total sit
            ' at 254, VAT and sub-total at 268, and the form is 350 high.
            Txt_Discount.Location = New Point(10, DataGridView1.Size.Height + 124)
            Txt_Total.Location = New Point(106, DataGridView1.Size.Height + 124)
            Txt_Vat.Location = New Point(10, DataGridView1.Size.Height + 138)
            Txt_Sub_Total.Location = New Point(78, DataGridView1.Size.Height + 138)
            Lbl_OW_Rep_Footer.Location = New Point(10, DataGridView1.Size.Height + 154)
            Txt_Thank_you.Location = New Point(10, DataGridView1.Size.Height + 174)
            ' The separator runs 4 px above the discount and total row, across the grid's width.
            LineShape3.X1 = 10 : LineShape3.X2 = 216 : LineShape3.Y1 = DataGridView1.Size.Height + 120 : LineShape3.Y2 = DataGridView1.Size.Height + 120
            Me.Size = New Point(240, DataGridView1.Size.Height + 220)

            'Print Command
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Bottom = 0

            ' The page is as big as the form, 240 wide by grid height plus 220, in the hundredths
            ' of an inch that PaperSize uses. So the receipt's length grows with its rows.
            Dim mysize As New System.Drawing.Printing.PaperSize("Custom", 240, DataGridView1.Size.Height + 220)
            PrintForm1.PrinterSettings.DefaultPageSettings.PaperSize = mysize
            ' ClientAreaOnly leaves out the title bar and borders.
            PrintForm1.Print(Me, PrintForm.PrintOption.ClientAreaOnly)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    'This Function DataGridView1_DataBindingComplete is for the calculation of Gridview rows values.
    Private Sub DataGridView1_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        Try
            ' Nothing for a Decimal is zero, so every total starts at zero each time binding
            ' completes.
            Dim qty As Decimal = Nothing
            Dim Price As Decimal = Nothing
            Dim Tot_Disc As Decimal = Nothing
            Dim Tot_Vat As Decimal = Nothing
            Dim Dis1 As Decimal = Nothing
            Dim amount As Decimal = Nothing
            Dim Total As Decimal = Nothing
            ' Assigning values to the Variable Form Gridview Cell. 
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Cell 1 holds quantity and cell 2 holds price. Cells 4 and 6 hold the two
                ' discounts and cell 5 holds VAT.
                qty = Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value)
                Price = Convert.ToDecimal(DataGridView1.Rows(i).Cells(2).Value)
                Tot_Disc += Convert.ToDecimal(DataGridView1.Rows(i).Cells(4).Value)
                Tot_Vat += Convert.ToDecimal(DataGridView1.Rows(i).Cells(5).Value)
                Dis1 += Convert.ToDecimal(DataGridView1.Rows(i).Cells(6).Value)

                amount = Price * qty
                ' The amount is written into cell 3 and read back to add to the total.
                DataGridView1.Rows(i).Cells(3).Value = amount ' Calculate Amount and Assign to amount Variable 
                Total += Convert.ToDecimal(DataGridView1.Rows(i).Cells(3).Value) ' Add All Gridview Cells in Total Variable 
            Next
            'TextBox Values Calculation
            Txt_Total.Text = "Total: " + Format(Total, "N")
            Txt_Discount.Text = "Discount: " + Format(Tot_Disc + Dis1, "N")
            Txt_Vat.Text = "Vat: " + Format(Tot_Vat, "N")
            ' With a total of 100, discounts of 5 and 2, and VAT of 10, the sub-total is 100 − 5 −
            ' 2 + 10 = 103.
            Txt_Sub_Total.Text = "Sub total: " + Format(Total - Tot_Disc - Dis1 + Tot_Vat, "N")

            ' End TextBox Calculation
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
