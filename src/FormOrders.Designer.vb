Partial Class FormOrders
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrders))
        Dim DataGridViewCellStyle256 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet
        Me.UnitPriceTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBoxBarcode = New System.Windows.Forms.TextBox
        Me.UnitPriceTextBox2 = New System.Windows.Forms.TextBox
        Me.TaxTextBox = New System.Windows.Forms.TextBox
        Me.MarketingNOTextBox = New System.Windows.Forms.TextBox
        Me.DiscountTextBox = New System.Windows.Forms.TextBox
        Me.UnitsInStockTextBox = New System.Windows.Forms.TextBox
        Me.TextBoxProductID = New System.Windows.Forms.TextBox
        Me.VouchersTextBox = New System.Windows.Forms.TextBox
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.PanelPay = New System.Windows.Forms.Panel
        Me.ButtonPayOk = New System.Windows.Forms.Button
        Me.ButtonPayCancel = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.CheckBoxFACTURA = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.VipDiscountTextBox = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBoxVipDtoTotal = New System.Windows.Forms.TextBox
        Me.PanelA4 = New System.Windows.Forms.Panel
        Me.CheckBoxA4Ped = New System.Windows.Forms.RadioButton
        Me.CheckBoxA4Fac = New System.Windows.Forms.RadioButton
        Me.CheckBoxA4Alb = New System.Windows.Forms.RadioButton
        Me.CheckBoxPrnA4 = New System.Windows.Forms.CheckBox
        Me.TextBoxDtoTotal = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBoxVISA = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxTTOTAL = New System.Windows.Forms.TextBox
        Me.RadioButtonVouchers = New System.Windows.Forms.RadioButton
        Me.TextBoxOthers = New System.Windows.Forms.TextBox
        Me.TextBoxChange = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.RadioButtonOthers = New System.Windows.Forms.RadioButton
        Me.RadioButtonVISA = New System.Windows.Forms.RadioButton
        Me.RadioButtonCash = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxPay = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxTotal = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SubtotalLabel1 = New System.Windows.Forms.Label
        Me.TextBoxRemark = New System.Windows.Forms.TextBox
        Me.QuantityTotalLabel1 = New System.Windows.Forms.Label
        Me.Order_DetailsDataGridView = New System.Windows.Forms.DataGridView
        Me.Order_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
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
        Me.SaveTwo = New System.Windows.Forms.ToolStripButton
        Me.CustomersNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelFuncion = New System.Windows.Forms.Panel
        Me.ButtonCajon = New System.Windows.Forms.Button
        Me.ButtonMenu = New System.Windows.Forms.Button
        Me.ButtonRemove = New System.Windows.Forms.Button
        Me.OPOSPOSPrinter1 = New AxOposPOSPrinter_1_9_Lib.AxOPOSPOSPrinter
        Me.ButtonPrintF = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.Order_Qry_TotalDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Order_Qry_TotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonPrintAuto = New System.Windows.Forms.Button
        Me.ButtonReturn = New System.Windows.Forms.Button
        Me.ButtonCustomer = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OrderDetailsProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStripOrders = New System.Windows.Forms.StatusStrip
        Me.MsgToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelOrders = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelPrn = New System.Windows.Forms.ToolStripStatusLabel
        Me.TimerFindCustomer = New System.Windows.Forms.Timer(Me.components)
        Me.PanelTitle = New System.Windows.Forms.Panel
        Me.CheckBoxPrice = New System.Windows.Forms.CheckBox
        Me.PanelCtotal = New System.Windows.Forms.Panel
        Me.DateTimePickerRequiredDate = New System.Windows.Forms.DateTimePicker
        Me.CusDiscountTextBox = New System.Windows.Forms.TextBox
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OPOSCashDrawer1 = New AxOposCashDrawer_1_9_Lib.AxOPOSCashDrawer
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox
        Me.ConsumerOnOrderTextBox = New System.Windows.Forms.TextBox
        Me.ComboBoxDiscunt = New System.Windows.Forms.ComboBox
        Me.TextBoxDiscunt = New System.Windows.Forms.TextBox
        Me.TextBoxEmploye = New System.Windows.Forms.TextBox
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
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.StatusComboBox = New System.Windows.Forms.ComboBox
        Me.CustomerIDTextBox = New System.Windows.Forms.TextBox
        Me.OrderIDTextBox = New System.Windows.Forms.TextBox
        Me.AlbaranIDTextBox = New System.Windows.Forms.TextBox
        Me.FacturaIDTextBox = New System.Windows.Forms.TextBox
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.Button10 = New System.Windows.Forms.Button
        Me.ButtonTFac = New System.Windows.Forms.Button
        Me.VouchersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_Subtotals_DayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.OrdersTableAdapter
        Me.Order_DetailsTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_DetailsTableAdapter
        Me.ProductsTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.ProductsTableAdapter
        Me.Order_Subtotals_Day_FTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_FTableAdapter
        Me.Order_Subtotals_DayTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_DayTableAdapter
        Me.VouchersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.VouchersTableAdapter
        Me.Order_Qry_TotalTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Qry_TotalTableAdapter
        Me.CustomersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.CustomersTableAdapter
        Me.CustomersNameTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.CustomersNameTableAdapter
        Me.Discount_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Total_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalOriginal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductName_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Discount100 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitPrice_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Quantity_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID_Orders = New System.Windows.Forms.DataGridViewTextBoxColumn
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
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorProduct.SuspendLayout()
        Me.PanelOrders.SuspendLayout()
        Me.PanelPay.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelA4.SuspendLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControInput.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.CustomersNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelFuncion.SuspendLayout()
        CType(Me.OPOSPOSPrinter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Qry_TotalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Qry_TotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDetailsProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStripOrders.SuspendLayout()
        Me.PanelTitle.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OPOSCashDrawer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        CType(Me.VouchersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Subtotals_DayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        SubtotalLabel.Name = "SubtotalLabel"
        '
        'QuantityTotalLabel
        '
        resources.ApplyResources(QuantityTotalLabel, "QuantityTotalLabel")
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
        Me.UnitPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice", True))
        resources.ApplyResources(Me.UnitPriceTextBox, "UnitPriceTextBox")
        Me.UnitPriceTextBox.Name = "UnitPriceTextBox"
        Me.UnitPriceTextBox.TabStop = False
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.TextBoxBarcode)
        Me.Panel1.Controls.Add(Me.UnitPriceTextBox2)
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
        'TextBoxBarcode
        '
        Me.TextBoxBarcode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "BarCode", True))
        resources.ApplyResources(Me.TextBoxBarcode, "TextBoxBarcode")
        Me.TextBoxBarcode.Name = "TextBoxBarcode"
        Me.TextBoxBarcode.TabStop = False
        '
        'UnitPriceTextBox2
        '
        Me.UnitPriceTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice2", True))
        resources.ApplyResources(Me.UnitPriceTextBox2, "UnitPriceTextBox2")
        Me.UnitPriceTextBox2.Name = "UnitPriceTextBox2"
        Me.UnitPriceTextBox2.TabStop = False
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
        Me.VouchersTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "VouchersID", True))
        resources.ApplyResources(Me.VouchersTextBox, "VouchersTextBox")
        Me.VouchersTextBox.Name = "VouchersTextBox"
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.NorthwindDataSet
        '
        'UserCodeTextBox
        '
        Me.UserCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UserCode", True))
        resources.ApplyResources(Me.UserCodeTextBox, "UserCodeTextBox")
        Me.UserCodeTextBox.Name = "UserCodeTextBox"
        '
        'OrderDateTextBox
        '
        Me.OrderDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderDate", True))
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
        Me.PayModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "PayMode", True))
        resources.ApplyResources(Me.PayModeTextBox, "PayModeTextBox")
        Me.PayModeTextBox.Name = "PayModeTextBox"
        '
        'FinalTextBox
        '
        Me.FinalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Final", True))
        resources.ApplyResources(Me.FinalTextBox, "FinalTextBox")
        Me.FinalTextBox.Name = "FinalTextBox"
        '
        'DelTextBox
        '
        Me.DelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Del", True))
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
        Me.PanelOrders.Controls.Add(Me.PanelPay)
        Me.PanelOrders.Controls.Add(Me.SubtotalLabel1)
        Me.PanelOrders.Controls.Add(Me.TextBoxRemark)
        Me.PanelOrders.Controls.Add(Me.Panel1)
        Me.PanelOrders.Controls.Add(QuantityTotalLabel)
        Me.PanelOrders.Controls.Add(Me.QuantityTotalLabel1)
        Me.PanelOrders.Controls.Add(SubtotalLabel)
        Me.PanelOrders.Controls.Add(Me.Order_DetailsDataGridView)
        Me.PanelOrders.Controls.Add(Me.TabControInput)
        Me.PanelOrders.Name = "PanelOrders"
        '
        'PanelPay
        '
        resources.ApplyResources(Me.PanelPay, "PanelPay")
        Me.PanelPay.BackColor = System.Drawing.SystemColors.Info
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
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.CheckBoxFACTURA)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.PanelA4)
        Me.Panel4.Controls.Add(Me.CheckBoxPrnA4)
        Me.Panel4.Controls.Add(Me.TextBoxDtoTotal)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.TextBoxVISA)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.TextBoxTTOTAL)
        Me.Panel4.Controls.Add(Me.RadioButtonVouchers)
        Me.Panel4.Controls.Add(Me.TextBoxOthers)
        Me.Panel4.Controls.Add(Me.TextBoxChange)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.RadioButtonOthers)
        Me.Panel4.Controls.Add(Me.RadioButtonVISA)
        Me.Panel4.Controls.Add(Me.RadioButtonCash)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.TextBoxPay)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.TextBoxTotal)
        Me.Panel4.Name = "Panel4"
        '
        'CheckBoxFACTURA
        '
        resources.ApplyResources(Me.CheckBoxFACTURA, "CheckBoxFACTURA")
        Me.CheckBoxFACTURA.Name = "CheckBoxFACTURA"
        Me.CheckBoxFACTURA.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.VipDiscountTextBox)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.TextBoxVipDtoTotal)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'VipDiscountTextBox
        '
        Me.VipDiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Discount", True))
        resources.ApplyResources(Me.VipDiscountTextBox, "VipDiscountTextBox")
        Me.VipDiscountTextBox.ForeColor = System.Drawing.Color.Red
        Me.VipDiscountTextBox.Name = "VipDiscountTextBox"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'TextBoxVipDtoTotal
        '
        resources.ApplyResources(Me.TextBoxVipDtoTotal, "TextBoxVipDtoTotal")
        Me.TextBoxVipDtoTotal.ForeColor = System.Drawing.Color.Red
        Me.TextBoxVipDtoTotal.Name = "TextBoxVipDtoTotal"
        '
        'PanelA4
        '
        Me.PanelA4.Controls.Add(Me.CheckBoxA4Ped)
        Me.PanelA4.Controls.Add(Me.CheckBoxA4Fac)
        Me.PanelA4.Controls.Add(Me.CheckBoxA4Alb)
        resources.ApplyResources(Me.PanelA4, "PanelA4")
        Me.PanelA4.Name = "PanelA4"
        '
        'CheckBoxA4Ped
        '
        resources.ApplyResources(Me.CheckBoxA4Ped, "CheckBoxA4Ped")
        Me.CheckBoxA4Ped.Name = "CheckBoxA4Ped"
        Me.CheckBoxA4Ped.UseVisualStyleBackColor = True
        '
        'CheckBoxA4Fac
        '
        resources.ApplyResources(Me.CheckBoxA4Fac, "CheckBoxA4Fac")
        Me.CheckBoxA4Fac.Name = "CheckBoxA4Fac"
        Me.CheckBoxA4Fac.UseVisualStyleBackColor = True
        '
        'CheckBoxA4Alb
        '
        resources.ApplyResources(Me.CheckBoxA4Alb, "CheckBoxA4Alb")
        Me.CheckBoxA4Alb.Checked = True
        Me.CheckBoxA4Alb.Name = "CheckBoxA4Alb"
        Me.CheckBoxA4Alb.TabStop = True
        Me.CheckBoxA4Alb.UseVisualStyleBackColor = True
        '
        'CheckBoxPrnA4
        '
        resources.ApplyResources(Me.CheckBoxPrnA4, "CheckBoxPrnA4")
        Me.CheckBoxPrnA4.Checked = True
        Me.CheckBoxPrnA4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrnA4.Name = "CheckBoxPrnA4"
        Me.CheckBoxPrnA4.UseVisualStyleBackColor = True
        '
        'TextBoxDtoTotal
        '
        Me.TextBoxDtoTotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipName", True))
        resources.ApplyResources(Me.TextBoxDtoTotal, "TextBoxDtoTotal")
        Me.TextBoxDtoTotal.ForeColor = System.Drawing.Color.Red
        Me.TextBoxDtoTotal.Name = "TextBoxDtoTotal"
        Me.TextBoxDtoTotal.ReadOnly = True
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'TextBoxVISA
        '
        resources.ApplyResources(Me.TextBoxVISA, "TextBoxVISA")
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.TabStop = False
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'TextBoxTTOTAL
        '
        resources.ApplyResources(Me.TextBoxTTOTAL, "TextBoxTTOTAL")
        Me.TextBoxTTOTAL.Name = "TextBoxTTOTAL"
        Me.TextBoxTTOTAL.ReadOnly = True
        Me.TextBoxTTOTAL.TabStop = False
        '
        'RadioButtonVouchers
        '
        resources.ApplyResources(Me.RadioButtonVouchers, "RadioButtonVouchers")
        Me.RadioButtonVouchers.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonVouchers.Name = "RadioButtonVouchers"
        Me.RadioButtonVouchers.TabStop = True
        Me.RadioButtonVouchers.UseVisualStyleBackColor = True
        '
        'TextBoxOthers
        '
        resources.ApplyResources(Me.TextBoxOthers, "TextBoxOthers")
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.ReadOnly = True
        Me.TextBoxOthers.TabStop = False
        '
        'TextBoxChange
        '
        resources.ApplyResources(Me.TextBoxChange, "TextBoxChange")
        Me.TextBoxChange.Name = "TextBoxChange"
        Me.TextBoxChange.ReadOnly = True
        Me.TextBoxChange.TabStop = False
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'RadioButtonOthers
        '
        resources.ApplyResources(Me.RadioButtonOthers, "RadioButtonOthers")
        Me.RadioButtonOthers.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonOthers.Name = "RadioButtonOthers"
        Me.RadioButtonOthers.TabStop = True
        Me.RadioButtonOthers.UseVisualStyleBackColor = True
        '
        'RadioButtonVISA
        '
        resources.ApplyResources(Me.RadioButtonVISA, "RadioButtonVISA")
        Me.RadioButtonVISA.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonVISA.Name = "RadioButtonVISA"
        Me.RadioButtonVISA.TabStop = True
        Me.RadioButtonVISA.UseVisualStyleBackColor = True
        '
        'RadioButtonCash
        '
        resources.ApplyResources(Me.RadioButtonCash, "RadioButtonCash")
        Me.RadioButtonCash.Checked = True
        Me.RadioButtonCash.ForeColor = System.Drawing.Color.Blue
        Me.RadioButtonCash.Name = "RadioButtonCash"
        Me.RadioButtonCash.TabStop = True
        Me.RadioButtonCash.UseVisualStyleBackColor = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'TextBoxPay
        '
        resources.ApplyResources(Me.TextBoxPay, "TextBoxPay")
        Me.TextBoxPay.Name = "TextBoxPay"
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
        'SubtotalLabel1
        '
        resources.ApplyResources(Me.SubtotalLabel1, "SubtotalLabel1")
        Me.SubtotalLabel1.Name = "SubtotalLabel1"
        '
        'TextBoxRemark
        '
        Me.TextBoxRemark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Remark", True))
        resources.ApplyResources(Me.TextBoxRemark, "TextBoxRemark")
        Me.TextBoxRemark.Name = "TextBoxRemark"
        '
        'QuantityTotalLabel1
        '
        resources.ApplyResources(Me.QuantityTotalLabel1, "QuantityTotalLabel1")
        Me.QuantityTotalLabel1.Name = "QuantityTotalLabel1"
        '
        'Order_DetailsDataGridView
        '
        Me.Order_DetailsDataGridView.AllowUserToOrderColumns = True
        resources.ApplyResources(Me.Order_DetailsDataGridView, "Order_DetailsDataGridView")
        Me.Order_DetailsDataGridView.AutoGenerateColumns = False
        Me.Order_DetailsDataGridView.BackgroundColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle256.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle256.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle256.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle256.Format = "N2"
        DataGridViewCellStyle256.NullValue = "0.00"
        DataGridViewCellStyle256.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle256.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle256.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Order_DetailsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle256
        Me.Order_DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID_Orders, Me.BarCode, Me.ProductID, Me.Quantity_Orders, Me.UnitPrice_Orders, Me.Discount100, Me.ProductName_Orders, Me.Tax, Me.TotalOriginal, Me.Total_Orders, Me.OrderID_Orders, Me.Discount_Orders})
        Me.Order_DetailsDataGridView.DataSource = Me.Order_DetailsBindingSource
        Me.Order_DetailsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.Order_DetailsDataGridView.MultiSelect = False
        Me.Order_DetailsDataGridView.Name = "Order_DetailsDataGridView"
        Me.Order_DetailsDataGridView.RowTemplate.Height = 23
        '
        'Order_DetailsBindingSource
        '
        Me.Order_DetailsBindingSource.DataMember = "OrdersOrder Details"
        Me.Order_DetailsBindingSource.DataSource = Me.OrdersBindingSource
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
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.ToolStripButton2
        Me.BindingNavigator1.BindingSource = Me.Order_DetailsBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel1
        Me.BindingNavigator1.DeleteItem = Me.ToolStripButton3
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator3, Me.ToolStripButton2, Me.ToolStripButton3, Me.SaveTwo})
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
        'SaveTwo
        '
        Me.SaveTwo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.SaveTwo, "SaveTwo")
        Me.SaveTwo.Name = "SaveTwo"
        '
        'CustomersNameBindingSource
        '
        Me.CustomersNameBindingSource.DataMember = "Orders2Customers"
        Me.CustomersNameBindingSource.DataSource = Me.OrdersBindingSource
        '
        'PanelFuncion
        '
        resources.ApplyResources(Me.PanelFuncion, "PanelFuncion")
        Me.PanelFuncion.BackColor = System.Drawing.Color.Transparent
        Me.PanelFuncion.Controls.Add(Me.ButtonCajon)
        Me.PanelFuncion.Controls.Add(Me.ButtonMenu)
        Me.PanelFuncion.Controls.Add(Me.ButtonRemove)
        Me.PanelFuncion.Controls.Add(Me.OPOSPOSPrinter1)
        Me.PanelFuncion.Controls.Add(Me.ButtonPrintF)
        Me.PanelFuncion.Controls.Add(Me.ButtonSave)
        Me.PanelFuncion.Controls.Add(Me.Order_Qry_TotalDataGridView)
        Me.PanelFuncion.Controls.Add(Me.ButtonPrintAuto)
        Me.PanelFuncion.Controls.Add(Me.ButtonReturn)
        Me.PanelFuncion.Controls.Add(Me.ButtonCustomer)
        Me.PanelFuncion.Controls.Add(Me.ButtonClose)
        Me.PanelFuncion.Name = "PanelFuncion"
        '
        'ButtonCajon
        '
        resources.ApplyResources(Me.ButtonCajon, "ButtonCajon")
        Me.ButtonCajon.Name = "ButtonCajon"
        Me.ButtonCajon.UseVisualStyleBackColor = True
        '
        'ButtonMenu
        '
        resources.ApplyResources(Me.ButtonMenu, "ButtonMenu")
        Me.ButtonMenu.Image = Global.EVLEDOR.My.Resources.Resources.Find
        Me.ButtonMenu.Name = "ButtonMenu"
        Me.ButtonMenu.UseVisualStyleBackColor = True
        '
        'ButtonRemove
        '
        resources.ApplyResources(Me.ButtonRemove, "ButtonRemove")
        Me.ButtonRemove.Name = "ButtonRemove"
        Me.ButtonRemove.UseVisualStyleBackColor = True
        '
        'OPOSPOSPrinter1
        '
        resources.ApplyResources(Me.OPOSPOSPrinter1, "OPOSPOSPrinter1")
        Me.OPOSPOSPrinter1.Name = "OPOSPOSPrinter1"
        Me.OPOSPOSPrinter1.OcxState = CType(resources.GetObject("OPOSPOSPrinter1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'ButtonPrintF
        '
        resources.ApplyResources(Me.ButtonPrintF, "ButtonPrintF")
        Me.ButtonPrintF.Name = "ButtonPrintF"
        Me.ButtonPrintF.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'Order_Qry_TotalDataGridView
        '
        Me.Order_Qry_TotalDataGridView.AutoGenerateColumns = False
        Me.Order_Qry_TotalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.QuantityTotal, Me.DataGridViewTextBoxColumn27, Me.ProductID9, Me.DataGridViewTextBoxColumn29})
        Me.Order_Qry_TotalDataGridView.DataSource = Me.Order_Qry_TotalBindingSource
        resources.ApplyResources(Me.Order_Qry_TotalDataGridView, "Order_Qry_TotalDataGridView")
        Me.Order_Qry_TotalDataGridView.Name = "Order_Qry_TotalDataGridView"
        Me.Order_Qry_TotalDataGridView.RowTemplate.Height = 23
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "OrderID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn25, "DataGridViewTextBoxColumn25")
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'QuantityTotal
        '
        Me.QuantityTotal.DataPropertyName = "QuantityTotal"
        resources.ApplyResources(Me.QuantityTotal, "QuantityTotal")
        Me.QuantityTotal.Name = "QuantityTotal"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn27, "DataGridViewTextBoxColumn27")
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'ProductID9
        '
        Me.ProductID9.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID9, "ProductID9")
        Me.ProductID9.Name = "ProductID9"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Status"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn29, "DataGridViewTextBoxColumn29")
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'Order_Qry_TotalBindingSource
        '
        Me.Order_Qry_TotalBindingSource.DataMember = "Orders_Order Qry Total"
        Me.Order_Qry_TotalBindingSource.DataSource = Me.OrdersBindingSource
        '
        'ButtonPrintAuto
        '
        resources.ApplyResources(Me.ButtonPrintAuto, "ButtonPrintAuto")
        Me.ButtonPrintAuto.Name = "ButtonPrintAuto"
        Me.ButtonPrintAuto.UseVisualStyleBackColor = True
        '
        'ButtonReturn
        '
        resources.ApplyResources(Me.ButtonReturn, "ButtonReturn")
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.UseVisualStyleBackColor = True
        '
        'ButtonCustomer
        '
        resources.ApplyResources(Me.ButtonCustomer, "ButtonCustomer")
        Me.ButtonCustomer.Name = "ButtonCustomer"
        Me.ButtonCustomer.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.Image = Global.EVLEDOR.My.Resources.Resources.printer
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'OrderDetailsProductsBindingSource
        '
        Me.OrderDetailsProductsBindingSource.DataMember = "Order Details_Products"
        Me.OrderDetailsProductsBindingSource.DataSource = Me.Order_DetailsBindingSource
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'StatusStripOrders
        '
        Me.StatusStripOrders.BackColor = System.Drawing.Color.Transparent
        Me.StatusStripOrders.BackgroundImage = Global.EVLEDOR.My.Resources.Resources.Button_sivila
        resources.ApplyResources(Me.StatusStripOrders, "StatusStripOrders")
        Me.StatusStripOrders.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MsgToolStripStatusLabel, Me.ToolStripStatusLabelOrders, Me.ToolStripStatusLabelPrn})
        Me.StatusStripOrders.Name = "StatusStripOrders"
        '
        'MsgToolStripStatusLabel
        '
        Me.MsgToolStripStatusLabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.MsgToolStripStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.MsgToolStripStatusLabel.Name = "MsgToolStripStatusLabel"
        resources.ApplyResources(Me.MsgToolStripStatusLabel, "MsgToolStripStatusLabel")
        '
        'ToolStripStatusLabelOrders
        '
        Me.ToolStripStatusLabelOrders.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelOrders.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabelOrders.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabelOrders.Name = "ToolStripStatusLabelOrders"
        resources.ApplyResources(Me.ToolStripStatusLabelOrders, "ToolStripStatusLabelOrders")
        '
        'ToolStripStatusLabelPrn
        '
        Me.ToolStripStatusLabelPrn.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelPrn.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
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
        Me.PanelTitle.Controls.Add(Me.CheckBoxPrice)
        Me.PanelTitle.Controls.Add(Me.PanelCtotal)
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
        Me.PanelTitle.Controls.Add(Me.OrdersBindingNavigator)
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
        Me.PanelTitle.Controls.Add(Me.BindingNavigator1)
        Me.PanelTitle.Name = "PanelTitle"
        '
        'CheckBoxPrice
        '
        resources.ApplyResources(Me.CheckBoxPrice, "CheckBoxPrice")
        Me.CheckBoxPrice.Name = "CheckBoxPrice"
        Me.CheckBoxPrice.UseVisualStyleBackColor = True
        '
        'PanelCtotal
        '
        resources.ApplyResources(Me.PanelCtotal, "PanelCtotal")
        Me.PanelCtotal.Name = "PanelCtotal"
        '
        'DateTimePickerRequiredDate
        '
        Me.DateTimePickerRequiredDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdersBindingSource, "RequiredDate", True))
        Me.DateTimePickerRequiredDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePickerRequiredDate, "DateTimePickerRequiredDate")
        Me.DateTimePickerRequiredDate.Name = "DateTimePickerRequiredDate"
        Me.DateTimePickerRequiredDate.Value = New Date(2007, 4, 29, 0, 0, 0, 0)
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
        Me.ConsumerOnOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ConsumerOnOrder", True))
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
        Me.TextBoxEmploye.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Employe", True))
        resources.ApplyResources(Me.TextBoxEmploye, "TextBoxEmploye")
        Me.TextBoxEmploye.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxEmploye.Name = "TextBoxEmploye"
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OrdersBindingNavigator.BindingSource = Me.OrdersBindingSource
        Me.OrdersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OrdersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        resources.ApplyResources(Me.OrdersBindingNavigator, "OrdersBindingNavigator")
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OrdersBindingNavigatorSaveItem, Me.ToolStripButton9})
        Me.OrdersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OrdersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OrdersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OrdersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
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
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Status", True))
        Me.StatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.StatusComboBox, "StatusComboBox")
        Me.StatusComboBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {resources.GetString("StatusComboBox.Items"), resources.GetString("StatusComboBox.Items1"), resources.GetString("StatusComboBox.Items2"), resources.GetString("StatusComboBox.Items3"), resources.GetString("StatusComboBox.Items4")})
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.TabStop = False
        '
        'CustomerIDTextBox
        '
        Me.CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "CustomerID", True))
        resources.ApplyResources(Me.CustomerIDTextBox, "CustomerIDTextBox")
        Me.CustomerIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CustomerIDTextBox.Name = "CustomerIDTextBox"
        Me.CustomerIDTextBox.TabStop = False
        '
        'OrderIDTextBox
        '
        Me.OrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "OrderID", True))
        resources.ApplyResources(Me.OrderIDTextBox, "OrderIDTextBox")
        Me.OrderIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OrderIDTextBox.Name = "OrderIDTextBox"
        Me.OrderIDTextBox.TabStop = False
        '
        'AlbaranIDTextBox
        '
        Me.AlbaranIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "AlbaranID", True))
        resources.ApplyResources(Me.AlbaranIDTextBox, "AlbaranIDTextBox")
        Me.AlbaranIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AlbaranIDTextBox.Name = "AlbaranIDTextBox"
        Me.AlbaranIDTextBox.TabStop = False
        '
        'FacturaIDTextBox
        '
        Me.FacturaIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "FacturaID", True))
        resources.ApplyResources(Me.FacturaIDTextBox, "FacturaIDTextBox")
        Me.FacturaIDTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FacturaIDTextBox.Name = "FacturaIDTextBox"
        Me.FacturaIDTextBox.TabStop = False
        '
        'Button10
        '
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'ButtonTFac
        '
        resources.ApplyResources(Me.ButtonTFac, "ButtonTFac")
        Me.ButtonTFac.Name = "ButtonTFac"
        Me.ButtonTFac.UseVisualStyleBackColor = True
        '
        'VouchersBindingSource
        '
        Me.VouchersBindingSource.DataMember = "Vouchers"
        Me.VouchersBindingSource.DataSource = Me.NorthwindDataSet
        '
        'Order_Subtotals_DayBindingSource
        '
        Me.Order_Subtotals_DayBindingSource.DataMember = "Order Subtotals Day"
        Me.Order_Subtotals_DayBindingSource.DataSource = Me.NorthwindDataSet
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'Order_DetailsTableAdapter
        '
        Me.Order_DetailsTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_Day_FTableAdapter
        '
        Me.Order_Subtotals_Day_FTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_DayTableAdapter
        '
        Me.Order_Subtotals_DayTableAdapter.ClearBeforeFill = True
        '
        'VouchersTableAdapter
        '
        Me.VouchersTableAdapter.ClearBeforeFill = True
        '
        'Order_Qry_TotalTableAdapter
        '
        Me.Order_Qry_TotalTableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'CustomersNameTableAdapter
        '
        Me.CustomersNameTableAdapter.ClearBeforeFill = True
        '
        'Discount_Orders
        '
        Me.Discount_Orders.DataPropertyName = "Discount"
        Me.Discount_Orders.FillWeight = 71.23387!
        resources.ApplyResources(Me.Discount_Orders, "Discount_Orders")
        Me.Discount_Orders.Name = "Discount_Orders"
        '
        'OrderID_Orders
        '
        Me.OrderID_Orders.DataPropertyName = "OrderID"
        resources.ApplyResources(Me.OrderID_Orders, "OrderID_Orders")
        Me.OrderID_Orders.Name = "OrderID_Orders"
        '
        'Total_Orders
        '
        resources.ApplyResources(Me.Total_Orders, "Total_Orders")
        Me.Total_Orders.Name = "Total_Orders"
        Me.Total_Orders.ReadOnly = True
        '
        'TotalOriginal
        '
        resources.ApplyResources(Me.TotalOriginal, "TotalOriginal")
        Me.TotalOriginal.Name = "TotalOriginal"
        Me.TotalOriginal.ReadOnly = True
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        resources.ApplyResources(Me.Tax, "Tax")
        Me.Tax.Name = "Tax"
        Me.Tax.ReadOnly = True
        '
        'ProductName_Orders
        '
        Me.ProductName_Orders.DataPropertyName = "ProductName"
        Me.ProductName_Orders.FillWeight = 166.9544!
        resources.ApplyResources(Me.ProductName_Orders, "ProductName_Orders")
        Me.ProductName_Orders.Name = "ProductName_Orders"
        '
        'Discount100
        '
        resources.ApplyResources(Me.Discount100, "Discount100")
        Me.Discount100.Name = "Discount100"
        '
        'UnitPrice_Orders
        '
        Me.UnitPrice_Orders.DataPropertyName = "UnitPrice"
        Me.UnitPrice_Orders.FillWeight = 88.2694!
        resources.ApplyResources(Me.UnitPrice_Orders, "UnitPrice_Orders")
        Me.UnitPrice_Orders.Name = "UnitPrice_Orders"
        '
        'Quantity_Orders
        '
        Me.Quantity_Orders.DataPropertyName = "Quantity"
        Me.Quantity_Orders.FillWeight = 87.33543!
        resources.ApplyResources(Me.Quantity_Orders, "Quantity_Orders")
        Me.Quantity_Orders.Name = "Quantity_Orders"
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        '
        'BarCode
        '
        resources.ApplyResources(Me.BarCode, "BarCode")
        Me.BarCode.Name = "BarCode"
        '
        'ProductID_Orders
        '
        Me.ProductID_Orders.DataPropertyName = "UserCode"
        Me.ProductID_Orders.FillWeight = 86.20689!
        Me.ProductID_Orders.Frozen = True
        resources.ApplyResources(Me.ProductID_Orders, "ProductID_Orders")
        Me.ProductID_Orders.Name = "ProductID_Orders"
        '
        'FormOrders
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackgroundImage = Global.EVLEDOR.My.Resources.Resources.title2
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.PanelTitle)
        Me.Controls.Add(Me.ButtonTFac)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.StatusStripOrders)
        Me.Controls.Add(Me.PanelFuncion)
        Me.Controls.Add(Me.PanelOrders)
        Me.KeyPreview = True
        Me.Name = "FormOrders"
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorProduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorProduct.ResumeLayout(False)
        Me.BindingNavigatorProduct.PerformLayout()
        Me.PanelOrders.ResumeLayout(False)
        Me.PanelOrders.PerformLayout()
        Me.PanelPay.ResumeLayout(False)
        Me.PanelPay.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.PanelA4.ResumeLayout(False)
        Me.PanelA4.PerformLayout()
        CType(Me.Order_DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControInput.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.CustomersNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFuncion.ResumeLayout(False)
        CType(Me.OPOSPOSPrinter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Qry_TotalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Qry_TotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDetailsProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStripOrders.ResumeLayout(False)
        Me.StatusStripOrders.PerformLayout()
        Me.PanelTitle.ResumeLayout(False)
        Me.PanelTitle.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OPOSCashDrawer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        CType(Me.VouchersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Subtotals_DayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
