Option Strict Off
Option Explicit On

Imports Mono.Data.Sqlite

Namespace NorthwindDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class CustomersNameTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The one data adapter that every query method of this class reuses. Each method points
        ''' its SelectCommand at the command it needs just before filling, so whichever command ran
        ''' last stays attached until the next call.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        ''' <summary>
        ''' Shared by every command in the collection. It is built on first use from the connection
        ''' string in the settings at that moment, so changing the setting later does not affect an
        ''' adapter that has already built its connection.
        ''' </summary>
        Private _connection As SqliteConnection
        
        ''' <summary>
        ''' Commands are found by array index, and each public method hard-codes the index it runs,
        ''' so inserting or reordering entries in InitCommandCollection changes which SQL a method
        ''' executes.
        ''' </summary>
        Private _commandCollection() As SqliteCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill: True makes Fill empty the target table first, False
        ''' makes Fill add the loaded rows after those already there.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            ' Clearing is the default, so calling Fill again on the same table replaces its rows
            ' rather than piling them up.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Lazy getter: the first read runs InitAdapter, and every later read returns that same
        ''' instance.
        ''' </summary>
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so other code in the assembly reaches this same connection object; it is
        ''' created, not opened, on first access.
        ''' </summary>
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        ''' <summary>
        ''' The first access builds all commands once for this adapter instance; that build reads
        ''' Connection, so it also creates the connection if it does not exist yet.
        ''' </summary>
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Read only by Fill; GetData ignores it because it always loads into a table it has just
        ''' created.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            ' Maps the adapter's default source table name "Table" onto the dataset's
            ' CustomersName table.
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CustomersName"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            ' Only sets the string; the connection stays closed until a load or a scalar query
            ' opens it.
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            ' An array of one command, since (0) is the upper bound in Visual Basic.
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Every customer's id and company name, with no filter and no ORDER BY, so row order
            ' is whatever SQLite returns.
            Me._commandCollection(0).CommandText = "SELECT CustomerID, CompanyName FROM Customers"
            Me._commandCollection(0).CommandType = CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Attaches the query, clears the table if ClearBeforeFill is set, then loads. The adapter
        ''' opens a closed connection for the load and closes it again, and the returned count is
        ''' the number of rows loaded, 0 for an empty Customers table.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.CustomersNameDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs the same query into a new table owned by the caller; no row count is returned.
        ''' </summary>
        Public Overloads Overridable Function GetData() As NorthwindDataSet.CustomersNameDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorthwindDataSet.CustomersNameDataTable = New NorthwindDataSet.CustomersNameDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class DataTableA4TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Same lazily created adapter as in the other adapters here; Fill and GetData both set its
        ''' SelectCommand and parameter before loading.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        ''' <summary>
        ''' Created from NorthwindConnectionString on first use and used by the one command of this
        ''' class.
        ''' </summary>
        Private _connection As SqliteConnection
        
        ''' <summary>
        ''' Holds a single parameterised command at index 0.
        ''' </summary>
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            ' Default True, so refilling for another order replaces the previous order's lines
            ' instead of mixing two orders in one table.
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DataTableA4"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' One row per line of the order, carrying the order header, its subtotal from the
            ' view, the product barcode and the customer's details. The INNER JOIN with [Order
            ' Subtotals Day New] drops the whole order if the view has no row for it, while the
            ' LEFT JOINs keep lines whose product or customer is missing, with those columns null.
            ' SubtotalA is the line amount: UnitPrice 10, Quantity 3, Discount 0.1 gives 27, and a
            ' null Discount counts as 0, giving 30. Lines come out in detail ID order.
            Me._commandCollection(0).CommandText = "SELECT o.OrderID, o.CustomerID, o.AlbaranID, o.FacturaID, o.RequiredDate, o.Remark, o.Employe, s.SubTotal, "& _ 
                    "o.PayMode, o.Cash, o.VISA, o.PayOthers, d.UserCode, p.BarCode, d.ProductName, d.UnitPrice, d.Quantity, "& _ 
                    "d.Discount, c.CompanyName, c.Address, c.AddressNumber, c.City, c.Region, c.PostalCode, c.Phone, c.Fax, "& _ 
                    "c.TaxNumber, d.UnitPrice * d.Quantity * (1 - IFNULL(d.Discount, 0)) AS SubtotalA FROM (((Orders o INNER JOIN "& _ 
                    "[Order Details] d ON d.OrderID = o.OrderID) INNER JOIN [Order Subtotals Day New] s ON s.OrderID = o.OrderID) "& _ 
                    "LEFT JOIN Products p ON p.ProductID = d.ProductID) LEFT JOIN Customers c ON c.CustomerID = o.CustomerID WHERE "& _ 
                    "(o.OrderID = @OrderID) ORDER BY d.ID"
            Me._commandCollection(0).CommandType = CommandType.Text
            ' The only parameter sits at index 0, which is where Fill and GetData write the order
            ' id.
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@OrderID", DbType.Int32))
        End Sub
        
        ''' <summary>
        ''' Writes the order id into the shared command, then clears and loads. An id with no
        ''' matching order loads 0 rows, leaving the table empty when clearing is on.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.DataTableA4DataTable, ByVal OrderID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = OrderID
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' The same lookup into a new table; an unknown id yields an empty table rather than
        ''' Nothing.
        ''' </summary>
        Public Overloads Overridable Function GetData(ByVal OrderID As Integer) As NorthwindDataSet.DataTableA4DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = OrderID
            Dim dataTable As NorthwindDataSet.DataTableA4DataTable = New NorthwindDataSet.DataTableA4DataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Order_Day_Pay_ModelTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Reused by the range query and the single-day query; SelectCommand is switched between
        ''' index 0 and index 1 on each call.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        ''' <summary>
        ''' Both commands run on this one connection, built lazily from the settings.
        ''' </summary>
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        ''' <summary>
        ''' Consulted by Fill and FillByDay, not by GetData.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Order Day Pay Model"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            ' Two commands: index 0 covers a date range, index 1 covers one day with extra
            ' filters.
            Me._commandCollection = New SqliteCommand(1) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' An aggregate with no GROUP BY, so it always yields exactly one row, with null totals
            ' when no order falls in the range. OrderDate is just date(@StartDate), not a stored
            ' date. The payment sums cover orders that have a row in the subtotal view, and
            ' MakeVoucherTotal sums Vouchers.Cash over the same range independently of any order.
            ' date() on both sides compares calendar days and BETWEEN includes both ends, so equal
            ' start and end dates cover that whole day.
            Me._commandCollection(0).CommandText = "SELECT date(@StartDate) AS OrderDate, SUM(o.Cash) AS Cashtotal, SUM(o.VISA) AS VISAtotal, SUM(o.PayOthers) AS "& _ 
                    "PayOtherstotal, SUM(o.Vouchers) AS Voucherstotal, SUM(s.SubTotal) AS SubTotaltotal, (SELECT SUM(Cash) FROM "& _ 
                    "Vouchers WHERE (date(OrderDate) BETWEEN date(@StartDate) AND date(@EndDate))) AS MakeVoucherTotal FROM Orders "& _ 
                    "o INNER JOIN [Order Subtotals Day New] s ON s.OrderID = o.OrderID WHERE (date(o.OrderDate) BETWEEN "& _ 
                    "date(@StartDate) AND date(@EndDate))"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@StartDate", DbType.DateTime))
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@EndDate", DbType.DateTime))
            Me._commandCollection(1) = New SqliteCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' Single-day form of the same row. @Final = 0 lets every order through; otherwise an
            ' order counts only when Final is '1', Del is not '1' (null read as '') and Status
            ' differs from the fixed literal in the query. @OrdersType 0 keeps all orders, 1 only
            ' those with FacturaID above 0, and 2 only those with FacturaID null or 0. For orders
            ' with FacturaID 5, 0 and null, type 1 keeps the first and type 2 the other two. The
            ' voucher subquery uses the same day as both bounds.
            Me._commandCollection(1).CommandText = "SELECT date(@OrderDate) AS OrderDate, SUM(o.Cash) AS Cashtotal, SUM(o.VISA) AS VISAtotal, SUM(o.PayOthers) AS "& _ 
                    "PayOtherstotal, SUM(o.Vouchers) AS Voucherstotal, SUM(s.SubTotal) AS SubTotaltotal, (SELECT SUM(Cash) FROM "& _ 
                    "Vouchers WHERE (date(OrderDate) BETWEEN date(@OrderDate) AND date(@OrderDate))) AS MakeVoucherTotal FROM "& _ 
                    "Orders o INNER JOIN [Order Subtotals Day New] s ON s.OrderID = o.OrderID WHERE ((date(s.OrderDate) = "& _ 
                    "date(@OrderDate)) AND ((@Final = 0) OR (s.Final = '1' AND IFNULL(s.Del, '') <> '1' AND IFNULL(s.Status, '') "& _ 
                    "<> '被注销')) AND ((@OrdersType = 0) OR (@OrdersType = 1 AND s.FacturaID > 0) OR (@OrdersType = 2 AND "& _ 
                    "IFNULL(s.FacturaID, 0) = 0)))"
            Me._commandCollection(1).CommandType = CommandType.Text
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@OrderDate", DbType.DateTime))
            ' Compared with 0 in the SQL, so passing False switches the finalised-order filter
            ' off.
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@Final", DbType.Boolean))
            ' The SQL handles 0, 1 and 2; any other value matches no order, which still leaves the
            ' single result row, with null totals.
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@OrdersType", DbType.Int32))
        End Sub
        
        ''' <summary>
        ''' Parameter indexes follow the Add order above: 0 is StartDate, 1 is EndDate.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Order_Day_Pay_ModelDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Normally 1, since the aggregate always returns one row.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' The same range query into a new table, which holds that single row.
        ''' </summary>
        Public Overloads Overridable Function GetData(ByVal StartDate As Date, ByVal EndDate As Date) As NorthwindDataSet.Order_Day_Pay_ModelDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            Dim dataTable As NorthwindDataSet.Order_Day_Pay_ModelDataTable = New NorthwindDataSet.Order_Day_Pay_ModelDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Writes date, final flag and orders type into indexes 0, 1 and 2 of command 1, matching
        ''' the order in which they were added.
        ''' </summary>
        Public Overloads Overridable Function FillByDay(ByVal dataTable As NorthwindDataSet.Order_Day_Pay_ModelDataTable, ByVal OrderDate As Date, ByVal Final As Boolean, ByVal OrdersType As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = OrderDate
            Me.Adapter.SelectCommand.Parameters(1).Value = Final
            Me.Adapter.SelectCommand.Parameters(2).Value = OrdersType
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Order_Qry_TotalTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Adapter for the one query of this class, created on first use.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        ''' <summary>
        ''' Built from the settings' connection string when first read.
        ''' </summary>
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            ' Default True, so each Fill replaces the table's rows.
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Order Qry Total"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            ' A single command at index 0, without parameters.
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' One row per order and product: quantities are summed and the amount is the sum of
            ' UnitPrice × Quantity × (1 − Discount), with a null discount taken as 0. Two lines of
            ' one product in one order, 2 at 5 and 1 at 5 with Discount 0.2, give QuantityTotal 3
            ' and Subtotal 10 + 4 = 14. Status is the order's own, the same for every row of a
            ' group because each group lies within one order. There is no date filter, so the
            ' whole history is read.
            Me._commandCollection(0).CommandText = "SELECT d.OrderID, SUM(d.Quantity) AS QuantityTotal, SUM(d.UnitPrice * d.Quantity * (1 - IFNULL(d.Discount, "& _ 
                    "0))) AS Subtotal, d.ProductID, o.Status FROM [Order Details] d INNER JOIN Orders o ON o.OrderID = d.OrderID "& _ 
                    "GROUP BY d.OrderID, d.ProductID"
            Me._commandCollection(0).CommandType = CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Clears if set, then loads every order-and-product total; the count returned is the
        ''' number of groups.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Order_Qry_TotalDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' The same totals in a fresh table.
        ''' </summary>
        Public Overloads Overridable Function GetData() As NorthwindDataSet.Order_Qry_TotalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorthwindDataSet.Order_Qry_TotalDataTable = New NorthwindDataSet.Order_Qry_TotalDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Order_Subtotals_DayTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Shared by the three table-loading methods; the scalar method runs its command directly
        ''' and never touches this adapter.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        ''' <summary>
        ''' Used by all four commands, including the scalar one, which opens it itself when needed.
        ''' </summary>
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        ''' <summary>
        ''' Read by Fill, FillBy and FillOrdersID.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Order Subtotals Day"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            ' Four commands: 0 every row, 1 one day, 2 one order, 3 the day's total. The first
            ' three return the same columns, with SubTotal renamed Subtotal.
            Me._commandCollection = New SqliteCommand(3) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT OrderID, QuantityTotal, SubTotal AS Subtotal, OrderDate, FacturaID, AlbaranID, PayMode, Status FROM "& _ 
                    "[Order Subtotals Day New]"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(1) = New SqliteCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' date() on both sides makes the match ignore the time of day, so any time on the
            ' wanted day selects all of that day's orders.
            Me._commandCollection(1).CommandText = "SELECT OrderID, QuantityTotal, SubTotal AS Subtotal, OrderDate, FacturaID, AlbaranID, PayMode, Status FROM "& _ 
                    "[Order Subtotals Day New] WHERE (date(OrderDate) = date(@OrderDate))"
            Me._commandCollection(1).CommandType = CommandType.Text
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@OrderDate", DbType.DateTime))
            Me._commandCollection(2) = New SqliteCommand
            Me._commandCollection(2).Connection = Me.Connection
            ' An exact id match: no row for an unknown id.
            Me._commandCollection(2).CommandText = "SELECT OrderID, QuantityTotal, SubTotal AS Subtotal, OrderDate, FacturaID, AlbaranID, PayMode, Status FROM "& _ 
                    "[Order Subtotals Day New] WHERE (OrderID = @OrderID)"
            Me._commandCollection(2).CommandType = CommandType.Text
            Me._commandCollection(2).Parameters.Add(New SqliteParameter("@OrderID", DbType.Int32))
            Me._commandCollection(3) = New SqliteCommand
            Me._commandCollection(3).Connection = Me.Connection
            ' SUM over no rows is NULL in SQLite, which ScalarQueryTotalyDate turns into Nothing.
            Me._commandCollection(3).CommandText = "SELECT SUM(SubTotal) FROM [Order Subtotals Day New] WHERE (date(OrderDate) = date(@OrderDate))"
            Me._commandCollection(3).CommandType = CommandType.Text
            Me._commandCollection(3).Parameters.Add(New SqliteParameter("@OrderDate", DbType.DateTime))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Order_Subtotals_DayDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData() As NorthwindDataSet.Order_Subtotals_DayDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorthwindDataSet.Order_Subtotals_DayDataTable = New NorthwindDataSet.Order_Subtotals_DayDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Loads the orders of the calendar day of OrderDate; the SQL ignores the time part.
        ''' </summary>
        Public Overloads Overridable Function FillBy(ByVal dataTable As NorthwindDataSet.Order_Subtotals_DayDataTable, ByVal OrderDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = OrderDate
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the view row of one order, so with clearing on the table holds that order alone.
        ''' </summary>
        Public Overloads Overridable Function FillOrdersID(ByVal dataTable As NorthwindDataSet.Order_Subtotals_DayDataTable, ByVal OrderID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = OrderID
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns the day's total as an Object, or Nothing when that day has no order, so callers
        ''' must test for Nothing before converting.
        ''' </summary>
        Public Overloads Overridable Function ScalarQueryTotalyDate(ByVal OrderDate As Date) As Object
            Dim command As SqliteCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = OrderDate
            ' Saved so the Finally block can leave the connection in the state the caller left it
            ' in.
            Dim previousConnectionState As ConnectionState = command.Connection.State
            ' Tests the Open flag bit; any state without it, such as Closed, leads to Open.
            If ((command.Connection.State And ConnectionState.Open) _
                        <> ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                ' Closes only a connection this call opened: a caller that already had it open
                ' keeps it open, and an exception from ExecuteScalar still closes one opened here.
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' Both a missing result and a database NULL become Nothing; a real total, including 0,
            ' is returned unchanged.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(DBNull))) Then
                Return Nothing
            Else
                Return returnValue
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Order_Subtotals_Day_FTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Shared by Fill, GetData and FillBy; ScalarQueryTotalbyDate runs its command without it.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        ''' <summary>
        ''' When True, Fill and FillBy empty the table before loading.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Order Subtotals Day F"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            ' Three commands, all limited to orders with FacturaID above 0; a null FacturaID fails
            ' that comparison, so such orders never appear.
            Me._commandCollection = New SqliteCommand(2) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Command 0 has no date limit and returns every such order.
            Me._commandCollection(0).CommandText = "SELECT OrderID, OrderDate, FacturaID, PayMode, Status, SubTotal AS Subtotal FROM [Order Subtotals Day New] "& _ 
                    "WHERE (FacturaID > 0)"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(1) = New SqliteCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' The same rows for one calendar day, with the time ignored.
            Me._commandCollection(1).CommandText = "SELECT OrderID, OrderDate, FacturaID, PayMode, Status, SubTotal AS Subtotal FROM [Order Subtotals Day New] "& _ 
                    "WHERE (FacturaID > 0) AND (date(OrderDate) = date(@OrderDate))"
            Me._commandCollection(1).CommandType = CommandType.Text
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@OrderDate", DbType.DateTime))
            Me._commandCollection(2) = New SqliteCommand
            Me._commandCollection(2).Connection = Me.Connection
            ' The day's total over those orders; NULL when there are none, which the scalar method
            ' returns as Nothing.
            Me._commandCollection(2).CommandText = "SELECT SUM(SubTotal) FROM [Order Subtotals Day New] WHERE (FacturaID > 0) AND (date(OrderDate) = "& _ 
                    "date(@OrderDate))"
            Me._commandCollection(2).CommandType = CommandType.Text
            Me._commandCollection(2).Parameters.Add(New SqliteParameter("@OrderDate", DbType.DateTime))
        End Sub
        
        ''' <summary>
        ''' Loads every order with a positive FacturaID, regardless of date.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Day_FDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData() As NorthwindDataSet.Order_Subtotals_Day_FDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorthwindDataSet.Order_Subtotals_Day_FDataTable = New NorthwindDataSet.Order_Subtotals_Day_FDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Uses command 1, with the date at index 0.
        ''' </summary>
        Public Overloads Overridable Function FillBy(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Day_FDataTable, ByVal OrderDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = OrderDate
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' The same open, execute and restore-state steps as the other scalar queries here; Nothing
        ''' means no qualifying order that day.
        ''' </summary>
        Public Overloads Overridable Function ScalarQueryTotalbyDate(ByVal OrderDate As Date) As Object
            Dim command As SqliteCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = OrderDate
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) _
                        <> ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                ' Leaves open a connection that was already open before the call.
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(DBNull))) Then
                Return Nothing
            Else
                Return returnValue
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Order_Subtotals_Day_NewTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' One adapter switched between seven commands by the methods below.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        ''' <summary>
        ''' All seven commands share this connection.
        ''' </summary>
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        ''' <summary>
        ''' Read by every Fill method of this class, GetData excepted.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Order Subtotals Day New"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            ' Index used by each method: 0 Fill and GetData, 1 FillBy2DateStatus, 2 FillBy2Dates,
            ' 3 FillByDay, 4 FillByAll, 5 FillByFin, 6 FillByStatus. All seven return the same
            ' columns ordered by OrderID.
            Me._commandCollection = New SqliteCommand(6) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT OrderID, OrderDate, Discount, FacturaID, AlbaranID, PayMode, Status, Final, Del, QuantityTotal, "& _ 
                    "CompanyName, CustomerID, Employe, SubTotal FROM [Order Subtotals Day New] ORDER BY OrderID"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(1) = New SqliteCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' Status must match exactly, while @CustomerID = '' switches the customer condition
            ' off, so the optional "" default of FillBy2DateStatus returns every customer's orders
            ' in the range and status.
            Me._commandCollection(1).CommandText = "SELECT OrderID, OrderDate, Discount, FacturaID, AlbaranID, PayMode, Status, Final, Del, QuantityTotal, "& _ 
                    "CompanyName, CustomerID, Employe, SubTotal FROM [Order Subtotals Day New] WHERE (date(OrderDate) BETWEEN "& _ 
                    "date(@StartDate) AND date(@EndDate)) AND (Status = @Status) AND (@CustomerID = '' OR CustomerID = @CustomerID) "& _ 
                    "ORDER BY OrderID"
            Me._commandCollection(1).CommandType = CommandType.Text
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@StartDate", DbType.DateTime))
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@EndDate", DbType.DateTime))
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@Status", DbType.String))
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@CustomerID", DbType.String))
            Me._commandCollection(2) = New SqliteCommand
            Me._commandCollection(2).Connection = Me.Connection
            ' Date range only, with both end days included.
            Me._commandCollection(2).CommandText = "SELECT OrderID, OrderDate, Discount, FacturaID, AlbaranID, PayMode, Status, Final, Del, QuantityTotal, "& _ 
                    "CompanyName, CustomerID, Employe, SubTotal FROM [Order Subtotals Day New] WHERE (date(OrderDate) BETWEEN "& _ 
                    "date(@StartDate) AND date(@EndDate)) ORDER BY OrderID"
            Me._commandCollection(2).CommandType = CommandType.Text
            Me._commandCollection(2).Parameters.Add(New SqliteParameter("@StartDate", DbType.DateTime))
            Me._commandCollection(2).Parameters.Add(New SqliteParameter("@EndDate", DbType.DateTime))
            Me._commandCollection(3) = New SqliteCommand
            Me._commandCollection(3).Connection = Me.Connection
            ' The same Final and OrdersType rules as the day queries elsewhere in this file. Final
            ' False lets every order through; True keeps rows with Final '1', Del not '1' and
            ' Status other than the literal. OrdersType 0 keeps all, 1 those with FacturaID above
            ' 0, and 2 those with FacturaID null or 0.
            Me._commandCollection(3).CommandText = "SELECT OrderID, OrderDate, Discount, FacturaID, AlbaranID, PayMode, Status, Final, Del, QuantityTotal, "& _ 
                    "CompanyName, CustomerID, Employe, SubTotal FROM [Order Subtotals Day New] WHERE (date(OrderDate) = "& _ 
                    "date(@OrderDate)) AND ((@Final = 0) OR (Final = '1' AND IFNULL(Del, '') <> '1' AND IFNULL(Status, '') <> "& _ 
                    "'被注销')) AND ((@OrdersType = 0) OR (@OrdersType = 1 AND FacturaID > 0) OR (@OrdersType = 2 AND "& _ 
                    "IFNULL(FacturaID, 0) = 0)) ORDER BY OrderID"
            Me._commandCollection(3).CommandType = CommandType.Text
            Me._commandCollection(3).Parameters.Add(New SqliteParameter("@OrderDate", DbType.DateTime))
            Me._commandCollection(3).Parameters.Add(New SqliteParameter("@Final", DbType.Boolean))
            Me._commandCollection(3).Parameters.Add(New SqliteParameter("@OrdersType", DbType.Int32))
            Me._commandCollection(4) = New SqliteCommand
            Me._commandCollection(4).Connection = Me.Connection
            ' Matches a row when any one of four keys equals its parameter. OrderID, FacturaID and
            ' AlbaranID are cast to text, so the string "42" matches the number 42; a NULL key
            ' never matches, and an empty parameter only matches a value that is itself the empty
            ' string. The status test is skipped when @Status is '' or the other literal in the IN
            ' list. Example: OrderID "42", the other keys "" and Status "" return order 42 plus
            ' any row whose CustomerID is the empty string.
            Me._commandCollection(4).CommandText = "SELECT OrderID, OrderDate, Discount, FacturaID, AlbaranID, PayMode, Status, Final, Del, QuantityTotal, "& _ 
                    "CompanyName, CustomerID, Employe, SubTotal FROM [Order Subtotals Day New] WHERE ((CAST(OrderID AS TEXT) = "& _ 
                    "@OrderID) OR (CAST(FacturaID AS TEXT) = @FacturaID) OR (CAST(AlbaranID AS TEXT) = @AlbaranID) OR (CustomerID "& _ 
                    "= @CustomerID)) AND ((Status = @Status) OR (@Status IN ('', '所有'))) ORDER BY OrderID"
            Me._commandCollection(4).CommandType = CommandType.Text
            Me._commandCollection(4).Parameters.Add(New SqliteParameter("@OrderID", DbType.String))
            Me._commandCollection(4).Parameters.Add(New SqliteParameter("@FacturaID", DbType.String))
            Me._commandCollection(4).Parameters.Add(New SqliteParameter("@AlbaranID", DbType.String))
            Me._commandCollection(4).Parameters.Add(New SqliteParameter("@CustomerID", DbType.String))
            Me._commandCollection(4).Parameters.Add(New SqliteParameter("@Status", DbType.String))
            Me._commandCollection(5) = New SqliteCommand
            Me._commandCollection(5).Connection = Me.Connection
            ' Orders with Final '1' and Del null or not '1'; unlike the day filter, Status is not
            ' checked.
            Me._commandCollection(5).CommandText = "SELECT OrderID, OrderDate, Discount, FacturaID, AlbaranID, PayMode, Status, Final, Del, QuantityTotal, "& _ 
                    "CompanyName, CustomerID, Employe, SubTotal FROM [Order Subtotals Day New] WHERE (Final = '1') AND (Del IS "& _ 
                    "NULL OR Del <> '1') ORDER BY OrderID"
            Me._commandCollection(5).CommandType = CommandType.Text
            Me._commandCollection(6) = New SqliteCommand
            Me._commandCollection(6).Connection = Me.Connection
            ' Exact status match only; unlike FillByAll, no value here turns the filter off.
            Me._commandCollection(6).CommandText = "SELECT OrderID, OrderDate, Discount, FacturaID, AlbaranID, PayMode, Status, Final, Del, QuantityTotal, "& _ 
                    "CompanyName, CustomerID, Employe, SubTotal FROM [Order Subtotals Day New] WHERE (Status = @Status) ORDER BY "& _ 
                    "OrderID"
            Me._commandCollection(6).CommandType = CommandType.Text
            Me._commandCollection(6).Parameters.Add(New SqliteParameter("@Status", DbType.String))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Day_NewDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData() As NorthwindDataSet.Order_Subtotals_Day_NewDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorthwindDataSet.Order_Subtotals_Day_NewDataTable = New NorthwindDataSet.Order_Subtotals_Day_NewDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Writes the four parameters at indexes 0 to 3, in the order they were added to command 1.
        ''' </summary>
        Public Overloads Overridable Function FillBy2DateStatus(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Day_NewDataTable, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Status As String, Optional ByVal CustomerID As String = "") As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            Me.Adapter.SelectCommand.Parameters(2).Value = Status
            Me.Adapter.SelectCommand.Parameters(3).Value = CustomerID
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Every order in the day range, with no status or customer condition.
        ''' </summary>
        Public Overloads Overridable Function FillBy2Dates(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Day_NewDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Command 3, with date, flag and type at indexes 0, 1 and 2.
        ''' </summary>
        Public Overloads Overridable Function FillByDay(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Day_NewDataTable, ByVal OrderDate As Date, ByVal Final As Boolean, ByVal OrdersType As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = OrderDate
            Me.Adapter.SelectCommand.Parameters(1).Value = Final
            Me.Adapter.SelectCommand.Parameters(2).Value = OrdersType
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' All five arguments are strings; pass "" for keys that should not be searched, and "" for
        ''' Status to ignore the status.
        ''' </summary>
        Public Overloads Overridable Function FillByAll(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Day_NewDataTable, ByVal OrderID As String, ByVal FacturaID As String, ByVal AlbaranID As String, ByVal CustomerID As String, ByVal Status As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = OrderID
            Me.Adapter.SelectCommand.Parameters(1).Value = FacturaID
            Me.Adapter.SelectCommand.Parameters(2).Value = AlbaranID
            Me.Adapter.SelectCommand.Parameters(3).Value = CustomerID
            Me.Adapter.SelectCommand.Parameters(4).Value = Status
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Takes no parameters and loads every finalised, undeleted order of all dates.
        ''' </summary>
        Public Overloads Overridable Function FillByFin(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Day_NewDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Command 6, with the status at index 0.
        ''' </summary>
        Public Overloads Overridable Function FillByStatus(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Day_NewDataTable, ByVal Status As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = Status
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Order_Subtotals_Day_New_paymodeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Switched between the range query at index 0 and the day query at index 1.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        ''' <summary>
        ''' Created lazily and shared by both commands.
        ''' </summary>
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Order Subtotals Day New paymode"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            ' Two grouped commands, each returning one row per PayMode and Status pair.
            Me._commandCollection = New SqliteCommand(1) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Groups the range's orders by PayMode and Status, summing quantity and subtotal.
            ' FacturaID and AlbaranID are the largest in each group, not tied to one order.
            ' Example: two orders with the same pay mode and status and subtotals 10 and 15 give
            ' one row with Subtotal 25. NULL PayMode values form a group of their own.
            Me._commandCollection(0).CommandText = "SELECT MAX(FacturaID) AS FacturaID, PayMode, Status, MAX(AlbaranID) AS AlbaranID, SUM(QuantityTotal) AS "& _ 
                    "QuantityTotal, SUM(SubTotal) AS Subtotal FROM [Order Subtotals Day New] WHERE (date(OrderDate) BETWEEN "& _ 
                    "date(@StartDate) AND date(@EndDate)) GROUP BY PayMode, Status"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@StartDate", DbType.DateTime))
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@EndDate", DbType.DateTime))
            Me._commandCollection(1) = New SqliteCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' The same grouping for one day, with the Final and OrdersType filters used by the
            ' other day queries.
            Me._commandCollection(1).CommandText = "SELECT MAX(FacturaID) AS FacturaID, PayMode, Status, MAX(AlbaranID) AS AlbaranID, SUM(QuantityTotal) AS "& _ 
                    "QuantityTotal, SUM(SubTotal) AS Subtotal FROM [Order Subtotals Day New] WHERE ((date(OrderDate) = "& _ 
                    "date(@OrderDate)) AND ((@Final = 0) OR (Final = '1' AND IFNULL(Del, '') <> '1' AND IFNULL(Status, '') <> "& _ 
                    "'被注销')) AND ((@OrdersType = 0) OR (@OrdersType = 1 AND FacturaID > 0) OR (@OrdersType = 2 AND "& _ 
                    "IFNULL(FacturaID, 0) = 0))) GROUP BY PayMode, Status"
            Me._commandCollection(1).CommandType = CommandType.Text
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@OrderDate", DbType.DateTime))
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@Final", DbType.Boolean))
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@OrdersType", DbType.Int32))
        End Sub
        
        ''' <summary>
        ''' Range fill with StartDate at index 0 and EndDate at 1; a range without orders leaves the
        ''' table with no rows, since a grouped query returns no rows for no input.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Day_New_paymodeDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' The same groups in a new table.
        ''' </summary>
        Public Overloads Overridable Function GetData(ByVal StartDate As Date, ByVal EndDate As Date) As NorthwindDataSet.Order_Subtotals_Day_New_paymodeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            Dim dataTable As NorthwindDataSet.Order_Subtotals_Day_New_paymodeDataTable = New NorthwindDataSet.Order_Subtotals_Day_New_paymodeDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Day fill through command 1; the row count returned is the number of pay mode and status
        ''' pairs found.
        ''' </summary>
        Public Overloads Overridable Function FillByDay(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Day_New_paymodeDataTable, ByVal OrderDate As Date, ByVal Final As Boolean, ByVal OrdersType As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = OrderDate
            Me.Adapter.SelectCommand.Parameters(1).Value = Final
            Me.Adapter.SelectCommand.Parameters(2).Value = OrdersType
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Order_Subtotals_MonthTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Switched between the unfiltered command 0 and the range command 1.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        ''' <summary>
        ''' Created from the settings on first use.
        ''' </summary>
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Order Subtotals Month"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(1) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' One row per calendar day over the whole history: the count of rows with a non-null
            ' SubTotal and their sum, in ascending day order. date() turns OrderDate into
            ' YYYY-MM-DD text, so all times on one day fall into the same group.
            Me._commandCollection(0).CommandText = "SELECT COUNT(SubTotal) AS [Order Record], date(OrderDate) AS OrderDate, SUM(SubTotal) AS Subtotal FROM [Order "& _ 
                    "Subtotals Day New] GROUP BY date(OrderDate) ORDER BY date(OrderDate)"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(1) = New SqliteCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' The same per-day totals, limited to the range and to orders that are finalised, not
            ' deleted and not in the literal status. A day without such orders gets no row, so the
            ' result can skip days.
            Me._commandCollection(1).CommandText = "SELECT COUNT(SubTotal) AS [Order Record], date(OrderDate) AS OrderDate, SUM(SubTotal) AS Subtotal FROM [Order "& _ 
                    "Subtotals Day New] WHERE (date(OrderDate) BETWEEN date(@StartDate) AND date(@EndDate)) AND "& _ 
                    "(Final = '1' AND IFNULL(Del, '') <> '1' AND IFNULL(Status, '') <> '被注销') GROUP BY date(OrderDate) ORDER BY date(OrderDate)"
            Me._commandCollection(1).CommandType = CommandType.Text
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@StartDate", DbType.DateTime))
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@EndDate", DbType.DateTime))
        End Sub
        
        ''' <summary>
        ''' Loads the per-day totals of all dates, without filters.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Order_Subtotals_MonthDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData() As NorthwindDataSet.Order_Subtotals_MonthDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorthwindDataSet.Order_Subtotals_MonthDataTable = New NorthwindDataSet.Order_Subtotals_MonthDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Range fill through command 1, with StartDate at index 0 and EndDate at 1.
        ''' </summary>
        Public Overloads Overridable Function FillByMonth(ByVal dataTable As NorthwindDataSet.Order_Subtotals_MonthDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Order_Subtotals_Month_DetailsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The class's single command is attached on every call.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Order Subtotals Month Details"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' One row per day, pay mode and status among finalised, undeleted orders outside the
            ' literal status; a day on which two pay modes were used gives two rows. Rows are
            ' ordered by day only, so the SQL fixes no order within a day.
            Me._commandCollection(0).CommandText = "SELECT date(OrderDate) AS OrderDate, PayMode, Status, COUNT(SubTotal) AS [Order Record], SUM(SubTotal) AS "& _ 
                    "Subtotal FROM [Order Subtotals Day New] WHERE (date(OrderDate) BETWEEN date(@StartDate) AND date(@EndDate)) "& _ 
                    "AND (Final = '1' AND IFNULL(Del, '') <> '1' AND IFNULL(Status, '') <> '被注销') GROUP BY date(OrderDate), PayMode, Status ORDER BY date(OrderDate)"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@StartDate", DbType.DateTime))
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@EndDate", DbType.DateTime))
        End Sub
        
        ''' <summary>
        ''' Start and end are whole days, and both are included.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Month_DetailsDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' The breakdown into a fresh table.
        ''' </summary>
        Public Overloads Overridable Function GetData(ByVal StartDate As Date, ByVal EndDate As Date) As NorthwindDataSet.Order_Subtotals_Month_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            Dim dataTable As NorthwindDataSet.Order_Subtotals_Month_DetailsDataTable = New NorthwindDataSet.Order_Subtotals_Month_DetailsDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Order_Subtotals_Month_FTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Switched between command 0 and command 1 by Fill and FillByMonth.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Order Subtotals Month F"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(1) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Per-day counts and totals of orders with FacturaID above 0, over all dates and
            ' without the Final or Del checks.
            Me._commandCollection(0).CommandText = "SELECT COUNT(SubTotal) AS [Order Record], date(OrderDate) AS OrderDate, SUM(SubTotal) AS Subtotal FROM [Order "& _ 
                    "Subtotals Day New] WHERE (FacturaID > 0) GROUP BY date(OrderDate) ORDER BY date(OrderDate)"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(1) = New SqliteCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' The range form adds the finalised, undeleted, non-literal-status condition to the
            ' positive FacturaID test.
            Me._commandCollection(1).CommandText = "SELECT COUNT(SubTotal) AS [Order Record], date(OrderDate) AS OrderDate, SUM(SubTotal) AS Subtotal FROM [Order "& _ 
                    "Subtotals Day New] WHERE (FacturaID > 0) AND (date(OrderDate) BETWEEN date(@StartDate) AND date(@EndDate)) "& _ 
                    "AND (Final = '1' AND IFNULL(Del, '') <> '1' AND IFNULL(Status, '') <> '被注销') GROUP BY date(OrderDate) ORDER BY date(OrderDate)"
            Me._commandCollection(1).CommandType = CommandType.Text
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@StartDate", DbType.DateTime))
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@EndDate", DbType.DateTime))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Month_FDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData() As NorthwindDataSet.Order_Subtotals_Month_FDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorthwindDataSet.Order_Subtotals_Month_FDataTable = New NorthwindDataSet.Order_Subtotals_Month_FDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Command 1, with start and end at indexes 0 and 1.
        ''' </summary>
        Public Overloads Overridable Function FillByMonth(ByVal dataTable As NorthwindDataSet.Order_Subtotals_Month_FDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Order_Top_ProductsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' A single command, attached on each call.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Order Top Products"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Rows are per product category and order status in the range, among finalised,
            ' undeleted orders outside the literal status. Lines whose product or category is
            ' missing stay through the LEFT JOINs and fall into a group with a null CategoryName.
            ' UserCode and ProductName are the largest values in each group, so with several
            ' products in one category they may come from different products. Rows are ordered by
            ' Subtotal descending, largest group first.
            Me._commandCollection(0).CommandText = "SELECT o.Status, SUM(d.Quantity) AS QuantityTotal, SUM(d.UnitPrice * d.Quantity * (1 - IFNULL(d.Discount, "& _ 
                    "0))) AS Subtotal, MAX(d.UserCode) AS UserCode, MAX(d.ProductName) AS ProductName, c.CategoryName FROM "& _ 
                    "(([Order Details] d INNER JOIN Orders o ON o.OrderID = d.OrderID) LEFT JOIN Products p ON p.ProductID = "& _ 
                    "d.ProductID) LEFT JOIN Categories c ON c.CategoryID = p.CategoryID WHERE (date(o.OrderDate) BETWEEN "& _ 
                    "date(@StartDate) AND date(@EndDate)) AND (o.Final = '1' AND IFNULL(o.Del, '') <> '1' AND IFNULL(o.Status, '') "& _ 
                    "<> '被注销') GROUP BY p.CategoryID, o.Status ORDER BY Subtotal DESC"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@StartDate", DbType.DateTime))
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@EndDate", DbType.DateTime))
        End Sub
        
        ''' <summary>
        ''' Both dates are whole days, inclusive.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Order_Top_ProductsDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' The ranking into a fresh table.
        ''' </summary>
        Public Overloads Overridable Function GetData(ByVal StartDate As Date, ByVal EndDate As Date) As NorthwindDataSet.Order_Top_ProductsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            Dim dataTable As NorthwindDataSet.Order_Top_ProductsDataTable = New NorthwindDataSet.Order_Top_ProductsDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class OrderingMainTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Serves Fill and GetData; the scalar lookup uses its command directly.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "OrderingMain"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            ' Two commands: 0 lists open orders, 1 finds one open order by phone or customer id.
            Me._commandCollection = New SqliteCommand(1) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' An order is open when Final is null or not '1'. The LEFT JOIN keeps orders whose
            ' customer is missing, with Phone null.
            Me._commandCollection(0).CommandText = "SELECT c.Phone, o.CustomerID, o.OrderID, o.Status FROM Orders o LEFT JOIN Customers c ON c.CustomerID = "& _ 
                    "o.CustomerID WHERE (o.Final IS NULL OR o.Final <> '1') ORDER BY o.OrderID"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(1) = New SqliteCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' The single argument is compared with both the customer's phone and the order's
            ' CustomerID; DESC with LIMIT 1 returns only the highest matching OrderID. Example:
            ' open orders 7 and 12 for that phone give 12.
            Me._commandCollection(1).CommandText = "SELECT o.OrderID FROM Orders o LEFT JOIN Customers c ON c.CustomerID = o.CustomerID WHERE (o.Final IS NULL OR "& _ 
                    "o.Final <> '1') AND ((c.Phone = @Phone) OR (o.CustomerID = @Phone)) ORDER BY o.OrderID DESC LIMIT 1"
            Me._commandCollection(1).CommandType = CommandType.Text
            Me._commandCollection(1).Parameters.Add(New SqliteParameter("@Phone", DbType.String))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.OrderingMainDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData() As NorthwindDataSet.OrderingMainDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorthwindDataSet.OrderingMainDataTable = New NorthwindDataSet.OrderingMainDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Returns that OrderID as an Object, or Nothing when no open order matches.
        ''' </summary>
        Public Overloads Overridable Function ScalarQueryOrdringByC_No(ByVal Phone As String) As Object
            Dim command As SqliteCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Phone
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) _
                        <> ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                ' Closes the connection only if this call opened it.
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(DBNull))) Then
                Return Nothing
            Else
                Return returnValue
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Orders_ticketTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' A single command without parameters.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Orders_ticket"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Every line of every order, with its header, second product name and customer
            ' contact; there is no filter, so the whole Order Details table is read. Subtotal is
            ' rounded to 2 decimals: UnitPrice 1.99, Quantity 3, Discount 0.15 gives 5.0745, kept
            ' as 5.07. The LEFT JOINs keep lines whose product or customer is missing. Rows are
            ' ordered by order, then detail ID.
            Me._commandCollection(0).CommandText = "SELECT d.OrderID, d.ProductName, p.ProductName2, o.OrderDate, o.FacturaID, o.AlbaranID, d.UnitPrice, "& _ 
                    "d.Quantity, ROUND(d.UnitPrice * d.Quantity * (1 - IFNULL(d.Discount, 0)), 2) AS Subtotal, o.RequiredDate, "& _ 
                    "c.CompanyName, c.ContactName, c.Phone, d.Discount, o.Cash FROM (([Order Details] d INNER JOIN Orders o ON "& _ 
                    "o.OrderID = d.OrderID) LEFT JOIN Products p ON p.ProductID = d.ProductID) LEFT JOIN Customers c ON "& _ 
                    "c.CustomerID = o.CustomerID ORDER BY d.OrderID, d.ID"
            Me._commandCollection(0).CommandType = CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads all lines; any narrowing to one order has to happen on the loaded table.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Orders_ticketDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData() As NorthwindDataSet.Orders_ticketDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorthwindDataSet.Orders_ticketDataTable = New NorthwindDataSet.Orders_ticketDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Purchase_Qry_TotalTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' A single command, created lazily.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Purchase Qry Total"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Purchase counterpart of the order totals: one row per purchase and product from
            ' Purchase Details joined to Purchase, with quantities summed and amounts computed
            ' taking a null discount as 0.
            Me._commandCollection(0).CommandText = "SELECT d.OrderID, SUM(d.Quantity) AS QuantityTotal, SUM(d.UnitPrice * d.Quantity * (1 - IFNULL(d.Discount, "& _ 
                    "0))) AS Subtotal, d.ProductID, o.Status FROM [Purchase Details] d INNER JOIN Purchase o ON o.OrderID = "& _ 
                    "d.OrderID GROUP BY d.OrderID, d.ProductID"
            Me._commandCollection(0).CommandType = CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads the totals of every purchase, with no date limit.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Purchase_Qry_TotalDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData() As NorthwindDataSet.Purchase_Qry_TotalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorthwindDataSet.Purchase_Qry_TotalDataTable = New NorthwindDataSet.Purchase_Qry_TotalDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Purchase_Subtotals_Day_NewTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' A single range command.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Purchase Subtotals Day New"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Purchases in the day range, both ends included; the view's column is already named
            ' Subtotal, so no alias is needed here.
            Me._commandCollection(0).CommandText = "SELECT OrderID, OrderDate, Discount, FacturaID, AlbaranID, PayMode, Status, Final, Del, QuantityTotal, "& _ 
                    "CompanyName, CustomerID, Subtotal, Employe FROM [Purchase Subtotals Day New] WHERE (date(OrderDate) BETWEEN "& _ 
                    "date(@StartDate) AND date(@EndDate)) ORDER BY OrderID"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@StartDate", DbType.DateTime))
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@EndDate", DbType.DateTime))
        End Sub
        
        ''' <summary>
        ''' StartDate goes to index 0 and EndDate to 1, then the table is cleared and loaded.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Purchase_Subtotals_Day_NewDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' The same rows into a new table.
        ''' </summary>
        Public Overloads Overridable Function GetData(ByVal StartDate As Date, ByVal EndDate As Date) As NorthwindDataSet.Purchase_Subtotals_Day_NewDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            Dim dataTable As NorthwindDataSet.Purchase_Subtotals_Day_NewDataTable = New NorthwindDataSet.Purchase_Subtotals_Day_NewDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Purchase_Subtotals_Day_New_paymodeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Purchase Subtotals Day New paymode"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' One row per PayMode and Status pair among purchases in the range, with quantity and
            ' subtotal summed and the largest FacturaID and AlbaranID of the group.
            Me._commandCollection(0).CommandText = "SELECT MAX(FacturaID) AS FacturaID, PayMode, Status, MAX(AlbaranID) AS AlbaranID, SUM(QuantityTotal) AS "& _ 
                    "QuantityTotal, SUM(Subtotal) AS Subtotal FROM [Purchase Subtotals Day New] WHERE (date(OrderDate) BETWEEN "& _ 
                    "date(@StartDate) AND date(@EndDate)) GROUP BY PayMode, Status"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@StartDate", DbType.DateTime))
            Me._commandCollection(0).Parameters.Add(New SqliteParameter("@EndDate", DbType.DateTime))
        End Sub
        
        ''' <summary>
        ''' Fills through the one grouped command; no rows when the range has no purchases.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Purchase_Subtotals_Day_New_paymodeDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData(ByVal StartDate As Date, ByVal EndDate As Date) As NorthwindDataSet.Purchase_Subtotals_Day_New_paymodeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = StartDate
            Me.Adapter.SelectCommand.Parameters(1).Value = EndDate
            Dim dataTable As NorthwindDataSet.Purchase_Subtotals_Day_New_paymodeDataTable = New NorthwindDataSet.Purchase_Subtotals_Day_New_paymodeDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class Purchase__ticketTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New SqliteDataAdapter
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Purchase _ticket"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Every purchase line with its header, second product name and the contact of the
            ' customer whose id the purchase holds; Subtotal is rounded to 2 decimals as in the
            ' order ticket query, and rows are ordered by purchase, then detail ID.
            Me._commandCollection(0).CommandText = "SELECT d.OrderID, d.ProductName, p.ProductName2, o.OrderDate, o.FacturaID, o.AlbaranID, d.UnitPrice, "& _ 
                    "d.Quantity, ROUND(d.UnitPrice * d.Quantity * (1 - IFNULL(d.Discount, 0)), 2) AS Subtotal, o.RequiredDate, "& _ 
                    "c.CompanyName, c.ContactName, c.Phone, d.Discount, o.Cash FROM (([Purchase Details] d INNER JOIN Purchase o "& _ 
                    "ON o.OrderID = d.OrderID) LEFT JOIN Products p ON p.ProductID = d.ProductID) LEFT JOIN Customers c ON "& _ 
                    "c.CustomerID = o.CustomerID ORDER BY d.OrderID, d.ID"
            Me._commandCollection(0).CommandType = CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads all purchase lines; there is no parameter to limit them.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Purchase__ticketDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData() As NorthwindDataSet.Purchase__ticketDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As NorthwindDataSet.Purchase__ticketDataTable = New NorthwindDataSet.Purchase__ticketDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
