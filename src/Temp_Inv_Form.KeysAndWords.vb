' Handles the keys that drive sale entry on this form. Enter in the quantity box reads the current
' product and the invoice data in the grid's first row, builds a new Sales_Table row with discount
' and VAT, saves it and refreshes the invoice sums. Delete in the grid removes a line, saves and
' reloads the invoice chosen in ListBox1. The other Enter handlers send focus back to the table
' number or item code box, and OnKeyDown maps Alt or Ctrl letters to buttons and fields.
' NumberToWords spells an amount in taka with crore and lac grouping by passing it down through
' millionstowords, thousandstowords, HundredsToWords, TensToWords, SingleToWord and teens, each of
' which splits off its own place value.
Partial Public Class Temp_Inv_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Down arrow moves to the grid. Enter adds the typed quantity of the product at
    ''' Product_Sell_ViewBindingSource.Current as a new line of the invoice shown in the grid, once
    ''' the table number and item code are both filled.
    ''' </summary>
    Private Sub Txt_Qty_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Qty.KeyDown
        Try
            If e.KeyCode = Keys.Down Then
                Sales_TableDataGridView.Focus()

            End If
            If e.KeyCode = Keys.Enter Then
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                ElseIf Txt_Ent_Item_Code.Text = "" Then
                    Txt_Ent_Item_Code.Focus()
                Else
                    ' Roles other than admin or master leave the handler here with no message, so
                    ' nothing is saved for them.
                    If My.Settings.U_role = "admin" Or My.Settings.U_role = "master" Then
                    Else

                        Exit Sub
                    End If
                    ' With no lines in the grid there is no first row to copy invoice and customer
                    ' data from, so the invoice ID list is reloaded and no line is added.
                    If Sales_TableDataGridView.RowCount = 0 Then
                        Me.Sales_ALL_InvIDTableAdapter.Fill(Me.DataSet1.Sales_ALL_InvID)
                        Exit Sub

                    End If
                    If Txt_Table_No.Text = "" Then
                        Txt_Table_No.Focus()
                    ElseIf Txt_Ent_Item_Code.Text = "" Then
                        Txt_Ent_Item_Code.Focus()
                        Exit Sub
                    End If
                    If Txt_Table_No.Text = "" Then
                        MsgBox("Table No: is empty!", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    ' Only emptiness is checked here. Text that is not a number fails at CDec
                    ' below, after the new row already exists, and the catch then discards that
                    ' row.
                    If Txt_Qty.Text = "" Then
                        MsgBox("Product Qty: is empty!", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    Dim TABLE_VIEW As System.Data.DataRowView
                    Dim ProductID As ULong
                    Dim Product_Code As String
                    Dim Product_Name As String
                    Dim Product_Sell_Price As Decimal
                    Dim Product_Dis As Decimal
                    Dim Inv_ID
                    Dim Cus_Mob
                    Dim Cus_Name
                    Dim Cus_Info
                    Dim Pay_Method
                    Dim Vat_Amo As Decimal


                    ' If the product source has no current item, the reads below fail and the
                    ' catch runs.
                    TABLE_VIEW = Product_Sell_ViewBindingSource.Current
                    ProductID = TABLE_VIEW("ProductID")
                    Product_Code = TABLE_VIEW("Product_Code")
                    Product_Name = TABLE_VIEW("Product_Name")
                    Product_Sell_Price = TABLE_VIEW("Sell_Price")
                    Product_Dis = TABLE_VIEW("Offer_Value")
                    ' Invoice ID, customer mobile, name, info and payment method come from fixed
                    ' cells 14, 10, 11, 12 and 13 of the grid's first row, so the new line joins
                    ' that invoice. Reordering the grid's columns changes what is copied.
                    Inv_ID = Convert.ToString(Sales_TableDataGridView.Rows(0).Cells(14).Value)
                    Cus_Mob = Convert.ToString(Sales_TableDataGridView.Rows(0).Cells(10).Value)
                    Cus_Name = Convert.ToString(Sales_TableDataGridView.Rows(0).Cells(11).Value)
                    Cus_Info = Convert.ToString(Sales_TableDataGridView.Rows(0).Cells(12).Value)
                    Pay_Method = Convert.ToString(Sales_TableDataGridView.Rows(0).Cells(13).Value)
                    ' The grid is detached while the new row is filled and saved, and rebound
                    ' further down. If any step in between throws, the catch drops the unsaved row
                    ' and rebinds the grid.
                    Sales_TableDataGridView.DataSource = Nothing

                    ' AddNew starts a row bound to the Sell_ text boxes, so filling those boxes
                    ' fills the row before EndEdit commits it.
                    Sales_TableBindingSource.AddNew()
                    Sell_Cus_MobTextBox.Text = Cus_Mob
                    Sell_Cus_NameTextBox.Text = Cus_Name
                    Sell_Cus_InfoTextBox.Text = Cus_Info
                    Sell_Pro_IDTextBox.Text = ProductID
                    Sell_PriceTextBox.Text = Product_Sell_Price

                    Dim Totals_Before_Dis_Tax As Decimal


                    ' The quantity is read as the number the box accepted, the same value that is
                    ' saved as the line's quantity. Example: price 250, quantity 3 gives 750.
                    Totals_Before_Dis_Tax = Val(Product_Sell_Price) * CDec(Txt_Qty.Text)

                    Dim Dis_Q1 As Decimal

                    ' Offer_Value is treated as a percentage of the total before discount.
                    ' Example: a total of 750 with offer 10 gives 7500, which the next step
                    ' divides by 100 into a discount of 75.
                    Dis_Q1 = Totals_Before_Dis_Tax * Product_Dis

                    Dim Disc_Q As Decimal

                    Disc_Q = Dis_Q1 / 100

                    ' VAT applies only when the Vats setting is exactly "Yes", and it is charged
                    ' on the total after discount. Example: (750 − 75) × rate 5 / 100 = 33.75.
                    If My.Settings.Vats = "Yes" Then
                        Dim TOTALS_AFTER_DISC As Decimal
                        TOTALS_AFTER_DISC = Totals_Before_Dis_Tax - Disc_Q

                        Vat_Amo = My.Settings.Vat_Amo

                        Dim Tax_By_Rate As Decimal
                        Tax_By_Rate = TOTALS_AFTER_DISC * Vat_Amo

                        Dim tx As Decimal
                        tx = Tax_By_Rate / 100

                        Sell_TAXTextBox.Text = tx
                    Else
                        Sell_TAXTextBox.Text = 0

                    End If

                    ' The row keeps the discount and tax as amounts, the total from before both,
                    ' and the offer as its percentage. The instant discount starts at 0.
                    Sell_DiscountTextBox.Text = Disc_Q
                    Sell_InputerTextBox.Text = My.Settings.InputerID
                    ' Date.Today is turned into text in the current culture's date format before
                    ' the binding reads it.
                    Sell_DateTextBox.Text = Date.Today
                    Sell_Pro_CodeTextBox.Text = Product_Code
                    Sell_Pro_NameTextBox.Text = Product_Name

                    Sell_StatusTextBox.Text = "Sell"
                    Sell_QtyTextBox.Text = CDec(Txt_Qty.Text)
                    Sell_Table_NoTextBox.Text = Txt_Table_No.Text
                    Sell_Pay_MethodTextBox.Text = Pay_Method
                    Sell_Inv_IDTextBox.Text = Inv_ID
                    Sell_Ist_DiscTextBox.Text = 0
                    Sell_TotalsTextBox.Text = Totals_Before_Dis_Tax
                    Sell_Edit_ValidTextBox.Text = "Yes"
                    Sell_Dis_PercentageTextBox.Text = Product_Dis
                    ' Validate and EndEdit push the text boxes into the new row and commit it, and
                    ' Update then writes the table's pending changes to the database. Without
                    ' EndEdit, the row would still be in edit and not part of the update.
                    Me.Validate()
                    Sales_TableBindingSource.EndEdit()
                    Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)

                    Sales_TableDataGridView.DataSource = Sales_TableBindingSource

                    ' Sales_Sums is loaded in full and then filled again with FillBy for this
                    ' invoice's ID.
                    Sales_SumsTableAdapter.Fill(Me.MainDataSet.Sales_Sums)
                    Sales_SumsTableAdapter.FillBy(Me.MainDataSet.Sales_Sums, Inv_ID)
                    ' The item code box passes through "1a" before it is cleared, so its text
                    ' changes twice and any TextChanged handling runs for a non-empty value before
                    ' the empty one.
                    Txt_Ent_Item_Code.Text = "1a"
                    Txt_Ent_Item_Code.Text = ""
                    Txt_Qty.Text = ""
                    ' With the item code and quantity cleared and focus back on the item code, the
                    ' form is ready for the next product.
                    Txt_Ent_Item_Code.Focus()

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Sales_TableBindingSource.CancelEdit()
            ' RejectChanges undoes every pending change in Sales_Table, not only the added row.
            ' After a successful Update those changes were already accepted, so only unsaved edits
            ' are lost.
            Me.MainDataSet.Sales_Table.RejectChanges()
            Sales_TableDataGridView.DataSource = Sales_TableBindingSource
        End Try

    End Sub

    ''' <summary>
    ''' Enter in the grid only moves focus to the first empty box of table number and item code.
    ''' Delete removes the current line from the database, and only for the admin or master role.
    ''' </summary>
    Private Sub Sales_TableDataGridView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Sales_TableDataGridView.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                ElseIf Txt_Ent_Item_Code.Text = "" Then

                    Txt_Ent_Item_Code.Focus()
                End If

            ElseIf e.KeyCode = Keys.Delete Then
                If My.Settings.U_role = "admin" Or My.Settings.U_role = "master" Then
                Else

                    Exit Sub
                End If
                ' An empty grid has nothing to remove, so focus is routed as it is for Enter and
                ' the handler stops.
                If Sales_TableDataGridView.RowCount = 0 Then
                    If Txt_Table_No.Text = "" Then
                        Txt_Table_No.Focus()
                    ElseIf Txt_Ent_Item_Code.Text = "" Then

                        Txt_Ent_Item_Code.Focus()

                    End If
                    Exit Sub

                End If
                ' RemoveCurrent marks the row deleted, EndEdit commits it and Update sends the
                ' delete to the database. Product_Sum_Sell is then reloaded, and the lines are
                ' reloaded for the invoice selected in ListBox1.
                Sales_TableBindingSource.RemoveCurrent()
                Me.Validate()
                Sales_TableBindingSource.EndEdit()
                Me.Sales_TableTableAdapter.Update(Me.MainDataSet.Sales_Table)
                Product_Sum_SellTableAdapter.Fill(Me.MainDataSet.Product_Sum_Sell)
                Sales_TableTableAdapter.FillBy_inv_id(Me.MainDataSet.Sales_Table, ListBox1.SelectedValue)
                If Txt_Table_No.Text = "" Then
                    Txt_Table_No.Focus()
                ElseIf Txt_Ent_Item_Code.Text = "" Then

                    Txt_Ent_Item_Code.Focus()
                End If
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter copies the customer name, mobile and info from the Sell_Cus_…TextBox1 boxes into the
    ''' entry boxes.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        Try

            If e.KeyCode = Keys.Enter Then
                Txt_Cus_Name.Text = Sell_Cus_NameTextBox1.Text
                Txt_Cus_Mob.Text = Sell_Cus_MobTextBox1.Text
                Txt_Cus_Info.Text = Sell_Cus_InfoTextBox1.Text
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)


        End Try
    End Sub

    ''' <summary>
    ''' Enter sends focus to the table number box when it is empty and to the item code box
    ''' otherwise. Txt_Ins_Discount_KeyDown below follows the same rule.
    ''' </summary>
    Private Sub ComboPay_Method_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ComboPay_Method.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then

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

    Private Sub Txt_Ins_Discount_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Ins_Discount.KeyDown
        Try

            If e.KeyCode = Keys.Enter Then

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

    'shortcut key
    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        ' A form only sees keys pressed in its child controls when KeyPreview is set. Alt or Ctrl
        ' counts as the modifier for every shortcut.
        Try
            ' Each shortcut acts on key-down. MyBase.OnKeyDown is not called, so the form's own
            ' KeyDown event is not raised from this override.
            If e.KeyCode = Keys.S AndAlso (e.Alt OrElse e.Control) Then
                Btn_Save.PerformClick()
            ElseIf e.KeyCode = Keys.P AndAlso (e.Alt OrElse e.Control) Then
                Button1.PerformClick()
            ElseIf e.KeyCode = Keys.M AndAlso (e.Alt OrElse e.Control) Then
                ComboPay_Method.Focus()
            ElseIf e.KeyCode = Keys.D AndAlso (e.Alt OrElse e.Control) Then
                Txt_Ins_Discount.Focus()
            ElseIf e.KeyCode = Keys.C AndAlso (e.Alt OrElse e.Control) Then
                ' C sets GroupBox3 to 207 by 164 before focusing the customer mobile box.
                GroupBox3.Size = New System.Drawing.Point(207, 164)
                Txt_Cus_Mob.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ListBox1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseClick
        Try
            ' A selected value of 0 stops here. Any other value reloads both the lines and the
            ' sums for that invoice ID.
            If ListBox1.SelectedValue = 0 Then Exit Sub

            Sales_TableTableAdapter.FillBy_inv_id(Me.MainDataSet.Sales_Table, ListBox1.SelectedValue)
            Sales_SumsTableAdapter.FillBy(Me.MainDataSet.Sales_Sums, ListBox1.SelectedValue)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Txt_Ins_Discount_TextChanged(sender As Object, e As System.EventArgs) Handles Txt_Ins_Discount.TextChanged
        ' Any text that IsNumeric rejects, including an empty box, is replaced with 0. That
        ' assignment raises TextChanged again, which then finds "0" numeric and stops.
        If IsNumeric(Txt_Ins_Discount.Text) = True Then

        Else
            Txt_Ins_Discount.Text = 0
        End If

    End Sub


    ''' <summary>
    ''' Splits the amount at 10,000,000 (crore). The quotient is spelled by HundredsToWords, so it
    ''' reads correctly only up to 999 crore, and the rest goes to millionstowords. Example:
    ''' 12,345,678 gives 1 crore and 2,345,678, spelled "One Crore Twenty Three Lac Forty Five
    ''' thousand Six Hundred and Seventy Eight Taka Only".
    ''' </summary>
    Public Function NumberToWords(ByVal OrigNum As Long) As String

        Dim Millions As Long
        Dim Remainder As Long
        Dim RetString As String

        Millions = Int((OrigNum / 10000000))
        Remainder = OrigNum Mod 10000000
        RetString = HundredsToWords(Millions) & IIf(Millions <> 0, " Crore", "")

        ' A remainder above 99 is joined with a space, and one from 1 to 99 with " and " when a
        ' higher part exists. Example: 10,000,005 becomes "One Crore and Five Taka Only". For 0
        ' every part is empty, so the result is " Taka Only" with a leading space.
        If Remainder > 99 Then
            RetString = RetString & IIf(Remainder <> 0 And Millions <> 0, " ", "") & millionstowords(Remainder) & " Taka Only"

        Else

            RetString = RetString & IIf(Remainder <> 0 And Millions <> 0, " and ", "") & millionstowords(Remainder) & " Taka Only"

        End If

        Return RetString

    End Function
    ''' <summary>
    ''' Uses the same split at 100,000 (lac): the quotient becomes "… Lac", and the rest, up to
    ''' 99,999, goes to thousandstowords. No return type is declared, so it returns Object, which
    ''' callers concatenate as text. Example: 2,345,678 gives 23 lac and 45,678.
    ''' </summary>
    Function millionstowords(ByVal millionnumber As Long)

        Dim Millions As Long
        Dim Remainder As Long
        Dim RetString

        Millions = Int((millionnumber / 100000))
        Remainder = (millionnumber Mod 100000)
        RetString = HundredsToWords(Millions) & IIf(Millions <> 0, " Lac", "")

        If Remainder > 99 Then
            RetString = RetString & IIf(Remainder <> 0 And Millions <> 0, " ", "") & thousandstowords(Remainder)

        Else
            RetString = RetString & IIf(Remainder <> 0 And Millions <> 0, " and ", "") & thousandstowords(Remainder)

        End If

        Return RetString
    End Function

    ''' <summary>
    ''' Splits at 1,000. Up to 99 thousands are spelled through HundredsToWords with a lowercase "
    ''' thousand", and the last three digits follow. Example: 45,678 gives "Forty Five thousand Six
    ''' Hundred and Seventy Eight".
    ''' </summary>
    Function thousandstowords(ByVal thousandnumber As Long) As String

        Dim Thousands As Long
        Dim Remainder As Long
        Dim RetString As String

        Remainder = thousandnumber Mod 1000

        Thousands = Int((thousandnumber / 1000))

        RetString = HundredsToWords(Thousands) & IIf(Thousands <> 0, " thousand", "")

        If Remainder > 99 Then
            RetString = RetString & IIf(Remainder <> 0 And Thousands <> 0, " ", "") & HundredsToWords(Remainder)

        Else
            RetString = RetString & IIf(Remainder <> 0 And Thousands <> 0, " and ", "") & HundredsToWords(Remainder)

        End If

        Return RetString
    End Function

    ''' <summary>
    ''' The hundreds digit goes through SingleToWord and the last two digits through TensToWords,
    ''' with " and " between them only when those digits are not zero. Example: 600 gives "Six
    ''' Hundred" and 678 gives "Six Hundred and Seventy Eight".
    ''' </summary>
    Function HundredsToWords(ByVal HundredNumber As Long) As String
        'We have to use this function only when 'number is less than 999'

        Dim Hundreds As Long
        Dim Remainder As Long

        Hundreds = Int((HundredNumber / 100))

        Remainder = HundredNumber Mod 100

        'numbers below one hundred are passed to TensToWords

        Select Case Hundreds
            Case 0
                Return TensToWords(Remainder)
            Case Else

                Return SingleToWord(Hundreds) & " Hundred" _
                                         & IIf(Remainder <> 0, " and ", "") _
                                         & TensToWords(Remainder)

        End Select


    End Function
    ''' <summary>
    ''' Covers 0 to 99. The tens digit picks the word, 10 to 19 go whole to teens, and the unit
    ''' follows after a space only when it is not zero. Example: 70 gives "Seventy" and 78 gives
    ''' "Seventy Eight". Values outside 0 to 99 match no case and return Nothing, which concatenates
    ''' as empty.
    ''' </summary>
    Function TensToWords(ByVal TensNumber As Long) As String
        Dim RetString As String
        Dim Tens As Long
        Dim Remainder As Long
        Tens = Int(TensNumber / 10)
        Remainder = TensNumber Mod 10
        Select Case Tens
            Case 0
                RetString = SingleToWord(Remainder)
            Case 1
                RetString = teens(TensNumber)
            Case 2
                RetString = "Twenty" & IIf(Remainder <> 0, " ", "") & SingleToWord(Remainder)
            Case 3
                RetString = "Thirty" & IIf(Remainder <> 0, " ", "") & SingleToWord(Remainder)
            Case 4
                RetString = "Forty" & IIf(Remainder <> 0, " ", "") & SingleToWord(Remainder)
            Case 5
                RetString = "Fifty" & IIf(Remainder <> 0, " ", "") & SingleToWord(Remainder)
            Case 6
                RetString = "Sixty" & IIf(Remainder <> 0, " ", "") & SingleToWord(Remainder)
            Case 7
                RetString = "Seventy" & IIf(Remainder <> 0, " ", "") & SingleToWord(Remainder)
            Case 8
                RetString = "Eighty" & IIf(Remainder <> 0, " ", "") & SingleToWord(Remainder)
            Case 9
                RetString = "Ninety" & IIf(Remainder <> 0, " ", "") & SingleToWord(Remainder)
            Case Else
        End Select

        Return RetString
    End Function

    ''' <summary>
    ''' Zero maps to an empty string, so 20 reads "Twenty" and 0 adds nothing to a number. Values
    ''' outside 0 to 9 reach Case Else and return Nothing.
    ''' </summary>
    Public Function SingleToWord(ByVal SingleDigit As Long) As String
        'This function returns a word from a single digit number
        Dim RetString As String

        Select Case SingleDigit
            Case 1
                RetString = "One"
            Case 2
                RetString = "Two"
            Case 3
                RetString = "Three"
            Case 4
                RetString = "Four"
            Case 5
                RetString = "Five"
            Case 6
                RetString = "Six"
            Case 7
                RetString = "Seven"
            Case 8
                RetString = "Eight"
            Case 9
                RetString = "Nine"
            Case 0
                RetString = ""
            Case Else
        End Select

        'the value of “RetString" is the function return value.

        Return RetString
    End Function

    ''' <summary>
    ''' TensToWords passes its whole number here when the tens digit is 1. Any value outside 10 to
    ''' 19 returns Nothing.
    ''' </summary>
    Function teens(ByVal TeenNumber As Long) As String
        Dim RetString As String
        Select Case TeenNumber
            Case 10
                RetString = "Ten"
            Case 11
                RetString = "Eleven"
            Case 12
                RetString = "Twelve"
            Case 13
                RetString = "Thirteen"
            Case 14
                RetString = "Fourteen"
            Case 15
                RetString = "Fifteen"
            Case 16
                RetString = "Sixteen"
            Case 17
                RetString = "Seventeen"
            Case 18
                RetString = "Eighteen"
            Case 19
                RetString = "Nineteen"
            Case Else
        End Select
        Return RetString

    End Function


End Class
