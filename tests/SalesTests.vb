''' <summary>A new invoice in Sales_Form, from the cart to the saved and printed invoice.</summary>
Public Class SalesTests

    ''' <summary>Logged in as Admin with two products (the burger on a 10% offer) in stock.</summary>
    Private Function OpenSale() As Sales_Form
        Dim main = StartAsAdmin()
        AddProducts()
        Dim sale As Sales_Form = Nothing
        Run(Sub()
                main.NewToolStripMenuItem.PerformClick()
                ' The new sale window is the active MDI child right after the menu click.
                sale = CType(main.ActiveMdiChild, Sales_Form)
            End Sub)
        Return sale
    End Function

    ''' <summary>
    ''' Adds a line either by Enter in the quantity box or by the Add button, so both routes get
    ''' exercised.
    ''' </summary>
    Private Sub AddItem(ByVal sale As Sales_Form, ByVal code As String, ByVal qty As String, Optional ByVal byEnter As Boolean = False)
        Run(Sub()
                sale.Txt_Ent_Item_Code.Text = code
                sale.Txt_Qty.Text = qty
                If byEnter Then Press(sale.Txt_Qty, Keys.Enter) Else sale.Btn_Add_Cart.PerformClick()
            End Sub)
    End Sub

    ''' <summary>
    ''' Enter in the table box fills the code box's autocomplete list. An unknown code clears the
    ''' name and locks the quantity. Lines then go into the table's cart with offers taken off.
    ''' </summary>
    <Fact>
    Public Sub ItemsGoIntoTheTablesCartWithTheOfferTakenOff()
        Dim sale = OpenSale()
        Run(Sub()
                sale.Txt_Table_No.Text = "5"
                Press(sale.Txt_Table_No, Keys.Enter)
                Assert.Contains("P1", sale.Txt_Ent_Item_Code.AutoCompleteCustomSource.Cast(Of String)())
                sale.Txt_Ent_Item_Code.Text = "zz"
                Assert.Equal("", sale.Product_NameLabel1.Text)
                ' Quantity stays disabled until a known code is entered.
                Assert.False(sale.Txt_Qty.Enabled)
            End Sub)
        ' The lower-case "p1" is still taken as the pizza, as the stock figure below shows.
        AddItem(sale, "p1", "2")
        Run(Sub()
                sale.Txt_Ent_Item_Code.Text = "P1"
                Assert.Equal("Pizza", sale.Product_NameLabel1.Text)
                sale.Txt_Qty.Text = "two"
                ' The quantity box clears non-numeric text at once.
                Assert.Equal("", sale.Txt_Qty.Text)
            End Sub)
        ' 20 bought minus the 2 in the cart = 18, so cart lines already count against stock.
        Run(Sub() Assert.Equal("(Current Stock: 18)", sale.Label9.Text))
        AddItem(sale, "B1", "1", byEnter:=True)
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM Sales_Table WHERE Sell_Table_No = '5' AND Sell_Status = 'Cart'"))
        Run(Sub()
                Assert.Equal(2, sale.Sales_TableDataGridView.RowCount)
                ' Pizza 2 x 100 = 200, plus a burger at 50 less 10% = 45, gives 245.
                Assert.Equal("245.00", sale.Txt_Total.Text)
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub EditedLinesAreRecomputedWithDiscountAndVat()
        Dim sale = OpenSale()
        ' VAT is switched on through settings before any line is added.
        My.MySettings.Default.Vats = "Yes"
        My.MySettings.Default.Vat_Amo = "10"
        Run(Sub() sale.Txt_Table_No.Text = "2")
        AddItem(sale, "P1", "1")
        AddItem(sale, "B1", "2")
        Run(Sub()
                sale.Txt_Ins_Discount.Text = "10"
                Dim grid = sale.Sales_TableDataGridView
                ' Column 3 is the quantity. After EndEdit the new value is written back to the
                ' line in the database.
                grid.CurrentCell = grid.Rows(0).Cells(3)
                grid.BeginEdit(True)
                grid.EditingControl.Text = "3"
                grid.EndEdit()
            End Sub)
        ' Pizza 3 x 100 and burger 2 x 50 less 10%: 400 - 10 offer; VAT 10% of (300 - 5) + (100 - 10 - 5).
        Run(Sub()
                Assert.Equal("38.00", CDec(sale.Txt_Vat.Text).ToString("0.00"))
                ' 400 - 10 offer - 10 instant discount + 38 VAT = 418.
                Assert.Equal("418.00", sale.Txt_Total.Text)
            End Sub)
        Assert.Equal(3D, CDec(Sql("SELECT Sell_Qty FROM Sales_Table WHERE Sell_Pro_Code = 'P1'")))
    End Sub

    ''' <summary>
    ''' The Remove button, the Delete key on the grid and the context menu each take off a line.
    ''' Together they empty the cart in the database.
    ''' </summary>
    <Fact>
    Public Sub LinesAreRemovedByButtonKeyAndMenu()
        Dim sale = OpenSale()
        Run(Sub() sale.Txt_Table_No.Text = "3")
        AddItem(sale, "P1", "1")
        AddItem(sale, "B1", "1")
        AddItem(sale, "P1", "4")
        Run(Sub() sale.Btn_Remove.PerformClick())
        Run(Sub() Press(sale.Sales_TableDataGridView, Keys.Delete))
        Run(Sub() sale.RemoveCurrentToolStripMenuItem.PerformClick())
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM Sales_Table"))
    End Sub

    ''' <summary>
    ''' Pressing Ctrl+Shift+C in the table box and then typing part of a mobile number lists earlier
    ''' customers. Enter on a row fills the customer boxes.
    ''' </summary>
    <Fact>
    Public Sub EarlierCustomersAreFoundByMobile()
        Dim sale = OpenSale()
        Sql("INSERT INTO Sales_Table (Sell_Cus_Name, Sell_Cus_Mob, Sell_Cus_Info, Sell_Status, Sell_Inv_ID) VALUES ('Ann', '0171', 'Road 1', 'Sell', '1'), ('Bob', '0999', '', 'Sell', '2')")
        Run(Sub()
                Press(sale.Txt_Table_No, Keys.C Or Keys.Control Or Keys.Shift)
                sale.Txt_Cus_Mob.Text = "017"
                Assert.True(sale.DataGridView1.Visible)
                ' "017" matches Ann's 0171 but not Bob's 0999.
                Assert.Equal(1, sale.DataGridView1.RowCount)
                sale.DataGridView1.CurrentCell = sale.DataGridView1.Rows(0).Cells(0)
                Press(sale.DataGridView1, Keys.Enter)
                Assert.Equal("Ann", sale.Txt_Cus_Name.Text)
                Assert.Equal("0171", sale.Txt_Cus_Mob.Text)
                Assert.Equal("Road 1", sale.Txt_Cus_Info.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Saving turns the table's cart into invoice 1, stamped with the inputer, payment method and
    ''' customer. It then clears the grid and unlocks the table box for the next order.
    ''' </summary>
    <Fact>
    Public Sub SaveMakesTheCartAnInvoice()
        Dim sale = OpenSale()
        Run(Sub() sale.Txt_Table_No.Text = "7")
        AddItem(sale, "P1", "2")
        AddItem(sale, "B1", "2")
        Run(Sub()
                sale.Txt_Cus_Name.Text = "Ann"
                sale.Txt_Cus_Mob.Text = "0171"
                sale.ComboPay_Method.Text = "Credit Card"
                sale.Btn_Save.PerformClick()
            End Sub)
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM Sales_Table WHERE Sell_Status = 'Sell' AND Sell_Inv_ID = '1' AND Sell_Inputer = 'Admin' AND Sell_Pay_Method = 'Credit Card' AND Sell_Cus_Name = 'Ann'"))
        ' The burger's offer is kept as its line discount: 2 x 50 at 10% = 10.
        Assert.Equal(10D, CDec(Sql("SELECT Sell_Discount FROM Sales_Table WHERE Sell_Pro_Code = 'B1'")))
        ' 200 + 100 - 10 = 290.
        Assert.Equal(290D, CDec(Sql("SELECT Grand_Total FROM Sales_Totals WHERE Sell_Inv_ID = '1'")))
        Run(Sub()
                Assert.Equal(0, sale.Sales_TableDataGridView.RowCount)
                Assert.True(sale.Txt_Table_No.Enabled)
            End Sub)
        ' Saving with an empty cart adds no rows and shows no message.
        Run(Sub() sale.Btn_Save.PerformClick())
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM Sales_Table"))
        Assert.Empty(Messages)
    End Sub

    ''' <summary>
    ''' Save-and-print numbers the invoice and opens the print dialog once. The report layout
    ''' follows Rep_Print, "Normals" or "POS".
    ''' </summary>
    <Fact>
    Public Sub SaveAndPrintOpensThePrintDialogOnceForTheInvoice()
        Dim sale = OpenSale()
        My.MySettings.Default.Rep_Print = "Normals"
        My.MySettings.Default.Show_inCherge = "Yes"
        Run(Sub() sale.Txt_Table_No.Text = "1")
        AddItem(sale, "P1", "3")
        Run(Sub() sale.Button1.PerformClick(), 1000)
        Assert.Equal({"Print dialog"}, Messages)
        Dim report = sale.ReportViewer1.Text
        Assert.Contains("Pizza | 3.00 | 100.00 | 300.00", report)
        ' The 300 total is also passed as words in ReportParameter1.
        Assert.Contains("ReportParameter1: Three Hundred", report)
        Assert.Contains("In Charge", report)
        Assert.Contains("My Restaurant", report)
        Messages.Clear()
        My.MySettings.Default.Rep_Print = "POS"
        Run(Sub() sale.Txt_Table_No.Text = "1")
        AddItem(sale, "B1", "1")
        Run(Sub()
                ' Shift+S and Shift+P only type letters into the name box, so the burger stays in
                ' the cart unsaved.
                Press(sale.Txt_Cus_Name, Keys.S Or Keys.Shift)
                Press(sale.Txt_Cus_Name, Keys.P Or Keys.Shift)
            End Sub, 1000)
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM Sales_Table WHERE Sell_Status = 'Cart'"))
        ' Ctrl+P from the grid saves and prints. With "POS" set, the invoice appears in
        ' ReportViewer2.
        Run(Sub() Press(sale.Sales_TableDataGridView, Keys.P Or Keys.Control), 1000)
        Assert.Equal({"Print dialog"}, Messages)
        Assert.Contains("Burger", sale.ReportViewer2.Text)
        ' The printed invoice takes the next number, 2.
        Assert.Equal("2", Sql("SELECT MAX(Sell_Inv_ID) FROM Sales_Table"))
        AddItem(sale, "P1", "1")
        ' Ctrl+S from the name box saves without printing, and the line becomes invoice 3.
        Run(Sub() Press(sale.Txt_Cus_Name, Keys.S Or Keys.Control))
        Assert.Equal("3", Sql("SELECT Sell_Inv_ID FROM Sales_Table WHERE Sell_Status = 'Sell' AND Sell_Pro_Code = 'P1' AND Sell_Qty = 1"))
    End Sub

    ''' <summary>
    ''' Each sale window keeps its own table number, and its grid shows only that table's cart.
    ''' </summary>
    <Fact>
    Public Sub EachSaleWindowKeepsItsOwnTable()
        Dim first = OpenSale()
        Dim second As Sales_Form = Nothing
        Run(Sub()
                Dim main = My.MyProject.Forms.Main_Form
                ' The toolbar button opens a second sale window, just like the menu item.
                main.NewToolStripButton.PerformClick()
                second = CType(main.ActiveMdiChild, Sales_Form)
                first.Txt_Table_No.Text = "1"
                second.Txt_Table_No.Text = "2"
            End Sub)
        AddItem(first, "P1", "1")
        AddItem(second, "B1", "1")
        AddItem(second, "P1", "1")
        Run(Sub()
                Assert.Equal(1, first.Sales_TableDataGridView.RowCount)
                Assert.Equal(2, second.Sales_TableDataGridView.RowCount)
            End Sub)
    End Sub
End Class
