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
    Partial Public Class StreeNameTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first read of Adapter by InitAdapter, together with its delete, insert and
        ''' update commands. The select command is attached later, by Fill, on each call.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        ''' <summary>
        ''' Built on first read of Connection. Every command of this instance reads that property,
        ''' so within one adapter object they all share this single connection.
        ''' </summary>
        Private _connection As SqliteConnection
        
        ''' <summary>
        ''' Holds the select command in its only slot, index 0. InitCommandCollection builds it on
        ''' first read of CommandCollection.
        ''' </summary>
        Private _commandCollection() As SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            ' Set through the property, so each Fill empties the target table first unless a
            ' caller turns this off.
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                ' The first access builds the adapter and its write commands. Every later access
                ' returns the same object, so the commands are built once per instance.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                ' The connection string is read from settings on first use, not at construction. A
                ' later change to that setting does not reach an instance whose connection already
                ' exists.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As SqliteCommand()
            Get
                ' Lazy, like Adapter. Reading this property also creates the shared connection if
                ' Adapter has not done so yet.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When False, Fill adds fetched rows to those the table already holds. If the table has a
        ''' primary key, rows with a matching key are refreshed; otherwise the fetched rows are
        ''' appended alongside the old ones.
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
            Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
            ' An adapter names its first result set "Table". This mapping routes that set to the
            ' StreeName table when a whole DataSet is filled.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "StreeName"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New SqliteCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The key is bound from the row's Original version, so a row whose 编号 was edited still
            ' deletes the database row it was loaded from. If no row matches, zero rows are
            ' affected and Update raises a DBConcurrencyException.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM StreeName WHERE (编号 = @Original_ID)"
            Me._adapter.DeleteCommand.CommandType = CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New SqliteParameter("@Original_ID", DbType.Int32, "编号", DataRowVersion.Original))
            Me._adapter.InsertCommand = New SqliteCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The inner SELECT yields @ID only when no stored row has that 编号, and NULL when one
            ' does or when @ID is NULL. For example, with 编号 3 already stored, a new row carrying
            ' 3 inserts NULL into 编号 instead of failing. The trailing SELECT reports
            ' last_insert_rowid() under the name 编号.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO StreeName (编号, StreeName) VALUES ((SELECT @ID WHERE NOT EXISTS (SELECT 1 FROM StreeName "& _ 
                    "WHERE 编号 = @ID)), @StreeName); SELECT last_insert_rowid() AS 编号"
            Me._adapter.InsertCommand.CommandType = CommandType.Text
            ' FirstReturnedRecord copies the first row of that trailing SELECT back into the
            ' DataRow. The new row's 编号 is therefore overwritten with the rowid SQLite reports for
            ' the insert.
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            ' No row version is given, so the Current value is bound. This single named parameter
            ' serves both places @ID appears in the statement.
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@ID", DbType.Int32, "编号"))
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@StreeName", DbType.String, "StreeName"))
            Me._adapter.UpdateCommand = New SqliteCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Only StreeName is written. 编号 appears only in the WHERE clause and is bound from the
            ' Original version, so editing a row's key locally never changes the stored key.
            Me._adapter.UpdateCommand.CommandText = "UPDATE StreeName SET StreeName = @StreeName WHERE (编号 = @Original_ID)"
            Me._adapter.UpdateCommand.CommandType = CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@StreeName", DbType.String, "StreeName"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Original_ID", DbType.Int32, "编号", DataRowVersion.Original))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            ' Every adapter class here reads the same setting, so they all open the same database.
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            ' The bound 0 gives an array with exactly one element.
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Columns are listed by name, so the result matches the typed table's columns,
            ' including the 编号 key.
            Me._commandCollection(0).CommandText = "SELECT 编号, StreeName FROM StreeName"
            Me._commandCollection(0).CommandType = CommandType.Text
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.StreeNameDataTable) As Integer
            ' InitAdapter never sets SelectCommand. Assigning it here is what lets the adapter
            ' read. This line also triggers the lazy setup of Adapter, CommandCollection and
            ' Connection.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                ' A Nothing dataTable fails here when the flag is set, and otherwise fails inside
                ' the adapter's Fill.
                dataTable.Clear
            End If
            ' Returns the number of rows added or refreshed. If the shared connection is closed,
            ' the adapter opens it for the read and closes it again.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As NorthwindDataSet.StreeNameDataTable) As Integer
            ' For each changed row, the adapter runs the insert, update or delete command that
            ' matches its RowState, then accepts the row's changes on success. The count returned
            ' covers only saved rows, so a table with no pending edits returns 0.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class AssemblyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Same lazy pattern as the other adapters. Its write commands target Assembly and are
        ''' keyed on ID.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        ''' <summary>
        ''' Set to True by the constructor. Callers that accumulate rows across several Fill calls
        ''' must set it to False first.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                ' Built once per instance on first access. Later reads reuse the same commands and
                ' parameters.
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
            ' Sends the default "Table" result set to the Assembly table when a whole DataSet is
            ' filled.
            tableMapping.DataSetTable = "Assembly"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New SqliteCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Matches on the Original ID, so edits to ID made before saving do not redirect the
            ' delete.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Assembly WHERE (ID = @Original_ID)"
            Me._adapter.DeleteCommand.CommandType = CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New SqliteParameter("@Original_ID", DbType.Int32, "ID", DataRowVersion.Original))
            Me._adapter.InsertCommand = New SqliteCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Uses the same guarded-key pattern. An ID that already exists in Assembly turns into
            ' NULL for that column, and the other three values are inserted unchanged. The ID
            ' returned by last_insert_rowid() then replaces the row's ID through
            ' FirstReturnedRecord.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Assembly (ID, BigProductID, ProductID, Quantity) VALUES ((SELECT @ID WHERE NOT EXISTS "& _ 
                    "(SELECT 1 FROM Assembly WHERE ID = @ID)), @BigProductID, @ProductID, @Quantity); SELECT "& _ 
                    "last_insert_rowid() AS ID"
            Me._adapter.InsertCommand.CommandType = CommandType.Text
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@ID", DbType.Int32, "ID"))
            ' BigProductID is bound as text while ProductID is bound as Int32. Values from the
            ' DataRow are passed with those types.
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@BigProductID", DbType.String, "BigProductID"))
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@ProductID", DbType.Int32, "ProductID"))
            ' Quantity is bound as Double, so fractional quantities such as 2.5 are passed as they
            ' stand.
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@Quantity", DbType.Double, "Quantity"))
            Me._adapter.UpdateCommand = New SqliteCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' ID is never written, so an edited ID affects only the WHERE match through
            ' @Original_ID.
            Me._adapter.UpdateCommand.CommandText = "UPDATE Assembly SET BigProductID = @BigProductID, ProductID = @ProductID, Quantity = @Quantity WHERE "& _ 
                    "(ID = @Original_ID)"
            Me._adapter.UpdateCommand.CommandType = CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@BigProductID", DbType.String, "BigProductID"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@ProductID", DbType.Int32, "ProductID"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Quantity", DbType.Double, "Quantity"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Original_ID", DbType.Int32, "ID", DataRowVersion.Original))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            ' Same setting as the other adapters. Changing it moves all of them to another
            ' database.
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' The sole select, used by Fill through CommandCollection(0).
            Me._commandCollection(0).CommandText = "SELECT ID, BigProductID, ProductID, Quantity FROM Assembly"
            Me._commandCollection(0).CommandType = CommandType.Text
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.AssemblyDataTable) As Integer
            ' Assigned on each call before reading. Without it the adapter has no SelectCommand to
            ' run.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As NorthwindDataSet.AssemblyDataTable) As Integer
            ' Inserted rows get their ID refreshed from the database. Updated and deleted rows are
            ' located by their original ID.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class PayDetails_CustomersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Serves PayDetails_Customers, whose rows PayDetails_CustomersTotalTableAdapter later sums
        ''' per ExpenseIncomeID.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        ''' <summary>
        ''' Defaults to True. When False and the table has no primary key, repeated Fill calls
        ''' append duplicate rows.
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
        
        ''' <summary>
        ''' Friend access lets other code in the same assembly reach the connection, and through it
        ''' the same database these commands use.
        ''' </summary>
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
            ' Routes the default "Table" result set to PayDetails_Customers when a DataSet is
            ' filled.
            tableMapping.DataSetTable = "PayDetails_Customers"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New SqliteCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Bound from the Original ID. A row deleted after its ID was changed locally still
            ' removes the row it was loaded from.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM PayDetails_Customers WHERE (ID = @Original_ID)"
            Me._adapter.DeleteCommand.CommandType = CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New SqliteParameter("@Original_ID", DbType.Int32, "ID", DataRowVersion.Original))
            Me._adapter.InsertCommand = New SqliteCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Date and Value are wrapped in square brackets, which SQLite accepts as identifier
            ' quotes. An ID that already exists becomes NULL for that column, and the trailing
            ' SELECT's rowid is written back into ID.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO PayDetails_Customers (ID, EmployeeID, ExpenseIncomeID, [Date], [Value], Remark, Model) "& _ 
                    "VALUES ((SELECT @ID WHERE NOT EXISTS (SELECT 1 FROM PayDetails_Customers WHERE ID = @ID)), "& _ 
                    "@EmployeeID, @ExpenseIncomeID, @Date, @Value, @Remark, @Model); SELECT last_insert_rowid() AS ID"
            Me._adapter.InsertCommand.CommandType = CommandType.Text
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@ID", DbType.Int32, "ID"))
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@EmployeeID", DbType.Int32, "EmployeeID"))
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@ExpenseIncomeID", DbType.Int32, "ExpenseIncomeID"))
            ' Bound as DateTime, so the provider converts the DataRow's date before storing it.
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@Date", DbType.DateTime, "Date"))
            ' Value is bound as text, not as a number. The totals query casts it with CAST AS REAL
            ' before summing.
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@Value", DbType.String, "Value"))
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@Remark", DbType.String, "Remark"))
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@Model", DbType.String, "Model"))
            Me._adapter.UpdateCommand = New SqliteCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Every column except ID is written. Rows are matched by @Original_ID.
            Me._adapter.UpdateCommand.CommandText = "UPDATE PayDetails_Customers SET EmployeeID = @EmployeeID, ExpenseIncomeID = @ExpenseIncomeID, [Date] "& _ 
                    "= @Date, [Value] = @Value, Remark = @Remark, Model = @Model WHERE (ID = @Original_ID)"
            Me._adapter.UpdateCommand.CommandType = CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@EmployeeID", DbType.Int32, "EmployeeID"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@ExpenseIncomeID", DbType.Int32, "ExpenseIncomeID"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Date", DbType.DateTime, "Date"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Value", DbType.String, "Value"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Remark", DbType.String, "Remark"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Model", DbType.String, "Model"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Original_ID", DbType.Int32, "ID", DataRowVersion.Original))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' The select keeps the bracket quoting of Date and Value, so the column names come
            ' back unchanged for the typed table.
            Me._commandCollection(0).CommandText = "SELECT ID, EmployeeID, ExpenseIncomeID, [Date], [Value], Remark, Model FROM PayDetails_Customers"
            Me._commandCollection(0).CommandType = CommandType.Text
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.PayDetails_CustomersDataTable) As Integer
            ' Fill always reruns this one query in full. The method takes no filter parameter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As NorthwindDataSet.PayDetails_CustomersDataTable) As Integer
            ' Returns the number of rows saved. A row whose original ID no longer exists makes its
            ' update or delete affect zero rows, which raises a concurrency error.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class PayDetailsText_CustomersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        ''' <summary>
        ''' Set to True by the constructor, like every adapter in this namespace.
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
            ' Routes the default "Table" result set to PayDetailsText_Customers for whole-DataSet
            ' fills.
            tableMapping.DataSetTable = "PayDetailsText_Customers"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New SqliteCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' This table is keyed on ExpenseIncomeID, not on an ID column. It is the same column
            ' that PayDetails_Customers rows carry and that the totals query joins on.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM PayDetailsText_Customers WHERE (ExpenseIncomeID = @Original_ExpenseIncomeID)"
            Me._adapter.DeleteCommand.CommandType = CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New SqliteParameter("@Original_ExpenseIncomeID", DbType.Int32, "ExpenseIncomeID", DataRowVersion.Original))
            Me._adapter.InsertCommand = New SqliteCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The guard checks ExpenseIncomeID. A value already present is inserted as NULL, and
            ' the rowid returned under the ExpenseIncomeID alias then replaces the row's
            ' ExpenseIncomeID in the DataRow.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO PayDetailsText_Customers (ExpenseIncomeID, Project, Model, Remark) VALUES ((SELECT "& _ 
                    "@ExpenseIncomeID WHERE NOT EXISTS (SELECT 1 FROM PayDetailsText_Customers WHERE ExpenseIncomeID = "& _ 
                    "@ExpenseIncomeID)), @Project, @Model, @Remark); SELECT last_insert_rowid() AS ExpenseIncomeID"
            Me._adapter.InsertCommand.CommandType = CommandType.Text
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            ' A single named parameter serves both uses of @ExpenseIncomeID in the statement, with
            ' the Current row value bound.
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@ExpenseIncomeID", DbType.Int32, "ExpenseIncomeID"))
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@Project", DbType.String, "Project"))
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@Model", DbType.String, "Model"))
            Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@Remark", DbType.String, "Remark"))
            Me._adapter.UpdateCommand = New SqliteCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' ExpenseIncomeID is not written. Changing it locally leaves the stored key, and any
            ' PayDetails_Customers rows joined to it, as they were.
            Me._adapter.UpdateCommand.CommandText = "UPDATE PayDetailsText_Customers SET Project = @Project, Model = @Model, Remark = @Remark WHERE "& _ 
                    "(ExpenseIncomeID = @Original_ExpenseIncomeID)"
            Me._adapter.UpdateCommand.CommandType = CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Project", DbType.String, "Project"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Model", DbType.String, "Model"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Remark", DbType.String, "Remark"))
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Original_ExpenseIncomeID", DbType.Int32, "ExpenseIncomeID", DataRowVersion.Original))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New SqliteConnection
            Me._connection.ConnectionString = Global.EVLEDOR.My.MySettings.Default.NorthwindConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqliteCommand(0) {}
            Me._commandCollection(0) = New SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Selects every column the insert and update write, plus the key.
            Me._commandCollection(0).CommandText = "SELECT ExpenseIncomeID, Project, Model, Remark FROM PayDetailsText_Customers"
            Me._commandCollection(0).CommandType = CommandType.Text
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.PayDetailsText_CustomersDataTable) As Integer
            ' Assigning SelectCommand here is the only place the read query reaches the adapter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As NorthwindDataSet.PayDetailsText_CustomersDataTable) As Integer
            ' Inserts, updates and deletes are chosen per row from its RowState. The returned
            ' count covers only rows saved.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class PayDetails_CustomersTotalTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' This adapter gets only a table mapping and a select. It has no write commands and no
        ''' Update method, so its rows can be read but not saved back.
        ''' </summary>
        Private WithEvents _adapter As SqliteDataAdapter
        
        Private _connection As SqliteConnection
        
        Private _commandCollection() As SqliteCommand
        
        ''' <summary>
        ''' Defaults to True, so each Fill replaces the previous totals instead of adding to them.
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
            ' Only the mapping is set. With no insert, update or delete command, calling Update on
            ' this adapter would have nothing to run for changed rows.
            tableMapping.DataSetTable = "PayDetails_CustomersTotal"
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
            ' The LEFT JOIN keeps every PayDetailsText_Customers row, even one with no details.
            ' That row's SUM is over NULLs only, so it yields NULL, which IFNULL turns into 0.
            ' Grouping by ExpenseIncomeID gives one row per text row even when Project values
            ' repeat. For example, details with Value "12.5" and "7" give ValueTotal 19.5.
            Me._commandCollection(0).CommandText = "SELECT t.Project, IFNULL(SUM(CAST(d.[Value] AS REAL)), 0) AS ValueTotal, t.Model, t.Remark FROM "& _ 
                    "PayDetailsText_Customers t LEFT JOIN PayDetails_Customers d ON d.ExpenseIncomeID = t.ExpenseIncomeID "& _ 
                    "GROUP BY t.ExpenseIncomeID, t.Project, t.Model, t.Remark"
            Me._commandCollection(0).CommandType = CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Returns the number of total rows added, one per PayDetailsText_Customers row, because of
        ''' the grouping.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.PayDetails_CustomersTotalDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The sums are computed in SQLite at each Fill. Edits to unsaved DataRows in the other
            ' two tables are not reflected until those tables are saved with Update.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
