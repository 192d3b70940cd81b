Partial Public Class NorthwindDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Subtotals_Day_New() As Purchase_Subtotals_Day_NewDataTable
        Get
            Return Me.tablePurchase_Subtotals_Day_New
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Subtotals_Day_New_paymode() As Purchase_Subtotals_Day_New_paymodeDataTable
        Get
            Return Me.tablePurchase_Subtotals_Day_New_paymode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase__ticket() As Purchase__ticketDataTable
        Get
            Return Me.tablePurchase__ticket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Top_Products() As Order_Top_ProductsDataTable
        Get
            Return Me.tableOrder_Top_Products
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseIncomeDetails() As ExpenseIncomeDetailsDataTable
        Get
            Return Me.tableExpenseIncomeDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseIncome() As ExpenseIncomeDataTable
        Get
            Return Me.tableExpenseIncome
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseIncomeText() As ExpenseIncomeTextDataTable
        Get
            Return Me.tableExpenseIncomeText
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseIncomeTotal() As ExpenseIncomeTotalDataTable
        Get
            Return Me.tableExpenseIncomeTotal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PurchasingMain() As PurchasingMainDataTable
        Get
            Return Me.tablePurchasingMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Top_Not_Products() As Order_Top_Not_ProductsDataTable
        Get
            Return Me.tableOrder_Top_Not_Products
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductsName() As ProductsNameDataTable
        Get
            Return Me.tableProductsName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Day_Pay_Model() As Order_Day_Pay_ModelDataTable
        Get
            Return Me.tableOrder_Day_Pay_Model
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StreeName() As StreeNameDataTable
        Get
            Return Me.tableStreeName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTableA4() As DataTableA4DataTable
        Get
            Return Me.tableDataTableA4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Assembly() As AssemblyDataTable
        Get
            Return Me.tableAssembly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bigProduct() As bigProductDataTable
        Get
            Return Me.tablebigProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockofBarcode() As StockofBarcodeDataTable
        Get
            Return Me.tableStockofBarcode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PayDetails_Customers() As PayDetails_CustomersDataTable
        Get
            Return Me.tablePayDetails_Customers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PayDetailsText_Customers() As PayDetailsText_CustomersDataTable
        Get
            Return Me.tablePayDetailsText_Customers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PayDetailsEnd_Customers() As PayDetailsEnd_CustomersDataTable
        Get
            Return Me.tablePayDetailsEnd_Customers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PayDetails_CustomersTotal() As PayDetails_CustomersTotalDataTable
        Get
            Return Me.tablePayDetails_CustomersTotal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As NorthwindDataSet = CType(MyBase.Clone,NorthwindDataSet)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
