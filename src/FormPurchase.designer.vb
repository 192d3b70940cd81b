Partial Class FormPurchase
    Inherits System.Windows.Forms.Form

    'VB 的 Windows 窗体设计器需要下列过程
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ProductIDLabel As System.Windows.Forms.Label
        Dim ProductNameLabel As System.Windows.Forms.Label
        Dim UnitPriceLabel As System.Windows.Forms.Label
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim FinalLabel As System.Windows.Forms.Label
        Dim DelLabel As System.Windows.Forms.Label
        Dim PayModeLabel As System.Windows.Forms.Label
        Dim SubtotalLabel As System.Windows.Forms.Label
        Dim QuantityTotalLabel As System.Windows.Forms.Label
        Dim UserCodeLabel As System.Windows.Forms.Label
        Dim VouchersLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim ConsumerOnOrderLabel As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim RequiredDateLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim OrderIDLabel As System.Windows.Forms.Label
        Dim AlbaranIDLabel As System.Windows.Forms.Label
        Dim FacturaIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPurchase))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet
        Me.UnitPriceTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBoxPrice = New System.Windows.Forms.TextBox
        Me.TextBoxBarCode = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.TaxTextBox = New System.Windows.Forms.TextBox
        Me.MarketingNOTextBox = New System.Windows.Forms.TextBox
        Me.DiscountTextBox = New System.Windows.Forms.TextBox
        Me.UnitsInStockTextBox = New System.Windows.Forms.TextBox
        Me.TextBoxProductID = New System.Windows.Forms.TextBox
        Me.VouchersTextBox = New System.Windows.Forms.TextBox
        Me.PurchaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserCodeTextBox = New System.Windows.Forms.TextBox
        Me.OrderDateTextBox = New System.Windows.Forms.TextBox
        Me.BindingNavigatorProduct = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.PIDTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.PayModeTextBox = New System.Windows.Forms.TextBox
        Me.FinalTextBox = New System.Windows.Forms.TextBox
        Me.DelTextBox = New System.Windows.Forms.TextBox
        Me.UnitsOnOrderTextBox = New System.Windows.Forms.TextBox
        Me.PanelOrders = New System.Windows.Forms.Panel
        Me.TextBoxRemark = New System.Windows.Forms.TextBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.PurchaseDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.TabControInput = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button0 = New System.Windows.Forms.Button
        Me.ButtonP = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.ButtonPay = New System.Windows.Forms.Button
        Me.ButtonEsc = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.ButtonDel = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ButtonTab = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.QuantityTotalLabel1 = New System.Windows.Forms.Label
        Me.SubtotalLabel1 = New System.Windows.Forms.Label
        Me.Order_DetailsDataGridView = New System.Windows.Forms.DataGridView
        Me.ProductID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitPrice_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitPricePP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Discount_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductName_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Total_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomersNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelFuncion = New System.Windows.Forms.Panel
        Me.Button15 = New System.Windows.Forms.Button
        Me.ContextMenuStripBarCode = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.打印条码设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Purchase_Qry_TotalDataGridView = New System.Windows.Forms.DataGridView
        Me.OrderID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID5555 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SubtotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PurchaseQryTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.ButtonRemove = New System.Windows.Forms.Button
        Me.ButtonPrintAuto = New System.Windows.Forms.Button
        Me.ButtonPrintF = New System.Windows.Forms.Button
        Me.ButtonReturn = New System.Windows.Forms.Button
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.ButtonMenu = New System.Windows.Forms.Button
        Me.OPOSPOSPrinter1 = New AxOposPOSPrinter_1_9_Lib.AxOPOSPOSPrinter
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSelectProduct = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStripOrders = New System.Windows.Forms.StatusStrip
        Me.MsgToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelOrders = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelPrn = New System.Windows.Forms.ToolStripStatusLabel
        Me.TimerFindCustomer = New System.Windows.Forms.Timer(Me.components)
        Me.PanelTitle = New System.Windows.Forms.Panel
        Me.DateTimePickerRequiredDate = New System.Windows.Forms.DateTimePicker
        Me.CusDiscountTextBox = New System.Windows.Forms.TextBox
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OPOSCashDrawer1 = New AxOposCashDrawer_1_9_Lib.AxOPOSCashDrawer
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox
        Me.ConsumerOnOrderTextBox = New System.Windows.Forms.TextBox
        Me.ComboBoxDiscunt = New System.Windows.Forms.ComboBox
        Me.TextBoxDiscunt = New System.Windows.Forms.TextBox
        Me.TextBoxEmploye = New System.Windows.Forms.TextBox
        Me.PurchaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.StatusComboBox = New System.Windows.Forms.ComboBox
        Me.CustomerIDTextBox = New System.Windows.Forms.TextBox
        Me.OrderIDTextBox = New System.Windows.Forms.TextBox
        Me.AlbaranIDTextBox = New System.Windows.Forms.TextBox
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox
        Me.PanelPay = New System.Windows.Forms.Panel
        Me.ButtonPayOk = New System.Windows.Forms.Button
        Me.ButtonPayCancel = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.CheckBoxPrn = New System.Windows.Forms.CheckBox
        Me.CheckBoxFactura = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxTotal = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TimerSaveP = New System.Windows.Forms.Timer(Me.components)
        Me.ProductsTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.ProductsTableAdapter
        Me.CustomersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.CustomersTableAdapter
        Me.CustomersNameTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.CustomersNameTableAdapter
        Me.PurchaseTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.PurchaseTableAdapter
        Me.Purchase_DetailsTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Purchase_DetailsTableAdapter
        Me.Purchase_Qry_TotalTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Purchase_Qry_TotalTableAdapter
        Me.Button12 = New System.Windows.Forms.Button
        Me.BarcodeDataSet = New EVLEDOR.barcodeDataSet
        Me.BarcodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarcodeTableAdapter = New EVLEDOR.barcodeDataSetTableAdapters.BarcodeTableAdapter
        ProductIDLabel = New System.Windows.Forms.Label
        ProductNameLabel = New System.Windows.Forms.Label
        UnitPriceLabel = New System.Windows.Forms.Label
        OrderDateLabel = New System.Windows.Forms.Label
        FinalLabel = New System.Windows.Forms.Label
        DelLabel = New System.Windows.Forms.Label
        PayModeLabel = New System.Windows.Forms.Label
        SubtotalLabel = New System.Windows.Forms.Label
        QuantityTotalLabel = New System.Windows.Forms.Label
        UserCodeLabel = New System.Windows.Forms.Label
        VouchersLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        CompanyNameLabel = New System.Windows.Forms.Label
        ConsumerOnOrderLabel = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        RequiredDateLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        OrderIDLabel = New System.Windows.Forms.Label
        AlbaranIDLabel = New System.Windows.Forms.Label
        FacturaIDLabel = New System.Windows.Forms.Label
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorProduct.SuspendLayout()
        Me.PanelOrders.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.PurchaseDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControInput.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelFuncion.SuspendLayout()
        Me.ContextMenuStripBarCode.SuspendLayout()
        CType(Me.Purchase_Qry_TotalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseQryTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OPOSPOSPrinter1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStripOrders.SuspendLayout()
        Me.PanelTitle.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OPOSCashDrawer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PurchaseBindingNavigator.SuspendLayout()
        Me.PanelPay.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.BarcodeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarcodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProductIDLabel
        '
        resources.ApplyResources(ProductIDLabel, "ProductIDLabel")
        ProductIDLabel.Name = "ProductIDLabel"
        '
        'ProductNameLabel
        '
        resources.ApplyResources(ProductNameLabel, "ProductNameLabel")
        ProductNameLabel.Name = "ProductNameLabel"
        '
        'UnitPriceLabel
        '
        resources.ApplyResources(UnitPriceLabel, "UnitPriceLabel")
        UnitPriceLabel.Name = "UnitPriceLabel"
        '
        'OrderDateLabel
        '
        resources.ApplyResources(OrderDateLabel, "OrderDateLabel")
        OrderDateLabel.Name = "OrderDateLabel"
        '
        'FinalLabel
        '
        resources.ApplyResources(FinalLabel, "FinalLabel")
        FinalLabel.Name = "FinalLabel"
        '
        'DelLabel
        '
        resources.ApplyResources(DelLabel, "DelLabel")
        DelLabel.Name = "DelLabel"
        '
        'PayModeLabel
        '
        resources.ApplyResources(PayModeLabel, "PayModeLabel")
        PayModeLabel.BackColor = System.Drawing.SystemColors.ControlText
        PayModeLabel.ForeColor = System.Drawing.SystemColors.ControlLight
        PayModeLabel.Name = "PayModeLabel"
        '
        'SubtotalLabel
        '
        resources.ApplyResources(SubtotalLabel, "SubtotalLabel")
        SubtotalLabel.BackColor = System.Drawing.Color.Transparent
        SubtotalLabel.Name = "SubtotalLabel"
        '
        'QuantityTotalLabel
        '
        resources.ApplyResources(QuantityTotalLabel, "QuantityTotalLabel")
        QuantityTotalLabel.BackColor = System.Drawing.Color.Transparent
        QuantityTotalLabel.Name = "QuantityTotalLabel"
        AddHandler QuantityTotalLabel.Click, AddressOf Me.QuantityTotalLabel_Click
        '
        'UserCodeLabel
        '
        resources.ApplyResources(UserCodeLabel, "UserCodeLabel")
        UserCodeLabel.Name = "UserCodeLabel"
        '
        'VouchersLabel
        '
        resources.ApplyResources(VouchersLabel, "VouchersLabel")
        VouchersLabel.Name = "VouchersLabel"
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.Name = "Label5"
        '
        'Label8
        '
        resources.ApplyResources(Label8, "Label8")
        Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Label9, "Label9")
        Label9.Name = "Label9"
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.ForeColor = System.Drawing.Color.White
        Label11.Name = "Label11"
        '
        'CompanyNameLabel
        '
        resources.ApplyResources(CompanyNameLabel, "CompanyNameLabel")
        CompanyNameLabel.ForeColor = System.Drawing.Color.White
        CompanyNameLabel.Name = "CompanyNameLabel"
        '
        'ConsumerOnOrderLabel
        '
        resources.ApplyResources(ConsumerOnOrderLabel, "ConsumerOnOrderLabel")
        ConsumerOnOrderLabel.ForeColor = System.Drawing.Color.White
        ConsumerOnOrderLabel.Name = "ConsumerOnOrderLabel"
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.ForeColor = System.Drawing.Color.White
        Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.ForeColor = System.Drawing.Color.White
        Label6.Name = "Label6"
        '
        'RequiredDateLabel
        '
        resources.ApplyResources(RequiredDateLabel, "RequiredDateLabel")
        RequiredDateLabel.ForeColor = System.Drawing.Color.White
        RequiredDateLabel.Name = "RequiredDateLabel"
        '
        'StatusLabel
        '
        resources.ApplyResources(StatusLabel, "StatusLabel")
        StatusLabel.ForeColor = System.Drawing.Color.White
        StatusLabel.Name = "StatusLabel"
        '
        'CustomerIDLabel
        '
        resources.ApplyResources(CustomerIDLabel, "CustomerIDLabel")
        CustomerIDLabel.ForeColor = System.Drawing.Color.White
        CustomerIDLabel.Name = "CustomerIDLabel"
        '
        'OrderIDLabel
        '
        resources.ApplyResources(OrderIDLabel, "OrderIDLabel")
        OrderIDLabel.ForeColor = System.Drawing.Color.White
        OrderIDLabel.Name = "OrderIDLabel"
        '
        'AlbaranIDLabel
        '
        resources.ApplyResources(AlbaranIDLabel, "AlbaranIDLabel")
        AlbaranIDLabel.ForeColor = System.Drawing.Color.White
        AlbaranIDLabel.Name = "AlbaranIDLabel"
        '
        'FacturaIDLabel
        '
        resources.ApplyResources(FacturaIDLabel, "FacturaIDLabel")
        FacturaIDLabel.ForeColor = System.Drawing.Color.White
        FacturaIDLabel.Name = "FacturaIDLabel"
        '
        'ProductNameTextBox
        '
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName", True))
        resources.ApplyResources(Me.ProductNameTextBox, "ProductNameTextBox")
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        Me.ProductNameTextBox.TabStop = False
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.NorthwindDataSet
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UnitPriceTextBox
        '
        Me.UnitPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "PricePurchase", True))
        resources.ApplyResources(Me.UnitPriceTextBox, "UnitPriceTextBox")
        Me.UnitPriceTextBox.Name = "UnitPriceTextBox"
        Me.UnitPriceTextBox.TabStop = False
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.TextBoxPrice)
        Me.Panel1.Controls.Add(Me.TextBoxBarCode)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.TaxTextBox)
        Me.Panel1.Controls.Add(Me.MarketingNOTextBox)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Me.DiscountTextBox)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Me.UnitsInStockTextBox)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Me.TextBoxProductID)
        Me.Panel1.Controls.Add(VouchersLabel)
        Me.Panel1.Controls.Add(UserCodeLabel)
        Me.Panel1.Controls.Add(Me.VouchersTextBox)
        Me.Panel1.Controls.Add(Me.UserCodeTextBox)
        Me.Panel1.Controls.Add(Me.OrderDateTextBox)
        Me.Panel1.Controls.Add(Me.BindingNavigatorProduct)
        Me.Panel1.Controls.Add(ProductIDLabel)
        Me.Panel1.Controls.Add(UnitPriceLabel)
        Me.Panel1.Controls.Add(Me.UnitPriceTextBox)
        Me.Panel1.Controls.Add(Me.ProductNameTextBox)
        Me.Panel1.Controls.Add(ProductNameLabel)
        Me.Panel1.Controls.Add(OrderDateLabel)
        Me.Panel1.Controls.Add(PayModeLabel)
        Me.Panel1.Controls.Add(DelLabel)
        Me.Panel1.Controls.Add(Me.PayModeTextBox)
        Me.Panel1.Controls.Add(Me.FinalTextBox)
        Me.Panel1.Controls.Add(FinalLabel)
        Me.Panel1.Controls.Add(Me.DelTextBox)
        Me.Panel1.Controls.Add(Me.UnitsOnOrderTextBox)
        Me.Panel1.Name = "Panel1"
        '
        'TextBoxPrice
        '
        Me.TextBoxPrice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice", True))
        resources.ApplyResources(Me.TextBoxPrice, "TextBoxPrice")
        Me.TextBoxPrice.Name = "TextBoxPrice"
        Me.TextBoxPrice.TabStop = False
        '
        'TextBoxBarCode
        '
        Me.TextBoxBarCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "BarCode", True))
        resources.ApplyResources(Me.TextBoxBarCode, "TextBoxBarCode")
        Me.TextBoxBarCode.Name = "TextBoxBarCode"
        '
        'Button10
        '
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TaxTextBox
        '
        Me.TaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Tax", True))
        resources.ApplyResources(Me.TaxTextBox, "TaxTextBox")
        Me.TaxTextBox.Name = "TaxTextBox"
        '
        'MarketingNOTextBox
        '
        Me.MarketingNOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "MarketingNO", True))
        resources.ApplyResources(Me.MarketingNOTextBox, "MarketingNOTextBox")
        Me.MarketingNOTextBox.Name = "MarketingNOTextBox"
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Discount", True))
        resources.ApplyResources(Me.DiscountTextBox, "DiscountTextBox")
        Me.DiscountTextBox.Name = "DiscountTextBox"
        '
        'UnitsInStockTextBox
        '
        Me.UnitsInStockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsInStock", True))
        resources.ApplyResources(Me.UnitsInStockTextBox, "UnitsInStockTextBox")
        Me.UnitsInStockTextBox.Name = "UnitsInStockTextBox"
        '
        'TextBoxProductID
        '
        Me.TextBoxProductID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductID", True))
        resources.ApplyResources(Me.TextBoxProductID, "TextBoxProductID")
        Me.TextBoxProductID.Name = "TextBoxProductID"
        '
        'VouchersTextBox
        '
        Me.VouchersTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "VouchersID", True))
        resources.ApplyResources(Me.VouchersTextBox, "VouchersTextBox")
        Me.VouchersTextBox.Name = "VouchersTextBox"
        '
        'PurchaseBindingSource
        '
        Me.PurchaseBindingSource.DataMember = "Purchase"
        Me.PurchaseBindingSource.DataSource = Me.NorthwindDataSet
        '
        'UserCodeTextBox
        '
        Me.UserCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UserCode", True))
        resources.ApplyResources(Me.UserCodeTextBox, "UserCodeTextBox")
        Me.UserCodeTextBox.Name = "UserCodeTextBox"
        '
        'OrderDateTextBox
        '
        Me.OrderDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "OrderDate", True))
        resources.ApplyResources(Me.OrderDateTextBox, "OrderDateTextBox")
        Me.OrderDateTextBox.Name = "OrderDateTextBox"
        '
        'BindingNavigatorProduct
        '
        Me.BindingNavigatorProduct.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.BindingNavigatorProduct.BindingSource = Me.ProductsBindingSource
        Me.BindingNavigatorProduct.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigatorProduct.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.BindingNavigatorProduct.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1, Me.PIDTextBox, Me.ToolStripButton1})
        resources.ApplyResources(Me.BindingNavigatorProduct, "BindingNavigatorProduct")
        Me.BindingNavigatorProduct.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigatorProduct.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigatorProduct.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigatorProduct.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigatorProduct.Name = "BindingNavigatorProduct"
        Me.BindingNavigatorProduct.PositionItem = Me.BindingNavigatorPositionItem1
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem1, "BindingNavigatorAddNewItem1")
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        resources.ApplyResources(Me.BindingNavigatorCountItem1, "BindingNavigatorCountItem1")
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem1, "BindingNavigatorDeleteItem1")
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem1, "BindingNavigatorMoveFirstItem1")
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem1, "BindingNavigatorMovePreviousItem1")
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        resources.ApplyResources(Me.BindingNavigatorSeparator3, "BindingNavigatorSeparator3")
        '
        'BindingNavigatorPositionItem1
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem1, "BindingNavigatorPositionItem1")
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        resources.ApplyResources(Me.BindingNavigatorSeparator4, "BindingNavigatorSeparator4")
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem1, "BindingNavigatorMoveNextItem1")
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem1, "BindingNavigatorMoveLastItem1")
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        resources.ApplyResources(Me.BindingNavigatorSeparator5, "BindingNavigatorSeparator5")
        '
        'PIDTextBox
        '
        Me.PIDTextBox.Name = "PIDTextBox"
        resources.ApplyResources(Me.PIDTextBox, "PIDTextBox")
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'PayModeTextBox
        '
        Me.PayModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "PayMode", True))
        resources.ApplyResources(Me.PayModeTextBox, "PayModeTextBox")
        Me.PayModeTextBox.Name = "PayModeTextBox"
        '
        'FinalTextBox
        '
        Me.FinalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "Final", True))
        resources.ApplyResources(Me.FinalTextBox, "FinalTextBox")
        Me.FinalTextBox.Name = "FinalTextBox"
        '
        'DelTextBox
        '
        Me.DelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "Del", True))
        resources.ApplyResources(Me.DelTextBox, "DelTextBox")
        Me.DelTextBox.Name = "DelTextBox"
        '
        'UnitsOnOrderTextBox
        '
        Me.UnitsOnOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsOnOrder", True))
        resources.ApplyResources(Me.UnitsOnOrderTextBox, "UnitsOnOrderTextBox")
        Me.UnitsOnOrderTextBox.Name = "UnitsOnOrderTextBox"
        '
        'PanelOrders
        '
        resources.ApplyResources(Me.PanelOrders, "PanelOrders")
        Me.PanelOrders.BackColor = System.Drawing.Color.Transparent
        Me.PanelOrders.Controls.Add(Me.TextBoxRemark)
        Me.PanelOrders.Controls.Add(Me.BindingNavigator1)
        Me.PanelOrders.Controls.Add(Me.Panel1)
        Me.PanelOrders.Controls.Add(Me.TabControInput)
        Me.PanelOrders.Controls.Add(QuantityTotalLabel)
        Me.PanelOrders.Controls.Add(Me.QuantityTotalLabel1)
        Me.PanelOrders.Controls.Add(SubtotalLabel)
        Me.PanelOrders.Controls.Add(Me.SubtotalLabel1)
        Me.PanelOrders.Controls.Add(Me.Order_DetailsDataGridView)
        Me.PanelOrders.Name = "PanelOrders"
        '
        'TextBoxRemark
        '
        Me.TextBoxRemark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "Remark", True))
        resources.ApplyResources(Me.TextBoxRemark, "TextBoxRemark")
        Me.TextBoxRemark.Name = "TextBoxRemark"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.ToolStripButton2
        Me.BindingNavigator1.BindingSource = Me.PurchaseDetailsBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel1
        Me.BindingNavigator1.DeleteItem = Me.ToolStripButton3
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator3, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton8})
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton4
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton7
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton6
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton5
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'PurchaseDetailsBindingSource
        '
        Me.PurchaseDetailsBindingSource.DataMember = "Purchase_Purchase Details"
        Me.PurchaseDetailsBindingSource.DataSource = Me.PurchaseBindingSource
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripTextBox1
        '
        resources.ApplyResources(Me.ToolStripTextBox1, "ToolStripTextBox1")
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton6, "ToolStripButton6")
        Me.ToolStripButton6.Name = "ToolStripButton6"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton7, "ToolStripButton7")
        Me.ToolStripButton7.Name = "ToolStripButton7"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton8, "ToolStripButton8")
        Me.ToolStripButton8.Name = "ToolStripButton8"
        '
        'TabControInput
        '
        Me.TabControInput.Controls.Add(Me.TabPage1)
        resources.ApplyResources(Me.TabControInput, "TabControInput")
        Me.TabControInput.Name = "TabControInput"
        Me.TabControInput.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button0)
        Me.TabPage1.Controls.Add(Me.ButtonP)
        Me.TabPage1.Controls.Add(Me.Button14)
        Me.TabPage1.Controls.Add(Me.ButtonPay)
        Me.TabPage1.Controls.Add(Me.ButtonEsc)
        Me.TabPage1.Controls.Add(Me.Button13)
        Me.TabPage1.Controls.Add(Me.Button11)
        Me.TabPage1.Controls.Add(Me.ButtonDel)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.ButtonTab)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Button7)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button0
        '
        resources.ApplyResources(Me.Button0, "Button0")
        Me.Button0.Name = "Button0"
        Me.Button0.UseVisualStyleBackColor = True
        '
        'ButtonP
        '
        resources.ApplyResources(Me.ButtonP, "ButtonP")
        Me.ButtonP.Name = "ButtonP"
        Me.ButtonP.UseVisualStyleBackColor = True
        '
        'Button14
        '
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Name = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'ButtonPay
        '
        resources.ApplyResources(Me.ButtonPay, "ButtonPay")
        Me.ButtonPay.Name = "ButtonPay"
        Me.ButtonPay.UseVisualStyleBackColor = True
        '
        'ButtonEsc
        '
        Me.ButtonEsc.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonEsc, "ButtonEsc")
        Me.ButtonEsc.Name = "ButtonEsc"
        Me.ButtonEsc.UseVisualStyleBackColor = True
        '
        'Button13
        '
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button11
        '
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.Name = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'ButtonDel
        '
        resources.ApplyResources(Me.ButtonDel, "ButtonDel")
        Me.ButtonDel.Name = "ButtonDel"
        Me.ButtonDel.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ButtonTab
        '
        resources.ApplyResources(Me.ButtonTab, "ButtonTab")
        Me.ButtonTab.Name = "ButtonTab"
        Me.ButtonTab.UseVisualStyleBackColor = True
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'QuantityTotalLabel1
        '
        resources.ApplyResources(Me.QuantityTotalLabel1, "QuantityTotalLabel1")
        Me.QuantityTotalLabel1.BackColor = System.Drawing.Color.Transparent
        Me.QuantityTotalLabel1.Name = "QuantityTotalLabel1"
        '
        'SubtotalLabel1
        '
        resources.ApplyResources(Me.SubtotalLabel1, "SubtotalLabel1")
        Me.SubtotalLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SubtotalLabel1.Name = "SubtotalLabel1"
        '
        'Order_DetailsDataGridView
        '
        resources.ApplyResources(Me.Order_DetailsDataGridView, "Order_DetailsDataGridView")
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = "0.00"
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Order_DetailsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID_Orders, Me.UnitPrice_Orders, Me.Quantity, Me.UnitPricePP, Me.Discount_Orders, Me.ProductName_Orders, Me.Tax, Me.Total_Orders, Me.OrderID_Orders, Me.ProductID})
        Me.Order_DetailsDataGridView.DataSource = Me.PurchaseDetailsBindingSource
        Me.Order_DetailsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        '
        'ProductID_Orders
        '
        Me.ProductID_Orders.DataPropertyName = "UserCode"
        Me.ProductID_Orders.FillWeight = 86.20689!
        resources.ApplyResources(Me.ProductID_Orders, "ProductID_Orders")
        Me.ProductID_Orders.Name = "ProductID_Orders"
        '
        'UnitPrice_Orders
        '
        resources.ApplyResources(Me.UnitPrice_Orders, "UnitPrice_Orders")
        Me.UnitPrice_Orders.Name = "UnitPrice_Orders"
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "Quantity"
        Me.Quantity.FillWeight = 60.0!
        resources.ApplyResources(Me.Quantity, "Quantity")
        Me.Quantity.Name = "Quantity"
        '
        'UnitPricePP
        '
        Me.UnitPricePP.DataPropertyName = "UnitPrice"
        resources.ApplyResources(Me.UnitPricePP, "UnitPricePP")
        Me.UnitPricePP.Name = "UnitPricePP"
        '
        'Discount_Orders
        '
        Me.Discount_Orders.DataPropertyName = "Discount"
        Me.Discount_Orders.FillWeight = 71.23387!
        resources.ApplyResources(Me.Discount_Orders, "Discount_Orders")
        Me.Discount_Orders.Name = "Discount_Orders"
        '
        'ProductName_Orders
        '
        Me.ProductName_Orders.DataPropertyName = "ProductName"
        Me.ProductName_Orders.FillWeight = 166.9544!
        resources.ApplyResources(Me.ProductName_Orders, "ProductName_Orders")
        Me.ProductName_Orders.Name = "ProductName_Orders"
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        resources.ApplyResources(Me.Tax, "Tax")
        Me.Tax.Name = "Tax"
        '
        'Total_Orders
        '
        resources.ApplyResources(Me.Total_Orders, "Total_Orders")
        Me.Total_Orders.Name = "Total_Orders"
        Me.Total_Orders.ReadOnly = True
        '
        'OrderID_Orders
        '
        Me.OrderID_Orders.DataPropertyName = "OrderID"
        resources.ApplyResources(Me.OrderID_Orders, "OrderID_Orders")
        Me.OrderID_Orders.Name = "OrderID_Orders"
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        '
        'PanelFuncion
        '
        resources.ApplyResources(Me.PanelFuncion, "PanelFuncion")
        Me.PanelFuncion.BackColor = System.Drawing.Color.Transparent
        Me.PanelFuncion.Controls.Add(Me.Button15)
        Me.PanelFuncion.Controls.Add(Me.Purchase_Qry_TotalDataGridView)
        Me.PanelFuncion.Controls.Add(Me.ButtonSave)
        Me.PanelFuncion.Controls.Add(Me.ButtonRemove)
        Me.PanelFuncion.Controls.Add(Me.ButtonPrintAuto)
        Me.PanelFuncion.Controls.Add(Me.ButtonPrintF)
        Me.PanelFuncion.Controls.Add(Me.ButtonReturn)
        Me.PanelFuncion.Controls.Add(Me.ButtonPrint)
        Me.PanelFuncion.Controls.Add(Me.ButtonClose)
        Me.PanelFuncion.Controls.Add(Me.ButtonMenu)
        Me.PanelFuncion.Name = "PanelFuncion"
        '
        'Button15
        '
        resources.ApplyResources(Me.Button15, "Button15")
        Me.Button15.ContextMenuStrip = Me.ContextMenuStripBarCode
        Me.Button15.Name = "Button15"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'ContextMenuStripBarCode
        '
        Me.ContextMenuStripBarCode.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打印条码设置ToolStripMenuItem})
        Me.ContextMenuStripBarCode.Name = "ContextMenuStripBarCode"
        resources.ApplyResources(Me.ContextMenuStripBarCode, "ContextMenuStripBarCode")
        '
        '打印条码设置ToolStripMenuItem
        '
        Me.打印条码设置ToolStripMenuItem.Name = "打印条码设置ToolStripMenuItem"
        resources.ApplyResources(Me.打印条码设置ToolStripMenuItem, "打印条码设置ToolStripMenuItem")
        '
        'Purchase_Qry_TotalDataGridView
        '
        Me.Purchase_Qry_TotalDataGridView.AutoGenerateColumns = False
        Me.Purchase_Qry_TotalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderID, Me.QuantityTotal, Me.Subtotal, Me.ProductID5555, Me.OrderIDDataGridViewTextBoxColumn, Me.QuantityTotalDataGridViewTextBoxColumn, Me.SubtotalDataGridViewTextBoxColumn, Me.ProductIDDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn})
        Me.Purchase_Qry_TotalDataGridView.DataSource = Me.PurchaseQryTotalBindingSource
        resources.ApplyResources(Me.Purchase_Qry_TotalDataGridView, "Purchase_Qry_TotalDataGridView")
        Me.Purchase_Qry_TotalDataGridView.Name = "Purchase_Qry_TotalDataGridView"
        '
        'OrderID
        '
        Me.OrderID.DataPropertyName = "OrderID"
        resources.ApplyResources(Me.OrderID, "OrderID")
        Me.OrderID.Name = "OrderID"
        '
        'QuantityTotal
        '
        Me.QuantityTotal.DataPropertyName = "QuantityTotal"
        resources.ApplyResources(Me.QuantityTotal, "QuantityTotal")
        Me.QuantityTotal.Name = "QuantityTotal"
        '
        'Subtotal
        '
        Me.Subtotal.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.Subtotal, "Subtotal")
        Me.Subtotal.Name = "Subtotal"
        '
        'ProductID5555
        '
        Me.ProductID5555.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID5555, "ProductID5555")
        Me.ProductID5555.Name = "ProductID5555"
        '
        'OrderIDDataGridViewTextBoxColumn
        '
        Me.OrderIDDataGridViewTextBoxColumn.DataPropertyName = "OrderID"
        resources.ApplyResources(Me.OrderIDDataGridViewTextBoxColumn, "OrderIDDataGridViewTextBoxColumn")
        Me.OrderIDDataGridViewTextBoxColumn.Name = "OrderIDDataGridViewTextBoxColumn"
        '
        'QuantityTotalDataGridViewTextBoxColumn
        '
        Me.QuantityTotalDataGridViewTextBoxColumn.DataPropertyName = "QuantityTotal"
        resources.ApplyResources(Me.QuantityTotalDataGridViewTextBoxColumn, "QuantityTotalDataGridViewTextBoxColumn")
        Me.QuantityTotalDataGridViewTextBoxColumn.Name = "QuantityTotalDataGridViewTextBoxColumn"
        '
        'SubtotalDataGridViewTextBoxColumn
        '
        Me.SubtotalDataGridViewTextBoxColumn.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.SubtotalDataGridViewTextBoxColumn, "SubtotalDataGridViewTextBoxColumn")
        Me.SubtotalDataGridViewTextBoxColumn.Name = "SubtotalDataGridViewTextBoxColumn"
        '
        'ProductIDDataGridViewTextBoxColumn
        '
        Me.ProductIDDataGridViewTextBoxColumn.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductIDDataGridViewTextBoxColumn, "ProductIDDataGridViewTextBoxColumn")
        Me.ProductIDDataGridViewTextBoxColumn.Name = "ProductIDDataGridViewTextBoxColumn"
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        resources.ApplyResources(Me.StatusDataGridViewTextBoxColumn, "StatusDataGridViewTextBoxColumn")
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        '
        'PurchaseQryTotalBindingSource
        '
        Me.PurchaseQryTotalBindingSource.DataMember = "Purchase Qry Total"
        Me.PurchaseQryTotalBindingSource.DataSource = Me.NorthwindDataSet
        '
        'ButtonSave
        '
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonRemove
        '
        resources.ApplyResources(Me.ButtonRemove, "ButtonRemove")
        Me.ButtonRemove.Name = "ButtonRemove"
        Me.ButtonRemove.UseVisualStyleBackColor = True
        '
        'ButtonPrintAuto
        '
        resources.ApplyResources(Me.ButtonPrintAuto, "ButtonPrintAuto")
        Me.ButtonPrintAuto.Name = "ButtonPrintAuto"
        Me.ButtonPrintAuto.UseVisualStyleBackColor = True
        '
        'ButtonPrintF
        '
        resources.ApplyResources(Me.ButtonPrintF, "ButtonPrintF")
        Me.ButtonPrintF.Name = "ButtonPrintF"
        Me.ButtonPrintF.UseVisualStyleBackColor = True
        '
        'ButtonReturn
        '
        resources.ApplyResources(Me.ButtonReturn, "ButtonReturn")
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.UseVisualStyleBackColor = True
        '
        'ButtonPrint
        '
        resources.ApplyResources(Me.ButtonPrint, "ButtonPrint")
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonMenu
        '
        resources.ApplyResources(Me.ButtonMenu, "ButtonMenu")
        Me.ButtonMenu.Image = My.Resources.Resources.Find
        Me.ButtonMenu.Name = "ButtonMenu"
        Me.ButtonMenu.UseVisualStyleBackColor = True
        '
        'OPOSPOSPrinter1
        '
        resources.ApplyResources(Me.OPOSPOSPrinter1, "OPOSPOSPrinter1")
        Me.OPOSPOSPrinter1.Name = "OPOSPOSPrinter1"
        Me.OPOSPOSPrinter1.OcxState = CType(resources.GetObject("OPOSPOSPrinter1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'TimerSelectProduct
        '
        Me.TimerSelectProduct.Interval = 1
        '
        'StatusStripOrders
        '
        Me.StatusStripOrders.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MsgToolStripStatusLabel, Me.ToolStripStatusLabelOrders, Me.ToolStripStatusLabelPrn})
        resources.ApplyResources(Me.StatusStripOrders, "StatusStripOrders")
        Me.StatusStripOrders.Name = "StatusStripOrders"
        '
        'MsgToolStripStatusLabel
        '
        Me.MsgToolStripStatusLabel.Name = "MsgToolStripStatusLabel"
        resources.ApplyResources(Me.MsgToolStripStatusLabel, "MsgToolStripStatusLabel")
        '
        'ToolStripStatusLabelOrders
        '
        Me.ToolStripStatusLabelOrders.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabelOrders.Name = "ToolStripStatusLabelOrders"
        resources.ApplyResources(Me.ToolStripStatusLabelOrders, "ToolStripStatusLabelOrders")
        '
        'ToolStripStatusLabelPrn
        '
        resources.ApplyResources(Me.ToolStripStatusLabelPrn, "ToolStripStatusLabelPrn")
        Me.ToolStripStatusLabelPrn.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabelPrn.Name = "ToolStripStatusLabelPrn"
        '
        'TimerFindCustomer
        '
        Me.TimerFindCustomer.Interval = 1
        '
        'PanelTitle
        '
        resources.ApplyResources(Me.PanelTitle, "PanelTitle")
        Me.PanelTitle.BackColor = System.Drawing.Color.LightSlateGray
        Me.PanelTitle.Controls.Add(Me.DateTimePickerRequiredDate)
        Me.PanelTitle.Controls.Add(Label11)
        Me.PanelTitle.Controls.Add(CompanyNameLabel)
        Me.PanelTitle.Controls.Add(Me.CusDiscountTextBox)
        Me.PanelTitle.Controls.Add(Me.OPOSCashDrawer1)
        Me.PanelTitle.Controls.Add(ConsumerOnOrderLabel)
        Me.PanelTitle.Controls.Add(Me.CompanyNameTextBox)
        Me.PanelTitle.Controls.Add(Me.ConsumerOnOrderTextBox)
        Me.PanelTitle.Controls.Add(Me.ComboBoxDiscunt)
        Me.PanelTitle.Controls.Add(Me.TextBoxDiscunt)
        Me.PanelTitle.Controls.Add(Me.TextBoxEmploye)
        Me.PanelTitle.Controls.Add(Label7)
        Me.PanelTitle.Controls.Add(Label6)
        Me.PanelTitle.Controls.Add(Me.PurchaseBindingNavigator)
        Me.PanelTitle.Controls.Add(RequiredDateLabel)
        Me.PanelTitle.Controls.Add(StatusLabel)
        Me.PanelTitle.Controls.Add(Me.StatusComboBox)
        Me.PanelTitle.Controls.Add(CustomerIDLabel)
        Me.PanelTitle.Controls.Add(Me.CustomerIDTextBox)
        Me.PanelTitle.Controls.Add(OrderIDLabel)
        Me.PanelTitle.Controls.Add(Me.OrderIDTextBox)
        Me.PanelTitle.Controls.Add(AlbaranIDLabel)
        Me.PanelTitle.Controls.Add(Me.AlbaranIDTextBox)
        Me.PanelTitle.Controls.Add(FacturaIDLabel)
        Me.PanelTitle.Controls.Add(Me.FacturaIDTextBox)
        Me.PanelTitle.Name = "PanelTitle"
        '
        'DateTimePickerRequiredDate
        '
        Me.DateTimePickerRequiredDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PurchaseBindingSource, "RequiredDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Now))
        resources.ApplyResources(Me.DateTimePickerRequiredDate, "DateTimePickerRequiredDate")
        Me.DateTimePickerRequiredDate.Name = "DateTimePickerRequiredDate"
        '
        'CusDiscountTextBox
        '
        Me.CusDiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Discount", True))
        resources.ApplyResources(Me.CusDiscountTextBox, "CusDiscountTextBox")
        Me.CusDiscountTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CusDiscountTextBox.Name = "CusDiscountTextBox"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.NorthwindDataSet
        '
        'OPOSCashDrawer1
        '
        resources.ApplyResources(Me.OPOSCashDrawer1, "OPOSCashDrawer1")
        Me.OPOSCashDrawer1.Name = "OPOSCashDrawer1"
        Me.OPOSCashDrawer1.OcxState = CType(resources.GetObject("OPOSCashDrawer1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyName", True))
        resources.ApplyResources(Me.CompanyNameTextBox, "CompanyNameTextBox")
        Me.CompanyNameTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        '
        'ConsumerOnOrderTextBox
        '
        Me.ConsumerOnOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ConsumerOnPurchase", True))
        resources.ApplyResources(Me.ConsumerOnOrderTextBox, "ConsumerOnOrderTextBox")
        Me.ConsumerOnOrderTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ConsumerOnOrderTextBox.Name = "ConsumerOnOrderTextBox"
        '
        'ComboBoxDiscunt
        '
        Me.ComboBoxDiscunt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDiscunt.DropDownWidth = 106
        Me.ComboBoxDiscunt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxDiscunt.FormattingEnabled = True
        Me.ComboBoxDiscunt.Items.AddRange(New Object() {resources.GetString("ComboBoxDiscunt.Items"), resources.GetString("ComboBoxDiscunt.Items1")})
        resources.ApplyResources(Me.ComboBoxDiscunt, "ComboBoxDiscunt")
        Me.ComboBoxDiscunt.Name = "ComboBoxDiscunt"
        '
        'TextBoxDiscunt
        '
        Me.TextBoxDiscunt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.TextBoxDiscunt, "TextBoxDiscunt")
        Me.TextBoxDiscunt.Name = "TextBoxDiscunt"
        '
        'TextBoxEmploye
        '
        Me.TextBoxEmploye.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "Employe", True))
        resources.ApplyResources(Me.TextBoxEmploye, "TextBoxEmploye")
        Me.TextBoxEmploye.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxEmploye.Name = "TextBoxEmploye"
        '
        'PurchaseBindingNavigator
        '
        Me.PurchaseBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PurchaseBindingNavigator.BindingSource = Me.PurchaseBindingSource
        Me.PurchaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PurchaseBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        resources.ApplyResources(Me.PurchaseBindingNavigator, "PurchaseBindingNavigator")
        Me.PurchaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OrdersBindingNavigatorSaveItem, Me.ToolStripButton9})
        Me.PurchaseBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PurchaseBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PurchaseBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PurchaseBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PurchaseBindingNavigator.Name = "PurchaseBindingNavigator"
        Me.PurchaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'OrdersBindingNavigatorSaveItem
        '
        Me.OrdersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.OrdersBindingNavigatorSaveItem, "OrdersBindingNavigatorSaveItem")
        Me.OrdersBindingNavigatorSaveItem.Name = "OrdersBindingNavigatorSaveItem"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton9, "ToolStripButton9")
        Me.ToolStripButton9.Name = "ToolStripButton9"
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "Status", True))
        Me.StatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.StatusComboBox, "StatusComboBox")
        Me.StatusComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {resources.GetString("StatusComboBox.Items"), resources.GetString("StatusComboBox.Items1"), resources.GetString("StatusComboBox.Items2"), resources.GetString("StatusComboBox.Items3"), resources.GetString("StatusComboBox.Items4"), resources.GetString("StatusComboBox.Items5")})
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.TabStop = False
        '
        'CustomerIDTextBox
        '
        Me.CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "CustomerID", True))
        resources.ApplyResources(Me.CustomerIDTextBox, "CustomerIDTextBox")
        Me.CustomerIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CustomerIDTextBox.Name = "CustomerIDTextBox"
        Me.CustomerIDTextBox.TabStop = False
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "OrderID", True))
        resources.ApplyResources(Me.OrderIDTextBox, "OrderIDTextBox")
        Me.OrderIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        Me.OrderIDTextBox.TabStop = False
        '
        'AlbaranIDTextBox
        '
        Me.AlbaranIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "AlbaranID", True))
        resources.ApplyResources(Me.AlbaranIDTextBox, "AlbaranIDTextBox")
        Me.AlbaranIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AlbaranIDTextBox.Name = "AlbaranIDTextBox"
        Me.AlbaranIDTextBox.TabStop = False
        '
        'FacturaIDTextBox
        '
        Me.FacturaIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PurchaseBindingSource, "FacturaID", True))
        resources.ApplyResources(Me.FacturaIDTextBox, "FacturaIDTextBox")
        Me.FacturaIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaIDTextBox.Name = "FacturaIDTextBox"
        Me.FacturaIDTextBox.TabStop = False
        '
        'PanelPay
        '
        resources.ApplyResources(Me.PanelPay, "PanelPay")
        Me.PanelPay.BackColor = System.Drawing.SystemColors.Info
        Me.PanelPay.BackgroundImage = My.Resources.Resources.dialog_center
        Me.PanelPay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelPay.Controls.Add(Me.ButtonPayOk)
        Me.PanelPay.Controls.Add(Me.ButtonPayCancel)
        Me.PanelPay.Controls.Add(Me.Panel4)
        Me.PanelPay.Controls.Add(Me.Label1)
        Me.PanelPay.Name = "PanelPay"
        '
        'ButtonPayOk
        '
        Me.ButtonPayOk.BackColor = System.Drawing.SystemColors.InactiveBorder
        resources.ApplyResources(Me.ButtonPayOk, "ButtonPayOk")
        Me.ButtonPayOk.ForeColor = System.Drawing.Color.Chocolate
        Me.ButtonPayOk.Name = "ButtonPayOk"
        Me.ButtonPayOk.UseVisualStyleBackColor = False
        '
        'ButtonPayCancel
        '
        Me.ButtonPayCancel.BackColor = System.Drawing.SystemColors.InactiveBorder
        resources.ApplyResources(Me.ButtonPayCancel, "ButtonPayCancel")
        Me.ButtonPayCancel.ForeColor = System.Drawing.Color.Chocolate
        Me.ButtonPayCancel.Name = "ButtonPayCancel"
        Me.ButtonPayCancel.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.CheckBoxPrn)
        Me.Panel4.Controls.Add(Me.CheckBoxFactura)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.TextBoxTotal)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'CheckBoxPrn
        '
        resources.ApplyResources(Me.CheckBoxPrn, "CheckBoxPrn")
        Me.CheckBoxPrn.Name = "CheckBoxPrn"
        Me.CheckBoxPrn.UseVisualStyleBackColor = True
        '
        'CheckBoxFactura
        '
        resources.ApplyResources(Me.CheckBoxFactura, "CheckBoxFactura")
        Me.CheckBoxFactura.Name = "CheckBoxFactura"
        Me.CheckBoxFactura.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TextBoxTotal
        '
        resources.ApplyResources(Me.TextBoxTotal, "TextBoxTotal")
        Me.TextBoxTotal.Name = "TextBoxTotal"
        Me.TextBoxTotal.ReadOnly = True
        Me.TextBoxTotal.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        '
        'TimerSaveP
        '
        Me.TimerSaveP.Interval = 5
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'CustomersNameTableAdapter
        '
        Me.CustomersNameTableAdapter.ClearBeforeFill = True
        '
        'PurchaseTableAdapter
        '
        Me.PurchaseTableAdapter.ClearBeforeFill = True
        '
        'Purchase_DetailsTableAdapter
        '
        Me.Purchase_DetailsTableAdapter.ClearBeforeFill = True
        '
        'Purchase_Qry_TotalTableAdapter
        '
        Me.Purchase_Qry_TotalTableAdapter.ClearBeforeFill = True
        '
        'Button12
        '
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'BarcodeDataSet
        '
        Me.BarcodeDataSet.DataSetName = "barcodeDataSet"
        Me.BarcodeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarcodeBindingSource
        '
        Me.BarcodeBindingSource.DataMember = "Barcode"
        Me.BarcodeBindingSource.DataSource = Me.BarcodeDataSet
        '
        'BarcodeTableAdapter
        '
        Me.BarcodeTableAdapter.ClearBeforeFill = True
        '
        'FormPurchase
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackgroundImage = My.Resources.Resources.title2
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.PanelTitle)
        Me.Controls.Add(Me.PanelPay)
        Me.Controls.Add(Me.StatusStripOrders)
        Me.Controls.Add(Me.OPOSPOSPrinter1)
        Me.Controls.Add(Me.PanelFuncion)
        Me.Controls.Add(Me.PanelOrders)
        Me.KeyPreview = True
        Me.Name = "FormPurchase"
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorProduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorProduct.ResumeLayout(False)
        Me.BindingNavigatorProduct.PerformLayout()
        Me.PanelOrders.ResumeLayout(False)
        Me.PanelOrders.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.PurchaseDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControInput.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFuncion.ResumeLayout(False)
        Me.ContextMenuStripBarCode.ResumeLayout(False)
        CType(Me.Purchase_Qry_TotalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseQryTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OPOSPOSPrinter1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStripOrders.ResumeLayout(False)
        Me.StatusStripOrders.PerformLayout()
        Me.PanelTitle.ResumeLayout(False)
        Me.PanelTitle.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OPOSCashDrawer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PurchaseBindingNavigator.ResumeLayout(False)
        Me.PurchaseBindingNavigator.PerformLayout()
        Me.PanelPay.ResumeLayout(False)
        Me.PanelPay.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.BarcodeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarcodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
