<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrders2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim QuantityTotalLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrders2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Order_DetailsDataGridView = New System.Windows.Forms.DataGridView
        Me.OrdersOrderDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonEdit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonCash = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSYS = New System.Windows.Forms.ToolStripButton
        Me.OrderIDTextBox = New System.Windows.Forms.Label
        Me.CustomerIDLabel1 = New System.Windows.Forms.Label
        Me.QuantityTotalLabel1 = New System.Windows.Forms.Label
        Me.SubtotalLabel1 = New System.Windows.Forms.Label
        Me.TextBoxVISA = New System.Windows.Forms.TextBox
        Me.TextBoxOthers = New System.Windows.Forms.TextBox
        Me.TextBoxPay = New System.Windows.Forms.TextBox
        Me.TextBoxPayMode = New System.Windows.Forms.TextBox
        Me.StatusComboBox = New System.Windows.Forms.ComboBox
        Me.FinalTextBox = New System.Windows.Forms.TextBox
        Me.OrderDateLabel1 = New System.Windows.Forms.Label
        Me.AlbaranIDTextBox = New System.Windows.Forms.TextBox
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet
        Me.OrdersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.OrdersTableAdapter
        Me.Order_DetailsTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_DetailsTableAdapter
        Me.Order_Subtotals_DayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_Subtotals_DayTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_DayTableAdapter
        Me.Order_Subtotals_Day_FTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_FTableAdapter
        Me.UnitPrice_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Quantity_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductName_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Subtotal_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCode_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        OrderIDLabel = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        QuantityTotalLabel = New System.Windows.Forms.Label
        Dim SubtotalLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        OrderDateLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersOrderDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Subtotals_DayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OrderIDLabel
        '
        OrderIDLabel.AutoSize = True
        OrderIDLabel.Location = New System.Drawing.Point(32, 36)
        OrderIDLabel.Name = "OrderIDLabel"
        OrderIDLabel.Size = New System.Drawing.Size(46, 13)
        OrderIDLabel.TabIndex = 2
        OrderIDLabel.Text = "流水号:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Location = New System.Drawing.Point(24, 80)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(46, 13)
        CustomerIDLabel.TabIndex = 4
        CustomerIDLabel.Text = "客户号:"
        '
        'QuantityTotalLabel
        '
        QuantityTotalLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        QuantityTotalLabel.AutoSize = True
        QuantityTotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        QuantityTotalLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        QuantityTotalLabel.Location = New System.Drawing.Point(32, 573)
        QuantityTotalLabel.Name = "QuantityTotalLabel"
        QuantityTotalLabel.Size = New System.Drawing.Size(91, 24)
        QuantityTotalLabel.TabIndex = 16
        QuantityTotalLabel.Text = "数量总计:"
        '
        'SubtotalLabel
        '
        SubtotalLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SubtotalLabel.AutoSize = True
        SubtotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        SubtotalLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        SubtotalLabel.Location = New System.Drawing.Point(256, 576)
        SubtotalLabel.Name = "SubtotalLabel"
        SubtotalLabel.Size = New System.Drawing.Size(91, 24)
        SubtotalLabel.TabIndex = 14
        SubtotalLabel.Text = "金额总计:"
        '
        'OrderDateLabel
        '
        OrderDateLabel.AutoSize = True
        OrderDateLabel.Location = New System.Drawing.Point(184, 36)
        OrderDateLabel.Name = "OrderDateLabel"
        OrderDateLabel.Size = New System.Drawing.Size(34, 13)
        OrderDateLabel.TabIndex = 104
        OrderDateLabel.Text = "日期:"
        '
        'Label1
        '
        Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label1.AutoSize = True
        Label1.Enabled = False
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label1.Location = New System.Drawing.Point(584, 72)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(64, 17)
        Label1.TabIndex = 106
        Label1.Text = "付款方式"
        '
        'Label2
        '
        Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label2.AutoSize = True
        Label2.Enabled = False
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label2.Location = New System.Drawing.Point(584, 124)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(36, 17)
        Label2.TabIndex = 107
        Label2.Text = "现金"
        '
        'Label3
        '
        Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label3.AutoSize = True
        Label3.Enabled = False
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label3.Location = New System.Drawing.Point(584, 183)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(64, 17)
        Label3.TabIndex = 108
        Label3.Text = "ＶＩＳＡ"
        '
        'Label4
        '
        Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label4.AutoSize = True
        Label4.Enabled = False
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label4.Location = New System.Drawing.Point(584, 243)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(36, 17)
        Label4.TabIndex = 109
        Label4.Text = "其他"
        '
        'Order_DetailsDataGridView
        '
        Me.Order_DetailsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        Me.Order_DetailsDataGridView.ColumnHeadersHeight = 21
        Me.Order_DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UnitPrice_Orders, Me.Quantity_Orders, Me.ProductName_Orders, Me.Subtotal_Orders, Me.ProductID_Orders, Me.UserCode_Orders, Me.ID_Orders, Me.OrderID_Orders})
        Me.Order_DetailsDataGridView.DataSource = Me.OrdersOrderDetailsBindingSource
        Me.Order_DetailsDataGridView.Location = New System.Drawing.Point(24, 64)
        Me.Order_DetailsDataGridView.MultiSelect = False
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.RowHeadersWidth = 20
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        Me.Order_DetailsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Order_DetailsDataGridView.Size = New System.Drawing.Size(544, 493)
        Me.Order_DetailsDataGridView.TabIndex = 0
        '
        'OrdersOrderDetailsBindingSource
        '
        Me.OrdersOrderDetailsBindingSource.DataSource = Me.OrdersBindingSource
        Me.OrdersOrderDetailsBindingSource.DataMember = "OrdersOrder Details"
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OrdersBindingNavigator.BindingSource = Me.OrdersBindingSource
        Me.OrdersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OrdersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.ToolStripButtonEdit, Me.ToolStripButtonCash, Me.ToolStripButtonPrint, Me.BindingNavigatorDeleteItem, Me.OrdersBindingNavigatorSaveItem, Me.ToolStripButton1, Me.ToolStripButtonSYS})
        Me.OrdersBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.OrdersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OrdersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OrdersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OrdersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.OrdersBindingNavigator.Size = New System.Drawing.Size(688, 25)
        Me.OrdersBindingNavigator.TabIndex = 1
        Me.OrdersBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(52, 22)
        Me.BindingNavigatorAddNewItem.Text = "新添"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(32, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(52, 22)
        Me.BindingNavigatorDeleteItem.Text = "删除"
        Me.BindingNavigatorDeleteItem.Visible = False
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonEdit
        '
        Me.ToolStripButtonEdit.Image = My.Resources.Resources.Lock
        Me.ToolStripButtonEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonEdit.Name = "ToolStripButtonEdit"
        Me.ToolStripButtonEdit.Size = New System.Drawing.Size(72, 22)
        Me.ToolStripButtonEdit.Text = "编辑F10"
        '
        'ToolStripButtonCash
        '
        Me.ToolStripButtonCash.Image = My.Resources.Resources.mycart
        Me.ToolStripButtonCash.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCash.Name = "ToolStripButtonCash"
        Me.ToolStripButtonCash.Size = New System.Drawing.Size(72, 22)
        Me.ToolStripButtonCash.Text = "钱箱F11"
        '
        'ToolStripButtonPrint
        '
        Me.ToolStripButtonPrint.Image = My.Resources.Resources.printer
        Me.ToolStripButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        Me.ToolStripButtonPrint.Size = New System.Drawing.Size(72, 22)
        Me.ToolStripButtonPrint.Text = "结账F12"
        '
        'OrdersBindingNavigatorSaveItem
        '
        Me.OrdersBindingNavigatorSaveItem.Image = CType(resources.GetObject("OrdersBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.OrdersBindingNavigatorSaveItem.Name = "OrdersBindingNavigatorSaveItem"
        Me.OrdersBindingNavigatorSaveItem.Size = New System.Drawing.Size(52, 22)
        Me.OrdersBindingNavigatorSaveItem.Text = "保存"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.Exit_icon
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(74, 22)
        Me.ToolStripButton1.Text = "复位ESC"
        '
        'ToolStripButtonSYS
        '
        Me.ToolStripButtonSYS.Image = My.Resources.Resources.Glasz16
        Me.ToolStripButtonSYS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSYS.Name = "ToolStripButtonSYS"
        Me.ToolStripButtonSYS.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButtonSYS.Text = "设置"
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderID", True))
        Me.OrderIDTextBox.Location = New System.Drawing.Point(88, 36)
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        Me.OrderIDTextBox.Size = New System.Drawing.Size(80, 23)
        Me.OrderIDTextBox.TabIndex = 3
        '
        'CustomerIDLabel1
        '
        Me.CustomerIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "CustomerID", True))
        Me.CustomerIDLabel1.Location = New System.Drawing.Point(80, 72)
        Me.CustomerIDLabel1.Name = "CustomerIDLabel1"
        Me.CustomerIDLabel1.Size = New System.Drawing.Size(80, 23)
        Me.CustomerIDLabel1.TabIndex = 5
        '
        'QuantityTotalLabel1
        '
        Me.QuantityTotalLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.QuantityTotalLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.QuantityTotalLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.QuantityTotalLabel1.Location = New System.Drawing.Point(134, 576)
        Me.QuantityTotalLabel1.Name = "QuantityTotalLabel1"
        Me.QuantityTotalLabel1.Size = New System.Drawing.Size(100, 25)
        Me.QuantityTotalLabel1.TabIndex = 17
        '
        'SubtotalLabel1
        '
        Me.SubtotalLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubtotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "SubTotal", True))
        Me.SubtotalLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.SubtotalLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SubtotalLabel1.Location = New System.Drawing.Point(352, 576)
        Me.SubtotalLabel1.Name = "SubtotalLabel1"
        Me.SubtotalLabel1.Size = New System.Drawing.Size(216, 25)
        Me.SubtotalLabel1.TabIndex = 15
        '
        'TextBoxVISA
        '
        Me.TextBoxVISA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxVISA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "VISA", True))
        Me.TextBoxVISA.Enabled = False
        Me.TextBoxVISA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxVISA.Location = New System.Drawing.Point(584, 207)
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.Size = New System.Drawing.Size(93, 29)
        Me.TextBoxVISA.TabIndex = 98
        Me.TextBoxVISA.TabStop = False
        Me.TextBoxVISA.Text = "0"
        '
        'TextBoxOthers
        '
        Me.TextBoxOthers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxOthers.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayOthers", True))
        Me.TextBoxOthers.Enabled = False
        Me.TextBoxOthers.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxOthers.Location = New System.Drawing.Point(584, 267)
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.Size = New System.Drawing.Size(93, 29)
        Me.TextBoxOthers.TabIndex = 99
        Me.TextBoxOthers.TabStop = False
        Me.TextBoxOthers.Text = "0"
        '
        'TextBoxPay
        '
        Me.TextBoxPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPay.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Cash", True))
        Me.TextBoxPay.Enabled = False
        Me.TextBoxPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxPay.Location = New System.Drawing.Point(584, 147)
        Me.TextBoxPay.Name = "TextBoxPay"
        Me.TextBoxPay.Size = New System.Drawing.Size(93, 29)
        Me.TextBoxPay.TabIndex = 97
        Me.TextBoxPay.Text = "0"
        '
        'TextBoxPayMode
        '
        Me.TextBoxPayMode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPayMode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayMode", True))
        Me.TextBoxPayMode.Enabled = False
        Me.TextBoxPayMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxPayMode.Location = New System.Drawing.Point(584, 96)
        Me.TextBoxPayMode.Name = "TextBoxPayMode"
        Me.TextBoxPayMode.Size = New System.Drawing.Size(93, 20)
        Me.TextBoxPayMode.TabIndex = 100
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.OrdersBindingSource, "Status", True))
        Me.StatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusComboBox.Enabled = False
        Me.StatusComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatusComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.StatusComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {"服务中", "结账中", "已结账", "被注销", "未开单"})
        Me.StatusComboBox.Location = New System.Drawing.Point(448, 36)
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.Size = New System.Drawing.Size(120, 23)
        Me.StatusComboBox.TabIndex = 103
        Me.StatusComboBox.TabStop = False
        '
        'FinalTextBox
        '
        Me.FinalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Final", True))
        Me.FinalTextBox.Location = New System.Drawing.Point(512, 192)
        Me.FinalTextBox.Name = "FinalTextBox"
        Me.FinalTextBox.Size = New System.Drawing.Size(40, 20)
        Me.FinalTextBox.TabIndex = 104
        '
        'OrderDateLabel1
        '
        Me.OrderDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderDate", True))
        Me.OrderDateLabel1.Location = New System.Drawing.Point(224, 36)
        Me.OrderDateLabel1.Name = "OrderDateLabel1"
        Me.OrderDateLabel1.Size = New System.Drawing.Size(148, 23)
        Me.OrderDateLabel1.TabIndex = 105
        '
        'AlbaranIDTextBox
        '
        Me.AlbaranIDTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AlbaranIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "AlbaranID", True))
        Me.AlbaranIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.AlbaranIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AlbaranIDTextBox.Location = New System.Drawing.Point(490, 507)
        Me.AlbaranIDTextBox.Name = "AlbaranIDTextBox"
        Me.AlbaranIDTextBox.ReadOnly = True
        Me.AlbaranIDTextBox.Size = New System.Drawing.Size(62, 21)
        Me.AlbaranIDTextBox.TabIndex = 113
        Me.AlbaranIDTextBox.TabStop = False
        '
        'FacturaIDTextBox
        '
        Me.FacturaIDTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FacturaIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "FacturaID", True))
        Me.FacturaIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FacturaIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaIDTextBox.Location = New System.Drawing.Point(584, 36)
        Me.FacturaIDTextBox.Name = "FacturaIDTextBox"
        Me.FacturaIDTextBox.ReadOnly = True
        Me.FacturaIDTextBox.Size = New System.Drawing.Size(62, 21)
        Me.FacturaIDTextBox.TabIndex = 111
        Me.FacturaIDTextBox.TabStop = False
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.NorthwindDataSet
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'Order_DetailsTableAdapter
        '
        Me.Order_DetailsTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_DayBindingSource
        '
        Me.Order_Subtotals_DayBindingSource.DataMember = "Order Subtotals Day"
        Me.Order_Subtotals_DayBindingSource.DataSource = Me.NorthwindDataSet
        '
        'Order_Subtotals_DayTableAdapter
        '
        Me.Order_Subtotals_DayTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_Day_FTableAdapter
        '
        Me.Order_Subtotals_Day_FTableAdapter.ClearBeforeFill = True
        '
        'UnitPrice_Orders
        '
        Me.UnitPrice_Orders.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.UnitPrice_Orders.DefaultCellStyle = DataGridViewCellStyle1
        Me.UnitPrice_Orders.FillWeight = 80.0!
        Me.UnitPrice_Orders.HeaderText = "单价"
        Me.UnitPrice_Orders.Name = "UnitPrice_Orders"
        Me.UnitPrice_Orders.Width = 82
        '
        'Quantity_Orders
        '
        Me.Quantity_Orders.DataPropertyName = "Quantity"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Quantity_Orders.DefaultCellStyle = DataGridViewCellStyle2
        Me.Quantity_Orders.FillWeight = 80.0!
        Me.Quantity_Orders.HeaderText = "数量"
        Me.Quantity_Orders.Name = "Quantity_Orders"
        Me.Quantity_Orders.Width = 82
        '
        'ProductName_Orders
        '
        Me.ProductName_Orders.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProductName_Orders.DataPropertyName = "ProductName"
        Me.ProductName_Orders.FillWeight = 250.0!
        Me.ProductName_Orders.HeaderText = "商品名"
        Me.ProductName_Orders.Name = "ProductName_Orders"
        '
        'Subtotal_Orders
        '
        Me.Subtotal_Orders.DataPropertyName = "Subtotal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Subtotal_Orders.DefaultCellStyle = DataGridViewCellStyle3
        Me.Subtotal_Orders.HeaderText = "合计"
        Me.Subtotal_Orders.Name = "Subtotal_Orders"
        Me.Subtotal_Orders.ReadOnly = True
        Me.Subtotal_Orders.Width = 102
        '
        'ProductID_Orders
        '
        Me.ProductID_Orders.DataPropertyName = "ProductID"
        Me.ProductID_Orders.HeaderText = "ProductID"
        Me.ProductID_Orders.Name = "ProductID_Orders"
        Me.ProductID_Orders.Visible = False
        '
        'UserCode_Orders
        '
        Me.UserCode_Orders.DataPropertyName = "UserCode"
        Me.UserCode_Orders.HeaderText = "UserCode"
        Me.UserCode_Orders.Name = "UserCode_Orders"
        Me.UserCode_Orders.Visible = False
        '
        'ID_Orders
        '
        Me.ID_Orders.DataPropertyName = "ID"
        Me.ID_Orders.HeaderText = "ID"
        Me.ID_Orders.Name = "ID_Orders"
        Me.ID_Orders.Visible = False
        '
        'OrderID_Orders
        '
        Me.OrderID_Orders.DataPropertyName = "OrderID"
        Me.OrderID_Orders.HeaderText = "OrderID"
        Me.OrderID_Orders.Name = "OrderID_Orders"
        Me.OrderID_Orders.Visible = False
        '
        'FormOrders2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(688, 621)
        Me.Controls.Add(Me.FacturaIDTextBox)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(OrderDateLabel)
        Me.Controls.Add(Me.OrderDateLabel1)
        Me.Controls.Add(Me.StatusComboBox)
        Me.Controls.Add(Me.TextBoxVISA)
        Me.Controls.Add(Me.TextBoxOthers)
        Me.Controls.Add(Me.TextBoxPay)
        Me.Controls.Add(Me.TextBoxPayMode)
        Me.Controls.Add(QuantityTotalLabel)
        Me.Controls.Add(Me.QuantityTotalLabel1)
        Me.Controls.Add(SubtotalLabel)
        Me.Controls.Add(Me.SubtotalLabel1)
        Me.Controls.Add(OrderIDLabel)
        Me.Controls.Add(Me.OrderIDTextBox)
        Me.Controls.Add(Me.OrdersBindingNavigator)
        Me.Controls.Add(Me.Order_DetailsDataGridView)
        Me.Controls.Add(Me.CustomerIDLabel1)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(Me.FinalTextBox)
        Me.Controls.Add(Me.AlbaranIDTextBox)
        Me.KeyPreview = True
        Me.Name = "FormOrders2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "简单销售窗口"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersOrderDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Subtotals_DayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents OrdersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OrdersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents OrderIDTextBox As System.Windows.Forms.Label
    Friend WithEvents CustomerIDLabel1 As System.Windows.Forms.Label
    Friend WithEvents OrdersOrderDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_DetailsTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Order_DetailsTableAdapter
    Friend WithEvents QuantityTotalLabel1 As System.Windows.Forms.Label
    Friend WithEvents SubtotalLabel1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Order_DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxVISA As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOthers As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPay As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPayMode As System.Windows.Forms.TextBox
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FinalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrderDateLabel1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonCash As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSYS As System.Windows.Forms.ToolStripButton
    Friend WithEvents Order_Subtotals_DayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_Subtotals_DayTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_DayTableAdapter
    Friend WithEvents Order_Subtotals_Day_FTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_FTableAdapter
    Friend WithEvents AlbaranIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FacturaIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subtotal_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderID_Orders As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
