' Declares the designer half of the order-entry form: its disposal, its constructor, the controls,
' data objects and grid columns the form holds, and the private and public fields that keep order,
' payment and printing state between handlers. The constructor builds the controls first and only
' then rewires the detail bindings, detaches the ticket grid, sets the date fallback and walks the
' control tree through BindOnChange. The Orders, Order Details and Products table adapters and
' BindingSources declared here share one NorthwindDataSet instance.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.Compatibility
Imports System.Threading
Imports System.Management
Imports AxOPOSPOSPrinter_1_9_Lib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is only created when the designer adds a component that needs a container, so
        ' the Nothing check keeps disposal from failing on a form that has none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether disposing is True or False, so the base form always releases its window
        ' handle even when the managed components were skipped.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' After InitializeComponent, for Mono's data binding: the detail BindingSources get their
    ''' relation back (Mono clears DataMember when DataSource is set after it), an empty
    ''' RequiredDate shows as now (on Mono a DBNull date stops the other fields of the order from
    ''' being shown), and what the code writes into a bound box goes into the row at once (Mono's
    ''' Validate and EndEdit do not take it from the box). The ticket grid is bound after Load
    ''' (Timer1): bound while the lines load, Mono's grid adds empty lines; and it has no new-row
    ''' line (Mono's goes wrong after the first line), the form keeps an empty line instead (NewLine).
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' A relation name as DataMember makes a BindingSource whose DataSource is the parent
        ' BindingSource list only the child rows of the current parent row, so moving to another
        ' order changes which lines are listed.
        Order_DetailsBindingSource.DataMember = "OrdersOrder Details"
        Order_Qry_TotalBindingSource.DataMember = "Orders_Order Qry Total"
        ' While DataSource is Nothing, edits in the grid do not reach Order_DetailsBindingSource
        ' and changes there do not show in the grid.
        Order_DetailsDataGridView.DataSource = Nothing
        ' With this off, Rows.Count equals the number of real lines: three products give 3, not 4
        ' with a trailing new row.
        Order_DetailsDataGridView.AllowUserToAddRows = False
        ' DataBindings(0) needs the picker to have at least one binding. Now is read once, here,
        ' so the fallback is the time the form was built, not the time an order is shown.
        DateTimePickerRequiredDate.DataBindings(0).NullValue = Now
        ' Must follow InitializeComponent, because the bindings only exist after it; the grid is
        ' bound later through DataSource, not DataBindings, so this walk does not touch it.
        BindOnChange(Me)
    End Sub

    ''' <summary>
    ''' Depth-first over every child, so bindings inside panels, tab pages and other containers get
    ''' the same mode. OnPropertyChanged pushes each change to the row as soon as the property
    ''' changes instead of waiting for validation.
    ''' </summary>
    Private Sub BindOnChange(ByVal parent As Control)
        For Each c As Control In parent.Controls
            For Each b As Binding In c.DataBindings
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            Next
            ' Recursion ends on its own at controls with no children, whose Controls collection is
            ' empty.
            BindOnChange(c)
        Next
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields let methods with Handles clauses on them receive their events. All are
    ''' Nothing until InitializeComponent assigns them, which is why New touches them only after
    ''' that call.
    ''' </summary>
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents Order_DetailsTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Order_DetailsTableAdapter
    Friend WithEvents Order_DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ProductNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BindingNavigatorProduct As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PIDTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelOrders As System.Windows.Forms.Panel
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveTwo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Order_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PayModeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FinalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Order_Subtotals_Day_FTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_FTableAdapter
    Friend WithEvents Order_Subtotals_DayTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_DayTableAdapter
    Friend WithEvents TabControInput As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonTab As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents ButtonDel As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBoxVipDtoTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ButtonTFac As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxDtoTotal As System.Windows.Forms.TextBox
    Friend WithEvents PanelCtotal As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxPrice As System.Windows.Forms.CheckBox
    Friend WithEvents UnitPriceTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBarcode As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxFACTURA As System.Windows.Forms.CheckBox
    Friend WithEvents ProductID_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalOriginal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderID_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount_Orders As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level is Private. These fields start at their type defaults (False, 0, Nothing)
    ''' and keep their values for the whole life of the form, across orders.
    ''' </summary>
    Dim exit_sure As Boolean
    Dim total_Quantity As Integer
    ''' <summary>
    ''' Single holds about seven significant digits: 1234567.89 cannot be stored exactly, and the
    ''' nearest Single is 1234567.875.
    ''' </summary>
    Dim total_price As Single
    Dim a As String
    Dim debug_alex As Boolean
    ''' <summary>
    ''' A VB6.FixedLengthString stays Nothing until it is created with a length; values assigned
    ''' afterwards are padded with spaces or cut to that length.
    ''' </summary>
    Dim CRLF As VB6.FixedLengthString
    Dim ESC As VB6.FixedLengthString
    Dim VoucherCtrl As Boolean
    Dim RecordHistory As Boolean
    Dim UsedVoucher As Boolean
    Dim VoucherID As String

    ''' <summary>
    ''' Public fields, unlike the Dim fields, can be read and written by other classes through a
    ''' FormOrders instance, for example before the form is shown.
    ''' </summary>
    Public LoadOrderID As String
    Public id_from_nemu As String
    Public Rowid_from_nemu As Integer
    Public VALE As Boolean
    Dim payok As Boolean
    Dim MakeVouchers As Single
    Dim Cash As Single
    Dim SubTotal As Single
    Dim PayMode As String
    Dim VISA As Single
    Dim PayOthers As String
    Dim Vouchers As Single
    Dim VouchersID As Integer
    ''' <summary>
    ''' A Date field starts at Date.MinValue, not Nothing, so an unset limit cannot be told apart by
    ''' an IsNothing test.
    ''' </summary>
    Dim LimitDate As Date
    Dim Final As String
    Dim Status As String
    Dim FacturaID As Integer
    Dim AlbaranID As Integer
    Dim OrderID As Integer
    Dim paysure As Boolean
    Dim caption_ori As String
    Dim Base As Single
    Dim TotalTax As Single
    Dim Ctrl_focus As Boolean
    Dim cancel_row As Boolean
    Dim row_Error As Boolean
    Dim printed As Boolean
    Dim payDisp As Boolean
    Dim Loadok As Boolean
    ''' <summary>
    ''' These strings start as Nothing; concatenation with &amp; treats Nothing as an empty string,
    ''' so building on them works before any first assignment.
    ''' </summary>
    Dim prn_stringHEAD As String
    Dim prn_string As String
    Dim prn_stringFOOT As String
    Dim prn_stringB As String
    Dim close_nosure As Boolean
    Dim save_new As Boolean

End Class
