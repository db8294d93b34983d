' The table adapters of DataSet1: each names the query behind its table and, where the forms
' change that table, the stored table and key that Update writes to.
Namespace DataSet1TableAdapters

    ''' <summary>
    ''' Passes the DataSet1 table name, then the select query, then the stored table and its key
    ''' column Sell_ID, which makes this one of the adapters whose changes Update writes back.
    ''' </summary>
    Public Class Sales_TableTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_Table", "SELECT * FROM Sales_Table", "Sales_Table", "Sell_ID")
        End Sub

        Public Function FillBy_InvID(ByVal dataTable As DataTable, ByVal invoiceId As Object) As Integer
            Return FillWhere(dataTable, "Sell_Inv_ID = @p0", invoiceId)
        End Function

        Public Function FillBy_Cus_Mob(ByVal dataTable As DataTable, ByVal mobile As String) As Integer
            Return FillWhere(dataTable, "Sell_Cus_Mob = @p0", mobile)
        End Function

        ''' <summary>
        ''' Both dates become yyyy-MM-dd text and are compared with the first ten characters of
        ''' Sell_Date, so the time of day is ignored and BETWEEN takes both end days whole. The
        ''' match holds only if Sell_Date's text begins in that same year-month-day form, and only
        ''' rows whose Sell_Status is 'Sell' are kept.
        ''' </summary>
        Public Function FillBy_Date(ByVal dataTable As DataTable, ByVal fromDate As Date, ByVal toDate As Date) As Integer
            Return FillWhere(dataTable, "Sell_Status = 'Sell' AND substr(Sell_Date, 1, 10) BETWEEN @p0 AND @p1", fromDate.ToString("yyyy-MM-dd"), toDate.ToString("yyyy-MM-dd"))
        End Function
    End Class

    ''' <summary>
    ''' Given only a table name and a query, with no stored table or key, this adapter is one the
    ''' forms only fill.
    ''' </summary>
    Public Class Sales_InvIDTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_InvID", "SELECT * FROM Sales_InvID")
        End Sub
    End Class

    Public Class Sales_ALL_InvIDTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_ALL_InvID", "SELECT * FROM Sales_ALL_InvID")
        End Sub
    End Class

    ''' <summary>
    ''' Sales_Rept and Sales_Report run the same query over Sales_Table restricted to Sell_Status
    ''' 'Sell', and both have the same FillBy_InvID; only the DataSet1 table they fill differs.
    ''' </summary>
    Public Class Sales_ReptTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_Rept", "SELECT * FROM Sales_Table WHERE Sell_Status = 'Sell'")
        End Sub

        Public Function FillBy_InvID(ByVal dataTable As DataTable, ByVal invoiceId As Object) As Integer
            Return FillWhere(dataTable, "Sell_Inv_ID = @p0", invoiceId)
        End Function
    End Class

    Public Class Sales_ReportTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_Report", "SELECT * FROM Sales_Table WHERE Sell_Status = 'Sell'")
        End Sub

        Public Function FillBy_InvID(ByVal dataTable As DataTable, ByVal invoiceId As Object) As Integer
            Return FillWhere(dataTable, "Sell_Inv_ID = @p0", invoiceId)
        End Function
    End Class

    Public Class Sales_TotalsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_Totals", "SELECT * FROM Sales_Totals")
        End Sub

        ''' <summary>
        ''' Unlike the other adapters, this one names its invoice filter plain FillBy.
        ''' </summary>
        Public Function FillBy(ByVal dataTable As DataTable, ByVal invoiceId As Object) As Integer
            Return FillWhere(dataTable, "Sell_Inv_ID = @p0", invoiceId)
        End Function
    End Class

    Public Class Sales_All_CustomersTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_All_Customers", "SELECT * FROM Sales_All_Customers")
        End Sub
    End Class

    Public Class Sales_Cash_MethodsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_Cash_Methods", "SELECT * FROM Sales_Cash_Methods")
        End Sub
    End Class

    ''' <summary>
    ''' This adapter fills the DataSet1 table Sales_Cash_Methods with the same query as
    ''' Sales_Cash_MethodsTableAdapter; of the two, it is the one TableAdapterManager holds.
    ''' </summary>
    Public Class Sales_Payment_MethodsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_Cash_Methods", "SELECT * FROM Sales_Cash_Methods")
        End Sub
    End Class

    Public Class InvoiceID_TableTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("InvoiceID_Table", "SELECT * FROM InvoiceID_Table", "InvoiceID_Table", "InvId")
        End Sub
    End Class

    Public Class Owner_TableTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Owner_Table", "SELECT * FROM Owner_Table", "Owner_Table", "OW_ID")
        End Sub
    End Class

    Public Class User_TableTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("User_Table", "SELECT * FROM User_Table", "User_Table", "User_ID")
        End Sub

        ''' <summary>
        ''' FillBy_UserID2 matches the user whatever U_Visible holds. FillBy_UserID below also
        ''' requires U_Visible to be exactly 'Yes', so it fills nothing for a hidden user.
        ''' </summary>
        Public Function FillBy_UserID2(ByVal dataTable As DataTable, ByVal userId As String) As Integer
            Return FillWhere(dataTable, "User_ID = @p0", userId)
        End Function

        Public Function FillBy_UserID(ByVal dataTable As DataTable, ByVal userId As String) As Integer
            Return FillWhere(dataTable, "User_ID = @p0 AND U_Visible = 'Yes'", userId)
        End Function

        ''' <summary>
        ''' No values are passed, so the condition carries no parameters.
        ''' </summary>
        Public Function FillBy_Visible(ByVal dataTable As DataTable) As Integer
            Return FillWhere(dataTable, "U_Visible = 'Yes'")
        End Function
    End Class

    Public Class Product_TableTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Product_Table", "SELECT * FROM Product_Table", "Product_Table", "ProductID")
        End Sub
    End Class

    Public Class Purchase_Product_TableTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Purchase_Product_Table", "SELECT * FROM Purchase_Product_Table", "Purchase_Product_Table", "PPID")
        End Sub

        ''' <summary>
        ''' purchaseId arrives as a String even though PPID is typed Int64 in DataSet1, and it is
        ''' bound as given.
        ''' </summary>
        Public Function FillBy_PPID(ByVal dataTable As DataTable, ByVal purchaseId As String) As Integer
            Return FillWhere(dataTable, "PPID = @p0", purchaseId)
        End Function
    End Class

    Public Class Purchase_Product_ViewTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Purchase_Product_View", "SELECT * FROM Purchase_Product_View")
        End Sub
    End Class

    Public Class Pur_Non_Pur_TableTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' PIDs, the key given here, is also the column DataSet1 marks with * in this table's
            ' spec.
            MyBase.New("Pur_Non_Pur_Table", "SELECT * FROM Pur_Non_Pur_Table", "Pur_Non_Pur_Table", "PIDs")
        End Sub
    End Class

    Public Class Stock_SummeryTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Stock_Summery", "SELECT * FROM Stock_Summery")
        End Sub

        Public Function FillBy_ProID(ByVal dataTable As DataTable, ByVal productId As Object) As Integer
            Return FillWhere(dataTable, "ProID = @p0", productId)
        End Function
    End Class

    Public Class Report_Tran_TableTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Report_Tran_Table", "SELECT * FROM Report_Tran_Table", "Report_Tran_Table", "Rep_id")
        End Sub
    End Class

    ''' <summary>
    ''' Each property holds one adapter and starts as Nothing; a caller sets only the adapters whose
    ''' tables it wants UpdateAll to write.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property InvoiceID_TableTableAdapter As InvoiceID_TableTableAdapter

        Public Property Owner_TableTableAdapter As Owner_TableTableAdapter

        Public Property Product_TableTableAdapter As Product_TableTableAdapter

        Public Property Pur_Non_Pur_TableTableAdapter As Pur_Non_Pur_TableTableAdapter

        Public Property Purchase_Product_TableTableAdapter As Purchase_Product_TableTableAdapter

        Public Property Report_Tran_TableTableAdapter As Report_Tran_TableTableAdapter

        Public Property Sales_All_CustomersTableAdapter As Sales_All_CustomersTableAdapter

        Public Property Sales_ALL_InvIDTableAdapter As Sales_ALL_InvIDTableAdapter

        Public Property Sales_InvIDTableAdapter As Sales_InvIDTableAdapter

        Public Property Sales_Payment_MethodsTableAdapter As Sales_Payment_MethodsTableAdapter

        Public Property Sales_ReportTableAdapter As Sales_ReportTableAdapter

        Public Property Sales_ReptTableAdapter As Sales_ReptTableAdapter

        Public Property Sales_TableTableAdapter As Sales_TableTableAdapter

        Public Property User_TableTableAdapter As User_TableTableAdapter

        ''' <summary>Writes the changes of every table whose adapter is set.</summary>
        Public Function UpdateAll(ByVal dataSet As DataSet1) As Integer
            ' All fourteen properties are passed. The Sales_Totals, Stock_Summery and
            ' Purchase_Product_View adapters have no property, so UpdateAll never receives them,
            ' and the Sales_Cash_Methods table is reached only through
            ' Sales_Payment_MethodsTableAdapter.
            Return UpdateTables(dataSet, Me.InvoiceID_TableTableAdapter, Me.Owner_TableTableAdapter, Me.Product_TableTableAdapter, Me.Pur_Non_Pur_TableTableAdapter, Me.Purchase_Product_TableTableAdapter, Me.Report_Tran_TableTableAdapter, Me.Sales_All_CustomersTableAdapter, Me.Sales_ALL_InvIDTableAdapter, Me.Sales_InvIDTableAdapter, Me.Sales_Payment_MethodsTableAdapter, Me.Sales_ReportTableAdapter, Me.Sales_ReptTableAdapter, Me.Sales_TableTableAdapter, Me.User_TableTableAdapter)
        End Function
    End Class
End Namespace
