''' <summary>Products, stock and offers, each through its form as Main_Form opens it.</summary>
Public Class ProductsStockOffersTests

    ''' <summary>
    ''' The product form saves several added rows in one go, then an edit, then a delete. Afterwards
    ''' the sale window no longer finds the deleted code.
    ''' </summary>
    <Fact>
    Public Sub ProductsAreAddedEditedAndDeleted()
        Dim main = StartAsAdmin()
        Run(Sub()
                main.SaveToolStripMenuItem.PerformClick()
                Dim products = My.MyProject.Forms.Product_Form
                ' Each pass adds a new row and fills the bound boxes, so both products are still
                ' pending when the single save runs.
                For Each item In {({"P1", "Pizza", "100"}), ({"S1", "Soup", "30"})}
                    products.BindingNavigatorAddNewItem.PerformClick()
                    products.Product_CodeTextBox.Text = item(0)
                    products.Product_NameTextBox.Text = item(1)
                    products.Sell_PriceTextBox.Text = item(2)
                Next
                products.Product_TableBindingNavigatorSaveItem.PerformClick()
                ' The current row is still the last one added, S1, so the new price of 35 goes to
                ' the soup.
                products.Sell_PriceTextBox.Text = "35"
                products.Product_TableBindingNavigatorSaveItem.PerformClick()
                products.BindingNavigatorMoveFirstItem.PerformClick()
                ' Moving to the first row makes the pizza the one that is deleted.
                products.BindingNavigatorDeleteItem.PerformClick()
                products.Product_TableBindingNavigatorSaveItem.PerformClick()
            End Sub)
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM Product_Table"))
        ' Offer status "no" and value 0 are stored even though the form never set them.
        Assert.Equal("Soup|35|no|0", Sql("SELECT Product_Name || '|' || Sell_Price || '|' || Offer_Status || '|' || Offer_Value FROM Product_Table"))
        Run(Sub()
                main.NewToolStripMenuItem.PerformClick()
                Dim sale = CType(main.ActiveMdiChild, Sales_Form)
                sale.Txt_Ent_Item_Code.Text = "S1"
                Assert.Equal("Soup", sale.Product_NameLabel1.Text)
                sale.Txt_Ent_Item_Code.Text = "P1"
                ' A code no longer in the table clears the product name label.
                Assert.Equal("", sale.Product_NameLabel1.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' A stock quantity must be a number above zero. A saved purchase is dated today, and removing
    ''' one is only done once the user confirms.
    ''' </summary>
    <Fact>
    Public Sub PurchasesAreAddedAndRemoved()
        Dim main = StartAsAdmin()
        AddProducts()
        Run(Sub()
                main.AddEditStockToolStripMenuItem.PerformClick()
                Dim stock = My.MyProject.Forms.Purchase_Form
                stock.ListBox1.SelectedIndex = 1
                ' The quantity box itself throws away non-numeric text.
                stock.Txt_Qty.Text = "abc"
                Assert.Equal("", stock.Txt_Qty.Text)
                stock.Button1.PerformClick()
                ' Zero is refused with the same message as an empty quantity.
                stock.Txt_Qty.Text = "0"
                stock.Button1.PerformClick()
                stock.Txt_Qty.Text = "5"
                stock.Button1.PerformClick()
            End Sub)
        Assert.Equal({"Product Quantity is empty", "Product Quantity is empty", "Submit Successfully!"}, Messages)
        ' List index 1 is product 2. The 5 entered here is added to what that product already had,
        ' which gives a total of 15.
        Assert.Equal(15D, CDec(Sql("SELECT SUM(PP_Qty) FROM Purchase_Product_Table WHERE PP_ProID = 2")))
        ' substr keeps only the date part, which must be today.
        Assert.Equal(Date.Today.ToString("yyyy-MM-dd"), CStr(Sql("SELECT substr(PP_Date, 1, 10) FROM Purchase_Product_Table WHERE PPID = 3")))
        ' The first removal's confirmation takes this queued No and keeps the row. The second
        ' click removes it.
        Answers.Enqueue(DialogResult.No)
        Run(Sub()
                Dim stock = My.MyProject.Forms.Purchase_Form
                ' Position 2 is the purchase just added, PPID 3.
                stock.Purchase_Product_ViewBindingSource.Position = 2
                stock.Btn_Remove.PerformClick()
                stock.Btn_Remove.PerformClick()
            End Sub)
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM Purchase_Product_Table"))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM Purchase_Product_Table WHERE PPID = 3"))
    End Sub

    ''' <summary>
    ''' The stock summary shows bought, sold and remaining for each product. It is opened twice to
    ''' check that reopening gives the same figures.
    ''' </summary>
    <Fact>
    Public Sub StockSummeryShowsBoughtSoldAndLeft()
        Dim main = StartAsAdmin()
        AddProducts()
        AddSoldLine(1, "P1", 3)
        Dim report As String = Nothing
        For Each opening In {1, 2}
            Run(Sub()
                    main.StockSummeryToolStripMenuItem.PerformClick()
                    report = My.MyProject.Forms.Stock_SummeryForm.ReportViewer1.Text
                    My.MyProject.Forms.Stock_SummeryForm.Close()
                End Sub)
            ' Pizza: 20 bought, 3 sold, 20 - 3 = 17 left. The burger has sold nothing, so all 10
            ' remain.
            Assert.Contains("P1 | Pizza | 20.00 | 3.00 | 17.00", report)
            Assert.Contains("B1 | Burger | 10.00 | 0.00 | 10.00", report)
        Next
        Run(Sub()
                main.StockSummeryToolStripMenuItem.PerformClick()
                Dim summery = My.MyProject.Forms.Stock_SummeryForm
                ' The first combo entry narrows the report to the pizza, and Button1 brings back
                ' every product.
                summery.ComboBox1.SelectedIndex = 0
                Assert.DoesNotContain("Burger", summery.ReportViewer1.Text)
                Assert.Contains("Pizza", summery.ReportViewer1.Text)
                summery.Button1.PerformClick()
                Assert.Contains("Burger", summery.ReportViewer1.Text)
            End Sub)
        Assert.Empty(Messages)
    End Sub

    ''' <summary>
    ''' The offer form lists only products without an offer. A value must be present, non-zero and
    ''' numeric, and removing an offer resets the product to "no" and 0.
    ''' </summary>
    <Fact>
    Public Sub OffersAreSetAndRemoved()
        Dim main = StartAsAdmin()
        AddProducts()
        Run(Sub()
                main.PrintPreviewToolStripMenuItem.PerformClick()
                Dim offers = My.MyProject.Forms.Offer_Form
                ' The burger already carries an offer, so only the pizza can be chosen.
                Assert.Equal({"Pizza"}, offers.CheckedListBox1.Items.Cast(Of String)())
                offers.CheckedListBox1.SetItemChecked(0, True)
                ' Empty, zero and non-numeric values are refused in that order, each with its own
                ' message.
                For Each value In {"", "0", "ten"}
                    offers.TextBox1.Text = value
                    offers.Button2.PerformClick()
                Next
                offers.TextBox1.Text = "15"
                offers.Button2.PerformClick()
                Assert.Empty(offers.CheckedListBox1.Items)
                ' The pizza moves from the checked list to the offer list, which now holds both
                ' products.
                Assert.Equal(2, offers.ListBox1.Items.Count)
            End Sub)
        Assert.Equal({"Discount Value is empty!", "Discount Value is 0!", "Discount Value: input numeric text only!"}, Messages)
        Assert.Equal("yes|15", Sql("SELECT Offer_Status || '|' || Offer_Value FROM Product_Table WHERE Product_Code = 'P1'"))
        Run(Sub()
                Dim offers = My.MyProject.Forms.Offer_Form
                offers.ListBox1.SelectedIndex = 0
                ' Index 0 of the offer list is the burger. Removing its offer puts it back among
                ' the products that can be offered.
                offers.Button1.PerformClick()
                Assert.Equal({"Burger"}, offers.CheckedListBox1.Items.Cast(Of String)())
            End Sub)
        Assert.Equal("no|0", Sql("SELECT Offer_Status || '|' || Offer_Value FROM Product_Table WHERE Product_Code = 'B1'"))
    End Sub
End Class
