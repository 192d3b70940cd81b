' Declares the designer-managed half of a Windows Forms purchase screen: its controls, its
' typed-dataset components with their table adapters and binding sources, the private and public
' state fields, and the Dispose override that releases components. A table adapter moves rows
' between the database and a table of its typed dataset. A BindingSource exposes that table's
' current row to bound controls and to a BindingNavigator, which moves the position. The fields
' belong to the whole class, so members in any partial file of FormPurchase share them. The
' Imports here apply only to this file, and the Compatibility import supplies the VB6 namespace
' used by the FixedLengthString fields.
Imports System.Management
Imports System.Data.SqlClient
Imports System.io
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormPurchase
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when Dispose is called explicitly, not from the finalizer.
        ' components stays Nothing when no component was registered with a container, so the check
        ' avoids a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container disposes every component registered with it in this single
            ' call.
            components.Dispose()
        End If
        ' Runs on both paths so the base Form still releases its window handle and child controls;
        ' leaving it out would leak them.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these objects, and assigning a new object to such a
    ''' field detaches handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A typed TableAdapter's Fill loads rows into the matching table of the dataset above, and its
    ''' Update writes added, changed and deleted rows from that table back to the database.
    ''' </summary>
    Friend WithEvents ProductsTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ProductNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A BindingNavigator acts on whichever BindingSource its BindingSource property names; its
    ''' add, delete, move and position items change that source's current row.
    ''' </summary>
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
    ''' <summary>
    ''' PIDTextBox is a ToolStripTextBox hosted on a tool strip, not a plain TextBox, so it is
    ''' reached through the strip's items rather than the form's Controls collection.
    ''' </summary>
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
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Order_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PayModeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FinalTextBox As System.Windows.Forms.TextBox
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
    Friend WithEvents ButtonPay As System.Windows.Forms.Button
    Friend WithEvents ButtonEsc As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents ButtonP As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents QuantityTotalLabel1 As System.Windows.Forms.Label
    Friend WithEvents SubtotalLabel1 As System.Windows.Forms.Label
    Friend WithEvents PanelFuncion As System.Windows.Forms.Panel
    Friend WithEvents ButtonPrintAuto As System.Windows.Forms.Button
    Friend WithEvents ButtonPrintF As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Purchase, purchase details and the total query each get their own BindingSource and
    ''' TableAdapter on the same NorthwindDataSet, so relations among those tables can live in that
    ''' one dataset.
    ''' </summary>
    Friend WithEvents PurchaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchaseTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.PurchaseTableAdapter
    Friend WithEvents PurchaseDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Purchase_DetailsTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Purchase_DetailsTableAdapter
    Friend WithEvents PurchaseQryTotalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Purchase_Qry_TotalTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Purchase_Qry_TotalTableAdapter
    Friend WithEvents OrderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subtotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID5555 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button10 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch controls
    ''' directly, but a long handler blocks the form while it runs.
    ''' </summary>
    Friend WithEvents TimerSaveP As System.Windows.Forms.Timer
    Friend WithEvents CheckBoxFactura As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPrn As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePickerRequiredDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxRemark As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    ''' <summary>
    ''' BarcodeDataSet is a separate typed dataset, so a DataRelation cannot link its tables to
    ''' NorthwindDataSet tables; rows must be matched in code instead.
    ''' </summary>
    Friend WithEvents BarcodeDataSet As EVLEDOR.barcodeDataSet
    Friend WithEvents BarcodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarcodeTableAdapter As EVLEDOR.barcodeDataSetTableAdapters.BarcodeTableAdapter
    Friend WithEvents TextBoxBarCode As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrice As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStripBarCode As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 打印条码设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductID_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPricePP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderID_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' These fields start at their type defaults, False for the Booleans, 0 for the Integer and
    ''' Singles, and Nothing for the strings, so anything reading them before assignment sees those
    ''' values.
    ''' </summary>
    Private exit_sure As Boolean
    Private total_Quantity As Integer
    Private total_price As Single
    Private a As String
    Private debug_alex As Boolean
    ''' <summary>
    ''' A VB6.FixedLengthString keeps the length given when it is constructed, padding shorter
    ''' assigned text with spaces and truncating longer text; these two fields stay Nothing until an
    ''' instance is created.
    ''' </summary>
    Private CRLF As VB6.FixedLengthString
    Private ESC As VB6.FixedLengthString
    Private VoucherCtrl As Boolean
    Private RecordHistory As Boolean
    Private UsedVoucher As Boolean
    Private VoucherID As String
    ''' <summary>
    ''' These three fields are Public, unlike the rest of the state, so any code holding a reference
    ''' to the form can read or set them directly.
    ''' </summary>
    Public LoadOrderID As String
    Public id_from_nemu As String
    Public Rowid_from_nemu As Integer
    Private Base As Single
    Private TotalTax As Single
    Private cancel_row As Boolean
    Private row_Error As Boolean
    Private printed As Boolean
    Private Loadok As Boolean

End Class
