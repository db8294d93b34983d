' The table adapters of MainDataSet: each names the query behind its table and, where the
' forms change that table, the stored table and key that Update writes to.
Namespace MainDataSetTableAdapters

    ''' <summary>
    ''' Cart lines are written back through this adapter, since it names Sales_Table and its Sell_ID
    ''' key; the sales screen adds and removes lines and then calls Update.
    ''' </summary>
    Public Class Sales_TableTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_Table", "SELECT * FROM Sales_Table", "Sales_Table", "Sell_ID")
        End Sub

        Public Function FillBy_Cart(ByVal dataTable As DataTable, ByVal tableNo As String) As Integer
            ' The table number goes through @p0, while the 'Cart' status is fixed in the
            ' condition, so lines of that table in any other status are left out of the reload.
            Return FillWhere(dataTable, "Sell_Table_No = @p0 AND Sell_Status = 'Cart'", tableNo)
        End Function

        ''' <summary>
        ''' The invoice id is taken as Object and handed on as given, so the caller decides its
        ''' type.
        ''' </summary>
        Public Function FillBy_inv_id(ByVal dataTable As DataTable, ByVal invoiceId As Object) As Integer
            Return FillWhere(dataTable, "Sell_Inv_ID = @p0", invoiceId)
        End Function
    End Class

    Public Class Product_Sell_ViewTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' No stored table or key is passed here, unlike Sales_TableTableAdapter, so this
            ' adapter names nothing for Update to write to.
            MyBase.New("Product_Sell_View", "SELECT * FROM Product_Sell_View")
        End Sub

        Public Function FillBy_Pro_Code(ByVal dataTable As DataTable, ByVal productCode As String) As Integer
            Return FillWhere(dataTable, "Product_Code = @p0", productCode)
        End Function
    End Class

    Public Class Product_Sum_PurchaseTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' The base query sums the purchases of every product into one row; FillBy_ProID
            ' narrows it to a single product.
            MyBase.New("Product_Sum_Purchase", "SELECT SUM(PP_Qty) AS Pur_Qty FROM Purchase_Product_Table")
        End Sub

        Public Function FillBy_ProID(ByVal dataTable As DataTable, ByVal productId As Object) As Integer
            ' A whole statement is given here rather than a condition. SUM over no matching rows
            ' still returns one row, with Pur_Qty null rather than 0, and the stock code reads
            ' that null as no purchases.
            Return FillSql(dataTable, "SELECT SUM(PP_Qty) AS Pur_Qty FROM Purchase_Product_Table WHERE PP_ProID = @p0", productId)
        End Function
    End Class

    Public Class Product_Sum_SellTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Product_Sum_Sell", "SELECT * FROM Product_Sum_Sell")
        End Sub

        Public Function FillBy_ProID(ByVal dataTable As DataTable, ByVal productId As Object) As Integer
            ' Narrows the sales sums to one product by Sell_Pro_ID, so the stock figure subtracts
            ' only that product's sold quantity.
            Return FillWhere(dataTable, "Sell_Pro_ID = @p0", productId)
        End Function
    End Class

    Public Class Sales_All_CustTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_All_Cust", "SELECT * FROM Sales_All_Cust")
        End Sub

        Public Function FillBy_FullText(ByVal dataTable As DataTable, ByVal mobile As String) As Integer
            ' || appends % to the entered text, making this a prefix match: "0501" finds
            ' "0501234567". An empty mobile matches every non-null number.
            Return FillWhere(dataTable, "Sell_Cus_Mob LIKE @p0 || '%'", mobile)
        End Function
    End Class

    Public Class Sales_SumsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sales_Sums", "SELECT * FROM Sales_Sums")
        End Sub

        Public Function FillBy(ByVal dataTable As DataTable, ByVal invoiceId As Object) As Integer
            Return FillWhere(dataTable, "Sell_Inv_ID = @p0", invoiceId)
        End Function
    End Class

    Public Class Product_Offer_noTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' The two offer adapters split Product_Table by Offer_Status. Every value other than
            ' 'yes', not just "no", lands in this list, and a null status matches neither list.
            ' Both write to Product_Table by ProductID, so a row changed through either list
            ' updates the same stored row.
            MyBase.New("Product_Offer_no", "SELECT ProductID, Product_Name, Offer_Status, Offer_Value FROM Product_Table WHERE Offer_Status <> 'yes' ORDER BY Product_Name", "Product_Table", "ProductID")
        End Sub

        Public Function FillBy_Find_Product(ByVal dataTable As DataTable, ByVal productName As String) As Integer
            ' An exact name match, unlike the prefix match used for mobiles.
            Return FillWhere(dataTable, "Product_Name = @p0", productName)
        End Function
    End Class

    Public Class Product_Offer_yesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Product_Offer_yes", "SELECT ProductID, Product_Name, Offer_Status, Offer_Value FROM Product_Table WHERE Offer_Status = 'yes' ORDER BY Product_Name", "Product_Table", "ProductID")
        End Sub
    End Class

    Public Class Validation_TableTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' Writes go to Validation_Table by V_ID.
            MyBase.New("Validation_Table", "SELECT * FROM Validation_Table", "Validation_Table", "V_ID")
        End Sub
    End Class

    Public Class Sell_Count_TableTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Sell_Count_Table", "SELECT * FROM Sell_Count_Table")
        End Sub
    End Class

    ''' <summary>The same table as DataSet1's.</summary>
    Public Class Product_TableTableAdapter
        Inherits DataSet1TableAdapters.Product_TableTableAdapter
    End Class

    ''' <summary>The same table as DataSet1's.</summary>
    Public Class Purchase_Product_TableTableAdapter
        Inherits DataSet1TableAdapters.Purchase_Product_TableTableAdapter
    End Class

    Public Class Product_Add_StocksTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Product_Add_Stocks", Nothing)
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property Product_Add_StocksTableAdapter As Product_Add_StocksTableAdapter

        Public Property Product_Offer_noTableAdapter As Product_Offer_noTableAdapter

        Public Property Product_Offer_yesTableAdapter As Product_Offer_yesTableAdapter

        Public Property Product_TableTableAdapter As Product_TableTableAdapter

        Public Property Purchase_Product_TableTableAdapter As Purchase_Product_TableTableAdapter

        Public Property Sales_All_CustTableAdapter As Sales_All_CustTableAdapter

        Public Property Sales_TableTableAdapter As Sales_TableTableAdapter

        Public Property Validation_TableTableAdapter As Validation_TableTableAdapter

        ''' <summary>Writes the changes of every table whose adapter is set.</summary>
        Public Function UpdateAll(ByVal dataSet As MainDataSet) As Integer
            ' Eight adapters are passed here. The view adapters, such as Sales_Sums and
            ' Product_Sell_View, never are. Sales_All_Cust and Product_Add_Stocks are passed even
            ' though their constructors give no stored table or key.
            Return UpdateTables(dataSet, Me.Product_Add_StocksTableAdapter, Me.Product_Offer_noTableAdapter, Me.Product_Offer_yesTableAdapter, Me.Product_TableTableAdapter, Me.Purchase_Product_TableTableAdapter, Me.Sales_All_CustTableAdapter, Me.Sales_TableTableAdapter, Me.Validation_TableTableAdapter)
        End Function
    End Class
End Namespace
