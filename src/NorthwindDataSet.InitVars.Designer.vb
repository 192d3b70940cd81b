Partial Public Class NorthwindDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCategories = CType(MyBase.Tables("Categories"),CategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategories) Is Nothing) Then
                Me.tableCategories.InitVars
            End If
        End If
        Me.tableCustomers = CType(MyBase.Tables("Customers"),CustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomers) Is Nothing) Then
                Me.tableCustomers.InitVars
            End If
        End If
        Me.tableEmployees = CType(MyBase.Tables("Employees"),EmployeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployees) Is Nothing) Then
                Me.tableEmployees.InitVars
            End If
        End If
        Me.tableOrder_Details = CType(MyBase.Tables("Order Details"),Order_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Details) Is Nothing) Then
                Me.tableOrder_Details.InitVars
            End If
        End If
        Me.tableOrders = CType(MyBase.Tables("Orders"),OrdersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders) Is Nothing) Then
                Me.tableOrders.InitVars
            End If
        End If
        Me.tableProducts = CType(MyBase.Tables("Products"),ProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProducts) Is Nothing) Then
                Me.tableProducts.InitVars
            End If
        End If
        Me.tableShippers = CType(MyBase.Tables("Shippers"),ShippersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShippers) Is Nothing) Then
                Me.tableShippers.InitVars
            End If
        End If
        Me.tableOrderingMain = CType(MyBase.Tables("OrderingMain"),OrderingMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderingMain) Is Nothing) Then
                Me.tableOrderingMain.InitVars
            End If
        End If
        Me.tableOrdering = CType(MyBase.Tables("Ordering"),OrderingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdering) Is Nothing) Then
                Me.tableOrdering.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Day = CType(MyBase.Tables("Order Subtotals Day"),Order_Subtotals_DayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Day) Is Nothing) Then
                Me.tableOrder_Subtotals_Day.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Day_F = CType(MyBase.Tables("Order Subtotals Day F"),Order_Subtotals_Day_FDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Day_F) Is Nothing) Then
                Me.tableOrder_Subtotals_Day_F.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Month = CType(MyBase.Tables("Order Subtotals Month"),Order_Subtotals_MonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Month) Is Nothing) Then
                Me.tableOrder_Subtotals_Month.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Month_F = CType(MyBase.Tables("Order Subtotals Month F"),Order_Subtotals_Month_FDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Month_F) Is Nothing) Then
                Me.tableOrder_Subtotals_Month_F.InitVars
            End If
        End If
        Me.tableOrders_ticket = CType(MyBase.Tables("Orders_ticket"),Orders_ticketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders_ticket) Is Nothing) Then
                Me.tableOrders_ticket.InitVars
            End If
        End If
        Me.tableVouchers = CType(MyBase.Tables("Vouchers"),VouchersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVouchers) Is Nothing) Then
                Me.tableVouchers.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Month_Details = CType(MyBase.Tables("Order Subtotals Month Details"),Order_Subtotals_Month_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Month_Details) Is Nothing) Then
                Me.tableOrder_Subtotals_Month_Details.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Day_F_paymode = CType(MyBase.Tables("Order Subtotals Day F paymode"),Order_Subtotals_Day_F_paymodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Day_F_paymode) Is Nothing) Then
                Me.tableOrder_Subtotals_Day_F_paymode.InitVars
            End If
        End If
        Me.tableOrder_Qry_Total = CType(MyBase.Tables("Order Qry Total"),Order_Qry_TotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Qry_Total) Is Nothing) Then
                Me.tableOrder_Qry_Total.InitVars
            End If
        End If
        Me.tableConfig = CType(MyBase.Tables("Config"),ConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig) Is Nothing) Then
                Me.tableConfig.InitVars
            End If
        End If
        Me.tableCustomersName = CType(MyBase.Tables("CustomersName"),CustomersNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomersName) Is Nothing) Then
                Me.tableCustomersName.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Day_New = CType(MyBase.Tables("Order Subtotals Day New"),Order_Subtotals_Day_NewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Day_New) Is Nothing) Then
                Me.tableOrder_Subtotals_Day_New.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Day_New_paymode = CType(MyBase.Tables("Order Subtotals Day New paymode"),Order_Subtotals_Day_New_paymodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Day_New_paymode) Is Nothing) Then
                Me.tableOrder_Subtotals_Day_New_paymode.InitVars
            End If
        End If
        Me.tablePurchase = CType(MyBase.Tables("Purchase"),PurchaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase) Is Nothing) Then
                Me.tablePurchase.InitVars
            End If
        End If
        Me.tablePurchase_Details = CType(MyBase.Tables("Purchase Details"),Purchase_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Details) Is Nothing) Then
                Me.tablePurchase_Details.InitVars
            End If
        End If
        Me.tableString = CType(MyBase.Tables("String"),StringDataTable)
        If (initTable = true) Then
            If (Not (Me.tableString) Is Nothing) Then
                Me.tableString.InitVars
            End If
        End If
        Me.tablePurchase_Qry_Total = CType(MyBase.Tables("Purchase Qry Total"),Purchase_Qry_TotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Qry_Total) Is Nothing) Then
                Me.tablePurchase_Qry_Total.InitVars
            End If
        End If
        Me.tablePurchase_Subtotals_Day = CType(MyBase.Tables("Purchase Subtotals Day"),Purchase_Subtotals_DayDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Subtotals_Day) Is Nothing) Then
                Me.tablePurchase_Subtotals_Day.InitVars
            End If
        End If
        Me.tablePurchase__Subtotals_Day_F = CType(MyBase.Tables("Purchase  Subtotals Day F"),Purchase__Subtotals_Day_FDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase__Subtotals_Day_F) Is Nothing) Then
                Me.tablePurchase__Subtotals_Day_F.InitVars
            End If
        End If
        Me.tablePurchase_Subtotals_Day_New = CType(MyBase.Tables("Purchase Subtotals Day New"),Purchase_Subtotals_Day_NewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Subtotals_Day_New) Is Nothing) Then
                Me.tablePurchase_Subtotals_Day_New.InitVars
            End If
        End If
        Me.tablePurchase_Subtotals_Day_New_paymode = CType(MyBase.Tables("Purchase Subtotals Day New paymode"),Purchase_Subtotals_Day_New_paymodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Subtotals_Day_New_paymode) Is Nothing) Then
                Me.tablePurchase_Subtotals_Day_New_paymode.InitVars
            End If
        End If
        Me.tablePurchase__ticket = CType(MyBase.Tables("Purchase _ticket"),Purchase__ticketDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase__ticket) Is Nothing) Then
                Me.tablePurchase__ticket.InitVars
            End If
        End If
        Me.tableOrder_Top_Products = CType(MyBase.Tables("Order Top Products"),Order_Top_ProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Top_Products) Is Nothing) Then
                Me.tableOrder_Top_Products.InitVars
            End If
        End If
        Me.tableExpenseIncomeDetails = CType(MyBase.Tables("ExpenseIncomeDetails"),ExpenseIncomeDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncomeDetails) Is Nothing) Then
                Me.tableExpenseIncomeDetails.InitVars
            End If
        End If
        Me.tableExpenseIncome = CType(MyBase.Tables("ExpenseIncome"),ExpenseIncomeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncome) Is Nothing) Then
                Me.tableExpenseIncome.InitVars
            End If
        End If
        Me.tableExpenseIncomeText = CType(MyBase.Tables("ExpenseIncomeText"),ExpenseIncomeTextDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncomeText) Is Nothing) Then
                Me.tableExpenseIncomeText.InitVars
            End If
        End If
        Me.tableExpenseIncomeTotal = CType(MyBase.Tables("ExpenseIncomeTotal"),ExpenseIncomeTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncomeTotal) Is Nothing) Then
                Me.tableExpenseIncomeTotal.InitVars
            End If
        End If
        Me.tablePurchasingMain = CType(MyBase.Tables("PurchasingMain"),PurchasingMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchasingMain) Is Nothing) Then
                Me.tablePurchasingMain.InitVars
            End If
        End If
        Me.tableOrder_Top_Not_Products = CType(MyBase.Tables("Order Top Not Products"),Order_Top_Not_ProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Top_Not_Products) Is Nothing) Then
                Me.tableOrder_Top_Not_Products.InitVars
            End If
        End If
        Me.tableProductsName = CType(MyBase.Tables("ProductsName"),ProductsNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductsName) Is Nothing) Then
                Me.tableProductsName.InitVars
            End If
        End If
        Me.tableOrder_Day_Pay_Model = CType(MyBase.Tables("Order Day Pay Model"),Order_Day_Pay_ModelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Day_Pay_Model) Is Nothing) Then
                Me.tableOrder_Day_Pay_Model.InitVars
            End If
        End If
        Me.tableStreeName = CType(MyBase.Tables("StreeName"),StreeNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStreeName) Is Nothing) Then
                Me.tableStreeName.InitVars
            End If
        End If
        Me.tableDataTableA4 = CType(MyBase.Tables("DataTableA4"),DataTableA4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTableA4) Is Nothing) Then
                Me.tableDataTableA4.InitVars
            End If
        End If
        Me.tableAssembly = CType(MyBase.Tables("Assembly"),AssemblyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAssembly) Is Nothing) Then
                Me.tableAssembly.InitVars
            End If
        End If
        Me.tablebigProduct = CType(MyBase.Tables("bigProduct"),bigProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebigProduct) Is Nothing) Then
                Me.tablebigProduct.InitVars
            End If
        End If
        Me.tableStockofBarcode = CType(MyBase.Tables("StockofBarcode"),StockofBarcodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockofBarcode) Is Nothing) Then
                Me.tableStockofBarcode.InitVars
            End If
        End If
        Me.tablePayDetails_Customers = CType(MyBase.Tables("PayDetails_Customers"),PayDetails_CustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayDetails_Customers) Is Nothing) Then
                Me.tablePayDetails_Customers.InitVars
            End If
        End If
        Me.tablePayDetailsText_Customers = CType(MyBase.Tables("PayDetailsText_Customers"),PayDetailsText_CustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayDetailsText_Customers) Is Nothing) Then
                Me.tablePayDetailsText_Customers.InitVars
            End If
        End If
        Me.tablePayDetailsEnd_Customers = CType(MyBase.Tables("PayDetailsEnd_Customers"),PayDetailsEnd_CustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayDetailsEnd_Customers) Is Nothing) Then
                Me.tablePayDetailsEnd_Customers.InitVars
            End If
        End If
        Me.tablePayDetails_CustomersTotal = CType(MyBase.Tables("PayDetails_CustomersTotal"),PayDetails_CustomersTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayDetails_CustomersTotal) Is Nothing) Then
                Me.tablePayDetails_CustomersTotal.InitVars
            End If
        End If
        Me.relationOrdersOrder_Details = Me.Relations("OrdersOrder Details")
        Me.relationOrdersOrder_Details1 = Me.Relations("OrdersOrder Details1")
        Me.relationOrdersOrder_Details2 = Me.Relations("OrdersOrder Details2")
        Me.relationOrdersOrder_Details3 = Me.Relations("OrdersOrder Details3")
        Me.relationCustomersOrders = Me.Relations("CustomersOrders")
        Me.relationEmployeesOrders = Me.Relations("EmployeesOrders")
        Me.relationShippersOrders = Me.Relations("ShippersOrders")
        Me.relationOrdersVouchers = Me.Relations("OrdersVouchers")
        Me.relationOrdersVouchers1 = Me.Relations("OrdersVouchers1")
        Me.relationOrders_Order_Qry_Total = Me.Relations("Orders_Order Qry Total")
        Me.relationOrder_Details_Products = Me.Relations("Order Details_Products")
        Me.relationCategoriesProducts = Me.Relations("CategoriesProducts")
        Me.relationProductsOrder_Details = Me.Relations("ProductsOrder Details")
        Me.relationOrders_Customers = Me.Relations("Orders_Customers")
        Me.relationOrders2Customers = Me.Relations("Orders2Customers")
        Me.relationOrdersVouchers2 = Me.Relations("OrdersVouchers2")
        Me.relationCustomersOrders1 = Me.Relations("CustomersOrders1")
        Me.relationOrder_Subtotals_Day_New_Orders_ticket = Me.Relations("Order Subtotals Day New_Orders_ticket")
        Me.relationProducts_Purchase_Details = Me.Relations("Products_Purchase Details")
        Me.relationCustomersOrders2 = Me.Relations("CustomersOrders2")
        Me.relationOrdersVouchers3 = Me.Relations("OrdersVouchers3")
        Me.relationCustomersPurchase = Me.Relations("CustomersPurchase")
        Me.relationPurchase_Subtotals_Day_New_Purchase_ticket = Me.Relations("Purchase Subtotals Day New_Purchase_ticket")
        Me.relationPurchase_Purchase__ticket2 = Me.Relations("Purchase_Purchase _ticket2")
        Me.relationExpenseIncomeTextExpenseIncome = Me.Relations("ExpenseIncomeTextExpenseIncome")
        Me.relationExpenseIncome_ExpenseIncomeText = Me.Relations("ExpenseIncome_ExpenseIncomeText")
        Me.relationExpenseIncomeTotal_ExpenseIncomeDetails = Me.Relations("ExpenseIncomeTotal_ExpenseIncomeDetails")
        Me.relationCustomersPurchase1 = Me.Relations("CustomersPurchase1")
        Me.relationCustomersOrders3 = Me.Relations("CustomersOrders3")
        Me.relationPurchase_Purchase_Details = Me.Relations("Purchase_Purchase Details")
        Me.relationCustomersOrders4 = Me.Relations("CustomersOrders4")
        Me.relationCustomersPurchase2 = Me.Relations("CustomersPurchase2")
        Me.relationProductsAssembly = Me.Relations("ProductsAssembly")
        Me.relationProducts_Assembly = Me.Relations("Products_Assembly")
        Me.relationP2BigProduct = Me.Relations("P2BigProduct")
        Me.relationProductsAssembly1 = Me.Relations("ProductsAssembly1")
        Me.relationCustomersProducts = Me.Relations("CustomersProducts")
        Me.relationCustomersProducts1 = Me.Relations("CustomersProducts1")
        Me.relationCustomersProducts2 = Me.Relations("CustomersProducts2")
        Me.relationPayDetails_Customers_PayDetailsText_Customers = Me.Relations("PayDetails_Customers_PayDetailsText_Customers")
        Me.relationPayDetailsText_Customers_PayDetails_Customers = Me.Relations("PayDetailsText_Customers_PayDetails_Customers")
        Me.relationPayDetails_CustomersTotal_PayDetailsEnd_Customers = Me.Relations("PayDetails_CustomersTotal_PayDetailsEnd_Customers")
    End Sub
    
End Class
