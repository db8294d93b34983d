Imports Restaurant_Master_Pro.MainDataSetTableAdapters

''' <summary>The queries the jobs rest on, on a database made from the shipped script.</summary>
Public Class DataLayerTests

    ''' <summary>
    ''' Cart lines are picked by table number without regard to case, invoice lines by invoice id,
    ''' and the invoice list and sell count leave cart rows out. Cart rows carry invoice id '0'; the
    ''' two sold lines carry 9 and 10.
    ''' </summary>
    <Fact>
    Public Sub CartAndInvoiceLinesAreSelectedByTableAndInvoice()
        NewDatabase()
        AddSoldLine(9, "P1", 1)
        AddSoldLine(10, "B1", 2)
        ' The 'T1' and 't1' rows make the case test: if the match were case-sensitive, FillBy_Cart
        ' would return 1 instead of 2.
        Sql("INSERT INTO Sales_Table (Sell_Table_No, Sell_Status, Sell_Inv_ID, Sell_Qty) VALUES ('T1', 'Cart', '0', 1), ('t1', 'Cart', '0', 2), ('T2', 'Cart', '0', 3)")
        Dim data As New MainDataSet()
        Dim sales As New Sales_TableTableAdapter()
        sales.Fill(data.Sales_Table)
        ' FillBy_Cart returns the number of rows loaded. The 2 is the 'T1' and 't1' carts; the
        ' 'T2' cart and the two sold lines are not counted.
        Assert.Equal(2, sales.FillBy_Cart(data.Sales_Table, "T1"))
        ' The earlier full Fill loaded six rows, yet only two remain. FillBy_Cart clears the table
        ' before loading instead of adding to it.
        Assert.Equal(2, data.Sales_Table.Rows.Count)
        ' Invoice 10 has only the burger line, so exactly one row must come back.
        sales.FillBy_inv_id(data.Sales_Table, 10)
        Assert.Equal("B1", data.Sales_Table.Rows.Cast(Of DataRow)().Single()("Sell_Pro_Code"))
        Dim reports As New DataSet1()
        Dim invoices As New DataSet1TableAdapters.Sales_InvIDTableAdapter()
        invoices.Fill(reports.Sales_InvID)
        ' Each invoice id appears once, in the order "10" then "9". The cart rows' id '0' is not
        ' listed at all.
        Assert.Equal({"10", "9"}, reports.Sales_InvID.Rows.Cast(Of DataRow)().Select(Function(row) CStr(row(0))))
        Dim sellCount As New Sell_Count_TableTableAdapter()
        sellCount.Fill(data.Sell_Count_Table)
        ' Only the two sold invoices give the count of 2; the three cart rows are not counted.
        Assert.Equal(2, data.Sell_Count_Table.Rows(0)("Sell_Count"))
    End Sub

    ''' <summary>
    ''' Invoice 1 has two pizzas (2 x 100) and two burgers (2 x 50), so Sell_Totals is 300.
    ''' Sell_Offer is 10 and Sell_Disc is 10, which is two lines at 5 each. Sell_Vat is 5, which is
    ''' two lines at 2.5 each. RawTotals = 300 - 10 - 10 + 5 = 285.
    ''' </summary>
    <Fact>
    Public Sub InvoiceTotalsTakeOffDiscountsAndAddVat()
        NewDatabase()
        AddSoldLine(1, "P1", 2)
        AddSoldLine(1, "B1", 2)
        ' The UPDATE has no WHERE, so every line of the invoice gets the discount and the tax. The
        ' sums therefore double each figure.
        Sql("UPDATE Sales_Table SET Sell_Ist_Disc = 5, Sell_TAX = 2.5")
        Dim data As New MainDataSet()
        Dim sums As New Sales_SumsTableAdapter()
        sums.FillBy(data.Sales_Sums, "1")
        Dim row = data.Sales_Sums.Rows(0)
        Assert.Equal({300D, 10D, 10D, 5D, 285D}, {row("Sell_Totals"), row("Sell_Offer"), row("Sell_Disc"), row("Sell_Vat"), row("RawTotals")})
        Dim reports As New DataSet1()
        Dim totals As New DataSet1TableAdapters.Sales_TotalsTableAdapter()
        totals.FillBy(reports.Sales_Totals, 1)
        ' The report dataset's Grand_Total must equal RawTotals from MainDataSet, so both queries
        ' have to take off and add the same amounts.
        Assert.Equal(285D, reports.Sales_Totals.Rows(0)("Grand_Total"))
    End Sub

    ''' <summary>
    ''' The purchase sum and the sell sum report "nothing" in different ways, and callers have to
    ''' handle both forms.
    ''' </summary>
    <Fact>
    Public Sub StockSumsTellNothingBoughtFromNothingSold()
        NewDatabase()
        AddProducts()
        Dim data As New MainDataSet()
        Dim purchases As New Product_Sum_PurchaseTableAdapter()
        Dim sold As New Product_Sum_SellTableAdapter()
        ' Product 3 has no purchases, but the purchase sum still returns one row. Its Pur_Qty is
        ' null, not 0, because an aggregate over no rows gives one row with a null value.
        Assert.Equal(1, purchases.FillBy_ProID(data.Product_Sum_Purchase, CULng(3)))
        Assert.True(IsDBNull(data.Product_Sum_Purchase.Rows(0)("Pur_Qty")))
        ' The sell sum returns no row at all when nothing has been sold, unlike the purchase sum
        ' above.
        Assert.Equal(0, sold.FillBy_ProID(data.Product_Sum_Sell, CULng(1)))
        AddSoldLine(1, "P1", 2)
        AddSoldLine(2, "P1", 3)
        sold.FillBy_ProID(data.Product_Sum_Sell, CULng(1))
        purchases.FillBy_ProID(data.Product_Sum_Purchase, CULng(1))
        ' 2 + 3 = 5: quantities of the same product add up across separate invoices.
        Assert.Equal(5D, data.Product_Sum_Sell.Rows(0)("Sell_Qty"))
        Assert.Equal(20D, data.Product_Sum_Purchase.Rows(0)("Pur_Qty"))
    End Sub

    ''' <summary>
    ''' FillBy_Date takes whole days from the first argument to the second and only counts sold
    ''' lines.
    ''' </summary>
    <Fact>
    Public Sub SalesByDateTakeWholeDaysOfSoldLines()
        NewDatabase()
        AddSoldLine(1, "P1", 1, day:="2026-12-01")
        AddSoldLine(2, "P1", 1, day:="2026-12-03")
        Sql("INSERT INTO Sales_Table (Sell_Status, Sell_Date) VALUES ('Cart', '2026-12-01 00:00:00')")
        Dim reports As New DataSet1()
        Dim sales As New DataSet1TableAdapters.Sales_TableTableAdapter()
        ' The time of day is ignored. A start at 18:00 and an end at 06:00 on the same day still
        ' match that day's sold line, and the cart row at midnight that day is left out.
        Assert.Equal(1, sales.FillBy_Date(reports.Sales_Table, New Date(2026, 12, 1, 18, 0, 0), New Date(2026, 12, 1, 6, 0, 0)))
        ' Both ends are inclusive, so 1 to 3 December takes both invoices.
        Assert.Equal(2, sales.FillBy_Date(reports.Sales_Table, New Date(2026, 12, 1), New Date(2026, 12, 3)))
    End Sub

    ''' <summary>
    ''' The inserted user's last value is 'No', which hides it from the visible-user query.
    ''' </summary>
    <Fact>
    Public Sub UsersAreFoundWithoutRegardToCaseAndHiddenOnesOnlyByLogin()
        NewDatabase()
        Sql("INSERT INTO User_Table VALUES ('Old', 'pw', 'Old', 'Q', 'A', '', 'None', 'No')")
        Dim reports As New DataSet1()
        Dim users As New DataSet1TableAdapters.User_TableTableAdapter()
        ' "admin" finds the Admin account, so FillBy_UserID2 matches regardless of case.
        Assert.Equal(1, users.FillBy_UserID2(reports.User_Table, "admin"))
        Assert.Equal(1, users.FillBy_UserID2(reports.User_Table, "Old"))
        ' FillBy_UserID skips the hidden user that FillBy_UserID2 found just above. FillBy_Visible
        ' then returns only Admin.
        Assert.Equal(0, users.FillBy_UserID(reports.User_Table, "Old"))
        Assert.Equal(1, users.FillBy_Visible(reports.User_Table))
    End Sub

    ''' <summary>
    ''' Adapters write inserts, edits and deletes, and a newly inserted row receives the key the
    ''' database assigned.
    ''' </summary>
    <Fact>
    Public Sub SavedRowsGetTheirDatabaseKeyAndChangesAreWritten()
        NewDatabase()
        Dim reports As New DataSet1()
        Dim invoices As New DataSet1TableAdapters.InvoiceID_TableTableAdapter()
        ' Each pass refills the table and adds an empty row. After Update, that same row object
        ' holds the generated InvId, first 1 and then 2.
        For Each expected In {1L, 2L}
            invoices.Fill(reports.InvoiceID_Table)
            Dim row = reports.InvoiceID_Table.Rows.Add()
            invoices.Update(reports.InvoiceID_Table)
            Assert.Equal(expected, row("InvId"))
        Next
        Dim users As New DataSet1TableAdapters.User_TableTableAdapter()
        users.Fill(reports.User_Table)
        reports.User_Table.Rows(0)("U_Pass") = "new"
        ' This adds kim as visible ('Yes'). After the Update below, kim is stored in the database.
        reports.User_Table.Rows.Add("kim", "pw", "Kim", "Q", "A", "", "None", "Yes")
        users.Update(reports.User_Table)
        ' Rows(1) is kim. Deleting it and updating again removes kim from the database, which
        ' leaves Admin with the changed password.
        reports.User_Table.Rows(1).Delete()
        users.Update(reports.User_Table)
        Assert.Equal("Admin:new", Sql("SELECT group_concat(User_ID || ':' || U_Pass) FROM User_Table"))
    End Sub
End Class
