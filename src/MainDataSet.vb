Option Strict Off
Option Explicit On

' The parts of MainDataSet that its generated fragments (MainDataSet*.Designer.vb) call and that
' they do not hold: the schema-changed handler, the rest of Sales_Table and Purchase_Product_Table,
' the row-change event types, and the other tables, whose columns the SQLite queries fill.
Partial Public Class MainDataSet

    ''' <summary>
    ''' Only a Remove action re-runs the data set's InitVars; Add and Refresh actions leave it as it
    ''' was.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Each of these table classes is a SchemaTable with a fixed table name and column spec. The
    ''' Friend constructor that takes an existing table uses only its TableName and passes an empty
    ''' spec, so none of the source table's columns or rows are taken over.
    ''' </summary>
    Public Class Product_Offer_noDataTable
        Inherits SchemaTable

        Public Sub New()
            ' Product_Offer_no and Product_Offer_yes carry the same four columns; only the table
            ' name tells them apart.
            MyBase.New("Product_Offer_no", "ProductID:Int64, Product_Name, Offer_Status, Offer_Value:Decimal")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName, "")
        End Sub
    End Class

    Public Class Product_Offer_yesDataTable
        Inherits SchemaTable

        Public Sub New()
            MyBase.New("Product_Offer_yes", "ProductID:Int64, Product_Name, Offer_Status, Offer_Value:Decimal")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName, "")
        End Sub
    End Class

    Public Class Product_TableDataTable
        Inherits SchemaTable

        Public Sub New()
            ' This spec repeats DataSet1's Product_Table spec exactly, so a column change must be
            ' made in both places to keep the two data sets alike.
            MyBase.New("Product_Table", "ProductID:Int64*, Product_Code, Product_Name, Sell_Price:Decimal, Offer_Status, Offer_Value:Decimal")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName, "")
        End Sub
    End Class

    Public Class Product_Sell_ViewDataTable
        Inherits SchemaTable

        Public Sub New()
            ' Product_Sell_View is like Product_Table but has no Offer_Status, and its ProductID
            ' is not marked with *.
            MyBase.New("Product_Sell_View", "ProductID:Int64, Product_Code, Product_Name, Sell_Price:Decimal, Offer_Value:Decimal")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName, "")
        End Sub
    End Class

    Public Class Product_Sum_PurchaseDataTable
        Inherits SchemaTable

        Public Sub New()
            ' Product_Sum_Purchase holds only Pur_Qty, with no product ID column to tell its rows
            ' apart.
            MyBase.New("Product_Sum_Purchase", "Pur_Qty:Decimal")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName, "")
        End Sub
    End Class

    Public Class Product_Sum_SellDataTable
        Inherits SchemaTable

        Public Sub New()
            ' Sell_Pro_ID is Int64, matching the Int64 ProductID of the product tables.
            MyBase.New("Product_Sum_Sell", "Sell_Pro_ID:Int64, Sell_Qty:Decimal")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName, "")
        End Sub
    End Class

    Public Class Validation_TableDataTable
        Inherits SchemaTable

        Public Sub New()
            ' V_Count is the one Int32 column; V_ID is Int64, and the rest take SchemaTable's
            ' default type.
            MyBase.New("Validation_Table", "V_ID:Int64, V_One_ID, V_Two_ID, V_Count:Int32, V_Status, V_MID, V_Pass")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName, "")
        End Sub
    End Class

    Public Class Sell_Count_TableDataTable
        Inherits SchemaTable

        Public Sub New()
            ' Sell_Count is Int32, unlike the Int64 Invoices column of DataSet1's
            ' Sales_Cash_Methods.
            MyBase.New("Sell_Count_Table", "Sell_Count:Int32")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName, "")
        End Sub
    End Class

    Public Class Sales_All_CustDataTable
        Inherits SchemaTable

        Public Sub New()
            ' These are the same three columns as DataSet1's Sales_All_Customers, under a
            ' different table name.
            MyBase.New("Sales_All_Cust", "Sell_Cus_Name, Sell_Cus_Mob, Sell_Cus_Info")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName, "")
        End Sub
    End Class

    Public Class Sales_SumsDataTable
        Inherits SchemaTable

        Public Sub New()
            ' Sell_Inv_ID is given no type, while the five amount columns are Decimal.
            MyBase.New("Sales_Sums", "Sell_Inv_ID, Sell_Totals:Decimal, Sell_Offer:Decimal, Sell_Disc:Decimal, Sell_Vat:Decimal, RawTotals:Decimal")
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName, "")
        End Sub
    End Class

    Partial Public Class Product_Add_StocksDataTable

        ''' <summary>
        ''' Product_Add_Stocks is not declared as a SchemaTable here; its base comes from the other
        ''' part of this partial class, and this constructor sets only the table name and adds no
        ''' columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Product_Add_Stocks"
        End Sub

        ''' <summary>
        ''' Copies only the name of the given table, as the Friend constructors of the
        ''' SchemaTable-based tables above do.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        ''' <summary>
        ''' Left empty because this table caches no column fields; it exists so that callers of
        ''' InitVars find it.
        ''' </summary>
        Friend Sub InitVars()
        End Sub

        ''' <summary>
        ''' Makes every row this table creates a Product_Add_StocksRow. GetRowType must name the
        ''' same type, because DataTable uses it to type the row arrays it builds, such as the
        ''' result of Select.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Product_Add_StocksRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Product_Add_StocksRow)
        End Function
    End Class

    Public Class Product_Add_StocksRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Only wraps the builder; this row class adds no typed column accessors.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class Sales_TableDataTable

        ''' <summary>
        ''' Caches each column by name from the table's Columns. DataColumnCollection returns
        ''' Nothing for a name it lacks, so a name missing from SchemaTable.SalesTableColumns leaves
        ''' its field, and the property returning it, Nothing instead of failing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSell_ID = MyBase.Columns("Sell_ID")
            Me.columnSell_Pro_ID = MyBase.Columns("Sell_Pro_ID")
            Me.columnSell_Price = MyBase.Columns("Sell_Price")
            Me.columnSell_Cus_Name = MyBase.Columns("Sell_Cus_Name")
            Me.columnSell_Cus_Info = MyBase.Columns("Sell_Cus_Info")
            Me.columnSell_TAX = MyBase.Columns("Sell_TAX")
            Me.columnSell_Discount = MyBase.Columns("Sell_Discount")
            Me.columnSell_Inputer = MyBase.Columns("Sell_Inputer")
            Me.columnSell_Date = MyBase.Columns("Sell_Date")
            Me.columnSell_Pro_Name = MyBase.Columns("Sell_Pro_Name")
            Me.columnSell_Pro_Code = MyBase.Columns("Sell_Pro_Code")
            Me.columnSell_Status = MyBase.Columns("Sell_Status")
            Me.columnSell_Qty = MyBase.Columns("Sell_Qty")
            Me.columnSell_Inv_ID = MyBase.Columns("Sell_Inv_ID")
            Me.columnSell_Ist_Disc = MyBase.Columns("Sell_Ist_Disc")
            Me.columnSell_Totals = MyBase.Columns("Sell_Totals")
            Me.columnSell_Table_No = MyBase.Columns("Sell_Table_No")
            Me.columnSell_Pay_Method = MyBase.Columns("Sell_Pay_Method")
            Me.columnSell_Cus_Mob = MyBase.Columns("Sell_Cus_Mob")
            Me.columnSell_Edit_Valid = MyBase.Columns("Sell_Edit_Valid")
            Me.columnSell_Dis_Percentage = MyBase.Columns("Sell_Dis_Percentage")
        End Sub

        ''' <summary>
        ''' Columns must be added before InitVars runs, since InitVars looks them up by name;
        ''' swapping the two calls would leave every column field Nothing.
        ''' </summary>
        Private Sub InitClass()
            SchemaTable.AddColumns(Me, SchemaTable.SalesTableColumns)
            Me.InitVars
        End Sub

        ''' <summary>
        ''' Each column property returns the field InitVars cached, so it reflects the columns as of
        ''' the last InitVars call, not a fresh lookup.
        ''' </summary>
        Public ReadOnly Property Sell_Cus_InfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Cus_Info
            End Get
        End Property

        Public ReadOnly Property Sell_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_TAX
            End Get
        End Property

        Public ReadOnly Property Sell_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Discount
            End Get
        End Property

        Public ReadOnly Property Sell_InputerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Inputer
            End Get
        End Property

        Public ReadOnly Property Sell_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Date
            End Get
        End Property

        Public ReadOnly Property Sell_Pro_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Pro_Name
            End Get
        End Property

        Public ReadOnly Property Sell_Pro_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Pro_Code
            End Get
        End Property

        Public ReadOnly Property Sell_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Status
            End Get
        End Property

        Public ReadOnly Property Sell_QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Qty
            End Get
        End Property

        Public ReadOnly Property Sell_Inv_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Inv_ID
            End Get
        End Property

        Public ReadOnly Property Sell_Ist_DiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Ist_Disc
            End Get
        End Property

        Public ReadOnly Property Sell_TotalsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Totals
            End Get
        End Property

        Public ReadOnly Property Sell_Table_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Table_No
            End Get
        End Property

        Public ReadOnly Property Sell_Pay_MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Pay_Method
            End Get
        End Property

        Public ReadOnly Property Sell_Cus_MobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Cus_Mob
            End Get
        End Property

        Public ReadOnly Property Sell_Edit_ValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Edit_Valid
            End Get
        End Property

        Public ReadOnly Property Sell_Dis_PercentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSell_Dis_Percentage
            End Get
        End Property

        ''' <summary>
        ''' Sales_TableRow is the type of every row this table creates, and GetRowType below must
        ''' return the same type so that typed row arrays match.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Sales_TableRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Sales_TableRow)
        End Function
    End Class

    Partial Public Class Purchase_Product_TableRow

        ''' <summary>
        ''' The cast to Purchase_Product_TableDataTable succeeds only when the row belongs to a
        ''' table of that class; for any other table it throws InvalidCastException here.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePurchase_Product_Table = CType(Me.Table,Purchase_Product_TableDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Handlers receive the changed row already typed, along with the DataRowAction that says what
    ''' happened to it, such as Add, Change or Delete.
    ''' </summary>
    Public Delegate Sub Purchase_Product_TableRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_Product_TableRowChangeEvent)

    Public Class Purchase_Product_TableRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row and action are set once in the constructor and exposed only through read-only
        ''' properties, so an event argument never changes after it is created.
        ''' </summary>
        Private eventRow As Purchase_Product_TableRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Nothing here checks the row, so it may be Nothing.
        ''' </summary>
        Public Sub New(ByVal row As Purchase_Product_TableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Purchase_Product_TableRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Has the same shape as the Purchase_Product_Table event above, typed to Sales_TableRow.
    ''' </summary>
    Public Delegate Sub Sales_TableRowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_TableRowChangeEvent)

    Public Class Sales_TableRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Sales_TableRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Sales_TableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Sales_TableRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
