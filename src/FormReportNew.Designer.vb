Partial Class FormReportNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim StatusLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim SubTotaltotalLabel As System.Windows.Forms.Label
        Dim CashtotalLabel As System.Windows.Forms.Label
        Dim VISAtotalLabel As System.Windows.Forms.Label
        Dim PayOtherstotalLabel As System.Windows.Forms.Label
        Dim VoucherstotalLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReportNew))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxFacNO = New System.Windows.Forms.TextBox()
        Me.ButtonDelNoFac = New System.Windows.Forms.Button()
        Me.ButtonRebuildID = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ButtonCate = New System.Windows.Forms.Button()
        Me.ButtonLoad = New System.Windows.Forms.Button()
        Me.ButtonDEL = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBoxRealTime = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAdv = New System.Windows.Forms.CheckBox()
        Me.Orders_ticketDataGridView = New System.Windows.Forms.DataGridView()
        Me.OrderSubtotalsDayNewOrdersticketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrderSubtotalsDayNewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.TextBoxFind = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SubTotaltotalLabel1 = New System.Windows.Forms.Label()
        Me.Order_Day_Pay_ModelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherstotalLabel1 = New System.Windows.Forms.Label()
        Me.CashtotalLabel1 = New System.Windows.Forms.Label()
        Me.LabelOrderDateFTotalTure = New System.Windows.Forms.Label()
        Me.VISAtotalLabel1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PayOtherstotalLabel1 = New System.Windows.Forms.Label()
        Me.DataGridViewMonth = New System.Windows.Forms.DataGridView()
        Me.OrderDateFF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalFF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderRecordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderSubtotalsMonthFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelOrderDateFTotal = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OrdersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.OrderSubtotalsDayNewPaymodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Order_Top_ProductsDataGridView = New System.Windows.Forms.DataGridView()
        Me.CategoryNameDD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotalDD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalDD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Order_Top_ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBoxTicket = New System.Windows.Forms.GroupBox()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageDay = New System.Windows.Forms.TabPage()
        Me.ComboBoxOrdersType = New System.Windows.Forms.ComboBox()
        Me.ButtonPrintDay = New System.Windows.Forms.Button()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonDayF = New System.Windows.Forms.Button()
        Me.OrderDFDateTool = New System.Windows.Forms.DateTimePicker()
        Me.TabPageMonth = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MonthDetailsRadioButton = New System.Windows.Forms.RadioButton()
        Me.MonthTotalRadioButton = New System.Windows.Forms.RadioButton()
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker()
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button()
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker()
        Me.TabPageOther = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RadioButtonNO = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCusNo = New System.Windows.Forms.RadioButton()
        Me.DateTimePickerEnd = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerStart = New System.Windows.Forms.DateTimePicker()
        Me.TimerRealTimeCheck = New System.Windows.Forms.Timer(Me.components)
        Me.PurchaseSubtotalsDayNew_Purchase_ticketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Purchase_Subtotals_Day_NewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioButtonSale = New System.Windows.Forms.RadioButton()
        Me.CheckBoxPurchase = New System.Windows.Forms.RadioButton()
        Me.OPOSCashDrawer1 = New AxOposCashDrawer_1_9_Lib.AxOPOSCashDrawer()
        Me.OPOSPOSPrinter1 = New AxOposPOSPrinter_1_9_Lib.AxOPOSPOSPrinter()
        Me.CheckBoxFinal = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDayDetails = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OrderSubtotalsMonthDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersticketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Orders_ticketTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Orders_ticketTableAdapter()
        Me.Order_Subtotals_Day_NewTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_NewTableAdapter()
        Me.OrdersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.OrdersTableAdapter()
        Me.Order_Subtotals_Day_New_paymodeTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_New_paymodeTableAdapter()
        Me.Order_Subtotals_Month_DetailsTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Month_DetailsTableAdapter()
        Me.Order_Subtotals_Month_FTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Month_FTableAdapter()
        Me.Purchase_Subtotals_Day_NewTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Purchase_Subtotals_Day_NewTableAdapter()
        Me.Purchase_Subtotals_Day_New_paymodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Purchase_Subtotals_Day_New_paymodeTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Purchase_Subtotals_Day_New_paymodeTableAdapter()
        Me.PurchaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PurchaseTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.PurchaseTableAdapter()
        Me.Purchase__ticketTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Purchase__ticketTableAdapter()
        Me.Order_Top_ProductsTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Top_ProductsTableAdapter()
        Me.Order_Day_Pay_ModelTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Day_Pay_ModelTableAdapter()
        Me.PayModeBB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusBB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalBB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FacturaIDAA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalAA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Final = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusAA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlbaranID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.listOrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        StatusLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        SubTotaltotalLabel = New System.Windows.Forms.Label()
        CashtotalLabel = New System.Windows.Forms.Label()
        VISAtotalLabel = New System.Windows.Forms.Label()
        PayOtherstotalLabel = New System.Windows.Forms.Label()
        VoucherstotalLabel = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Orders_ticketDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderSubtotalsDayNewOrdersticketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderSubtotalsDayNewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Order_Day_Pay_ModelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderSubtotalsMonthFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderSubtotalsDayNewPaymodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Order_Top_ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Top_ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTicket.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageDay.SuspendLayout()
        Me.TabPageMonth.SuspendLayout()
        Me.TabPageOther.SuspendLayout()
        CType(Me.PurchaseSubtotalsDayNew_Purchase_ticketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purchase_Subtotals_Day_NewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OPOSCashDrawer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OPOSPOSPrinter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderSubtotalsMonthDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersticketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purchase_Subtotals_Day_New_paymodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusLabel
        '
        StatusLabel.AccessibleDescription = Nothing
        StatusLabel.AccessibleName = Nothing
        resources.ApplyResources(StatusLabel, "StatusLabel")
        StatusLabel.ForeColor = System.Drawing.SystemColors.ControlText
        StatusLabel.Name = "StatusLabel"
        '
        'Label2
        '
        Label2.AccessibleDescription = Nothing
        Label2.AccessibleName = Nothing
        resources.ApplyResources(Label2, "Label2")
        Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Label2.Name = "Label2"
        '
        'SubTotaltotalLabel
        '
        SubTotaltotalLabel.AccessibleDescription = Nothing
        SubTotaltotalLabel.AccessibleName = Nothing
        resources.ApplyResources(SubTotaltotalLabel, "SubTotaltotalLabel")
        SubTotaltotalLabel.Name = "SubTotaltotalLabel"
        '
        'CashtotalLabel
        '
        CashtotalLabel.AccessibleDescription = Nothing
        CashtotalLabel.AccessibleName = Nothing
        resources.ApplyResources(CashtotalLabel, "CashtotalLabel")
        CashtotalLabel.Font = Nothing
        CashtotalLabel.Name = "CashtotalLabel"
        '
        'VISAtotalLabel
        '
        VISAtotalLabel.AccessibleDescription = Nothing
        VISAtotalLabel.AccessibleName = Nothing
        resources.ApplyResources(VISAtotalLabel, "VISAtotalLabel")
        VISAtotalLabel.Font = Nothing
        VISAtotalLabel.Name = "VISAtotalLabel"
        '
        'PayOtherstotalLabel
        '
        PayOtherstotalLabel.AccessibleDescription = Nothing
        PayOtherstotalLabel.AccessibleName = Nothing
        resources.ApplyResources(PayOtherstotalLabel, "PayOtherstotalLabel")
        PayOtherstotalLabel.Font = Nothing
        PayOtherstotalLabel.Name = "PayOtherstotalLabel"
        '
        'VoucherstotalLabel
        '
        VoucherstotalLabel.AccessibleDescription = Nothing
        VoucherstotalLabel.AccessibleName = Nothing
        resources.ApplyResources(VoucherstotalLabel, "VoucherstotalLabel")
        VoucherstotalLabel.Font = Nothing
        VoucherstotalLabel.Name = "VoucherstotalLabel"
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = Nothing
        Me.GroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.BackgroundImage = Nothing
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.TextBoxFacNO)
        Me.GroupBox3.Controls.Add(Me.ButtonDelNoFac)
        Me.GroupBox3.Controls.Add(Me.ButtonRebuildID)
        Me.GroupBox3.Controls.Add(Me.ButtonExit)
        Me.GroupBox3.Controls.Add(Me.ButtonCate)
        Me.GroupBox3.Controls.Add(Me.ButtonLoad)
        Me.GroupBox3.Controls.Add(Me.ButtonDEL)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = Nothing
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'TextBoxFacNO
        '
        Me.TextBoxFacNO.AccessibleDescription = Nothing
        Me.TextBoxFacNO.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxFacNO, "TextBoxFacNO")
        Me.TextBoxFacNO.BackgroundImage = Nothing
        Me.TextBoxFacNO.Font = Nothing
        Me.TextBoxFacNO.Name = "TextBoxFacNO"
        '
        'ButtonDelNoFac
        '
        Me.ButtonDelNoFac.AccessibleDescription = Nothing
        Me.ButtonDelNoFac.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDelNoFac, "ButtonDelNoFac")
        Me.ButtonDelNoFac.BackgroundImage = Nothing
        Me.ButtonDelNoFac.Font = Nothing
        Me.ButtonDelNoFac.Name = "ButtonDelNoFac"
        Me.ButtonDelNoFac.UseVisualStyleBackColor = True
        '
        'ButtonRebuildID
        '
        Me.ButtonRebuildID.AccessibleDescription = Nothing
        Me.ButtonRebuildID.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonRebuildID, "ButtonRebuildID")
        Me.ButtonRebuildID.BackgroundImage = Nothing
        Me.ButtonRebuildID.Font = Nothing
        Me.ButtonRebuildID.Name = "ButtonRebuildID"
        Me.ButtonRebuildID.UseVisualStyleBackColor = True
        '
        'ButtonExit
        '
        Me.ButtonExit.AccessibleDescription = Nothing
        Me.ButtonExit.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonExit, "ButtonExit")
        Me.ButtonExit.BackgroundImage = Nothing
        Me.ButtonExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonExit.Font = Nothing
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'ButtonCate
        '
        Me.ButtonCate.AccessibleDescription = Nothing
        Me.ButtonCate.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonCate, "ButtonCate")
        Me.ButtonCate.BackgroundImage = Nothing
        Me.ButtonCate.Font = Nothing
        Me.ButtonCate.Name = "ButtonCate"
        Me.ButtonCate.UseVisualStyleBackColor = True
        '
        'ButtonLoad
        '
        Me.ButtonLoad.AccessibleDescription = Nothing
        Me.ButtonLoad.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonLoad, "ButtonLoad")
        Me.ButtonLoad.BackgroundImage = Nothing
        Me.ButtonLoad.Font = Nothing
        Me.ButtonLoad.Name = "ButtonLoad"
        Me.ButtonLoad.UseVisualStyleBackColor = True
        '
        'ButtonDEL
        '
        Me.ButtonDEL.AccessibleDescription = Nothing
        Me.ButtonDEL.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDEL, "ButtonDEL")
        Me.ButtonDEL.BackgroundImage = Nothing
        Me.ButtonDEL.Font = Nothing
        Me.ButtonDEL.Name = "ButtonDEL"
        Me.ButtonDEL.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Font = Nothing
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBoxRealTime
        '
        Me.CheckBoxRealTime.AccessibleDescription = Nothing
        Me.CheckBoxRealTime.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxRealTime, "CheckBoxRealTime")
        Me.CheckBoxRealTime.BackgroundImage = Nothing
        Me.CheckBoxRealTime.Font = Nothing
        Me.CheckBoxRealTime.Name = "CheckBoxRealTime"
        Me.CheckBoxRealTime.UseVisualStyleBackColor = True
        '
        'CheckBoxAdv
        '
        Me.CheckBoxAdv.AccessibleDescription = Nothing
        Me.CheckBoxAdv.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxAdv, "CheckBoxAdv")
        Me.CheckBoxAdv.BackgroundImage = Nothing
        Me.CheckBoxAdv.Checked = True
        Me.CheckBoxAdv.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAdv.Font = Nothing
        Me.CheckBoxAdv.Name = "CheckBoxAdv"
        Me.CheckBoxAdv.UseVisualStyleBackColor = True
        '
        'Orders_ticketDataGridView
        '
        Me.Orders_ticketDataGridView.AccessibleDescription = Nothing
        Me.Orders_ticketDataGridView.AccessibleName = Nothing
        Me.Orders_ticketDataGridView.AllowUserToAddRows = False
        Me.Orders_ticketDataGridView.AllowUserToDeleteRows = False
        Me.Orders_ticketDataGridView.AllowUserToResizeRows = False
        resources.ApplyResources(Me.Orders_ticketDataGridView, "Orders_ticketDataGridView")
        Me.Orders_ticketDataGridView.AutoGenerateColumns = False
        Me.Orders_ticketDataGridView.BackgroundImage = Nothing
        Me.Orders_ticketDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2, Me.Discount, Me.Subtotal})
        Me.Orders_ticketDataGridView.DataSource = Me.OrderSubtotalsDayNewOrdersticketBindingSource
        Me.Orders_ticketDataGridView.Font = Nothing
        Me.Orders_ticketDataGridView.Name = "Orders_ticketDataGridView"
        Me.Orders_ticketDataGridView.ReadOnly = True
        Me.Orders_ticketDataGridView.RowHeadersVisible = False
        Me.Orders_ticketDataGridView.RowTemplate.Height = 23
        '
        'OrderSubtotalsDayNewOrdersticketBindingSource
        '
        Me.OrderSubtotalsDayNewOrdersticketBindingSource.DataMember = "Orders_ticket"
        Me.OrderSubtotalsDayNewOrdersticketBindingSource.DataSource = Me.NorthwindDataSet
        '
        'OrderSubtotalsDayNewBindingSource
        '
        Me.OrderSubtotalsDayNewBindingSource.DataMember = "Order Subtotals Day New"
        Me.OrderSubtotalsDayNewBindingSource.DataSource = Me.NorthwindDataSet
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonFind
        '
        Me.ButtonFind.AccessibleDescription = Nothing
        Me.ButtonFind.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonFind, "ButtonFind")
        Me.ButtonFind.BackgroundImage = Nothing
        Me.ButtonFind.Font = Nothing
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'TextBoxFind
        '
        Me.TextBoxFind.AccessibleDescription = Nothing
        Me.TextBoxFind.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxFind, "TextBoxFind")
        Me.TextBoxFind.BackgroundImage = Nothing
        Me.TextBoxFind.Name = "TextBoxFind"
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.DataGridViewMonth)
        Me.GroupBox2.Controls.Add(Me.LabelOrderDateFTotal)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.OrdersDataGridView)
        Me.GroupBox2.Controls.Add(Me.DataGridView2)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = Nothing
        Me.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackgroundImage = Nothing
        Me.Panel1.Controls.Add(VoucherstotalLabel)
        Me.Panel1.Controls.Add(SubTotaltotalLabel)
        Me.Panel1.Controls.Add(Me.SubTotaltotalLabel1)
        Me.Panel1.Controls.Add(Me.VoucherstotalLabel1)
        Me.Panel1.Controls.Add(Me.CashtotalLabel1)
        Me.Panel1.Controls.Add(Me.LabelOrderDateFTotalTure)
        Me.Panel1.Controls.Add(CashtotalLabel)
        Me.Panel1.Controls.Add(PayOtherstotalLabel)
        Me.Panel1.Controls.Add(Me.VISAtotalLabel1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(VISAtotalLabel)
        Me.Panel1.Controls.Add(Me.PayOtherstotalLabel1)
        Me.Panel1.Font = Nothing
        Me.Panel1.Name = "Panel1"
        '
        'SubTotaltotalLabel1
        '
        Me.SubTotaltotalLabel1.AccessibleDescription = Nothing
        Me.SubTotaltotalLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.SubTotaltotalLabel1, "SubTotaltotalLabel1")
        Me.SubTotaltotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubTotaltotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Order_Day_Pay_ModelBindingSource, "SubTotaltotal", True))
        Me.SubTotaltotalLabel1.Font = Nothing
        Me.SubTotaltotalLabel1.Name = "SubTotaltotalLabel1"
        '
        'Order_Day_Pay_ModelBindingSource
        '
        Me.Order_Day_Pay_ModelBindingSource.DataMember = "Order Day Pay Model"
        Me.Order_Day_Pay_ModelBindingSource.DataSource = Me.NorthwindDataSet
        '
        'VoucherstotalLabel1
        '
        Me.VoucherstotalLabel1.AccessibleDescription = Nothing
        Me.VoucherstotalLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.VoucherstotalLabel1, "VoucherstotalLabel1")
        Me.VoucherstotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VoucherstotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Order_Day_Pay_ModelBindingSource, "MakeVoucherTotal", True))
        Me.VoucherstotalLabel1.Font = Nothing
        Me.VoucherstotalLabel1.Name = "VoucherstotalLabel1"
        '
        'CashtotalLabel1
        '
        Me.CashtotalLabel1.AccessibleDescription = Nothing
        Me.CashtotalLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.CashtotalLabel1, "CashtotalLabel1")
        Me.CashtotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CashtotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Order_Day_Pay_ModelBindingSource, "Cashtotal", True))
        Me.CashtotalLabel1.Font = Nothing
        Me.CashtotalLabel1.Name = "CashtotalLabel1"
        '
        'LabelOrderDateFTotalTure
        '
        Me.LabelOrderDateFTotalTure.AccessibleDescription = Nothing
        Me.LabelOrderDateFTotalTure.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelOrderDateFTotalTure, "LabelOrderDateFTotalTure")
        Me.LabelOrderDateFTotalTure.Name = "LabelOrderDateFTotalTure"
        '
        'VISAtotalLabel1
        '
        Me.VISAtotalLabel1.AccessibleDescription = Nothing
        Me.VISAtotalLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.VISAtotalLabel1, "VISAtotalLabel1")
        Me.VISAtotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VISAtotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Order_Day_Pay_ModelBindingSource, "VISAtotal", True))
        Me.VISAtotalLabel1.Font = Nothing
        Me.VISAtotalLabel1.Name = "VISAtotalLabel1"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'PayOtherstotalLabel1
        '
        Me.PayOtherstotalLabel1.AccessibleDescription = Nothing
        Me.PayOtherstotalLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.PayOtherstotalLabel1, "PayOtherstotalLabel1")
        Me.PayOtherstotalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayOtherstotalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Order_Day_Pay_ModelBindingSource, "PayOtherstotal", True))
        Me.PayOtherstotalLabel1.Font = Nothing
        Me.PayOtherstotalLabel1.Name = "PayOtherstotalLabel1"
        '
        'DataGridViewMonth
        '
        Me.DataGridViewMonth.AccessibleDescription = Nothing
        Me.DataGridViewMonth.AccessibleName = Nothing
        Me.DataGridViewMonth.AllowUserToAddRows = False
        Me.DataGridViewMonth.AllowUserToDeleteRows = False
        Me.DataGridViewMonth.AllowUserToResizeRows = False
        resources.ApplyResources(Me.DataGridViewMonth, "DataGridViewMonth")
        Me.DataGridViewMonth.AutoGenerateColumns = False
        Me.DataGridViewMonth.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridViewMonth.BackgroundImage = Nothing
        Me.DataGridViewMonth.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderDateFF, Me.SubtotalFF, Me.OrderDateDataGridViewTextBoxColumn, Me.SubtotalDataGridViewTextBoxColumn, Me.OrderRecordDataGridViewTextBoxColumn})
        Me.DataGridViewMonth.DataSource = Me.OrderSubtotalsMonthFBindingSource
        Me.DataGridViewMonth.Font = Nothing
        Me.DataGridViewMonth.Name = "DataGridViewMonth"
        Me.DataGridViewMonth.ReadOnly = True
        Me.DataGridViewMonth.RowHeadersVisible = False
        Me.DataGridViewMonth.RowTemplate.Height = 23
        Me.DataGridViewMonth.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'OrderDateFF
        '
        Me.OrderDateFF.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OrderDateFF.DataPropertyName = "OrderDate"
        Me.OrderDateFF.FillWeight = 5.0!
        resources.ApplyResources(Me.OrderDateFF, "OrderDateFF")
        Me.OrderDateFF.Name = "OrderDateFF"
        Me.OrderDateFF.ReadOnly = True
        '
        'SubtotalFF
        '
        Me.SubtotalFF.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SubtotalFF.DataPropertyName = "Subtotal"
        Me.SubtotalFF.FillWeight = 5.407628!
        resources.ApplyResources(Me.SubtotalFF, "SubtotalFF")
        Me.SubtotalFF.Name = "SubtotalFF"
        Me.SubtotalFF.ReadOnly = True
        '
        'OrderDateDataGridViewTextBoxColumn
        '
        Me.OrderDateDataGridViewTextBoxColumn.DataPropertyName = "OrderDate"
        resources.ApplyResources(Me.OrderDateDataGridViewTextBoxColumn, "OrderDateDataGridViewTextBoxColumn")
        Me.OrderDateDataGridViewTextBoxColumn.Name = "OrderDateDataGridViewTextBoxColumn"
        Me.OrderDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SubtotalDataGridViewTextBoxColumn
        '
        Me.SubtotalDataGridViewTextBoxColumn.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.SubtotalDataGridViewTextBoxColumn, "SubtotalDataGridViewTextBoxColumn")
        Me.SubtotalDataGridViewTextBoxColumn.Name = "SubtotalDataGridViewTextBoxColumn"
        Me.SubtotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrderRecordDataGridViewTextBoxColumn
        '
        Me.OrderRecordDataGridViewTextBoxColumn.DataPropertyName = "Order Record"
        resources.ApplyResources(Me.OrderRecordDataGridViewTextBoxColumn, "OrderRecordDataGridViewTextBoxColumn")
        Me.OrderRecordDataGridViewTextBoxColumn.Name = "OrderRecordDataGridViewTextBoxColumn"
        Me.OrderRecordDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrderSubtotalsMonthFBindingSource
        '
        Me.OrderSubtotalsMonthFBindingSource.DataMember = "Order Subtotals Month F"
        Me.OrderSubtotalsMonthFBindingSource.DataSource = Me.NorthwindDataSet
        '
        'LabelOrderDateFTotal
        '
        Me.LabelOrderDateFTotal.AccessibleDescription = Nothing
        Me.LabelOrderDateFTotal.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelOrderDateFTotal, "LabelOrderDateFTotal")
        Me.LabelOrderDateFTotal.Name = "LabelOrderDateFTotal"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'OrdersDataGridView
        '
        Me.OrdersDataGridView.AccessibleDescription = Nothing
        Me.OrdersDataGridView.AccessibleName = Nothing
        Me.OrdersDataGridView.AllowUserToAddRows = False
        Me.OrdersDataGridView.AllowUserToDeleteRows = False
        Me.OrdersDataGridView.AllowUserToOrderColumns = True
        Me.OrdersDataGridView.AllowUserToResizeRows = False
        resources.ApplyResources(Me.OrdersDataGridView, "OrdersDataGridView")
        Me.OrdersDataGridView.AutoGenerateColumns = False
        Me.OrdersDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.OrdersDataGridView.BackgroundImage = Nothing
        Me.OrdersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderDate, Me.CompanyName, Me.PayMode, Me.FacturaIDAA, Me.SubtotalAA, Me.Final, Me.StatusAA, Me.QuantityTotal, Me.CustomerID, Me.AlbaranID, Me.DataGridViewTextBoxColumn1, Me.listOrderID, Me.DataGridViewTextBoxColumn11})
        Me.OrdersDataGridView.DataSource = Me.OrderSubtotalsDayNewBindingSource
        Me.OrdersDataGridView.Font = Nothing
        Me.OrdersDataGridView.Name = "OrdersDataGridView"
        Me.OrdersDataGridView.ReadOnly = True
        Me.OrdersDataGridView.RowHeadersVisible = False
        Me.OrdersDataGridView.RowTemplate.Height = 23
        Me.OrdersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridView2
        '
        Me.DataGridView2.AccessibleDescription = Nothing
        Me.DataGridView2.AccessibleName = Nothing
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundImage = Nothing
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PayModeBB, Me.StatusBB, Me.SubtotalBB})
        Me.DataGridView2.DataSource = Me.OrderSubtotalsDayNewPaymodeBindingSource
        Me.DataGridView2.Font = Nothing
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'OrderSubtotalsDayNewPaymodeBindingSource
        '
        Me.OrderSubtotalsDayNewPaymodeBindingSource.DataMember = "Order Subtotals Day New paymode"
        Me.OrderSubtotalsDayNewPaymodeBindingSource.DataSource = Me.NorthwindDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.Order_Top_ProductsDataGridView)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Order_Top_ProductsDataGridView
        '
        Me.Order_Top_ProductsDataGridView.AccessibleDescription = Nothing
        Me.Order_Top_ProductsDataGridView.AccessibleName = Nothing
        Me.Order_Top_ProductsDataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.Order_Top_ProductsDataGridView, "Order_Top_ProductsDataGridView")
        Me.Order_Top_ProductsDataGridView.AutoGenerateColumns = False
        Me.Order_Top_ProductsDataGridView.BackgroundImage = Nothing
        Me.Order_Top_ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CategoryNameDD, Me.QuantityTotalDD, Me.SubtotalDD, Me.StatusDD})
        Me.Order_Top_ProductsDataGridView.DataSource = Me.Order_Top_ProductsBindingSource
        Me.Order_Top_ProductsDataGridView.Font = Nothing
        Me.Order_Top_ProductsDataGridView.Name = "Order_Top_ProductsDataGridView"
        Me.Order_Top_ProductsDataGridView.ReadOnly = True
        Me.Order_Top_ProductsDataGridView.RowHeadersVisible = False
        Me.Order_Top_ProductsDataGridView.RowTemplate.Height = 23
        '
        'CategoryNameDD
        '
        Me.CategoryNameDD.DataPropertyName = "CategoryName"
        resources.ApplyResources(Me.CategoryNameDD, "CategoryNameDD")
        Me.CategoryNameDD.Name = "CategoryNameDD"
        Me.CategoryNameDD.ReadOnly = True
        '
        'QuantityTotalDD
        '
        Me.QuantityTotalDD.DataPropertyName = "QuantityTotal"
        resources.ApplyResources(Me.QuantityTotalDD, "QuantityTotalDD")
        Me.QuantityTotalDD.Name = "QuantityTotalDD"
        Me.QuantityTotalDD.ReadOnly = True
        '
        'SubtotalDD
        '
        Me.SubtotalDD.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.SubtotalDD, "SubtotalDD")
        Me.SubtotalDD.Name = "SubtotalDD"
        Me.SubtotalDD.ReadOnly = True
        '
        'StatusDD
        '
        Me.StatusDD.DataPropertyName = "Status"
        resources.ApplyResources(Me.StatusDD, "StatusDD")
        Me.StatusDD.Name = "StatusDD"
        Me.StatusDD.ReadOnly = True
        '
        'Order_Top_ProductsBindingSource
        '
        Me.Order_Top_ProductsBindingSource.DataMember = "Order Top Products"
        Me.Order_Top_ProductsBindingSource.DataSource = Me.NorthwindDataSet
        '
        'GroupBoxTicket
        '
        Me.GroupBoxTicket.AccessibleDescription = Nothing
        Me.GroupBoxTicket.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxTicket, "GroupBoxTicket")
        Me.GroupBoxTicket.BackColor = System.Drawing.Color.Azure
        Me.GroupBoxTicket.BackgroundImage = Nothing
        Me.GroupBoxTicket.Controls.Add(Me.Orders_ticketDataGridView)
        Me.GroupBoxTicket.Font = Nothing
        Me.GroupBoxTicket.Name = "GroupBoxTicket"
        Me.GroupBoxTicket.TabStop = False
        '
        'StatusComboBox
        '
        Me.StatusComboBox.AccessibleDescription = Nothing
        Me.StatusComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.StatusComboBox, "StatusComboBox")
        Me.StatusComboBox.BackgroundImage = Nothing
        Me.StatusComboBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {resources.GetString("StatusComboBox.Items"), resources.GetString("StatusComboBox.Items1"), resources.GetString("StatusComboBox.Items2"), resources.GetString("StatusComboBox.Items3"), resources.GetString("StatusComboBox.Items4")})
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TabPageDay)
        Me.TabControl1.Controls.Add(Me.TabPageMonth)
        Me.TabControl1.Controls.Add(Me.TabPageOther)
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPageDay
        '
        Me.TabPageDay.AccessibleDescription = Nothing
        Me.TabPageDay.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPageDay, "TabPageDay")
        Me.TabPageDay.BackgroundImage = Nothing
        Me.TabPageDay.Controls.Add(Me.ComboBoxOrdersType)
        Me.TabPageDay.Controls.Add(Me.ButtonPrintDay)
        Me.TabPageDay.Controls.Add(Me.ButtonPrint)
        Me.TabPageDay.Controls.Add(Me.ButtonDayF)
        Me.TabPageDay.Controls.Add(Me.OrderDFDateTool)
        Me.TabPageDay.Font = Nothing
        Me.TabPageDay.Name = "TabPageDay"
        Me.TabPageDay.UseVisualStyleBackColor = True
        '
        'ComboBoxOrdersType
        '
        Me.ComboBoxOrdersType.AccessibleDescription = Nothing
        Me.ComboBoxOrdersType.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxOrdersType, "ComboBoxOrdersType")
        Me.ComboBoxOrdersType.BackgroundImage = Nothing
        Me.ComboBoxOrdersType.Font = Nothing
        Me.ComboBoxOrdersType.FormattingEnabled = True
        Me.ComboBoxOrdersType.Items.AddRange(New Object() {resources.GetString("ComboBoxOrdersType.Items"), resources.GetString("ComboBoxOrdersType.Items1"), resources.GetString("ComboBoxOrdersType.Items2")})
        Me.ComboBoxOrdersType.Name = "ComboBoxOrdersType"
        '
        'ButtonPrintDay
        '
        Me.ButtonPrintDay.AccessibleDescription = Nothing
        Me.ButtonPrintDay.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPrintDay, "ButtonPrintDay")
        Me.ButtonPrintDay.BackgroundImage = Nothing
        Me.ButtonPrintDay.Font = Nothing
        Me.ButtonPrintDay.Name = "ButtonPrintDay"
        Me.ButtonPrintDay.UseVisualStyleBackColor = True
        '
        'ButtonPrint
        '
        Me.ButtonPrint.AccessibleDescription = Nothing
        Me.ButtonPrint.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPrint, "ButtonPrint")
        Me.ButtonPrint.BackgroundImage = Nothing
        Me.ButtonPrint.Font = Nothing
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonDayF
        '
        Me.ButtonDayF.AccessibleDescription = Nothing
        Me.ButtonDayF.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonDayF, "ButtonDayF")
        Me.ButtonDayF.BackgroundImage = Nothing
        Me.ButtonDayF.Font = Nothing
        Me.ButtonDayF.Name = "ButtonDayF"
        Me.ButtonDayF.UseVisualStyleBackColor = True
        '
        'OrderDFDateTool
        '
        Me.OrderDFDateTool.AccessibleDescription = Nothing
        Me.OrderDFDateTool.AccessibleName = Nothing
        resources.ApplyResources(Me.OrderDFDateTool, "OrderDFDateTool")
        Me.OrderDFDateTool.BackgroundImage = Nothing
        Me.OrderDFDateTool.CalendarFont = Nothing
        Me.OrderDFDateTool.CustomFormat = Nothing
        Me.OrderDFDateTool.Font = Nothing
        Me.OrderDFDateTool.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OrderDFDateTool.Name = "OrderDFDateTool"
        '
        'TabPageMonth
        '
        Me.TabPageMonth.AccessibleDescription = Nothing
        Me.TabPageMonth.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPageMonth, "TabPageMonth")
        Me.TabPageMonth.BackgroundImage = Nothing
        Me.TabPageMonth.Controls.Add(Me.Button2)
        Me.TabPageMonth.Controls.Add(Me.MonthDetailsRadioButton)
        Me.TabPageMonth.Controls.Add(Me.MonthTotalRadioButton)
        Me.TabPageMonth.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.TabPageMonth.Controls.Add(Me.ButtonOrderMonthF)
        Me.TabPageMonth.Controls.Add(Me.DateTimePickerMonthF)
        Me.TabPageMonth.Font = Nothing
        Me.TabPageMonth.Name = "TabPageMonth"
        Me.TabPageMonth.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = Nothing
        Me.Button2.AccessibleName = Nothing
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackgroundImage = Nothing
        Me.Button2.Font = Nothing
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MonthDetailsRadioButton
        '
        Me.MonthDetailsRadioButton.AccessibleDescription = Nothing
        Me.MonthDetailsRadioButton.AccessibleName = Nothing
        resources.ApplyResources(Me.MonthDetailsRadioButton, "MonthDetailsRadioButton")
        Me.MonthDetailsRadioButton.BackgroundImage = Nothing
        Me.MonthDetailsRadioButton.Font = Nothing
        Me.MonthDetailsRadioButton.Name = "MonthDetailsRadioButton"
        Me.MonthDetailsRadioButton.UseVisualStyleBackColor = True
        '
        'MonthTotalRadioButton
        '
        Me.MonthTotalRadioButton.AccessibleDescription = Nothing
        Me.MonthTotalRadioButton.AccessibleName = Nothing
        resources.ApplyResources(Me.MonthTotalRadioButton, "MonthTotalRadioButton")
        Me.MonthTotalRadioButton.BackgroundImage = Nothing
        Me.MonthTotalRadioButton.Checked = True
        Me.MonthTotalRadioButton.Font = Nothing
        Me.MonthTotalRadioButton.Name = "MonthTotalRadioButton"
        Me.MonthTotalRadioButton.TabStop = True
        Me.MonthTotalRadioButton.UseVisualStyleBackColor = True
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.AccessibleDescription = Nothing
        Me.DateTimePickerMonthF_end.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerMonthF_end, "DateTimePickerMonthF_end")
        Me.DateTimePickerMonthF_end.BackgroundImage = Nothing
        Me.DateTimePickerMonthF_end.CalendarFont = Nothing
        Me.DateTimePickerMonthF_end.CustomFormat = Nothing
        Me.DateTimePickerMonthF_end.Font = Nothing
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        '
        'ButtonOrderMonthF
        '
        Me.ButtonOrderMonthF.AccessibleDescription = Nothing
        Me.ButtonOrderMonthF.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonOrderMonthF, "ButtonOrderMonthF")
        Me.ButtonOrderMonthF.BackgroundImage = Nothing
        Me.ButtonOrderMonthF.Font = Nothing
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.AccessibleDescription = Nothing
        Me.DateTimePickerMonthF.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerMonthF, "DateTimePickerMonthF")
        Me.DateTimePickerMonthF.BackgroundImage = Nothing
        Me.DateTimePickerMonthF.CalendarFont = Nothing
        Me.DateTimePickerMonthF.CustomFormat = Nothing
        Me.DateTimePickerMonthF.Font = Nothing
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        '
        'TabPageOther
        '
        Me.TabPageOther.AccessibleDescription = Nothing
        Me.TabPageOther.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPageOther, "TabPageOther")
        Me.TabPageOther.BackgroundImage = Nothing
        Me.TabPageOther.Controls.Add(Me.Button3)
        Me.TabPageOther.Controls.Add(Me.RadioButtonNO)
        Me.TabPageOther.Controls.Add(Me.RadioButtonCusNo)
        Me.TabPageOther.Controls.Add(Label2)
        Me.TabPageOther.Controls.Add(Me.DateTimePickerEnd)
        Me.TabPageOther.Controls.Add(Me.DateTimePickerStart)
        Me.TabPageOther.Controls.Add(Me.ButtonFind)
        Me.TabPageOther.Controls.Add(Me.TextBoxFind)
        Me.TabPageOther.Controls.Add(StatusLabel)
        Me.TabPageOther.Controls.Add(Me.StatusComboBox)
        Me.TabPageOther.Font = Nothing
        Me.TabPageOther.Name = "TabPageOther"
        Me.TabPageOther.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = Nothing
        Me.Button3.AccessibleName = Nothing
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackgroundImage = Nothing
        Me.Button3.Font = Nothing
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'RadioButtonNO
        '
        Me.RadioButtonNO.AccessibleDescription = Nothing
        Me.RadioButtonNO.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonNO, "RadioButtonNO")
        Me.RadioButtonNO.BackgroundImage = Nothing
        Me.RadioButtonNO.Font = Nothing
        Me.RadioButtonNO.Name = "RadioButtonNO"
        Me.RadioButtonNO.TabStop = True
        Me.RadioButtonNO.UseVisualStyleBackColor = True
        '
        'RadioButtonCusNo
        '
        Me.RadioButtonCusNo.AccessibleDescription = Nothing
        Me.RadioButtonCusNo.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonCusNo, "RadioButtonCusNo")
        Me.RadioButtonCusNo.BackgroundImage = Nothing
        Me.RadioButtonCusNo.Font = Nothing
        Me.RadioButtonCusNo.Name = "RadioButtonCusNo"
        Me.RadioButtonCusNo.TabStop = True
        Me.RadioButtonCusNo.UseVisualStyleBackColor = True
        '
        'DateTimePickerEnd
        '
        Me.DateTimePickerEnd.AccessibleDescription = Nothing
        Me.DateTimePickerEnd.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerEnd, "DateTimePickerEnd")
        Me.DateTimePickerEnd.BackgroundImage = Nothing
        Me.DateTimePickerEnd.CalendarFont = Nothing
        Me.DateTimePickerEnd.CustomFormat = Nothing
        Me.DateTimePickerEnd.Font = Nothing
        Me.DateTimePickerEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEnd.Name = "DateTimePickerEnd"
        '
        'DateTimePickerStart
        '
        Me.DateTimePickerStart.AccessibleDescription = Nothing
        Me.DateTimePickerStart.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerStart, "DateTimePickerStart")
        Me.DateTimePickerStart.BackgroundImage = Nothing
        Me.DateTimePickerStart.CalendarFont = Nothing
        Me.DateTimePickerStart.CustomFormat = Nothing
        Me.DateTimePickerStart.Font = Nothing
        Me.DateTimePickerStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerStart.Name = "DateTimePickerStart"
        '
        'TimerRealTimeCheck
        '
        Me.TimerRealTimeCheck.Interval = 1000
        '
        'PurchaseSubtotalsDayNew_Purchase_ticketBindingSource
        '
        Me.PurchaseSubtotalsDayNew_Purchase_ticketBindingSource.DataMember = "Purchase _ticket"
        Me.PurchaseSubtotalsDayNew_Purchase_ticketBindingSource.DataSource = Me.NorthwindDataSet
        '
        'Purchase_Subtotals_Day_NewBindingSource
        '
        Me.Purchase_Subtotals_Day_NewBindingSource.DataMember = "Purchase Subtotals Day New"
        Me.Purchase_Subtotals_Day_NewBindingSource.DataSource = Me.NorthwindDataSet
        '
        'RadioButtonSale
        '
        Me.RadioButtonSale.AccessibleDescription = Nothing
        Me.RadioButtonSale.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonSale, "RadioButtonSale")
        Me.RadioButtonSale.BackgroundImage = Nothing
        Me.RadioButtonSale.Checked = True
        Me.RadioButtonSale.Font = Nothing
        Me.RadioButtonSale.Name = "RadioButtonSale"
        Me.RadioButtonSale.TabStop = True
        Me.RadioButtonSale.UseVisualStyleBackColor = True
        '
        'CheckBoxPurchase
        '
        Me.CheckBoxPurchase.AccessibleDescription = Nothing
        Me.CheckBoxPurchase.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxPurchase, "CheckBoxPurchase")
        Me.CheckBoxPurchase.BackgroundImage = Nothing
        Me.CheckBoxPurchase.Font = Nothing
        Me.CheckBoxPurchase.Name = "CheckBoxPurchase"
        Me.CheckBoxPurchase.UseVisualStyleBackColor = True
        '
        'OPOSCashDrawer1
        '
        Me.OPOSCashDrawer1.AccessibleDescription = Nothing
        Me.OPOSCashDrawer1.AccessibleName = Nothing
        resources.ApplyResources(Me.OPOSCashDrawer1, "OPOSCashDrawer1")
        Me.OPOSCashDrawer1.Font = Nothing
        Me.OPOSCashDrawer1.Name = "OPOSCashDrawer1"
        Me.OPOSCashDrawer1.OcxState = CType(resources.GetObject("OPOSCashDrawer1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'OPOSPOSPrinter1
        '
        Me.OPOSPOSPrinter1.AccessibleDescription = Nothing
        Me.OPOSPOSPrinter1.AccessibleName = Nothing
        resources.ApplyResources(Me.OPOSPOSPrinter1, "OPOSPOSPrinter1")
        Me.OPOSPOSPrinter1.Font = Nothing
        Me.OPOSPOSPrinter1.Name = "OPOSPOSPrinter1"
        Me.OPOSPOSPrinter1.OcxState = CType(resources.GetObject("OPOSPOSPrinter1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'CheckBoxFinal
        '
        Me.CheckBoxFinal.AccessibleDescription = Nothing
        Me.CheckBoxFinal.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxFinal, "CheckBoxFinal")
        Me.CheckBoxFinal.BackgroundImage = Nothing
        Me.CheckBoxFinal.Checked = True
        Me.CheckBoxFinal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxFinal.Font = Nothing
        Me.CheckBoxFinal.Name = "CheckBoxFinal"
        Me.CheckBoxFinal.UseVisualStyleBackColor = True
        '
        'CheckBoxDayDetails
        '
        Me.CheckBoxDayDetails.AccessibleDescription = Nothing
        Me.CheckBoxDayDetails.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxDayDetails, "CheckBoxDayDetails")
        Me.CheckBoxDayDetails.BackgroundImage = Nothing
        Me.CheckBoxDayDetails.Font = Nothing
        Me.CheckBoxDayDetails.Name = "CheckBoxDayDetails"
        Me.CheckBoxDayDetails.UseVisualStyleBackColor = True
        '
        'OrderSubtotalsMonthDetailsBindingSource
        '
        Me.OrderSubtotalsMonthDetailsBindingSource.DataMember = "Order Subtotals Month Details"
        Me.OrderSubtotalsMonthDetailsBindingSource.DataSource = Me.NorthwindDataSet
        '
        'OrdersticketBindingSource
        '
        Me.OrdersticketBindingSource.DataMember = "Orders_ticket"
        Me.OrdersticketBindingSource.DataSource = Me.NorthwindDataSet
        '
        'Orders_ticketTableAdapter
        '
        Me.Orders_ticketTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_Day_NewTableAdapter
        '
        Me.Order_Subtotals_Day_NewTableAdapter.ClearBeforeFill = True
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_Day_New_paymodeTableAdapter
        '
        Me.Order_Subtotals_Day_New_paymodeTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_Month_DetailsTableAdapter
        '
        Me.Order_Subtotals_Month_DetailsTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_Month_FTableAdapter
        '
        Me.Order_Subtotals_Month_FTableAdapter.ClearBeforeFill = True
        '
        'Purchase_Subtotals_Day_NewTableAdapter
        '
        Me.Purchase_Subtotals_Day_NewTableAdapter.ClearBeforeFill = True
        '
        'Purchase_Subtotals_Day_New_paymodeBindingSource
        '
        Me.Purchase_Subtotals_Day_New_paymodeBindingSource.DataMember = "Purchase Subtotals Day New paymode"
        Me.Purchase_Subtotals_Day_New_paymodeBindingSource.DataSource = Me.NorthwindDataSet
        '
        'Purchase_Subtotals_Day_New_paymodeTableAdapter
        '
        Me.Purchase_Subtotals_Day_New_paymodeTableAdapter.ClearBeforeFill = True
        '
        'PurchaseBindingSource
        '
        Me.PurchaseBindingSource.DataMember = "Purchase"
        Me.PurchaseBindingSource.DataSource = Me.NorthwindDataSet
        '
        'PurchaseTableAdapter
        '
        Me.PurchaseTableAdapter.ClearBeforeFill = True
        '
        'Purchase__ticketTableAdapter
        '
        Me.Purchase__ticketTableAdapter.ClearBeforeFill = True
        '
        'Order_Top_ProductsTableAdapter
        '
        Me.Order_Top_ProductsTableAdapter.ClearBeforeFill = True
        '
        'Order_Day_Pay_ModelTableAdapter
        '
        Me.Order_Day_Pay_ModelTableAdapter.ClearBeforeFill = True
        '
        'PayModeBB
        '
        Me.PayModeBB.DataPropertyName = "PayMode"
        resources.ApplyResources(Me.PayModeBB, "PayModeBB")
        Me.PayModeBB.Name = "PayModeBB"
        Me.PayModeBB.ReadOnly = True
        '
        'StatusBB
        '
        Me.StatusBB.DataPropertyName = "Status"
        resources.ApplyResources(Me.StatusBB, "StatusBB")
        Me.StatusBB.Name = "StatusBB"
        Me.StatusBB.ReadOnly = True
        '
        'SubtotalBB
        '
        Me.SubtotalBB.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.SubtotalBB, "SubtotalBB")
        Me.SubtotalBB.Name = "SubtotalBB"
        Me.SubtotalBB.ReadOnly = True
        '
        'OrderDate
        '
        Me.OrderDate.DataPropertyName = "OrderDate"
        Me.OrderDate.FillWeight = 238.9646!
        resources.ApplyResources(Me.OrderDate, "OrderDate")
        Me.OrderDate.Name = "OrderDate"
        Me.OrderDate.ReadOnly = True
        '
        'CompanyName
        '
        Me.CompanyName.DataPropertyName = "CompanyName"
        Me.CompanyName.FillWeight = 21.28279!
        resources.ApplyResources(Me.CompanyName, "CompanyName")
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        '
        'PayMode
        '
        Me.PayMode.DataPropertyName = "PayMode"
        Me.PayMode.FillWeight = 21.28279!
        resources.ApplyResources(Me.PayMode, "PayMode")
        Me.PayMode.Name = "PayMode"
        Me.PayMode.ReadOnly = True
        '
        'FacturaIDAA
        '
        Me.FacturaIDAA.DataPropertyName = "FacturaID"
        Me.FacturaIDAA.FillWeight = 21.28279!
        resources.ApplyResources(Me.FacturaIDAA, "FacturaIDAA")
        Me.FacturaIDAA.Name = "FacturaIDAA"
        Me.FacturaIDAA.ReadOnly = True
        '
        'SubtotalAA
        '
        Me.SubtotalAA.DataPropertyName = "SubTotal"
        Me.SubtotalAA.FillWeight = 21.28279!
        resources.ApplyResources(Me.SubtotalAA, "SubtotalAA")
        Me.SubtotalAA.Name = "SubtotalAA"
        Me.SubtotalAA.ReadOnly = True
        '
        'Final
        '
        Me.Final.DataPropertyName = "Final"
        resources.ApplyResources(Me.Final, "Final")
        Me.Final.Name = "Final"
        Me.Final.ReadOnly = True
        '
        'StatusAA
        '
        Me.StatusAA.DataPropertyName = "Status"
        Me.StatusAA.FillWeight = 21.28279!
        resources.ApplyResources(Me.StatusAA, "StatusAA")
        Me.StatusAA.Name = "StatusAA"
        Me.StatusAA.ReadOnly = True
        '
        'QuantityTotal
        '
        Me.QuantityTotal.DataPropertyName = "QuantityTotal"
        Me.QuantityTotal.FillWeight = 21.28279!
        resources.ApplyResources(Me.QuantityTotal, "QuantityTotal")
        Me.QuantityTotal.Name = "QuantityTotal"
        Me.QuantityTotal.ReadOnly = True
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.CustomerID, "CustomerID")
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        '
        'AlbaranID
        '
        Me.AlbaranID.DataPropertyName = "AlbaranID"
        Me.AlbaranID.FillWeight = 21.28279!
        resources.ApplyResources(Me.AlbaranID, "AlbaranID")
        Me.AlbaranID.Name = "AlbaranID"
        Me.AlbaranID.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Discount"
        Me.DataGridViewTextBoxColumn1.FillWeight = 21.28279!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'listOrderID
        '
        Me.listOrderID.DataPropertyName = "OrderID"
        Me.listOrderID.FillWeight = 71.63!
        resources.ApplyResources(Me.listOrderID, "listOrderID")
        Me.listOrderID.Name = "listOrderID"
        Me.listOrderID.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Del"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ProductName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Quantity"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "UnitPrice"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        resources.ApplyResources(Me.Discount, "Discount")
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        '
        'Subtotal
        '
        Me.Subtotal.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.Subtotal, "Subtotal")
        Me.Subtotal.Name = "Subtotal"
        Me.Subtotal.ReadOnly = True
        '
        'FormReportNew
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.GroupBoxTicket)
        Me.Controls.Add(Me.CheckBoxDayDetails)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckBoxFinal)
        Me.Controls.Add(Me.OPOSPOSPrinter1)
        Me.Controls.Add(Me.OPOSCashDrawer1)
        Me.Controls.Add(Me.CheckBoxPurchase)
        Me.Controls.Add(Me.RadioButtonSale)
        Me.Controls.Add(Me.CheckBoxRealTime)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CheckBoxAdv)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.KeyPreview = True
        Me.Name = "FormReportNew"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Orders_ticketDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderSubtotalsDayNewOrdersticketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderSubtotalsDayNewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Order_Day_Pay_ModelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderSubtotalsMonthFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderSubtotalsDayNewPaymodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Order_Top_ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Top_ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTicket.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageDay.ResumeLayout(False)
        Me.TabPageMonth.ResumeLayout(False)
        Me.TabPageMonth.PerformLayout()
        Me.TabPageOther.ResumeLayout(False)
        Me.TabPageOther.PerformLayout()
        CType(Me.PurchaseSubtotalsDayNew_Purchase_ticketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purchase_Subtotals_Day_NewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OPOSCashDrawer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OPOSPOSPrinter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderSubtotalsMonthDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersticketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purchase_Subtotals_Day_New_paymodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
