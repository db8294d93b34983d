''' <summary>Sales transactions, customers' transactions, the customer book and database entry.</summary>
Public Class ReportsTests

    ''' <summary>Invoice 1 (Ann, two pizzas) on 1 December, invoice 2 (Bob, a burger) on 5 December.</summary>
    Private Function StartWithSales() As Main_Form
        Dim main = StartAsAdmin()
        AddProducts()
        ' Ann's two pizzas come to 200 and Bob's burger to 45 after its 10% offer; these figures
        ' drive the totals checked below.
        AddSoldLine(1, "P1", 2, "Ann", "0171", "2026-12-01")
        AddSoldLine(2, "B1", 1, "Bob", "0999", "2026-12-05")
        Return main
    End Function

    ''' <summary>
    ''' The sales transaction form filters by whole days and shows a per-product summary and a
    ''' payment summary.
    ''' </summary>
    <Fact>
    Public Sub SalesTransactionShowsTheChosenDays()
        Dim main = StartWithSales()
        Run(Sub()
                main.SelesTransactionToolStripMenuItem.PerformClick()
                Dim sales = My.MyProject.Forms.Sales_Tran_Form
                Assert.Contains("Burger", sales.ReportViewer1.Text)
                Assert.DoesNotContain("Pizza", sales.ReportViewer1.Text)
                ' 200 + 45 = 245 across two Cash invoices.
                Assert.Contains("Cash | 2 | 245.00", sales.ReportViewer3.Text)
                ' The end time is earlier than the start, yet 1 December is taken whole, so only
                ' Ann's pizzas appear.
                sales.DateTimePicker1.Value = New Date(2026, 12, 1, 10, 30, 0)
                sales.DateTimePicker2.Value = New Date(2026, 12, 1, 9, 0, 0)
                sales.Button1.PerformClick()
                Assert.Contains("Pizza", sales.ReportViewer1.Text)
                Assert.DoesNotContain("Burger", sales.ReportViewer1.Text)
                ' Two pizzas at 100 make 200, with no offer, discount or VAT on that line.
                Assert.Contains("P1 | 2.00 | 200.00 | 0.00 | 0.00 | 0.00", sales.ReportViewer2.Text)
                sales.DateTimePicker1.Value = New Date(2025, 1, 1)
                sales.DateTimePicker2.Value = New Date(2025, 1, 2)
                sales.Button1.PerformClick()
                ' A range with no sales still leaves the earlier product line in place.
                ' Report_Tran_Table holds that single row afterwards.
                Assert.Contains("P1 | 2.00 | 200.00", sales.ReportViewer2.Text)
            End Sub)
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM Report_Tran_Table"))
        Assert.Empty(Messages)
    End Sub

    ''' <summary>
    ''' The customer combo lists each customer once, and the report shows only the chosen customer's
    ''' lines.
    ''' </summary>
    <Fact>
    Public Sub CustomersTransactionShowsOneCustomersSales()
        Dim main = StartWithSales()
        Run(Sub()
                main.CustomersTransactionToolStripMenuItem.PerformClick()
                Dim customers = My.MyProject.Forms.Form4
                Assert.Equal(2, customers.ComboBox1.Items.Count)
                ' Index 1 is Bob.
                customers.ComboBox1.SelectedIndex = 1
                customers.Button1.PerformClick()
                Assert.Contains("Bob | Burger", customers.ReportViewer1.Text)
                Assert.DoesNotContain("Ann", customers.ReportViewer1.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' The customer book joins each sold line with the name, mobile and info of its customer.
    ''' </summary>
    <Fact>
    Public Sub CustomerBookListsTheSalesWithTheirCustomers()
        Dim main = StartWithSales()
        Run(Sub()
                main.CustomerBookToolStripMenuItem.PerformClick()
                Dim book = My.MyProject.Forms.Cus_Form.ReportViewer1.Text
                Assert.Contains("Customer Book", book)
                Assert.Contains("Ann | 0171 | Road 1 | Pizza", book)
                Assert.Contains("Bob | 0999 | Road 1 | Burger", book)
            End Sub)
    End Sub

    ''' <summary>
    ''' Database entry deletes the current line only on Yes. The queued No makes the first click
    ''' keep Ann's line.
    ''' </summary>
    <Fact>
    Public Sub DatabaseEntryRemovesTheCurrentLineOnYes()
        Dim main = StartWithSales()
        Answers.Enqueue(DialogResult.No)
        Run(Sub()
                main.DatabaseToolStripMenuItem.PerformClick()
                Dim entry = My.MyProject.Forms.Database_Form
                Assert.Equal(2, entry.Sales_TableBindingSource.Count)
                entry.Button1.PerformClick()
                ' Position 1 is Bob's burger line, which the second click removes.
                entry.Sales_TableBindingSource.Position = 1
                entry.Button1.PerformClick()
            End Sub)
        ' Each click shows one message, so two in all.
        Assert.Equal(2, Messages.Count)
        Assert.Equal("Pizza", Sql("SELECT group_concat(Sell_Pro_Name) FROM Sales_Table"))
    End Sub
End Class
