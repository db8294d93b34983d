Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MainDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MainDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableProduct_Offer_no As Product_Offer_noDataTable
    
    Private tableProduct_Offer_yes As Product_Offer_yesDataTable
    
    Private tableProduct_Table As Product_TableDataTable
    
    Private tableProduct_Add_Stocks As Product_Add_StocksDataTable
    
    Private tablePurchase_Product_Table As Purchase_Product_TableDataTable
    
    Private tableSales_Table As Sales_TableDataTable
    
    Private tableProduct_Sell_View As Product_Sell_ViewDataTable
    
    Private tableProduct_Sum_Purchase As Product_Sum_PurchaseDataTable
    
    Private tableProduct_Sum_Sell As Product_Sum_SellDataTable
    
    Private tableValidation_Table As Validation_TableDataTable
    
    Private tableSell_Count_Table As Sell_Count_TableDataTable
    
    Private tableSales_All_Cust As Sales_All_CustDataTable
    
    Private tableSales_Sums As Sales_SumsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Product_Offer_no")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Offer_noDataTable(ds.Tables("Product_Offer_no")))
            End If
            If (Not (ds.Tables("Product_Offer_yes")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Offer_yesDataTable(ds.Tables("Product_Offer_yes")))
            End If
            If (Not (ds.Tables("Product_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Product_TableDataTable(ds.Tables("Product_Table")))
            End If
            If (Not (ds.Tables("Product_Add_Stocks")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Add_StocksDataTable(ds.Tables("Product_Add_Stocks")))
            End If
            If (Not (ds.Tables("Purchase_Product_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Product_TableDataTable(ds.Tables("Purchase_Product_Table")))
            End If
            If (Not (ds.Tables("Sales_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_TableDataTable(ds.Tables("Sales_Table")))
            End If
            If (Not (ds.Tables("Product_Sell_View")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Sell_ViewDataTable(ds.Tables("Product_Sell_View")))
            End If
            If (Not (ds.Tables("Product_Sum_Purchase")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Sum_PurchaseDataTable(ds.Tables("Product_Sum_Purchase")))
            End If
            If (Not (ds.Tables("Product_Sum_Sell")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Sum_SellDataTable(ds.Tables("Product_Sum_Sell")))
            End If
            If (Not (ds.Tables("Validation_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Validation_TableDataTable(ds.Tables("Validation_Table")))
            End If
            If (Not (ds.Tables("Sell_Count_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Sell_Count_TableDataTable(ds.Tables("Sell_Count_Table")))
            End If
            If (Not (ds.Tables("Sales_All_Cust")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_All_CustDataTable(ds.Tables("Sales_All_Cust")))
            End If
            If (Not (ds.Tables("Sales_Sums")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_SumsDataTable(ds.Tables("Sales_Sums")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product_Offer_no() As Product_Offer_noDataTable
        Get
            Return Me.tableProduct_Offer_no
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product_Offer_yes() As Product_Offer_yesDataTable
        Get
            Return Me.tableProduct_Offer_yes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product_Table() As Product_TableDataTable
        Get
            Return Me.tableProduct_Table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product_Add_Stocks() As Product_Add_StocksDataTable
        Get
            Return Me.tableProduct_Add_Stocks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Product_Table() As Purchase_Product_TableDataTable
        Get
            Return Me.tablePurchase_Product_Table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_Table() As Sales_TableDataTable
        Get
            Return Me.tableSales_Table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product_Sell_View() As Product_Sell_ViewDataTable
        Get
            Return Me.tableProduct_Sell_View
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product_Sum_Purchase() As Product_Sum_PurchaseDataTable
        Get
            Return Me.tableProduct_Sum_Purchase
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product_Sum_Sell() As Product_Sum_SellDataTable
        Get
            Return Me.tableProduct_Sum_Sell
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Validation_Table() As Validation_TableDataTable
        Get
            Return Me.tableValidation_Table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sell_Count_Table() As Sell_Count_TableDataTable
        Get
            Return Me.tableSell_Count_Table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_All_Cust() As Sales_All_CustDataTable
        Get
            Return Me.tableSales_All_Cust
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_Sums() As Sales_SumsDataTable
        Get
            Return Me.tableSales_Sums
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MainDataSet = CType(MyBase.Clone,MainDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Product_Offer_no")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Offer_noDataTable(ds.Tables("Product_Offer_no")))
            End If
            If (Not (ds.Tables("Product_Offer_yes")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Offer_yesDataTable(ds.Tables("Product_Offer_yes")))
            End If
            If (Not (ds.Tables("Product_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Product_TableDataTable(ds.Tables("Product_Table")))
            End If
            If (Not (ds.Tables("Product_Add_Stocks")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Add_StocksDataTable(ds.Tables("Product_Add_Stocks")))
            End If
            If (Not (ds.Tables("Purchase_Product_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Product_TableDataTable(ds.Tables("Purchase_Product_Table")))
            End If
            If (Not (ds.Tables("Sales_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_TableDataTable(ds.Tables("Sales_Table")))
            End If
            If (Not (ds.Tables("Product_Sell_View")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Sell_ViewDataTable(ds.Tables("Product_Sell_View")))
            End If
            If (Not (ds.Tables("Product_Sum_Purchase")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Sum_PurchaseDataTable(ds.Tables("Product_Sum_Purchase")))
            End If
            If (Not (ds.Tables("Product_Sum_Sell")) Is Nothing) Then
                MyBase.Tables.Add(New Product_Sum_SellDataTable(ds.Tables("Product_Sum_Sell")))
            End If
            If (Not (ds.Tables("Validation_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Validation_TableDataTable(ds.Tables("Validation_Table")))
            End If
            If (Not (ds.Tables("Sell_Count_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Sell_Count_TableDataTable(ds.Tables("Sell_Count_Table")))
            End If
            If (Not (ds.Tables("Sales_All_Cust")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_All_CustDataTable(ds.Tables("Sales_All_Cust")))
            End If
            If (Not (ds.Tables("Sales_Sums")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_SumsDataTable(ds.Tables("Sales_Sums")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableProduct_Offer_no = CType(MyBase.Tables("Product_Offer_no"),Product_Offer_noDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Offer_no) Is Nothing) Then
                Me.tableProduct_Offer_no.InitVars
            End If
        End If
        Me.tableProduct_Offer_yes = CType(MyBase.Tables("Product_Offer_yes"),Product_Offer_yesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Offer_yes) Is Nothing) Then
                Me.tableProduct_Offer_yes.InitVars
            End If
        End If
        Me.tableProduct_Table = CType(MyBase.Tables("Product_Table"),Product_TableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Table) Is Nothing) Then
                Me.tableProduct_Table.InitVars
            End If
        End If
        Me.tableProduct_Add_Stocks = CType(MyBase.Tables("Product_Add_Stocks"),Product_Add_StocksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Add_Stocks) Is Nothing) Then
                Me.tableProduct_Add_Stocks.InitVars
            End If
        End If
        Me.tablePurchase_Product_Table = CType(MyBase.Tables("Purchase_Product_Table"),Purchase_Product_TableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Product_Table) Is Nothing) Then
                Me.tablePurchase_Product_Table.InitVars
            End If
        End If
        Me.tableSales_Table = CType(MyBase.Tables("Sales_Table"),Sales_TableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_Table) Is Nothing) Then
                Me.tableSales_Table.InitVars
            End If
        End If
        Me.tableProduct_Sell_View = CType(MyBase.Tables("Product_Sell_View"),Product_Sell_ViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Sell_View) Is Nothing) Then
                Me.tableProduct_Sell_View.InitVars
            End If
        End If
        Me.tableProduct_Sum_Purchase = CType(MyBase.Tables("Product_Sum_Purchase"),Product_Sum_PurchaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Sum_Purchase) Is Nothing) Then
                Me.tableProduct_Sum_Purchase.InitVars
            End If
        End If
        Me.tableProduct_Sum_Sell = CType(MyBase.Tables("Product_Sum_Sell"),Product_Sum_SellDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Sum_Sell) Is Nothing) Then
                Me.tableProduct_Sum_Sell.InitVars
            End If
        End If
        Me.tableValidation_Table = CType(MyBase.Tables("Validation_Table"),Validation_TableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableValidation_Table) Is Nothing) Then
                Me.tableValidation_Table.InitVars
            End If
        End If
        Me.tableSell_Count_Table = CType(MyBase.Tables("Sell_Count_Table"),Sell_Count_TableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSell_Count_Table) Is Nothing) Then
                Me.tableSell_Count_Table.InitVars
            End If
        End If
        Me.tableSales_All_Cust = CType(MyBase.Tables("Sales_All_Cust"),Sales_All_CustDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_All_Cust) Is Nothing) Then
                Me.tableSales_All_Cust.InitVars
            End If
        End If
        Me.tableSales_Sums = CType(MyBase.Tables("Sales_Sums"),Sales_SumsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_Sums) Is Nothing) Then
                Me.tableSales_Sums.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "MainDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MainDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableProduct_Offer_no = New Product_Offer_noDataTable()
        MyBase.Tables.Add(Me.tableProduct_Offer_no)
        Me.tableProduct_Offer_yes = New Product_Offer_yesDataTable()
        MyBase.Tables.Add(Me.tableProduct_Offer_yes)
        Me.tableProduct_Table = New Product_TableDataTable()
        MyBase.Tables.Add(Me.tableProduct_Table)
        Me.tableProduct_Add_Stocks = New Product_Add_StocksDataTable()
        MyBase.Tables.Add(Me.tableProduct_Add_Stocks)
        Me.tablePurchase_Product_Table = New Purchase_Product_TableDataTable()
        MyBase.Tables.Add(Me.tablePurchase_Product_Table)
        Me.tableSales_Table = New Sales_TableDataTable()
        MyBase.Tables.Add(Me.tableSales_Table)
        Me.tableProduct_Sell_View = New Product_Sell_ViewDataTable()
        MyBase.Tables.Add(Me.tableProduct_Sell_View)
        Me.tableProduct_Sum_Purchase = New Product_Sum_PurchaseDataTable()
        MyBase.Tables.Add(Me.tableProduct_Sum_Purchase)
        Me.tableProduct_Sum_Sell = New Product_Sum_SellDataTable()
        MyBase.Tables.Add(Me.tableProduct_Sum_Sell)
        Me.tableValidation_Table = New Validation_TableDataTable()
        MyBase.Tables.Add(Me.tableValidation_Table)
        Me.tableSell_Count_Table = New Sell_Count_TableDataTable()
        MyBase.Tables.Add(Me.tableSell_Count_Table)
        Me.tableSales_All_Cust = New Sales_All_CustDataTable()
        MyBase.Tables.Add(Me.tableSales_All_Cust)
        Me.tableSales_Sums = New Sales_SumsDataTable()
        MyBase.Tables.Add(Me.tableSales_Sums)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProduct_Offer_no() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProduct_Offer_yes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProduct_Table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProduct_Add_Stocks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePurchase_Product_Table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSales_Table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProduct_Sell_View() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProduct_Sum_Purchase() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProduct_Sum_Sell() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeValidation_Table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSell_Count_Table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSales_All_Cust() As Boolean
        Return false
    End Function
    
End Class
