' Builds a narrow receipt for one sales invoice and prints it as soon as the form loads. The load
' handler fills the dataset and narrows the sales rows to the invoice ID stored in
' My.Settings.PIID. It then sizes the grid to its rows, moves the totals block below it, and sends
' the whole window to the printer on a page sized to fit. The grid's binding handler works out
' line amounts and totals and writes them into the labels that get printed.
Imports System.Drawing.Printing
Public Class Print_Form2
    Private Sub Print_Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Sales_TableTableAdapter.Fill(Me.DataSet1.Sales_Table)
            Me.Sales_InvIDTableAdapter.Fill(Me.DataSet1.Sales_InvID)
            Me.Owner_TableTableAdapter.Fill(Me.DataSet1.Owner_Table)
            Dim ROWV As DataRowView = Sales_InvIDBindingSource.Current
            Dim ID As Integer = ROWV.Item("Sell_Inv_ID")
            ' Refilling with only the PIID invoice replaces the rows from the full fill above. The
            ' grid then rebinds, so its totals and RowCount reflect just this invoice before the
            ' layout below reads them.
            Me.Sales_TableTableAdapter.FillBy_InvID(Me.DataSet1.Sales_Table, My.Settings.PIID)

            If My.Settings.Rep_Foot_Thenkyou = "Yes" Then
                Txt_Thank_you.Visible = True
            Else
                Txt_Thank_you.Visible = False
            End If

            Lbl_Date.Text = "Date: " & Format(Date.Today, "d-MMM-yyy")

            Dim rc As Integer = DataGridView1.RowCount
            ' Each row gets 26 pixels, so three rows give a 78-pixel grid. Every footer item is
            ' then placed at a fixed offset under that height; for example, Total sits at 78 + 145
            ' = 223.
            DataGridView1.Size = New Point(216, rc * 26)
            Txt_Discount.Location = New Point(10, DataGridView1.Size.Height + 145)
            Txt_Total.Location = New Point(106, DataGridView1.Size.Height + 145)
            Txt_Vat.Location = New Point(10, DataGridView1.Size.Height + 158)
            Txt_Sub_Total.Location = New Point(78, DataGridView1.Size.Height + 158)
            Lbl_OW_Rep_Footer.Location = New Point(10, DataGridView1.Size.Height + 174)
            Txt_Thank_you.Location = New Point(10, DataGridView1.Size.Height + 194)
            LineShape3.X1 = 10
            LineShape3.X2 = 216
            LineShape3.Y1 = DataGridView1.Size.Height + 137
            LineShape3.Y2 = DataGridView1.Size.Height + 137
            ' The form is 247 pixels taller than the grid, so three rows make it 325 tall.
            Me.Size = New Point(240, DataGridView1.Size.Height + 247)


            ' Zero margins let the 240-wide form use the full paper width.
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Bottom = 0
            ' The paper height follows the grid, in hundredths of an inch: three rows give 78 +
            ' 230 = 308.
            Dim PS As New PaperSize("Custom", 240, DataGridView1.Size.Height + 230)
            PrintForm1.PrinterSettings.DefaultPageSettings.PaperSize = PS
            PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        Try
            Dim Pri As Decimal = 0
            Dim Qty As Decimal = 0
            Dim Disc As Decimal = 0
            Dim Tax As Decimal = 0
            Dim Ist_Disc As Decimal = 0
            Dim Amnt As Decimal = 0
            Dim Tot_Amnt As Decimal = 0

            Dim Table_No As String = ""
            Dim Inv_ID As String = ""
            Dim Cus_Name As String = ""
            Dim Cus_Info As String = ""

            ' Column 3 is overwritten with quantity times price and then summed. The discount, tax
            ' and extra discount columns are summed as stored. For the text columns 7 to 10, the
            ' last row's value wins.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Pri = Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value)
                Qty = Convert.ToDecimal(DataGridView1.Rows(i).Cells(2).Value)

                Disc += Convert.ToDecimal(DataGridView1.Rows(i).Cells(4).Value)
                Tax += Convert.ToDecimal(DataGridView1.Rows(i).Cells(5).Value)
                Ist_Disc += Convert.ToDecimal(DataGridView1.Rows(i).Cells(6).Value)

                Amnt = Qty * Pri
                DataGridView1.Rows(i).Cells(3).Value = Amnt

                Tot_Amnt += Convert.ToDecimal(DataGridView1.Rows(i).Cells(3).Value)
                Table_No = Convert.ToString(DataGridView1.Rows(i).Cells(7).Value)
                Inv_ID = Convert.ToString(DataGridView1.Rows(i).Cells(8).Value)
                Cus_Name = Convert.ToString(DataGridView1.Rows(i).Cells(9).Value)
                Cus_Info = Convert.ToString(DataGridView1.Rows(i).Cells(10).Value)
            Next i
            Txt_Total.Text = "Total: " & Format(Tot_Amnt, "N")
            Txt_Discount.Text = "Discount: " & Format(Disc + Ist_Disc, "N")
            Txt_Vat.Text = "Vat: " & Format(Tax, "N")
            ' Sub total is the total minus both discounts plus tax. For example, a total of 100
            ' with discounts of 5 and 2 and tax of 10 gives 103.
            Txt_Sub_Total.Text = "Sub To: " & Format(Tot_Amnt - Disc - Ist_Disc + Tax, "N")
            Lbl_Table_No.Text = "TB No:" & Table_No
            Sell_Inv_IDLabel1.Text = "Bill No:" & Inv_ID
            Lbl_Cus_Name.Text = Cus_Name
            Lbl_Cus_Info.Text = Cus_Info
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


End Class
