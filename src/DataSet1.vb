''' <summary>
''' The data set of the reports, lists and working tables, filled through
''' DataSet1TableAdapters; each table's columns are those the forms bind and the reports show.
''' </summary>
Partial Public Class DataSet1
    Inherits DataSet

    ''' <summary>
    ''' Builds every table in code from a name and a comma-separated column spec that SchemaTable
    ''' reads. A spec entry is a bare name or a Name:Type pair, sometimes followed by *. Each table
    ''' name here is also the key the properties below look up, so the two must match exactly.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DataSet1"
        ' Sales_Table, Sales_Rept and Sales_Report share SchemaTable.SalesTableColumns, so a
        ' column added there appears in all three; their adapters all read rows of the stored
        ' Sales_Table.
        Me.Tables.Add(New SchemaTable("Sales_Table", SchemaTable.SalesTableColumns))
        ' Sales_InvID and Sales_ALL_InvID both hold only Sell_Inv_ID and differ only in the query
        ' their adapters run.
        Me.Tables.Add(New SchemaTable("Sales_InvID", "Sell_Inv_ID"))
        Me.Tables.Add(New SchemaTable("Sales_ALL_InvID", "Sell_Inv_ID"))
        Me.Tables.Add(New SchemaTable("Sales_Rept", SchemaTable.SalesTableColumns))
        Me.Tables.Add(New SchemaTable("Sales_Report", SchemaTable.SalesTableColumns))
        ' Grand_Total is typed Decimal, while Sell_Inv_ID is given no type, so it takes whatever
        ' default SchemaTable applies.
        Me.Tables.Add(New SchemaTable("Sales_Totals", "Sell_Inv_ID, Grand_Total:Decimal"))
        Me.Tables.Add(New SchemaTable("Sales_All_Customers", "Sell_Cus_Name, Sell_Cus_Mob, Sell_Cus_Info"))
        Me.Tables.Add(New SchemaTable("Sales_Cash_Methods", "Sell_Pay_Method, Invoices:Int64, Amount:Decimal"))
        ' InvoiceID_Table has the single column InvId, marked with *, and its adapter names InvId
        ' as the key Update writes by.
        Me.Tables.Add(New SchemaTable("InvoiceID_Table", "InvId:Int64*"))
        ' OW_Logo is typed Byte[], so it carries binary data rather than text.
        Me.Tables.Add(New SchemaTable("Owner_Table", "OW_ID:Int64, OW_Ins_Name, OW_Ins_Con_info, OW_Rep_Footer, OW_Logo:Byte[]"))
        Me.Tables.Add(New SchemaTable("User_Table", "User_ID, U_Pass, U_Name, U_Qus, U_Ans, U_Info, U_Role, U_Visible"))
        Me.Tables.Add(New SchemaTable("Product_Table", "ProductID:Int64*, Product_Code, Product_Name, Sell_Price:Decimal, Offer_Status, Offer_Value:Decimal"))
        Me.Tables.Add(New SchemaTable("Purchase_Product_Table", "PPID:Int64*, PP_ProID:Int64, PP_Qty:Decimal, PP_Date:DateTime"))
        Me.Tables.Add(New SchemaTable("Purchase_Product_View", "PPID:Int64, Product_Code, Product_Name, PP_Qty:Decimal, PP_Date:DateTime"))
        Me.Tables.Add(New SchemaTable("Pur_Non_Pur_Table", "PIDs:Int64*, ProID:Int64, Pur_Qty:Decimal, Sell_Qry:Decimal"))
        Me.Tables.Add(New SchemaTable("Stock_Summery", "ProID:Int64, Product_Code, Product_Name, Pur_Qty:Decimal, Sell_Qty:Decimal, Stock_Qty:Decimal"))
        ' Every amount column in Report_Tran_Table is Decimal, and Rep_id is the key its adapter
        ' updates by.
        Me.Tables.Add(New SchemaTable("Report_Tran_Table", "Rep_id:Int64*, Rep_Prod_Code, Rep_Sell_Qty:Decimal, Rep_Row_Total:Decimal, Rep_Offer_Disc:Decimal, Rep_Gen_Disc:Decimal, Rep_Vat:Decimal"))
    End Sub

    ''' <summary>
    ''' Each property returns the table of the same name cast to SchemaTable. DataTableCollection
    ''' gives Nothing for an unknown name, so renaming a table in the constructor alone would make
    ''' its property return Nothing rather than throw.
    ''' </summary>
    Public ReadOnly Property Sales_Table() As SchemaTable
        Get
            Return CType(Me.Tables("Sales_Table"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Sales_InvID() As SchemaTable
        Get
            Return CType(Me.Tables("Sales_InvID"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Sales_ALL_InvID() As SchemaTable
        Get
            Return CType(Me.Tables("Sales_ALL_InvID"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Sales_Rept() As SchemaTable
        Get
            Return CType(Me.Tables("Sales_Rept"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Sales_Report() As SchemaTable
        Get
            Return CType(Me.Tables("Sales_Report"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Sales_Totals() As SchemaTable
        Get
            Return CType(Me.Tables("Sales_Totals"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Sales_All_Customers() As SchemaTable
        Get
            Return CType(Me.Tables("Sales_All_Customers"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Sales_Cash_Methods() As SchemaTable
        Get
            Return CType(Me.Tables("Sales_Cash_Methods"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property InvoiceID_Table() As SchemaTable
        Get
            Return CType(Me.Tables("InvoiceID_Table"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Owner_Table() As SchemaTable
        Get
            Return CType(Me.Tables("Owner_Table"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property User_Table() As SchemaTable
        Get
            Return CType(Me.Tables("User_Table"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Product_Table() As SchemaTable
        Get
            Return CType(Me.Tables("Product_Table"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Purchase_Product_Table() As SchemaTable
        Get
            Return CType(Me.Tables("Purchase_Product_Table"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Purchase_Product_View() As SchemaTable
        Get
            Return CType(Me.Tables("Purchase_Product_View"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Pur_Non_Pur_Table() As SchemaTable
        Get
            Return CType(Me.Tables("Pur_Non_Pur_Table"), SchemaTable)
        End Get
    End Property

    ''' <summary>
    ''' Stock_Summery marks no column with *, and its adapter names no stored table, so it is only
    ''' filled.
    ''' </summary>
    Public ReadOnly Property Stock_Summery() As SchemaTable
        Get
            Return CType(Me.Tables("Stock_Summery"), SchemaTable)
        End Get
    End Property

    Public ReadOnly Property Report_Tran_Table() As SchemaTable
        Get
            Return CType(Me.Tables("Report_Tran_Table"), SchemaTable)
        End Get
    End Property
End Class
