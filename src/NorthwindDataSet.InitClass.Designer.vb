Partial Public Class NorthwindDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "NorthwindDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/NorthwindDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCategories = New CategoriesDataTable()
        MyBase.Tables.Add(Me.tableCategories)
        Me.tableCustomers = New CustomersDataTable()
        MyBase.Tables.Add(Me.tableCustomers)
        Me.tableEmployees = New EmployeesDataTable()
        MyBase.Tables.Add(Me.tableEmployees)
        Me.tableOrder_Details = New Order_DetailsDataTable(false)
        MyBase.Tables.Add(Me.tableOrder_Details)
        Me.tableOrders = New OrdersDataTable()
        MyBase.Tables.Add(Me.tableOrders)
        Me.tableProducts = New ProductsDataTable()
        MyBase.Tables.Add(Me.tableProducts)
        Me.tableShippers = New ShippersDataTable()
        MyBase.Tables.Add(Me.tableShippers)
        Me.tableOrderingMain = New OrderingMainDataTable()
        MyBase.Tables.Add(Me.tableOrderingMain)
        Me.tableOrdering = New OrderingDataTable()
        MyBase.Tables.Add(Me.tableOrdering)
        Me.tableOrder_Subtotals_Day = New Order_Subtotals_DayDataTable()
        MyBase.Tables.Add(Me.tableOrder_Subtotals_Day)
        Me.tableOrder_Subtotals_Day_F = New Order_Subtotals_Day_FDataTable()
        MyBase.Tables.Add(Me.tableOrder_Subtotals_Day_F)
        Me.tableOrder_Subtotals_Month = New Order_Subtotals_MonthDataTable()
        MyBase.Tables.Add(Me.tableOrder_Subtotals_Month)
        Me.tableOrder_Subtotals_Month_F = New Order_Subtotals_Month_FDataTable()
        MyBase.Tables.Add(Me.tableOrder_Subtotals_Month_F)
        Me.tableOrders_ticket = New Orders_ticketDataTable()
        MyBase.Tables.Add(Me.tableOrders_ticket)
        Me.tableVouchers = New VouchersDataTable()
        MyBase.Tables.Add(Me.tableVouchers)
        Me.tableOrder_Subtotals_Month_Details = New Order_Subtotals_Month_DetailsDataTable()
        MyBase.Tables.Add(Me.tableOrder_Subtotals_Month_Details)
        Me.tableOrder_Subtotals_Day_F_paymode = New Order_Subtotals_Day_F_paymodeDataTable()
        MyBase.Tables.Add(Me.tableOrder_Subtotals_Day_F_paymode)
        Me.tableOrder_Qry_Total = New Order_Qry_TotalDataTable()
        MyBase.Tables.Add(Me.tableOrder_Qry_Total)
        Me.tableConfig = New ConfigDataTable()
        MyBase.Tables.Add(Me.tableConfig)
        Me.tableCustomersName = New CustomersNameDataTable()
        MyBase.Tables.Add(Me.tableCustomersName)
        Me.tableOrder_Subtotals_Day_New = New Order_Subtotals_Day_NewDataTable()
        MyBase.Tables.Add(Me.tableOrder_Subtotals_Day_New)
        Me.tableOrder_Subtotals_Day_New_paymode = New Order_Subtotals_Day_New_paymodeDataTable()
        MyBase.Tables.Add(Me.tableOrder_Subtotals_Day_New_paymode)
        Me.tablePurchase = New PurchaseDataTable()
        MyBase.Tables.Add(Me.tablePurchase)
        Me.tablePurchase_Details = New Purchase_DetailsDataTable()
        MyBase.Tables.Add(Me.tablePurchase_Details)
        Me.tableString = New StringDataTable()
        MyBase.Tables.Add(Me.tableString)
        Me.tablePurchase_Qry_Total = New Purchase_Qry_TotalDataTable()
        MyBase.Tables.Add(Me.tablePurchase_Qry_Total)
        Me.tablePurchase_Subtotals_Day = New Purchase_Subtotals_DayDataTable()
        MyBase.Tables.Add(Me.tablePurchase_Subtotals_Day)
        Me.tablePurchase__Subtotals_Day_F = New Purchase__Subtotals_Day_FDataTable()
        MyBase.Tables.Add(Me.tablePurchase__Subtotals_Day_F)
        Me.tablePurchase_Subtotals_Day_New = New Purchase_Subtotals_Day_NewDataTable()
        MyBase.Tables.Add(Me.tablePurchase_Subtotals_Day_New)
        Me.tablePurchase_Subtotals_Day_New_paymode = New Purchase_Subtotals_Day_New_paymodeDataTable()
        MyBase.Tables.Add(Me.tablePurchase_Subtotals_Day_New_paymode)
        Me.tablePurchase__ticket = New Purchase__ticketDataTable()
        MyBase.Tables.Add(Me.tablePurchase__ticket)
        Me.tableOrder_Top_Products = New Order_Top_ProductsDataTable()
        MyBase.Tables.Add(Me.tableOrder_Top_Products)
        Me.tableExpenseIncomeDetails = New ExpenseIncomeDetailsDataTable()
        MyBase.Tables.Add(Me.tableExpenseIncomeDetails)
        Me.tableExpenseIncome = New ExpenseIncomeDataTable()
        MyBase.Tables.Add(Me.tableExpenseIncome)
        Me.tableExpenseIncomeText = New ExpenseIncomeTextDataTable()
        MyBase.Tables.Add(Me.tableExpenseIncomeText)
        Me.tableExpenseIncomeTotal = New ExpenseIncomeTotalDataTable()
        MyBase.Tables.Add(Me.tableExpenseIncomeTotal)
        Me.tablePurchasingMain = New PurchasingMainDataTable()
        MyBase.Tables.Add(Me.tablePurchasingMain)
        Me.tableOrder_Top_Not_Products = New Order_Top_Not_ProductsDataTable()
        MyBase.Tables.Add(Me.tableOrder_Top_Not_Products)
        Me.tableProductsName = New ProductsNameDataTable()
        MyBase.Tables.Add(Me.tableProductsName)
        Me.tableOrder_Day_Pay_Model = New Order_Day_Pay_ModelDataTable()
        MyBase.Tables.Add(Me.tableOrder_Day_Pay_Model)
        Me.tableStreeName = New StreeNameDataTable()
        MyBase.Tables.Add(Me.tableStreeName)
        Me.tableDataTableA4 = New DataTableA4DataTable()
        MyBase.Tables.Add(Me.tableDataTableA4)
        Me.tableAssembly = New AssemblyDataTable()
        MyBase.Tables.Add(Me.tableAssembly)
        Me.tablebigProduct = New bigProductDataTable()
        MyBase.Tables.Add(Me.tablebigProduct)
        Me.tableStockofBarcode = New StockofBarcodeDataTable()
        MyBase.Tables.Add(Me.tableStockofBarcode)
        Me.tablePayDetails_Customers = New PayDetails_CustomersDataTable()
        MyBase.Tables.Add(Me.tablePayDetails_Customers)
        Me.tablePayDetailsText_Customers = New PayDetailsText_CustomersDataTable()
        MyBase.Tables.Add(Me.tablePayDetailsText_Customers)
        Me.tablePayDetailsEnd_Customers = New PayDetailsEnd_CustomersDataTable()
        MyBase.Tables.Add(Me.tablePayDetailsEnd_Customers)
        Me.tablePayDetails_CustomersTotal = New PayDetails_CustomersTotalDataTable()
        MyBase.Tables.Add(Me.tablePayDetails_CustomersTotal)
        Me.relationOrdersOrder_Details = New Global.System.Data.DataRelation("OrdersOrder Details", New Global.System.Data.DataColumn() {Me.tableOrders.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrder_Details.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationOrdersOrder_Details)
        Me.relationOrdersOrder_Details1 = New Global.System.Data.DataRelation("OrdersOrder Details1", New Global.System.Data.DataColumn() {Me.tableOrdering.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrder_Details.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationOrdersOrder_Details1)
        Me.relationOrdersOrder_Details2 = New Global.System.Data.DataRelation("OrdersOrder Details2", New Global.System.Data.DataColumn() {Me.tableOrders.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders_ticket.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationOrdersOrder_Details2)
        Me.relationOrdersOrder_Details3 = New Global.System.Data.DataRelation("OrdersOrder Details3", New Global.System.Data.DataColumn() {Me.tableOrdering.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders_ticket.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationOrdersOrder_Details3)
        Me.relationCustomersOrders = New Global.System.Data.DataRelation("CustomersOrders", New Global.System.Data.DataColumn() {Me.tableCustomers.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationCustomersOrders)
        Me.relationEmployeesOrders = New Global.System.Data.DataRelation("EmployeesOrders", New Global.System.Data.DataColumn() {Me.tableEmployees.EmployeeIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders.EmployeeIDColumn}, false)
        Me.Relations.Add(Me.relationEmployeesOrders)
        Me.relationShippersOrders = New Global.System.Data.DataRelation("ShippersOrders", New Global.System.Data.DataColumn() {Me.tableShippers.ShipperIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders.ShipViaColumn}, false)
        Me.Relations.Add(Me.relationShippersOrders)
        Me.relationOrdersVouchers = New Global.System.Data.DataRelation("OrdersVouchers", New Global.System.Data.DataColumn() {Me.tableOrders.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableVouchers.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationOrdersVouchers)
        Me.relationOrdersVouchers1 = New Global.System.Data.DataRelation("OrdersVouchers1", New Global.System.Data.DataColumn() {Me.tableOrdering.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableVouchers.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationOrdersVouchers1)
        Me.relationOrders_Order_Qry_Total = New Global.System.Data.DataRelation("Orders_Order Qry Total", New Global.System.Data.DataColumn() {Me.tableOrders.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrder_Qry_Total.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationOrders_Order_Qry_Total)
        Me.relationOrder_Details_Products = New Global.System.Data.DataRelation("Order Details_Products", New Global.System.Data.DataColumn() {Me.tableOrder_Details.ProductIDColumn}, New Global.System.Data.DataColumn() {Me.tableProducts.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationOrder_Details_Products)
        Me.relationCategoriesProducts = New Global.System.Data.DataRelation("CategoriesProducts", New Global.System.Data.DataColumn() {Me.tableCategories.CategoryIDColumn}, New Global.System.Data.DataColumn() {Me.tableProducts.CategoryIDColumn}, false)
        Me.Relations.Add(Me.relationCategoriesProducts)
        Me.relationProductsOrder_Details = New Global.System.Data.DataRelation("ProductsOrder Details", New Global.System.Data.DataColumn() {Me.tableProducts.ProductIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrder_Details.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationProductsOrder_Details)
        Me.relationOrders_Customers = New Global.System.Data.DataRelation("Orders_Customers", New Global.System.Data.DataColumn() {Me.tableOrders.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableCustomers.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationOrders_Customers)
        Me.relationOrders2Customers = New Global.System.Data.DataRelation("Orders2Customers", New Global.System.Data.DataColumn() {Me.tableOrders.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableCustomersName.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationOrders2Customers)
        Me.relationOrdersVouchers2 = New Global.System.Data.DataRelation("OrdersVouchers2", New Global.System.Data.DataColumn() {Me.tableOrders.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableVouchers.VouchersIDColumn}, false)
        Me.Relations.Add(Me.relationOrdersVouchers2)
        Me.relationCustomersOrders1 = New Global.System.Data.DataRelation("CustomersOrders1", New Global.System.Data.DataColumn() {Me.tableCustomersName.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationCustomersOrders1)
        Me.relationOrder_Subtotals_Day_New_Orders_ticket = New Global.System.Data.DataRelation("Order Subtotals Day New_Orders_ticket", New Global.System.Data.DataColumn() {Me.tableOrder_Subtotals_Day_New.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders_ticket.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationOrder_Subtotals_Day_New_Orders_ticket)
        Me.relationProducts_Purchase_Details = New Global.System.Data.DataRelation("Products_Purchase Details", New Global.System.Data.DataColumn() {Me.tableProducts.ProductIDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchase_Details.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationProducts_Purchase_Details)
        Me.relationCustomersOrders2 = New Global.System.Data.DataRelation("CustomersOrders2", New Global.System.Data.DataColumn() {Me.tableOrderingMain.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationCustomersOrders2)
        Me.relationOrdersVouchers3 = New Global.System.Data.DataRelation("OrdersVouchers3", New Global.System.Data.DataColumn() {Me.tableOrdering.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableVouchers.VouchersIDColumn}, false)
        Me.Relations.Add(Me.relationOrdersVouchers3)
        Me.relationCustomersPurchase = New Global.System.Data.DataRelation("CustomersPurchase", New Global.System.Data.DataColumn() {Me.tableCustomers.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchase.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationCustomersPurchase)
        Me.relationPurchase_Subtotals_Day_New_Purchase_ticket = New Global.System.Data.DataRelation("Purchase Subtotals Day New_Purchase_ticket", New Global.System.Data.DataColumn() {Me.tablePurchase_Subtotals_Day_New.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchase__ticket.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationPurchase_Subtotals_Day_New_Purchase_ticket)
        Me.relationPurchase_Purchase__ticket2 = New Global.System.Data.DataRelation("Purchase_Purchase _ticket2", New Global.System.Data.DataColumn() {Me.tablePurchase.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchase__ticket.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationPurchase_Purchase__ticket2)
        Me.relationExpenseIncomeTextExpenseIncome = New Global.System.Data.DataRelation("ExpenseIncomeTextExpenseIncome", New Global.System.Data.DataColumn() {Me.tableExpenseIncomeText.ExpenseIncomeIDColumn}, New Global.System.Data.DataColumn() {Me.tableExpenseIncome.ExpenseIncomeIDColumn}, false)
        Me.Relations.Add(Me.relationExpenseIncomeTextExpenseIncome)
        Me.relationExpenseIncome_ExpenseIncomeText = New Global.System.Data.DataRelation("ExpenseIncome_ExpenseIncomeText", New Global.System.Data.DataColumn() {Me.tableExpenseIncome.ExpenseIncomeIDColumn}, New Global.System.Data.DataColumn() {Me.tableExpenseIncomeText.ExpenseIncomeIDColumn}, false)
        Me.Relations.Add(Me.relationExpenseIncome_ExpenseIncomeText)
        Me.relationExpenseIncomeTotal_ExpenseIncomeDetails = New Global.System.Data.DataRelation("ExpenseIncomeTotal_ExpenseIncomeDetails", New Global.System.Data.DataColumn() {Me.tableExpenseIncomeTotal.ProjectColumn}, New Global.System.Data.DataColumn() {Me.tableExpenseIncomeDetails.ProjectColumn}, false)
        Me.Relations.Add(Me.relationExpenseIncomeTotal_ExpenseIncomeDetails)
        Me.relationCustomersPurchase1 = New Global.System.Data.DataRelation("CustomersPurchase1", New Global.System.Data.DataColumn() {Me.tablePurchasingMain.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchase.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationCustomersPurchase1)
        Me.relationCustomersOrders3 = New Global.System.Data.DataRelation("CustomersOrders3", New Global.System.Data.DataColumn() {Me.tablePurchasingMain.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationCustomersOrders3)
        Me.relationPurchase_Purchase_Details = New Global.System.Data.DataRelation("Purchase_Purchase Details", New Global.System.Data.DataColumn() {Me.tablePurchase.OrderIDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchase_Details.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationPurchase_Purchase_Details)
        Me.relationCustomersOrders4 = New Global.System.Data.DataRelation("CustomersOrders4", New Global.System.Data.DataColumn() {Me.tableDataTableA4.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableOrders.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationCustomersOrders4)
        Me.relationCustomersPurchase2 = New Global.System.Data.DataRelation("CustomersPurchase2", New Global.System.Data.DataColumn() {Me.tableDataTableA4.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchase.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationCustomersPurchase2)
        Me.relationProductsAssembly = New Global.System.Data.DataRelation("ProductsAssembly", New Global.System.Data.DataColumn() {Me.tableProducts.ProductIDColumn}, New Global.System.Data.DataColumn() {Me.tableAssembly.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationProductsAssembly)
        Me.relationProducts_Assembly = New Global.System.Data.DataRelation("Products_Assembly", New Global.System.Data.DataColumn() {Me.tableProducts.BigProductIDColumn}, New Global.System.Data.DataColumn() {Me.tableAssembly.BigProductIDColumn}, false)
        Me.Relations.Add(Me.relationProducts_Assembly)
        Me.relationP2BigProduct = New Global.System.Data.DataRelation("P2BigProduct", New Global.System.Data.DataColumn() {Me.tableProducts.BigProductIDColumn}, New Global.System.Data.DataColumn() {Me.tablebigProduct.BigProductIDColumn}, false)
        Me.Relations.Add(Me.relationP2BigProduct)
        Me.relationProductsAssembly1 = New Global.System.Data.DataRelation("ProductsAssembly1", New Global.System.Data.DataColumn() {Me.tableProducts.ProductIDColumn}, New Global.System.Data.DataColumn() {Me.tablebigProduct.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationProductsAssembly1)
        Me.relationCustomersProducts = New Global.System.Data.DataRelation("CustomersProducts", New Global.System.Data.DataColumn() {Me.tableCustomers.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableProducts.SupplierIDColumn}, false)
        Me.Relations.Add(Me.relationCustomersProducts)
        Me.relationCustomersProducts1 = New Global.System.Data.DataRelation("CustomersProducts1", New Global.System.Data.DataColumn() {Me.tableCustomersName.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableProducts.SupplierIDColumn}, false)
        Me.Relations.Add(Me.relationCustomersProducts1)
        Me.relationCustomersProducts2 = New Global.System.Data.DataRelation("CustomersProducts2", New Global.System.Data.DataColumn() {Me.tableDataTableA4.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableProducts.SupplierIDColumn}, false)
        Me.Relations.Add(Me.relationCustomersProducts2)
        Me.relationPayDetails_Customers_PayDetailsText_Customers = New Global.System.Data.DataRelation("PayDetails_Customers_PayDetailsText_Customers", New Global.System.Data.DataColumn() {Me.tablePayDetails_Customers.ExpenseIncomeIDColumn}, New Global.System.Data.DataColumn() {Me.tablePayDetailsText_Customers.ExpenseIncomeIDColumn}, false)
        Me.Relations.Add(Me.relationPayDetails_Customers_PayDetailsText_Customers)
        Me.relationPayDetailsText_Customers_PayDetails_Customers = New Global.System.Data.DataRelation("PayDetailsText_Customers_PayDetails_Customers", New Global.System.Data.DataColumn() {Me.tablePayDetailsText_Customers.ExpenseIncomeIDColumn}, New Global.System.Data.DataColumn() {Me.tablePayDetails_Customers.ExpenseIncomeIDColumn}, false)
        Me.Relations.Add(Me.relationPayDetailsText_Customers_PayDetails_Customers)
        Me.relationPayDetails_CustomersTotal_PayDetailsEnd_Customers = New Global.System.Data.DataRelation("PayDetails_CustomersTotal_PayDetailsEnd_Customers", New Global.System.Data.DataColumn() {Me.tablePayDetails_CustomersTotal.ProjectColumn}, New Global.System.Data.DataColumn() {Me.tablePayDetailsEnd_Customers.ProjectColumn}, false)
        Me.Relations.Add(Me.relationPayDetails_CustomersTotal_PayDetailsEnd_Customers)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCategories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShippers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrderingMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdering() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_Subtotals_Day() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_Subtotals_Day_F() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_Subtotals_Month() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_Subtotals_Month_F() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrders_ticket() As Boolean
        Return false
    End Function
    
End Class
