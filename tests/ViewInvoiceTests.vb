''' <summary>View and edit a saved invoice in Temp_Inv_Form.</summary>
Public Class ViewInvoiceTests

    ''' <summary>Two saved invoices; the second (pizza and two burgers) is picked in the list.</summary>
    Private Function OpenInvoice(Optional ByVal role As String = "admin") As Temp_Inv_Form
        NewDatabase()
        Dim main = StartProgram()
        ' Admin uses the built-in account; any other role is inserted straight into User_Table
        ' with password "pw" and AC_Invoice set to "Yes" before logging in.
        If role = "admin" Then
            LogIn(main, "Admin", "admin")
        Else
            AddUser("Op", role)
            My.MySettings.Default.AC_Invoice = "Yes"
            LogIn(main, "Op", "pw")
        End If
        ' Products and sold lines go straight into the database after login, so the invoice list
        ' opened next lists both invoices.
        AddProducts()
        ' Invoice 1 holds 2 pizzas (200); invoice 2 holds 1 pizza (100) and 2 burgers (100, with a
        ' 10% offer worth 10).
        AddSoldLine(1, "P1", 2)
        AddSoldLine(2, "P1", 1, "Bob", "0999")
        AddSoldLine(2, "B1", 2, "Bob", "0999")
        ' Index 1 picks the second invoice in the list, Bob's invoice 2.
        Return ViewInvoice(main, 1)
    End Function

    <Fact>
    Public Sub PickingAnInvoiceShowsItsLinesAndTotals()
        Dim view = OpenInvoice()
        Run(Sub()
                Assert.Equal(2, view.Sales_TableDataGridView.RowCount)
                ' Sum 200 is 100 for the pizza plus 100 for the burgers; the discount 10 is the
                ' burgers' 10% offer, and the total is 200 − 10 = 190.
                Assert.Equal(200D, CDec(view.Txt_Sum.Text))
                Assert.Equal(10D, CDec(view.Txt_Discount.Text))
                Assert.Equal(190D, CDec(view.Txt_Total.Text))
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub AddedLinesJoinTheOpenInvoiceAndKeepItsTotals()
        Dim view = OpenInvoice()
        Run(Sub()
                ' An instant discount of 20 is saved first, so the later adds can show that it
                ' survives new lines.
                view.Txt_Ins_Discount.Text = "20"
                view.Btn_Save.PerformClick()
            End Sub)
        Run(Sub()
                view.Txt_Table_No.Text = "4"
                view.Txt_Ent_Item_Code.Text = "B1"
                view.Txt_Qty.Text = "1"
                view.Btn_Add_Cart.PerformClick()
            End Sub)
        ' The added line must take the open invoice's id, customer and payment method rather than
        ' starting a new sale.
        Assert.Equal(3L, Sql("SELECT COUNT(*) FROM Sales_Table WHERE Sell_Inv_ID = '2' AND Sell_Status = 'Sell' AND Sell_Cus_Name = 'Bob' AND Sell_Pay_Method = 'Cash'"))
        Run(Sub()
                Assert.Equal(3, view.Sales_TableDataGridView.RowCount)
                Assert.Equal(250D, CDec(view.Txt_Sum.Text))
                Assert.Equal(20D, CDec(view.Txt_Ins_Discount.Text))
                ' Enter in the quantity box adds a line just as Add Cart does, so the sum grows
                ' from 250 to 350.
                view.Txt_Ent_Item_Code.Text = "P1"
                view.Txt_Qty.Text = "1"
                Press(view.Txt_Qty, Keys.Enter)
            End Sub)
        Run(Sub()
                Assert.Equal(350D, CDec(view.Txt_Sum.Text))
                Assert.Equal(20D, CDec(view.Txt_Ins_Discount.Text))
                view.Btn_Save.PerformClick()
            End Sub)
        ' Summed over invoice 2's lines, the saved instant discount must still equal the 20
        ' entered; rounding absorbs fractional per-line shares.
        Assert.Equal(20D, Math.Round(CDec(Sql("SELECT SUM(Sell_Ist_Disc) FROM Sales_Table WHERE Sell_Inv_ID = '2'")), 2))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub ALineTheDatabaseRefusesLeavesTheInvoiceWorking()
        Dim view = OpenInvoice()
        ' The trigger makes every insert into Sales_Table fail, so both the Add Cart click and the
        ' Enter key meet a database error.
        Sql("CREATE TRIGGER refuse BEFORE INSERT ON Sales_Table BEGIN SELECT RAISE(FAIL, 'disk is full'); END")
        Run(Sub()
                view.Txt_Ent_Item_Code.Text = "B1"
                view.Txt_Qty.Text = "1"
                view.Btn_Add_Cart.PerformClick()
                Assert.Equal(2, view.Sales_TableDataGridView.RowCount)
                view.Txt_Ent_Item_Code.Text = "B1"
                view.Txt_Qty.Text = "1"
                Press(view.Txt_Qty, Keys.Enter)
                Assert.Equal(2, view.Sales_TableDataGridView.RowCount)
                Assert.Equal(200D, CDec(view.Txt_Sum.Text))
            End Sub)
        ' Each failed add must show exactly one message box, and each must carry the database's
        ' own error text.
        Assert.Equal(2, Messages.Count)
        Assert.All(Messages, Sub(message) Assert.Contains("disk is full", message))
        ' Once inserts work again, the next add must succeed, showing the failures left the form
        ' usable.
        Sql("DROP TRIGGER refuse")
        Run(Sub()
                view.Txt_Ent_Item_Code.Text = "P1"
                view.Txt_Qty.Text = "1"
                view.Btn_Add_Cart.PerformClick()
                Assert.Equal(3, view.Sales_TableDataGridView.RowCount)
            End Sub)
        Assert.Equal(3L, Sql("SELECT COUNT(*) FROM Sales_Table WHERE Sell_Inv_ID = '2'"))
    End Sub

    <Fact>
    Public Sub InvoiceFormClearsItsTotalsForAnInvoiceWithNoLines()
        StartAsAdmin()
        AddProducts()
        AddSoldLine(1, "P1", 2)
        AddSoldLine(2, "B1", 1)
        ' Invoice_Form is a separate form from Temp_Inv_Form and is shown from a new instance
        ' here.
        Dim invoices As New Invoice_Form
        Run(Sub()
                invoices.Show()
                ClickItem(invoices.ListBox1, 0)
                Assert.Equal(200D, CDec(invoices.Txt_Sum.Text))
                ' The lines are deleted behind the form's back, so picking invoice 2 must blank
                ' the grid and totals instead of keeping invoice 1's 200.
                Sql("DELETE FROM Sales_Table WHERE Sell_Inv_ID = '2'")
                ClickItem(invoices.ListBox1, 1)
                Assert.Equal(0, invoices.Sales_TableDataGridView.RowCount)
                Assert.Equal("", invoices.Txt_Sum.Text)
                Assert.Equal("", invoices.Txt_Total.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RemovedLinesLeaveTheInvoice()
        Dim view = OpenInvoice()
        ' Remove takes one of invoice 2's two lines out of both the grid and the database.
        Run(Sub() view.Btn_Remove.PerformClick())
        Run(Sub()
                Assert.Equal(1, view.Sales_TableDataGridView.RowCount)
                Assert.Equal(1L, Sql("SELECT COUNT(*) FROM Sales_Table WHERE Sell_Inv_ID = '2'"))
                Assert.Equal(CDec(Sql("SELECT Sell_Totals FROM Sales_Table WHERE Sell_Inv_ID = '2'")), CDec(view.Txt_Sum.Text))
                ' Delete on the grid removes the last line; invoice 1's line must be left alone.
                Press(view.Sales_TableDataGridView, Keys.Delete)
            End Sub)
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM Sales_Table WHERE Sell_Inv_ID = '2'"))
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM Sales_Table WHERE Sell_Inv_ID = '1'"))
    End Sub

    <Fact>
    Public Sub SavedEditsAreRecomputed()
        Dim view = OpenInvoice()
        Run(Sub()
                Dim grid = view.Sales_TableDataGridView
                ' Column 3 of the pizza row is its quantity, so 3 gives Sell_Totals 3 × 100 = 300.
                grid.CurrentCell = grid.Rows(0).Cells(3)
                grid.BeginEdit(True)
                grid.EditingControl.Text = "3"
                grid.EndEdit()
                view.Txt_Ins_Discount.Text = "20"
                view.Btn_Save.PerformClick()
            End Sub)
        Assert.Equal(300D, CDec(Sql("SELECT Sell_Totals FROM Sales_Table WHERE Sell_Inv_ID = '2' AND Sell_Pro_Code = 'P1'")))
        ' The burger line gets 10, half of the 20 instant discount across the invoice's two lines;
        ' RawTotals 370 is 300 + 100 − 10 offer − 20 instant discount.
        Assert.Equal(10D, CDec(Sql("SELECT Sell_Ist_Disc FROM Sales_Table WHERE Sell_Inv_ID = '2' AND Sell_Pro_Code = 'B1'")))
        Assert.Equal(370D, CDec(Sql("SELECT RawTotals FROM Sales_Sums WHERE Sell_Inv_ID = '2'")))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub ShortcutKeysSaveFocusAndPrint()
        Dim view = OpenInvoice()
        Run(Sub()
                view.Txt_Ins_Discount.Text = "20"
                Press(view.Txt_Ins_Discount, Keys.S Or Keys.Control)
                ' The keys are pressed on an unrelated text box, so they only work through the
                ' form's key preview, which Press calls first.
                Press(view.Txt_Table_No, Keys.M Or Keys.Control)
                Assert.Same(view.ComboPay_Method, view.ActiveControl)
                Press(view.Txt_Table_No, Keys.D Or Keys.Control)
                Assert.Same(view.Txt_Ins_Discount, view.ActiveControl)
                Press(view.Txt_Table_No, Keys.C Or Keys.Control Or Keys.Shift)
                Assert.Same(view.Txt_Cus_Mob, view.ActiveControl)
            End Sub)
        Assert.Equal(10D, CDec(Sql("SELECT Sell_Ist_Disc FROM Sales_Table WHERE Sell_Inv_ID = '2' AND Sell_Pro_Code = 'B1'")))
        ' The long settle gives the closer timer time to cancel the print dialog, which must be
        ' the only dialog recorded.
        Run(Sub() Press(view.Txt_Table_No, Keys.P Or Keys.Control), 1000)
        Assert.Equal({"Print dialog"}, Messages)
    End Sub

    <Fact>
    Public Sub SaveAndPrintPrintsTheInvoiceOnce()
        Dim view = OpenInvoice()
        ' With Rep_Print set to "POS", Button1 must save and open exactly one print dialog.
        My.MySettings.Default.Rep_Print = "POS"
        Run(Sub() view.Button1.PerformClick(), 1000)
        Assert.Equal({"Print dialog"}, Messages)
        Assert.Contains("Burger", view.ReportViewer2.Text)
        ' ReportParameter1 carries the invoice total of 190 in words.
        Assert.Contains("ReportParameter1: One Hundred and Ninety", view.ReportViewer2.Text)
    End Sub

    <Fact>
    Public Sub DataOperatorOnlyViewsAndPrints()
        ' A Data Operator cannot save or add; clicking Remove must leave both lines in place,
        ' while printing still opens one dialog.
        Dim view = OpenInvoice("Data Operator")
        Run(Sub()
                Assert.False(view.Btn_Save.Enabled)
                Assert.False(view.Btn_Add_Cart.Enabled)
                view.Btn_Remove.PerformClick()
                view.Button1.PerformClick()
            End Sub, 1000)
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM Sales_Table WHERE Sell_Inv_ID = '2'"))
        Assert.Equal({"Print dialog"}, Messages)
    End Sub
End Class
