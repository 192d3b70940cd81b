Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategory("code"),  _
 Global.System.ComponentModel.Design.HelpKeyword("vs.data.DataSet"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlRoot("NorthwindDataSet"),  _
 Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema")>  _
Partial Public Class NorthwindDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCategories As CategoriesDataTable
    
    Private tableCustomers As CustomersDataTable
    
    Private tableEmployees As EmployeesDataTable
    
    Private tableOrder_Details As Order_DetailsDataTable
    
    Private tableOrders As OrdersDataTable
    
    Private tableProducts As ProductsDataTable
    
    Private tableShippers As ShippersDataTable
    
    Private tableOrderingMain As OrderingMainDataTable
    
    Private tableOrdering As OrderingDataTable
    
    Private tableOrder_Subtotals_Day As Order_Subtotals_DayDataTable
    
    Private tableOrder_Subtotals_Day_F As Order_Subtotals_Day_FDataTable
    
    Private tableOrder_Subtotals_Month As Order_Subtotals_MonthDataTable
    
    Private tableOrder_Subtotals_Month_F As Order_Subtotals_Month_FDataTable
    
    Private tableOrders_ticket As Orders_ticketDataTable
    
    Private tableVouchers As VouchersDataTable
    
    Private tableOrder_Subtotals_Month_Details As Order_Subtotals_Month_DetailsDataTable
    
    Private tableOrder_Subtotals_Day_F_paymode As Order_Subtotals_Day_F_paymodeDataTable
    
    Private tableOrder_Qry_Total As Order_Qry_TotalDataTable
    
    Private tableConfig As ConfigDataTable
    
    Private tableCustomersName As CustomersNameDataTable
    
    Private tableOrder_Subtotals_Day_New As Order_Subtotals_Day_NewDataTable
    
    Private tableOrder_Subtotals_Day_New_paymode As Order_Subtotals_Day_New_paymodeDataTable
    
    Private tablePurchase As PurchaseDataTable
    
    Private tablePurchase_Details As Purchase_DetailsDataTable
    
    Private tableString As StringDataTable
    
    Private tablePurchase_Qry_Total As Purchase_Qry_TotalDataTable
    
    Private tablePurchase_Subtotals_Day As Purchase_Subtotals_DayDataTable
    
    Private tablePurchase__Subtotals_Day_F As Purchase__Subtotals_Day_FDataTable
    
    Private tablePurchase_Subtotals_Day_New As Purchase_Subtotals_Day_NewDataTable
    
    Private tablePurchase_Subtotals_Day_New_paymode As Purchase_Subtotals_Day_New_paymodeDataTable
    
    Private tablePurchase__ticket As Purchase__ticketDataTable
    
    Private tableOrder_Top_Products As Order_Top_ProductsDataTable
    
    Private tableExpenseIncomeDetails As ExpenseIncomeDetailsDataTable
    
    Private tableExpenseIncome As ExpenseIncomeDataTable
    
    Private tableExpenseIncomeText As ExpenseIncomeTextDataTable
    
    Private tableExpenseIncomeTotal As ExpenseIncomeTotalDataTable
    
    Private tablePurchasingMain As PurchasingMainDataTable
    
    Private tableOrder_Top_Not_Products As Order_Top_Not_ProductsDataTable
    
    Private tableProductsName As ProductsNameDataTable
    
    Private tableOrder_Day_Pay_Model As Order_Day_Pay_ModelDataTable
    
    Private tableStreeName As StreeNameDataTable
    
    Private tableDataTableA4 As DataTableA4DataTable
    
    Private tableAssembly As AssemblyDataTable
    
    Private tablebigProduct As bigProductDataTable
    
    Private tableStockofBarcode As StockofBarcodeDataTable
    
    Private tablePayDetails_Customers As PayDetails_CustomersDataTable
    
    Private tablePayDetailsText_Customers As PayDetailsText_CustomersDataTable
    
    Private tablePayDetailsEnd_Customers As PayDetailsEnd_CustomersDataTable
    
    Private tablePayDetails_CustomersTotal As PayDetails_CustomersTotalDataTable
    
    Private relationOrdersOrder_Details As Global.System.Data.DataRelation
    
    Private relationOrdersOrder_Details1 As Global.System.Data.DataRelation
    
    Private relationOrdersOrder_Details2 As Global.System.Data.DataRelation
    
    Private relationOrdersOrder_Details3 As Global.System.Data.DataRelation
    
    Private relationCustomersOrders As Global.System.Data.DataRelation
    
    Private relationEmployeesOrders As Global.System.Data.DataRelation
    
    Private relationShippersOrders As Global.System.Data.DataRelation
    
    Private relationOrdersVouchers As Global.System.Data.DataRelation
    
    Private relationOrdersVouchers1 As Global.System.Data.DataRelation
    
    Private relationOrders_Order_Qry_Total As Global.System.Data.DataRelation
    
    Private relationOrder_Details_Products As Global.System.Data.DataRelation
    
    Private relationCategoriesProducts As Global.System.Data.DataRelation
    
    Private relationProductsOrder_Details As Global.System.Data.DataRelation
    
    Private relationOrders_Customers As Global.System.Data.DataRelation
    
    Private relationOrders2Customers As Global.System.Data.DataRelation
    
    Private relationOrdersVouchers2 As Global.System.Data.DataRelation
    
    Private relationCustomersOrders1 As Global.System.Data.DataRelation
    
    Private relationOrder_Subtotals_Day_New_Orders_ticket As Global.System.Data.DataRelation
    
    Private relationProducts_Purchase_Details As Global.System.Data.DataRelation
    
    Private relationCustomersOrders2 As Global.System.Data.DataRelation
    
    Private relationOrdersVouchers3 As Global.System.Data.DataRelation
    
    Private relationCustomersPurchase As Global.System.Data.DataRelation
    
    Private relationPurchase_Subtotals_Day_New_Purchase_ticket As Global.System.Data.DataRelation
    
    Private relationPurchase_Purchase__ticket2 As Global.System.Data.DataRelation
    
    Private relationExpenseIncomeTextExpenseIncome As Global.System.Data.DataRelation
    
    Private relationExpenseIncome_ExpenseIncomeText As Global.System.Data.DataRelation
    
    Private relationExpenseIncomeTotal_ExpenseIncomeDetails As Global.System.Data.DataRelation
    
    Private relationCustomersPurchase1 As Global.System.Data.DataRelation
    
    Private relationCustomersOrders3 As Global.System.Data.DataRelation
    
    Private relationPurchase_Purchase_Details As Global.System.Data.DataRelation
    
    Private relationCustomersOrders4 As Global.System.Data.DataRelation
    
    Private relationCustomersPurchase2 As Global.System.Data.DataRelation
    
    Private relationProductsAssembly As Global.System.Data.DataRelation
    
    Private relationProducts_Assembly As Global.System.Data.DataRelation
    
    Private relationP2BigProduct As Global.System.Data.DataRelation
    
    Private relationProductsAssembly1 As Global.System.Data.DataRelation
    
    Private relationCustomersProducts As Global.System.Data.DataRelation
    
    Private relationCustomersProducts1 As Global.System.Data.DataRelation
    
    Private relationCustomersProducts2 As Global.System.Data.DataRelation
    
    Private relationPayDetails_Customers_PayDetailsText_Customers As Global.System.Data.DataRelation
    
    Private relationPayDetailsText_Customers_PayDetails_Customers As Global.System.Data.DataRelation
    
    Private relationPayDetails_CustomersTotal_PayDetailsEnd_Customers As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("Categories")) Is Nothing) Then
                MyBase.Tables.Add(New CategoriesDataTable(ds.Tables("Categories")))
            End If
            If (Not (ds.Tables("Customers")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersDataTable(ds.Tables("Customers")))
            End If
            If (Not (ds.Tables("Employees")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesDataTable(ds.Tables("Employees")))
            End If
            If (Not (ds.Tables("Order Details")) Is Nothing) Then
                MyBase.Tables.Add(New Order_DetailsDataTable(ds.Tables("Order Details")))
            End If
            If (Not (ds.Tables("Orders")) Is Nothing) Then
                MyBase.Tables.Add(New OrdersDataTable(ds.Tables("Orders")))
            End If
            If (Not (ds.Tables("Products")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsDataTable(ds.Tables("Products")))
            End If
            If (Not (ds.Tables("Shippers")) Is Nothing) Then
                MyBase.Tables.Add(New ShippersDataTable(ds.Tables("Shippers")))
            End If
            If (Not (ds.Tables("OrderingMain")) Is Nothing) Then
                MyBase.Tables.Add(New OrderingMainDataTable(ds.Tables("OrderingMain")))
            End If
            If (Not (ds.Tables("Ordering")) Is Nothing) Then
                MyBase.Tables.Add(New OrderingDataTable(ds.Tables("Ordering")))
            End If
            If (Not (ds.Tables("Order Subtotals Day")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_DayDataTable(ds.Tables("Order Subtotals Day")))
            End If
            If (Not (ds.Tables("Order Subtotals Day F")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_Day_FDataTable(ds.Tables("Order Subtotals Day F")))
            End If
            If (Not (ds.Tables("Order Subtotals Month")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_MonthDataTable(ds.Tables("Order Subtotals Month")))
            End If
            If (Not (ds.Tables("Order Subtotals Month F")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_Month_FDataTable(ds.Tables("Order Subtotals Month F")))
            End If
            If (Not (ds.Tables("Orders_ticket")) Is Nothing) Then
                MyBase.Tables.Add(New Orders_ticketDataTable(ds.Tables("Orders_ticket")))
            End If
            If (Not (ds.Tables("Vouchers")) Is Nothing) Then
                MyBase.Tables.Add(New VouchersDataTable(ds.Tables("Vouchers")))
            End If
            If (Not (ds.Tables("Order Subtotals Month Details")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_Month_DetailsDataTable(ds.Tables("Order Subtotals Month Details")))
            End If
            If (Not (ds.Tables("Order Subtotals Day F paymode")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_Day_F_paymodeDataTable(ds.Tables("Order Subtotals Day F paymode")))
            End If
            If (Not (ds.Tables("Order Qry Total")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Qry_TotalDataTable(ds.Tables("Order Qry Total")))
            End If
            If (Not (ds.Tables("Config")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigDataTable(ds.Tables("Config")))
            End If
            If (Not (ds.Tables("CustomersName")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersNameDataTable(ds.Tables("CustomersName")))
            End If
            If (Not (ds.Tables("Order Subtotals Day New")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_Day_NewDataTable(ds.Tables("Order Subtotals Day New")))
            End If
            If (Not (ds.Tables("Order Subtotals Day New paymode")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_Day_New_paymodeDataTable(ds.Tables("Order Subtotals Day New paymode")))
            End If
            If (Not (ds.Tables("Purchase")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseDataTable(ds.Tables("Purchase")))
            End If
            If (Not (ds.Tables("Purchase Details")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_DetailsDataTable(ds.Tables("Purchase Details")))
            End If
            If (Not (ds.Tables("String")) Is Nothing) Then
                MyBase.Tables.Add(New StringDataTable(ds.Tables("String")))
            End If
            If (Not (ds.Tables("Purchase Qry Total")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Qry_TotalDataTable(ds.Tables("Purchase Qry Total")))
            End If
            If (Not (ds.Tables("Purchase Subtotals Day")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Subtotals_DayDataTable(ds.Tables("Purchase Subtotals Day")))
            End If
            If (Not (ds.Tables("Purchase  Subtotals Day F")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase__Subtotals_Day_FDataTable(ds.Tables("Purchase  Subtotals Day F")))
            End If
            If (Not (ds.Tables("Purchase Subtotals Day New")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Subtotals_Day_NewDataTable(ds.Tables("Purchase Subtotals Day New")))
            End If
            If (Not (ds.Tables("Purchase Subtotals Day New paymode")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Subtotals_Day_New_paymodeDataTable(ds.Tables("Purchase Subtotals Day New paymode")))
            End If
            If (Not (ds.Tables("Purchase _ticket")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase__ticketDataTable(ds.Tables("Purchase _ticket")))
            End If
            If (Not (ds.Tables("Order Top Products")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Top_ProductsDataTable(ds.Tables("Order Top Products")))
            End If
            If (Not (ds.Tables("ExpenseIncomeDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeDetailsDataTable(ds.Tables("ExpenseIncomeDetails")))
            End If
            If (Not (ds.Tables("ExpenseIncome")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeDataTable(ds.Tables("ExpenseIncome")))
            End If
            If (Not (ds.Tables("ExpenseIncomeText")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeTextDataTable(ds.Tables("ExpenseIncomeText")))
            End If
            If (Not (ds.Tables("ExpenseIncomeTotal")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeTotalDataTable(ds.Tables("ExpenseIncomeTotal")))
            End If
            If (Not (ds.Tables("PurchasingMain")) Is Nothing) Then
                MyBase.Tables.Add(New PurchasingMainDataTable(ds.Tables("PurchasingMain")))
            End If
            If (Not (ds.Tables("Order Top Not Products")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Top_Not_ProductsDataTable(ds.Tables("Order Top Not Products")))
            End If
            If (Not (ds.Tables("ProductsName")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsNameDataTable(ds.Tables("ProductsName")))
            End If
            If (Not (ds.Tables("Order Day Pay Model")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Day_Pay_ModelDataTable(ds.Tables("Order Day Pay Model")))
            End If
            If (Not (ds.Tables("StreeName")) Is Nothing) Then
                MyBase.Tables.Add(New StreeNameDataTable(ds.Tables("StreeName")))
            End If
            If (Not (ds.Tables("DataTableA4")) Is Nothing) Then
                MyBase.Tables.Add(New DataTableA4DataTable(ds.Tables("DataTableA4")))
            End If
            If (Not (ds.Tables("Assembly")) Is Nothing) Then
                MyBase.Tables.Add(New AssemblyDataTable(ds.Tables("Assembly")))
            End If
            If (Not (ds.Tables("bigProduct")) Is Nothing) Then
                MyBase.Tables.Add(New bigProductDataTable(ds.Tables("bigProduct")))
            End If
            If (Not (ds.Tables("StockofBarcode")) Is Nothing) Then
                MyBase.Tables.Add(New StockofBarcodeDataTable(ds.Tables("StockofBarcode")))
            End If
            If (Not (ds.Tables("PayDetails_Customers")) Is Nothing) Then
                MyBase.Tables.Add(New PayDetails_CustomersDataTable(ds.Tables("PayDetails_Customers")))
            End If
            If (Not (ds.Tables("PayDetailsText_Customers")) Is Nothing) Then
                MyBase.Tables.Add(New PayDetailsText_CustomersDataTable(ds.Tables("PayDetailsText_Customers")))
            End If
            If (Not (ds.Tables("PayDetailsEnd_Customers")) Is Nothing) Then
                MyBase.Tables.Add(New PayDetailsEnd_CustomersDataTable(ds.Tables("PayDetailsEnd_Customers")))
            End If
            If (Not (ds.Tables("PayDetails_CustomersTotal")) Is Nothing) Then
                MyBase.Tables.Add(New PayDetails_CustomersTotalDataTable(ds.Tables("PayDetails_CustomersTotal")))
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
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Categories() As CategoriesDataTable
        Get
            Return Me.tableCategories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return Me.tableCustomers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employees() As EmployeesDataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Details() As Order_DetailsDataTable
        Get
            Return Me.tableOrder_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Orders() As OrdersDataTable
        Get
            Return Me.tableOrders
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Products() As ProductsDataTable
        Get
            Return Me.tableProducts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Shippers() As ShippersDataTable
        Get
            Return Me.tableShippers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderingMain() As OrderingMainDataTable
        Get
            Return Me.tableOrderingMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ordering() As OrderingDataTable
        Get
            Return Me.tableOrdering
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Subtotals_Day() As Order_Subtotals_DayDataTable
        Get
            Return Me.tableOrder_Subtotals_Day
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Subtotals_Day_F() As Order_Subtotals_Day_FDataTable
        Get
            Return Me.tableOrder_Subtotals_Day_F
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Subtotals_Month() As Order_Subtotals_MonthDataTable
        Get
            Return Me.tableOrder_Subtotals_Month
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Subtotals_Month_F() As Order_Subtotals_Month_FDataTable
        Get
            Return Me.tableOrder_Subtotals_Month_F
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Orders_ticket() As Orders_ticketDataTable
        Get
            Return Me.tableOrders_ticket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vouchers() As VouchersDataTable
        Get
            Return Me.tableVouchers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Subtotals_Month_Details() As Order_Subtotals_Month_DetailsDataTable
        Get
            Return Me.tableOrder_Subtotals_Month_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Subtotals_Day_F_paymode() As Order_Subtotals_Day_F_paymodeDataTable
        Get
            Return Me.tableOrder_Subtotals_Day_F_paymode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Qry_Total() As Order_Qry_TotalDataTable
        Get
            Return Me.tableOrder_Qry_Total
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config() As ConfigDataTable
        Get
            Return Me.tableConfig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomersName() As CustomersNameDataTable
        Get
            Return Me.tableCustomersName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Subtotals_Day_New() As Order_Subtotals_Day_NewDataTable
        Get
            Return Me.tableOrder_Subtotals_Day_New
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Subtotals_Day_New_paymode() As Order_Subtotals_Day_New_paymodeDataTable
        Get
            Return Me.tableOrder_Subtotals_Day_New_paymode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase() As PurchaseDataTable
        Get
            Return Me.tablePurchase
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Details() As Purchase_DetailsDataTable
        Get
            Return Me.tablePurchase_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _String() As StringDataTable
        Get
            Return Me.tableString
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Qry_Total() As Purchase_Qry_TotalDataTable
        Get
            Return Me.tablePurchase_Qry_Total
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Subtotals_Day() As Purchase_Subtotals_DayDataTable
        Get
            Return Me.tablePurchase_Subtotals_Day
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase__Subtotals_Day_F() As Purchase__Subtotals_Day_FDataTable
        Get
            Return Me.tablePurchase__Subtotals_Day_F
        End Get
    End Property
    
End Class
