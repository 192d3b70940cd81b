Partial Public Class NorthwindDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AssemblyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAssembly = CType(Me.Table,AssemblyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAssembly.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAssembly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BigProductID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.BigProductIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Assembly””中列““BigProductID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.BigProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.ProductIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Assembly””中列““ProductID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Assembly””中列““Quantity””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductsRow() As ProductsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ProductsAssembly")),ProductsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ProductsAssembly"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductsRowByProducts_Assembly() As ProductsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Products_Assembly")),ProductsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Products_Assembly"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBigProductIDNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.BigProductIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBigProductIDNull()
            Me(Me.tableAssembly.BigProductIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProductIDNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.ProductIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProductIDNull()
            Me(Me.tableAssembly.ProductIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetQuantityNull()
            Me(Me.tableAssembly.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class bigProductRow
        Inherits Global.System.Data.DataRow
        
        Private tablebigProduct As bigProductDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebigProduct = CType(Me.Table,bigProductDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebigProduct.ProductIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““bigProduct””中列““ProductID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablebigProduct.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Quantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tablebigProduct.QuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““bigProduct””中列““Quantity””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablebigProduct.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BarCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablebigProduct.BarCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““bigProduct””中列““BarCode””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablebigProduct.BarCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablebigProduct.UserCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““bigProduct””中列““UserCode””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablebigProduct.UserCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tablebigProduct.ProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““bigProduct””中列““ProductName””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablebigProduct.ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UnitPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablebigProduct.UnitPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““bigProduct””中列““UnitPrice””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablebigProduct.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BigProductID() As String
            Get
                Try 
                    Return CType(Me(Me.tablebigProduct.BigProductIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““bigProduct””中列““BigProductID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablebigProduct.BigProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Subtotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tablebigProduct.SubtotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““bigProduct””中列““Subtotal””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablebigProduct.SubtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductsRow() As ProductsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("P2BigProduct")),ProductsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("P2BigProduct"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductsRowByProductsAssembly1() As ProductsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ProductsAssembly1")),ProductsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ProductsAssembly1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProductIDNull() As Boolean
            Return Me.IsNull(Me.tablebigProduct.ProductIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProductIDNull()
            Me(Me.tablebigProduct.ProductIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tablebigProduct.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetQuantityNull()
            Me(Me.tablebigProduct.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBarCodeNull() As Boolean
            Return Me.IsNull(Me.tablebigProduct.BarCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBarCodeNull()
            Me(Me.tablebigProduct.BarCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUserCodeNull() As Boolean
            Return Me.IsNull(Me.tablebigProduct.UserCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUserCodeNull()
            Me(Me.tablebigProduct.UserCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tablebigProduct.ProductNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProductNameNull()
            Me(Me.tablebigProduct.ProductNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tablebigProduct.UnitPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUnitPriceNull()
            Me(Me.tablebigProduct.UnitPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBigProductIDNull() As Boolean
            Return Me.IsNull(Me.tablebigProduct.BigProductIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBigProductIDNull()
            Me(Me.tablebigProduct.BigProductIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSubtotalNull() As Boolean
            Return Me.IsNull(Me.tablebigProduct.SubtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSubtotalNull()
            Me(Me.tablebigProduct.SubtotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class StockofBarcodeRow
        Inherits Global.System.Data.DataRow
        
        Private tableStockofBarcode As StockofBarcodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStockofBarcode = CType(Me.Table,StockofBarcodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property StockofBarcodeID() As Integer
            Get
                Return CType(Me(Me.tableStockofBarcode.StockofBarcodeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStockofBarcode.StockofBarcodeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStockofBarcode.ProductIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““StockofBarcode””中列““ProductID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableStockofBarcode.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BarCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableStockofBarcode.BarCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““StockofBarcode””中列““BarCode””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableStockofBarcode.BarCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProductIDNull() As Boolean
            Return Me.IsNull(Me.tableStockofBarcode.ProductIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProductIDNull()
            Me(Me.tableStockofBarcode.ProductIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBarCodeNull() As Boolean
            Return Me.IsNull(Me.tableStockofBarcode.BarCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBarCodeNull()
            Me(Me.tableStockofBarcode.BarCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PayDetails_CustomersRow
        Inherits Global.System.Data.DataRow
        
        Private tablePayDetails_Customers As PayDetails_CustomersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePayDetails_Customers = CType(Me.Table,PayDetails_CustomersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablePayDetails_Customers.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePayDetails_Customers.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePayDetails_Customers.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““PayDetails_Customers””中列““EmployeeID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayDetails_Customers.EmployeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ExpenseIncomeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePayDetails_Customers.ExpenseIncomeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““PayDetails_Customers””中列““ExpenseIncomeID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayDetails_Customers.ExpenseIncomeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePayDetails_Customers.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““PayDetails_Customers””中列““Date””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayDetails_Customers.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Value() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayDetails_Customers.ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““PayDetails_Customers””中列““Value””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayDetails_Customers.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayDetails_Customers.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““PayDetails_Customers””中列““Remark””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayDetails_Customers.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Model() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayDetails_Customers.ModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““PayDetails_Customers””中列““Model””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayDetails_Customers.ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PayDetailsText_CustomersRow() As PayDetailsText_CustomersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PayDetailsText_Customers_PayDetails_Customers")),PayDetailsText_CustomersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PayDetailsText_Customers_PayDetails_Customers"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmployeeIDNull() As Boolean
            Return Me.IsNull(Me.tablePayDetails_Customers.EmployeeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmployeeIDNull()
            Me(Me.tablePayDetails_Customers.EmployeeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpenseIncomeIDNull() As Boolean
            Return Me.IsNull(Me.tablePayDetails_Customers.ExpenseIncomeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpenseIncomeIDNull()
            Me(Me.tablePayDetails_Customers.ExpenseIncomeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tablePayDetails_Customers.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_DateNull()
            Me(Me.tablePayDetails_Customers.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsValueNull() As Boolean
            Return Me.IsNull(Me.tablePayDetails_Customers.ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetValueNull()
            Me(Me.tablePayDetails_Customers.ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tablePayDetails_Customers.RemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRemarkNull()
            Me(Me.tablePayDetails_Customers.RemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsModelNull() As Boolean
            Return Me.IsNull(Me.tablePayDetails_Customers.ModelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetModelNull()
            Me(Me.tablePayDetails_Customers.ModelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetPayDetailsText_CustomersRows() As PayDetailsText_CustomersRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PayDetails_Customers_PayDetailsText_Customers")),PayDetailsText_CustomersRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class PayDetailsText_CustomersRow
        Inherits Global.System.Data.DataRow
        
        Private tablePayDetailsText_Customers As PayDetailsText_CustomersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePayDetailsText_Customers = CType(Me.Table,PayDetailsText_CustomersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ExpenseIncomeID() As Integer
            Get
                Return CType(Me(Me.tablePayDetailsText_Customers.ExpenseIncomeIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePayDetailsText_Customers.ExpenseIncomeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Project() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayDetailsText_Customers.ProjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““PayDetailsText_Customers””中列““Project””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayDetailsText_Customers.ProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Model() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayDetailsText_Customers.ModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““PayDetailsText_Customers””中列““Model””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayDetailsText_Customers.ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayDetailsText_Customers.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““PayDetailsText_Customers””中列““Remark””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayDetailsText_Customers.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PayDetails_CustomersRow() As PayDetails_CustomersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PayDetails_Customers_PayDetailsText_Customers")),PayDetails_CustomersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PayDetails_Customers_PayDetailsText_Customers"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProjectNull() As Boolean
            Return Me.IsNull(Me.tablePayDetailsText_Customers.ProjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProjectNull()
            Me(Me.tablePayDetailsText_Customers.ProjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsModelNull() As Boolean
            Return Me.IsNull(Me.tablePayDetailsText_Customers.ModelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetModelNull()
            Me(Me.tablePayDetailsText_Customers.ModelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tablePayDetailsText_Customers.RemarkColumn)
        End Function
        
    End Class
    
End Class
