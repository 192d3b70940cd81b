Partial Class FormConfig
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim Label4 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
		Me.ButtonSave = New System.Windows.Forms.Button
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPageNormal = New System.Windows.Forms.TabPage
		Me.CheckBox3 = New System.Windows.Forms.CheckBox
		Me.CheckBox1 = New System.Windows.Forms.CheckBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.RadioButtonLoadAll = New System.Windows.Forms.RadioButton
		Me.RadioButtonLoadtop100 = New System.Windows.Forms.RadioButton
		Me.CheckBoxMutilPay = New System.Windows.Forms.CheckBox
		Me.ButtonTestCashCom = New System.Windows.Forms.Button
		Me.ComboBoxCashCom = New System.Windows.Forms.ComboBox
		Me.Label29 = New System.Windows.Forms.Label
		Me.CheckBoxTodo100 = New System.Windows.Forms.CheckBox
		Me.NumericUpDownSerialPortNames = New System.Windows.Forms.NumericUpDown
		Me.TextBoxTestDisp = New System.Windows.Forms.TextBox
		Me.ButtonTestDisp = New System.Windows.Forms.Button
		Me.ListBoxSerialPortNames = New System.Windows.Forms.ComboBox
		Me.Label23 = New System.Windows.Forms.Label
		Me.CheckBoxCtotal = New System.Windows.Forms.CheckBox
		Me.CheckBoxAutoFillCash = New System.Windows.Forms.CheckBox
		Me.CheckBoxDtoOneTicket = New System.Windows.Forms.CheckBox
		Me.CheckBoxStockEdit = New System.Windows.Forms.CheckBox
		Me.CheckBoxAutoShowPay = New System.Windows.Forms.CheckBox
		Me.CheckBoxFacturaNoStock = New System.Windows.Forms.CheckBox
		Me.TextBoxINVOICE_PERCENTN = New System.Windows.Forms.NumericUpDown
		Me.Label51 = New System.Windows.Forms.Label
		Me.TextBoxTable = New System.Windows.Forms.TextBox
		Me.CheckBoxSmartChkPID = New System.Windows.Forms.CheckBox
		Me.AutoLoginCheckBox = New System.Windows.Forms.CheckBox
		Me.AutoOpenSaleWindowCheckBox = New System.Windows.Forms.CheckBox
		Me.MinimaToSysbarCheckBox = New System.Windows.Forms.CheckBox
		Me.CheckBoxMultiUser = New System.Windows.Forms.CheckBox
		Me.CheckBoxRestaurant = New System.Windows.Forms.CheckBox
		Me.CheckBoxPayForOrthers = New System.Windows.Forms.CheckBox
		Me.LabelLanguage = New System.Windows.Forms.Label
		Me.ComboBoxLanguage = New System.Windows.Forms.ComboBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.TabPagePrint = New System.Windows.Forms.TabPage
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Label54 = New System.Windows.Forms.Label
		Me.LabelDate = New System.Windows.Forms.Label
		Me.ComboBoxDate = New System.Windows.Forms.ComboBox
		Me.CheckBoxPrnA4 = New System.Windows.Forms.CheckBox
		Me.Label17 = New System.Windows.Forms.Label
		Me.PrintCookComboBox = New System.Windows.Forms.ComboBox
		Me.CheckBoxPRINT_PREVIEW = New System.Windows.Forms.CheckBox
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.GroupBoxTicket = New System.Windows.Forms.GroupBox
		Me.Label21 = New System.Windows.Forms.Label
		Me.NumericUpDownEndTicket = New System.Windows.Forms.NumericUpDown
		Me.Label59 = New System.Windows.Forms.Label
		Me.TextBoxPrnOneLineWordsN = New System.Windows.Forms.NumericUpDown
		Me.Label53 = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.CheckBoxTicketChn = New System.Windows.Forms.CheckBox
		Me.Label49 = New System.Windows.Forms.Label
		Me.CheckBoxTaxDetails = New System.Windows.Forms.CheckBox
		Me.PrintComboBox = New System.Windows.Forms.ComboBox
		Me.Label20 = New System.Windows.Forms.Label
		Me.ComboBoxTicketLang3 = New System.Windows.Forms.ComboBox
		Me.Label19 = New System.Windows.Forms.Label
		Me.ComboBoxTicketLang2 = New System.Windows.Forms.ComboBox
		Me.Label18 = New System.Windows.Forms.Label
		Me.ComboBoxTicketLang1 = New System.Windows.Forms.ComboBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.ComboBoxCashDrawer = New System.Windows.Forms.ComboBox
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.CheckBoxPrint = New System.Windows.Forms.CheckBox
		Me.TabPageCustomer = New System.Windows.Forms.TabPage
		Me.PanelHead = New System.Windows.Forms.Panel
		Me.TextBoxCompanyName2 = New System.Windows.Forms.TextBox
		Me.TextBoxFoot3 = New System.Windows.Forms.TextBox
		Me.TextBoxFoot2 = New System.Windows.Forms.TextBox
		Me.TextBoxFoot1 = New System.Windows.Forms.TextBox
		Me.TextBoxPhone = New System.Windows.Forms.TextBox
		Me.TextBoxFax = New System.Windows.Forms.TextBox
		Me.TextBoxRegion = New System.Windows.Forms.TextBox
		Me.TextBoxCity = New System.Windows.Forms.TextBox
		Me.TextBoxAdress = New System.Windows.Forms.TextBox
		Me.TextBoxPostalCode = New System.Windows.Forms.TextBox
		Me.TextBoxTaxNo = New System.Windows.Forms.TextBox
		Me.TextBoxCompanyName = New System.Windows.Forms.TextBox
		Me.TabPageNetDB = New System.Windows.Forms.TabPage
		Me.Button2 = New System.Windows.Forms.Button
		Me.DBnameTextBox = New System.Windows.Forms.RichTextBox
		Me.LabelDBname = New System.Windows.Forms.RichTextBox
		Me.Label24 = New System.Windows.Forms.Label
		Me.Button1 = New System.Windows.Forms.Button
		Me.ButtonSetNet = New System.Windows.Forms.Button
		Me.TabPageDBAdmin = New System.Windows.Forms.TabPage
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.NumericUpDownAutobakNumber = New System.Windows.Forms.NumericUpDown
		Me.CheckBoxAutobak = New System.Windows.Forms.CheckBox
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.NumericUpDownAutobakDay = New System.Windows.Forms.NumericUpDown
		Me.ButtonDelFile = New System.Windows.Forms.Button
		Me.ButtonRestore = New System.Windows.Forms.Button
		Me.ButtonBack = New System.Windows.Forms.Button
		Me.ComboBoxDBbakList = New System.Windows.Forms.ComboBox
		Me.TabPageDBbackup = New System.Windows.Forms.TabPage
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.ButtonReset = New System.Windows.Forms.Button
		Me.Label27 = New System.Windows.Forms.Label
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.Button4 = New System.Windows.Forms.Button
		Me.Label26 = New System.Windows.Forms.Label
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.ButtonClearDates = New System.Windows.Forms.Button
		Me.CheckBoxNoFapiao = New System.Windows.Forms.CheckBox
		Me.Label25 = New System.Windows.Forms.Label
		Me.CheckBoxShangpin = New System.Windows.Forms.CheckBox
		Me.RadioButtonAll = New System.Windows.Forms.RadioButton
		Me.CheckBoxKuhu = New System.Windows.Forms.CheckBox
		Me.RadioButtonCusTim = New System.Windows.Forms.RadioButton
		Me.CheckBoxXiaoshoutongji = New System.Windows.Forms.CheckBox
		Me.DateTimePickerStart = New System.Windows.Forms.DateTimePicker
		Me.CheckBoxJinhuoTongji = New System.Windows.Forms.CheckBox
		Me.DateTimePickerEnd = New System.Windows.Forms.DateTimePicker
		Me.CheckBoxFeiyong = New System.Windows.Forms.CheckBox
		Me.CheckBoxKucun = New System.Windows.Forms.CheckBox
		Me.CheckBoxJinhuo = New System.Windows.Forms.CheckBox
		Me.CheckBoxDaijinquan = New System.Windows.Forms.CheckBox
		Me.CheckBoxXiaoshou = New System.Windows.Forms.CheckBox
		Me.TabPageREG = New System.Windows.Forms.TabPage
		Me.ButtonREG = New System.Windows.Forms.Button
		Me.TextBoxREG_Name = New System.Windows.Forms.TextBox
		Me.TextBoxREG_Key = New System.Windows.Forms.TextBox
		Me.TextBoxREG_ID = New System.Windows.Forms.TextBox
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.Label30 = New System.Windows.Forms.Label
		Me.TextBoxOrderNo = New System.Windows.Forms.TextBox
		Me.CheckBox2 = New System.Windows.Forms.CheckBox
		Me.CheckBox12 = New System.Windows.Forms.CheckBox
		Me.Label47 = New System.Windows.Forms.Label
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.CheckBox11 = New System.Windows.Forms.CheckBox
		Me.CheckBoxBUnitPrice = New System.Windows.Forms.CheckBox
		Me.CheckBoxBDiscount = New System.Windows.Forms.CheckBox
		Me.CheckBoxBTax = New System.Windows.Forms.CheckBox
		Me.CheckBoxBProductID = New System.Windows.Forms.CheckBox
		Me.CheckBoxBQuantity = New System.Windows.Forms.CheckBox
		Me.CheckBoxBProductName = New System.Windows.Forms.CheckBox
		Me.CheckBoxTax = New System.Windows.Forms.CheckBox
		Me.CheckBoxUnitPrice = New System.Windows.Forms.CheckBox
		Me.CheckBoxDiscount = New System.Windows.Forms.CheckBox
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.CheckBoxQuantity = New System.Windows.Forms.CheckBox
		Me.CheckBoxProductID = New System.Windows.Forms.CheckBox
		Me.CheckBoxProductName = New System.Windows.Forms.CheckBox
		Me.ButtonCancel = New System.Windows.Forms.Button
		Me.OpenFileDialogNet = New System.Windows.Forms.OpenFileDialog
		Me.OrdersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.OrdersTableAdapter
		Me.CustomersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.CustomersTableAdapter
		Me.ProductsTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.ProductsTableAdapter
		Me.VouchersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.VouchersTableAdapter
		Me.PurchaseTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.PurchaseTableAdapter
		Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet
		Me.ExpenseIncomeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.ExpenseIncomeTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.ExpenseIncomeTableAdapter
		Me.Button3 = New System.Windows.Forms.Button
		Label4 = New System.Windows.Forms.Label
		Label8 = New System.Windows.Forms.Label
		Label7 = New System.Windows.Forms.Label
		Label6 = New System.Windows.Forms.Label
		Label5 = New System.Windows.Forms.Label
		Label3 = New System.Windows.Forms.Label
		Label10 = New System.Windows.Forms.Label
		Label11 = New System.Windows.Forms.Label
		Label12 = New System.Windows.Forms.Label
		Label13 = New System.Windows.Forms.Label
		Label14 = New System.Windows.Forms.Label
		Label15 = New System.Windows.Forms.Label
		Label42 = New System.Windows.Forms.Label
		Label48 = New System.Windows.Forms.Label
		Me.TabControl1.SuspendLayout()
		Me.TabPageNormal.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		CType(Me.NumericUpDownSerialPortNames, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBoxINVOICE_PERCENTN, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPagePrint.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.GroupBoxTicket.SuspendLayout()
		CType(Me.NumericUpDownEndTicket, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBoxPrnOneLineWordsN, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPageCustomer.SuspendLayout()
		Me.PanelHead.SuspendLayout()
		Me.TabPageNetDB.SuspendLayout()
		Me.TabPageDBAdmin.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		CType(Me.NumericUpDownAutobakNumber, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDownAutobakDay, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPageDBbackup.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.TabPageREG.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ExpenseIncomeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Label4
		'
		Label4.AutoSize = True
		Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label4.Location = New System.Drawing.Point(32, 183)
		Label4.Name = "Label4"
		Label4.Size = New System.Drawing.Size(41, 16)
		Label4.TabIndex = 32
		Label4.Text = "电话:"
		'
		'Label8
		'
		Label8.AutoSize = True
		Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label8.Location = New System.Drawing.Point(232, 183)
		Label8.Name = "Label8"
		Label8.Size = New System.Drawing.Size(41, 16)
		Label8.TabIndex = 30
		Label8.Text = "传真:"
		'
		'Label7
		'
		Label7.AutoSize = True
		Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label7.Location = New System.Drawing.Point(32, 135)
		Label7.Name = "Label7"
		Label7.Size = New System.Drawing.Size(41, 16)
		Label7.TabIndex = 28
		Label7.Text = "省份:"
		'
		'Label6
		'
		Label6.AutoSize = True
		Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label6.Location = New System.Drawing.Point(32, 111)
		Label6.Name = "Label6"
		Label6.Size = New System.Drawing.Size(41, 16)
		Label6.TabIndex = 26
		Label6.Text = "城市:"
		'
		'Label5
		'
		Label5.AutoSize = True
		Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label5.Location = New System.Drawing.Point(32, 87)
		Label5.Name = "Label5"
		Label5.Size = New System.Drawing.Size(41, 16)
		Label5.TabIndex = 24
		Label5.Text = "地址:"
		'
		'Label3
		'
		Label3.AutoSize = True
		Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label3.Location = New System.Drawing.Point(32, 63)
		Label3.Name = "Label3"
		Label3.Size = New System.Drawing.Size(41, 16)
		Label3.TabIndex = 20
		Label3.Text = "税号:"
		'
		'Label10
		'
		Label10.AutoSize = True
		Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label10.Location = New System.Drawing.Point(32, 159)
		Label10.Name = "Label10"
		Label10.Size = New System.Drawing.Size(41, 16)
		Label10.TabIndex = 18
		Label10.Text = "邮编:"
		'
		'Label11
		'
		Label11.AutoSize = True
		Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label11.Location = New System.Drawing.Point(32, 7)
		Label11.Name = "Label11"
		Label11.Size = New System.Drawing.Size(42, 18)
		Label11.TabIndex = 16
		Label11.Text = "店名:"
		'
		'Label12
		'
		Label12.AutoSize = True
		Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label12.Location = New System.Drawing.Point(32, 222)
		Label12.Name = "Label12"
		Label12.Size = New System.Drawing.Size(41, 16)
		Label12.TabIndex = 35
		Label12.Text = "票脚:"
		'
		'Label13
		'
		Label13.AutoSize = True
		Label13.Location = New System.Drawing.Point(156, 188)
		Label13.Name = "Label13"
		Label13.Size = New System.Drawing.Size(47, 12)
		Label13.TabIndex = 36
		Label13.Text = "注册码:"
		'
		'Label14
		'
		Label14.AutoSize = True
		Label14.Location = New System.Drawing.Point(156, 166)
		Label14.Name = "Label14"
		Label14.Size = New System.Drawing.Size(47, 12)
		Label14.TabIndex = 34
		Label14.Text = "识别码:"
		'
		'Label15
		'
		Label15.AutoSize = True
		Label15.Location = New System.Drawing.Point(136, 140)
		Label15.Name = "Label15"
		Label15.Size = New System.Drawing.Size(83, 12)
		Label15.TabIndex = 38
		Label15.Text = "税号/NIF/CIF:"
		'
		'Label42
		'
		Label42.AutoSize = True
		Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Label42.Location = New System.Drawing.Point(208, 59)
		Label42.Name = "Label42"
		Label42.Size = New System.Drawing.Size(34, 15)
		Label42.TabIndex = 29
		Label42.Text = "时间:"
		'
		'Label48
		'
		Label48.AutoSize = True
		Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label48.Location = New System.Drawing.Point(32, 39)
		Label48.Name = "Label48"
		Label48.Size = New System.Drawing.Size(48, 16)
		Label48.TabIndex = 37
		Label48.Text = "店名2:"
		'
		'ButtonSave
		'
		Me.ButtonSave.Location = New System.Drawing.Point(160, 443)
		Me.ButtonSave.Name = "ButtonSave"
		Me.ButtonSave.Size = New System.Drawing.Size(113, 30)
		Me.ButtonSave.TabIndex = 0
		Me.ButtonSave.Text = "保存[Enter]"
		Me.ButtonSave.UseVisualStyleBackColor = True
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPageNormal)
		Me.TabControl1.Controls.Add(Me.TabPagePrint)
		Me.TabControl1.Controls.Add(Me.TabPageCustomer)
		Me.TabControl1.Controls.Add(Me.TabPageNetDB)
		Me.TabControl1.Controls.Add(Me.TabPageDBAdmin)
		Me.TabControl1.Controls.Add(Me.TabPageDBbackup)
		Me.TabControl1.Controls.Add(Me.TabPageREG)
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Location = New System.Drawing.Point(16, 7)
		Me.TabControl1.Multiline = True
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(584, 421)
		Me.TabControl1.TabIndex = 20
		'
		'TabPageNormal
		'
		Me.TabPageNormal.Controls.Add(Me.CheckBox3)
		Me.TabPageNormal.Controls.Add(Me.CheckBox1)
		Me.TabPageNormal.Controls.Add(Me.GroupBox1)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxMutilPay)
		Me.TabPageNormal.Controls.Add(Me.ButtonTestCashCom)
		Me.TabPageNormal.Controls.Add(Me.ComboBoxCashCom)
		Me.TabPageNormal.Controls.Add(Me.Label29)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxTodo100)
		Me.TabPageNormal.Controls.Add(Me.NumericUpDownSerialPortNames)
		Me.TabPageNormal.Controls.Add(Me.TextBoxTestDisp)
		Me.TabPageNormal.Controls.Add(Me.ButtonTestDisp)
		Me.TabPageNormal.Controls.Add(Me.ListBoxSerialPortNames)
		Me.TabPageNormal.Controls.Add(Me.Label23)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxCtotal)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxAutoFillCash)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxDtoOneTicket)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxStockEdit)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxAutoShowPay)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxFacturaNoStock)
		Me.TabPageNormal.Controls.Add(Me.TextBoxINVOICE_PERCENTN)
		Me.TabPageNormal.Controls.Add(Me.Label51)
		Me.TabPageNormal.Controls.Add(Me.TextBoxTable)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxSmartChkPID)
		Me.TabPageNormal.Controls.Add(Me.AutoLoginCheckBox)
		Me.TabPageNormal.Controls.Add(Me.AutoOpenSaleWindowCheckBox)
		Me.TabPageNormal.Controls.Add(Me.MinimaToSysbarCheckBox)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxMultiUser)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxRestaurant)
		Me.TabPageNormal.Controls.Add(Me.CheckBoxPayForOrthers)
		Me.TabPageNormal.Controls.Add(Me.LabelLanguage)
		Me.TabPageNormal.Controls.Add(Me.ComboBoxLanguage)
		Me.TabPageNormal.Controls.Add(Me.Label1)
		Me.TabPageNormal.Location = New System.Drawing.Point(4, 21)
		Me.TabPageNormal.Name = "TabPageNormal"
		Me.TabPageNormal.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPageNormal.Size = New System.Drawing.Size(576, 396)
		Me.TabPageNormal.TabIndex = 0
		Me.TabPageNormal.Text = "常规设置"
		Me.TabPageNormal.UseVisualStyleBackColor = True
		'
		'CheckBox3
		'
		Me.CheckBox3.AutoSize = True
		Me.CheckBox3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBox3.Checked = My.MySettings.Default.PayFormStay
		Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PayFormStay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.CheckBox3.Location = New System.Drawing.Point(368, 310)
		Me.CheckBox3.Name = "CheckBox3"
		Me.CheckBox3.Size = New System.Drawing.Size(96, 16)
		Me.CheckBox3.TabIndex = 61
		Me.CheckBox3.Text = "收银窗口停留"
		Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBox3.UseVisualStyleBackColor = True
		'
		'CheckBox1
		'
		Me.CheckBox1.AutoSize = True
		Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBox1.Checked = My.MySettings.Default.add_product_stock
		Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "add_product_stock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.CheckBox1.Location = New System.Drawing.Point(368, 288)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Size = New System.Drawing.Size(156, 16)
		Me.CheckBox1.TabIndex = 60
		Me.CheckBox1.Text = "添加商品后直接添加库存"
		Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBox1.UseVisualStyleBackColor = True
		'
		'GroupBox1
		'
		Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GroupBox1.Controls.Add(Me.RadioButtonLoadAll)
		Me.GroupBox1.Controls.Add(Me.RadioButtonLoadtop100)
		Me.GroupBox1.Location = New System.Drawing.Point(368, 23)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(182, 66)
		Me.GroupBox1.TabIndex = 59
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "调入商品列表设置"
		'
		'RadioButtonLoadAll
		'
		Me.RadioButtonLoadAll.AutoSize = True
		Me.RadioButtonLoadAll.Location = New System.Drawing.Point(16, 20)
		Me.RadioButtonLoadAll.Name = "RadioButtonLoadAll"
		Me.RadioButtonLoadAll.Size = New System.Drawing.Size(47, 16)
		Me.RadioButtonLoadAll.TabIndex = 38
		Me.RadioButtonLoadAll.Text = "全部"
		Me.RadioButtonLoadAll.UseVisualStyleBackColor = True
		'
		'RadioButtonLoadtop100
		'
		Me.RadioButtonLoadtop100.AutoSize = True
		Me.RadioButtonLoadtop100.Checked = True
		Me.RadioButtonLoadtop100.Location = New System.Drawing.Point(16, 42)
		Me.RadioButtonLoadtop100.Name = "RadioButtonLoadtop100"
		Me.RadioButtonLoadtop100.Size = New System.Drawing.Size(89, 16)
		Me.RadioButtonLoadtop100.TabIndex = 41
		Me.RadioButtonLoadtop100.TabStop = True
		Me.RadioButtonLoadtop100.Text = "前100个商品"
		Me.RadioButtonLoadtop100.UseVisualStyleBackColor = True
		'
		'CheckBoxMutilPay
		'
		Me.CheckBoxMutilPay.AutoSize = True
		Me.CheckBoxMutilPay.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBoxMutilPay.Location = New System.Drawing.Point(368, 244)
		Me.CheckBoxMutilPay.Name = "CheckBoxMutilPay"
		Me.CheckBoxMutilPay.Size = New System.Drawing.Size(96, 16)
		Me.CheckBoxMutilPay.TabIndex = 58
		Me.CheckBoxMutilPay.Text = "使用分步结账"
		Me.CheckBoxMutilPay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxMutilPay.UseVisualStyleBackColor = True
		'
		'ButtonTestCashCom
		'
		Me.ButtonTestCashCom.Location = New System.Drawing.Point(225, 358)
		Me.ButtonTestCashCom.Name = "ButtonTestCashCom"
		Me.ButtonTestCashCom.Size = New System.Drawing.Size(72, 22)
		Me.ButtonTestCashCom.TabIndex = 57
		Me.ButtonTestCashCom.Text = "测试"
		Me.ButtonTestCashCom.UseVisualStyleBackColor = True
		'
		'ComboBoxCashCom
		'
		Me.ComboBoxCashCom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBoxCashCom.FormattingEnabled = True
		Me.ComboBoxCashCom.Location = New System.Drawing.Point(144, 359)
		Me.ComboBoxCashCom.Name = "ComboBoxCashCom"
		Me.ComboBoxCashCom.Size = New System.Drawing.Size(72, 20)
		Me.ComboBoxCashCom.TabIndex = 55
		'
		'Label29
		'
		Me.Label29.AutoSize = True
		Me.Label29.Location = New System.Drawing.Point(64, 363)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(83, 12)
		Me.Label29.TabIndex = 56
		Me.Label29.Text = "使用串口钱箱:"
		'
		'CheckBoxTodo100
		'
		Me.CheckBoxTodo100.AutoSize = True
		Me.CheckBoxTodo100.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBoxTodo100.Location = New System.Drawing.Point(368, 264)
		Me.CheckBoxTodo100.Name = "CheckBoxTodo100"
		Me.CheckBoxTodo100.Size = New System.Drawing.Size(96, 16)
		Me.CheckBoxTodo100.TabIndex = 54
		Me.CheckBoxTodo100.Text = "使用简单结账"
		Me.CheckBoxTodo100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxTodo100.UseVisualStyleBackColor = True
		'
		'NumericUpDownSerialPortNames
		'
		Me.NumericUpDownSerialPortNames.Location = New System.Drawing.Point(224, 332)
		Me.NumericUpDownSerialPortNames.Name = "NumericUpDownSerialPortNames"
		Me.NumericUpDownSerialPortNames.Size = New System.Drawing.Size(40, 21)
		Me.NumericUpDownSerialPortNames.TabIndex = 53
		Me.NumericUpDownSerialPortNames.Value = New Decimal(New Integer() {8, 0, 0, 0})
		'
		'TextBoxTestDisp
		'
		Me.TextBoxTestDisp.Location = New System.Drawing.Point(304, 332)
		Me.TextBoxTestDisp.Name = "TextBoxTestDisp"
		Me.TextBoxTestDisp.Size = New System.Drawing.Size(112, 21)
		Me.TextBoxTestDisp.TabIndex = 52
		'
		'ButtonTestDisp
		'
		Me.ButtonTestDisp.Location = New System.Drawing.Point(432, 330)
		Me.ButtonTestDisp.Name = "ButtonTestDisp"
		Me.ButtonTestDisp.Size = New System.Drawing.Size(72, 22)
		Me.ButtonTestDisp.TabIndex = 51
		Me.ButtonTestDisp.Text = "测试"
		Me.ButtonTestDisp.UseVisualStyleBackColor = True
		'
		'ListBoxSerialPortNames
		'
		Me.ListBoxSerialPortNames.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ListBoxSerialPortNames.FormattingEnabled = True
		Me.ListBoxSerialPortNames.Location = New System.Drawing.Point(144, 332)
		Me.ListBoxSerialPortNames.Name = "ListBoxSerialPortNames"
		Me.ListBoxSerialPortNames.Size = New System.Drawing.Size(72, 20)
		Me.ListBoxSerialPortNames.TabIndex = 49
		'
		'Label23
		'
		Me.Label23.AutoSize = True
		Me.Label23.Location = New System.Drawing.Point(64, 336)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(71, 12)
		Me.Label23.TabIndex = 50
		Me.Label23.Text = "价格显示屏:"
		'
		'CheckBoxCtotal
		'
		Me.CheckBoxCtotal.AutoSize = True
		Me.CheckBoxCtotal.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBoxCtotal.Location = New System.Drawing.Point(64, 288)
		Me.CheckBoxCtotal.Name = "CheckBoxCtotal"
		Me.CheckBoxCtotal.Size = New System.Drawing.Size(120, 16)
		Me.CheckBoxCtotal.TabIndex = 48
		Me.CheckBoxCtotal.Text = "显示客户消费总计"
		Me.CheckBoxCtotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxCtotal.UseVisualStyleBackColor = True
		'
		'CheckBoxAutoFillCash
		'
		Me.CheckBoxAutoFillCash.AutoSize = True
		Me.CheckBoxAutoFillCash.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.CheckBoxAutoFillCash.Location = New System.Drawing.Point(368, 222)
		Me.CheckBoxAutoFillCash.Name = "CheckBoxAutoFillCash"
		Me.CheckBoxAutoFillCash.Size = New System.Drawing.Size(180, 16)
		Me.CheckBoxAutoFillCash.TabIndex = 47
		Me.CheckBoxAutoFillCash.Text = "结账默认现金数额为单子总额"
		Me.CheckBoxAutoFillCash.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxAutoFillCash.UseVisualStyleBackColor = True
		'
		'CheckBoxDtoOneTicket
		'
		Me.CheckBoxDtoOneTicket.AutoSize = True
		Me.CheckBoxDtoOneTicket.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBoxDtoOneTicket.Location = New System.Drawing.Point(64, 162)
		Me.CheckBoxDtoOneTicket.Name = "CheckBoxDtoOneTicket"
		Me.CheckBoxDtoOneTicket.Size = New System.Drawing.Size(96, 16)
		Me.CheckBoxDtoOneTicket.TabIndex = 46
		Me.CheckBoxDtoOneTicket.Text = "启用整单折扣"
		Me.CheckBoxDtoOneTicket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxDtoOneTicket.UseVisualStyleBackColor = True
		'
		'CheckBoxStockEdit
		'
		Me.CheckBoxStockEdit.AutoSize = True
		Me.CheckBoxStockEdit.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBoxStockEdit.Location = New System.Drawing.Point(64, 188)
		Me.CheckBoxStockEdit.Name = "CheckBoxStockEdit"
		Me.CheckBoxStockEdit.Size = New System.Drawing.Size(204, 16)
		Me.CheckBoxStockEdit.TabIndex = 44
		Me.CheckBoxStockEdit.Text = "直接在商品界面修改库存和销售量"
		Me.CheckBoxStockEdit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxStockEdit.UseVisualStyleBackColor = True
		'
		'CheckBoxAutoShowPay
		'
		Me.CheckBoxAutoShowPay.AutoSize = True
		Me.CheckBoxAutoShowPay.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.CheckBoxAutoShowPay.Location = New System.Drawing.Point(368, 197)
		Me.CheckBoxAutoShowPay.Name = "CheckBoxAutoShowPay"
		Me.CheckBoxAutoShowPay.Size = New System.Drawing.Size(120, 16)
		Me.CheckBoxAutoShowPay.TabIndex = 42
		Me.CheckBoxAutoShowPay.Text = "空行回车自动结账"
		Me.CheckBoxAutoShowPay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxAutoShowPay.UseVisualStyleBackColor = True
		'
		'CheckBoxFacturaNoStock
		'
		Me.CheckBoxFacturaNoStock.AutoSize = True
		Me.CheckBoxFacturaNoStock.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBoxFacturaNoStock.Location = New System.Drawing.Point(64, 240)
		Me.CheckBoxFacturaNoStock.Name = "CheckBoxFacturaNoStock"
		Me.CheckBoxFacturaNoStock.Size = New System.Drawing.Size(276, 16)
		Me.CheckBoxFacturaNoStock.TabIndex = 40
		Me.CheckBoxFacturaNoStock.Text = "打印发票不扣库存＊打勾系统将会转成手工作账"
		Me.CheckBoxFacturaNoStock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxFacturaNoStock.UseVisualStyleBackColor = True
		'
		'TextBoxINVOICE_PERCENTN
		'
		Me.TextBoxINVOICE_PERCENTN.Location = New System.Drawing.Point(177, 37)
		Me.TextBoxINVOICE_PERCENTN.Name = "TextBoxINVOICE_PERCENTN"
		Me.TextBoxINVOICE_PERCENTN.Size = New System.Drawing.Size(64, 21)
		Me.TextBoxINVOICE_PERCENTN.TabIndex = 39
		Me.TextBoxINVOICE_PERCENTN.Value = New Decimal(New Integer() {50, 0, 0, 0})
		'
		'Label51
		'
		Me.Label51.AutoSize = True
		Me.Label51.Location = New System.Drawing.Point(137, 6)
		Me.Label51.Name = "Label51"
		Me.Label51.Size = New System.Drawing.Size(29, 12)
		Me.Label51.TabIndex = 33
		Me.Label51.Text = "台数"
		Me.Label51.Visible = False
		'
		'TextBoxTable
		'
		Me.TextBoxTable.Location = New System.Drawing.Point(192, 6)
		Me.TextBoxTable.Name = "TextBoxTable"
		Me.TextBoxTable.Size = New System.Drawing.Size(58, 21)
		Me.TextBoxTable.TabIndex = 32
		Me.TextBoxTable.Visible = False
		'
		'CheckBoxSmartChkPID
		'
		Me.CheckBoxSmartChkPID.AutoSize = True
		Me.CheckBoxSmartChkPID.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBoxSmartChkPID.Location = New System.Drawing.Point(64, 266)
		Me.CheckBoxSmartChkPID.Name = "CheckBoxSmartChkPID"
		Me.CheckBoxSmartChkPID.Size = New System.Drawing.Size(108, 16)
		Me.CheckBoxSmartChkPID.TabIndex = 30
		Me.CheckBoxSmartChkPID.Text = "开单智能查商品"
		Me.CheckBoxSmartChkPID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxSmartChkPID.UseVisualStyleBackColor = True
		Me.CheckBoxSmartChkPID.Visible = False
		'
		'AutoLoginCheckBox
		'
		Me.AutoLoginCheckBox.AutoSize = True
		Me.AutoLoginCheckBox.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.AutoLoginCheckBox.Location = New System.Drawing.Point(368, 168)
		Me.AutoLoginCheckBox.Name = "AutoLoginCheckBox"
		Me.AutoLoginCheckBox.Size = New System.Drawing.Size(144, 16)
		Me.AutoLoginCheckBox.TabIndex = 28
		Me.AutoLoginCheckBox.Text = "使用默认用户自动登录"
		Me.AutoLoginCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AutoLoginCheckBox.UseVisualStyleBackColor = True
		'
		'AutoOpenSaleWindowCheckBox
		'
		Me.AutoOpenSaleWindowCheckBox.AutoSize = True
		Me.AutoOpenSaleWindowCheckBox.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.AutoOpenSaleWindowCheckBox.Location = New System.Drawing.Point(368, 111)
		Me.AutoOpenSaleWindowCheckBox.Name = "AutoOpenSaleWindowCheckBox"
		Me.AutoOpenSaleWindowCheckBox.Size = New System.Drawing.Size(120, 16)
		Me.AutoOpenSaleWindowCheckBox.TabIndex = 26
		Me.AutoOpenSaleWindowCheckBox.Text = "自动开启销售窗口"
		Me.AutoOpenSaleWindowCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AutoOpenSaleWindowCheckBox.UseVisualStyleBackColor = True
		'
		'MinimaToSysbarCheckBox
		'
		Me.MinimaToSysbarCheckBox.AutoSize = True
		Me.MinimaToSysbarCheckBox.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.MinimaToSysbarCheckBox.Location = New System.Drawing.Point(368, 137)
		Me.MinimaToSysbarCheckBox.Name = "MinimaToSysbarCheckBox"
		Me.MinimaToSysbarCheckBox.Size = New System.Drawing.Size(108, 16)
		Me.MinimaToSysbarCheckBox.TabIndex = 24
		Me.MinimaToSysbarCheckBox.Text = "最小化到系统栏"
		Me.MinimaToSysbarCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.MinimaToSysbarCheckBox.UseVisualStyleBackColor = True
		'
		'CheckBoxMultiUser
		'
		Me.CheckBoxMultiUser.AutoSize = True
		Me.CheckBoxMultiUser.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBoxMultiUser.Location = New System.Drawing.Point(64, 214)
		Me.CheckBoxMultiUser.Name = "CheckBoxMultiUser"
		Me.CheckBoxMultiUser.Size = New System.Drawing.Size(228, 16)
		Me.CheckBoxMultiUser.TabIndex = 22
		Me.CheckBoxMultiUser.Text = "多用户支持＊数据效验比单用户严格。"
		Me.CheckBoxMultiUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxMultiUser.UseVisualStyleBackColor = True
		'
		'CheckBoxRestaurant
		'
		Me.CheckBoxRestaurant.AutoSize = True
		Me.CheckBoxRestaurant.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBoxRestaurant.Location = New System.Drawing.Point(64, 137)
		Me.CheckBoxRestaurant.Name = "CheckBoxRestaurant"
		Me.CheckBoxRestaurant.Size = New System.Drawing.Size(72, 16)
		Me.CheckBoxRestaurant.TabIndex = 17
		Me.CheckBoxRestaurant.Text = "连续开单"
		Me.CheckBoxRestaurant.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxRestaurant.UseVisualStyleBackColor = True
		'
		'CheckBoxPayForOrthers
		'
		Me.CheckBoxPayForOrthers.AutoSize = True
		Me.CheckBoxPayForOrthers.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.CheckBoxPayForOrthers.Location = New System.Drawing.Point(64, 111)
		Me.CheckBoxPayForOrthers.Name = "CheckBoxPayForOrthers"
		Me.CheckBoxPayForOrthers.Size = New System.Drawing.Size(84, 16)
		Me.CheckBoxPayForOrthers.TabIndex = 10
		Me.CheckBoxPayForOrthers.Text = "代金券支持"
		Me.CheckBoxPayForOrthers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CheckBoxPayForOrthers.UseVisualStyleBackColor = True
		'
		'LabelLanguage
		'
		Me.LabelLanguage.AutoSize = True
		Me.LabelLanguage.Location = New System.Drawing.Point(64, 61)
		Me.LabelLanguage.Name = "LabelLanguage"
		Me.LabelLanguage.Size = New System.Drawing.Size(107, 12)
		Me.LabelLanguage.TabIndex = 9
		Me.LabelLanguage.Text = "Language/界面语言"
		'
		'ComboBoxLanguage
		'
		Me.ComboBoxLanguage.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBoxLanguage.FormattingEnabled = True
		Me.ComboBoxLanguage.Items.AddRange(New Object() {"简体中文(Simple Chinese)", "西班牙语(Español)", "法语(Français" & Global.Microsoft.VisualBasic.ChrW(8206) & ")"})
		Me.ComboBoxLanguage.Location = New System.Drawing.Point(177, 61)
		Me.ComboBoxLanguage.Name = "ComboBoxLanguage"
		Me.ComboBoxLanguage.Size = New System.Drawing.Size(152, 20)
		Me.ComboBoxLanguage.TabIndex = 8
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(64, 37)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(83, 12)
		Me.Label1.TabIndex = 7
		Me.Label1.Text = "做账百分比(%)"
		'
		'TabPagePrint
		'
		Me.TabPagePrint.Controls.Add(Me.Panel1)
		Me.TabPagePrint.Controls.Add(Me.GroupBoxTicket)
		Me.TabPagePrint.Controls.Add(Me.Label28)
		Me.TabPagePrint.Controls.Add(Me.CheckBoxPrint)
		Me.TabPagePrint.Location = New System.Drawing.Point(4, 21)
		Me.TabPagePrint.Name = "TabPagePrint"
		Me.TabPagePrint.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPagePrint.Size = New System.Drawing.Size(576, 396)
		Me.TabPagePrint.TabIndex = 1
		Me.TabPagePrint.Text = "打印设置"
		Me.TabPagePrint.UseVisualStyleBackColor = True
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.Label54)
		Me.Panel1.Controls.Add(Me.LabelDate)
		Me.Panel1.Controls.Add(Me.ComboBoxDate)
		Me.Panel1.Controls.Add(Me.CheckBoxPrnA4)
		Me.Panel1.Controls.Add(Me.Label17)
		Me.Panel1.Controls.Add(Me.PrintCookComboBox)
		Me.Panel1.Controls.Add(Me.CheckBoxPRINT_PREVIEW)
		Me.Panel1.Controls.Add(Me.Label22)
		Me.Panel1.Controls.Add(Me.Label16)
		Me.Panel1.Location = New System.Drawing.Point(40, 37)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(496, 96)
		Me.Panel1.TabIndex = 40
		'
		'Label54
		'
		Me.Label54.AutoSize = True
		Me.Label54.Location = New System.Drawing.Point(64, 7)
		Me.Label54.Name = "Label54"
		Me.Label54.Size = New System.Drawing.Size(59, 12)
		Me.Label54.TabIndex = 39
		Me.Label54.Text = "打印大票:"
		'
		'LabelDate
		'
		Me.LabelDate.AutoSize = True
		Me.LabelDate.ForeColor = System.Drawing.SystemColors.ActiveCaption
		Me.LabelDate.Location = New System.Drawing.Point(148, 74)
		Me.LabelDate.Name = "LabelDate"
		Me.LabelDate.Size = New System.Drawing.Size(77, 12)
		Me.LabelDate.TabIndex = 17
		Me.LabelDate.Text = "ComboBoxDate"
		'
		'ComboBoxDate
		'
		Me.ComboBoxDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxDate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBoxDate.FormattingEnabled = True
		Me.ComboBoxDate.Items.AddRange(New Object() {"d/M/yyyy  H:mm " & Global.Microsoft.VisualBasic.ChrW(12288) & "7/12/2007 20:50", "使用区域设置的短日期格式显示日期", "根据区域设置的长日期格式显示日期"})
		Me.ComboBoxDate.Location = New System.Drawing.Point(148, 48)
		Me.ComboBoxDate.Name = "ComboBoxDate"
		Me.ComboBoxDate.Size = New System.Drawing.Size(216, 20)
		Me.ComboBoxDate.TabIndex = 15
		'
		'CheckBoxPrnA4
		'
		Me.CheckBoxPrnA4.AutoSize = True
		Me.CheckBoxPrnA4.Location = New System.Drawing.Point(148, 6)
		Me.CheckBoxPrnA4.Name = "CheckBoxPrnA4"
		Me.CheckBoxPrnA4.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxPrnA4.TabIndex = 38
		Me.CheckBoxPrnA4.UseVisualStyleBackColor = True
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.Location = New System.Drawing.Point(43, 52)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(77, 12)
		Me.Label17.TabIndex = 16
		Me.Label17.Text = "日期显示格式"
		'
		'PrintCookComboBox
		'
		Me.PrintCookComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.PrintCookComboBox.Enabled = False
		Me.PrintCookComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.PrintCookComboBox.FormattingEnabled = True
		Me.PrintCookComboBox.Location = New System.Drawing.Point(248, 4)
		Me.PrintCookComboBox.Name = "PrintCookComboBox"
		Me.PrintCookComboBox.Size = New System.Drawing.Size(216, 20)
		Me.PrintCookComboBox.TabIndex = 25
		'
		'CheckBoxPRINT_PREVIEW
		'
		Me.CheckBoxPRINT_PREVIEW.AutoSize = True
		Me.CheckBoxPRINT_PREVIEW.Location = New System.Drawing.Point(148, 30)
		Me.CheckBoxPRINT_PREVIEW.Name = "CheckBoxPRINT_PREVIEW"
		Me.CheckBoxPRINT_PREVIEW.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxPRINT_PREVIEW.TabIndex = 11
		Me.CheckBoxPRINT_PREVIEW.UseVisualStyleBackColor = True
		'
		'Label22
		'
		Me.Label22.AutoSize = True
		Me.Label22.Enabled = False
		Me.Label22.Location = New System.Drawing.Point(176, 7)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(47, 12)
		Me.Label22.TabIndex = 27
		Me.Label22.Text = "打印机:"
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.Location = New System.Drawing.Point(64, 30)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(59, 12)
		Me.Label16.TabIndex = 14
		Me.Label16.Text = "打印预览:"
		'
		'GroupBoxTicket
		'
		Me.GroupBoxTicket.Controls.Add(Me.Label21)
		Me.GroupBoxTicket.Controls.Add(Me.NumericUpDownEndTicket)
		Me.GroupBoxTicket.Controls.Add(Me.Label59)
		Me.GroupBoxTicket.Controls.Add(Me.TextBoxPrnOneLineWordsN)
		Me.GroupBoxTicket.Controls.Add(Me.Label53)
		Me.GroupBoxTicket.Controls.Add(Me.Label52)
		Me.GroupBoxTicket.Controls.Add(Me.CheckBoxTicketChn)
		Me.GroupBoxTicket.Controls.Add(Me.Label49)
		Me.GroupBoxTicket.Controls.Add(Me.CheckBoxTaxDetails)
		Me.GroupBoxTicket.Controls.Add(Me.PrintComboBox)
		Me.GroupBoxTicket.Controls.Add(Me.Label20)
		Me.GroupBoxTicket.Controls.Add(Me.ComboBoxTicketLang3)
		Me.GroupBoxTicket.Controls.Add(Me.Label19)
		Me.GroupBoxTicket.Controls.Add(Me.ComboBoxTicketLang2)
		Me.GroupBoxTicket.Controls.Add(Me.Label18)
		Me.GroupBoxTicket.Controls.Add(Me.ComboBoxTicketLang1)
		Me.GroupBoxTicket.Controls.Add(Me.Label2)
		Me.GroupBoxTicket.Controls.Add(Me.ComboBoxCashDrawer)
		Me.GroupBoxTicket.Controls.Add(Me.Label9)
		Me.GroupBoxTicket.Location = New System.Drawing.Point(40, 140)
		Me.GroupBoxTicket.Name = "GroupBoxTicket"
		Me.GroupBoxTicket.Size = New System.Drawing.Size(496, 229)
		Me.GroupBoxTicket.TabIndex = 18
		Me.GroupBoxTicket.TabStop = False
		Me.GroupBoxTicket.Text = "小票打印机/打印参数"
		'
		'Label21
		'
		Me.Label21.AutoSize = True
		Me.Label21.Location = New System.Drawing.Point(392, 162)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(77, 12)
		Me.Label21.TabIndex = 51
		Me.Label21.Text = "结束打印行数"
		'
		'NumericUpDownEndTicket
		'
		Me.NumericUpDownEndTicket.Location = New System.Drawing.Point(400, 185)
		Me.NumericUpDownEndTicket.Name = "NumericUpDownEndTicket"
		Me.NumericUpDownEndTicket.Size = New System.Drawing.Size(64, 21)
		Me.NumericUpDownEndTicket.TabIndex = 52
		'
		'Label59
		'
		Me.Label59.AutoSize = True
		Me.Label59.ForeColor = System.Drawing.Color.DarkSlateGray
		Me.Label59.Location = New System.Drawing.Point(216, 61)
		Me.Label59.Name = "Label59"
		Me.Label59.Size = New System.Drawing.Size(227, 12)
		Me.Label59.TabIndex = 37
		Me.Label59.Text = "*如果要打印小字体，270为40，350为56。"
		'
		'TextBoxPrnOneLineWordsN
		'
		Me.TextBoxPrnOneLineWordsN.Location = New System.Drawing.Point(147, 57)
		Me.TextBoxPrnOneLineWordsN.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.TextBoxPrnOneLineWordsN.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.TextBoxPrnOneLineWordsN.Name = "TextBoxPrnOneLineWordsN"
		Me.TextBoxPrnOneLineWordsN.Size = New System.Drawing.Size(48, 21)
		Me.TextBoxPrnOneLineWordsN.TabIndex = 36
		Me.TextBoxPrnOneLineWordsN.Value = New Decimal(New Integer() {42, 0, 0, 0})
		'
		'Label53
		'
		Me.Label53.AutoSize = True
		Me.Label53.ForeColor = System.Drawing.Color.DarkSlateGray
		Me.Label53.Location = New System.Drawing.Point(312, 32)
		Me.Label53.Name = "Label53"
		Me.Label53.Size = New System.Drawing.Size(83, 12)
		Me.Label53.TabIndex = 34
		Me.Label53.Text = "*使用OPOS驱动"
		'
		'Label52
		'
		Me.Label52.AutoSize = True
		Me.Label52.Location = New System.Drawing.Point(48, 118)
		Me.Label52.Name = "Label52"
		Me.Label52.Size = New System.Drawing.Size(83, 12)
		Me.Label52.TabIndex = 33
		Me.Label52.Text = "打印中文小票:"
		'
		'CheckBoxTicketChn
		'
		Me.CheckBoxTicketChn.AutoSize = True
		Me.CheckBoxTicketChn.Location = New System.Drawing.Point(147, 117)
		Me.CheckBoxTicketChn.Name = "CheckBoxTicketChn"
		Me.CheckBoxTicketChn.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxTicketChn.TabIndex = 32
		Me.CheckBoxTicketChn.UseVisualStyleBackColor = True
		'
		'Label49
		'
		Me.Label49.AutoSize = True
		Me.Label49.Location = New System.Drawing.Point(72, 90)
		Me.Label49.Name = "Label49"
		Me.Label49.Size = New System.Drawing.Size(59, 12)
		Me.Label49.TabIndex = 31
		Me.Label49.Text = "打印税率:"
		'
		'CheckBoxTaxDetails
		'
		Me.CheckBoxTaxDetails.AutoSize = True
		Me.CheckBoxTaxDetails.Location = New System.Drawing.Point(147, 89)
		Me.CheckBoxTaxDetails.Name = "CheckBoxTaxDetails"
		Me.CheckBoxTaxDetails.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxTaxDetails.TabIndex = 30
		Me.CheckBoxTaxDetails.UseVisualStyleBackColor = True
		'
		'PrintComboBox
		'
		Me.PrintComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.PrintComboBox.Enabled = False
		Me.PrintComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.PrintComboBox.FormattingEnabled = True
		Me.PrintComboBox.Location = New System.Drawing.Point(216, 114)
		Me.PrintComboBox.Name = "PrintComboBox"
		Me.PrintComboBox.Size = New System.Drawing.Size(216, 20)
		Me.PrintComboBox.TabIndex = 24
		'
		'Label20
		'
		Me.Label20.AutoSize = True
		Me.Label20.Location = New System.Drawing.Point(69, 204)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(59, 12)
		Me.Label20.TabIndex = 23
		Me.Label20.Text = "小票语言3"
		'
		'ComboBoxTicketLang3
		'
		Me.ComboBoxTicketLang3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxTicketLang3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBoxTicketLang3.FormattingEnabled = True
		Me.ComboBoxTicketLang3.Items.AddRange(New Object() {"简体中文(Simple Chinese)", "西班牙语(Español)", "法语(Français" & Global.Microsoft.VisualBasic.ChrW(8206) & ")"})
		Me.ComboBoxTicketLang3.Location = New System.Drawing.Point(147, 200)
		Me.ComboBoxTicketLang3.Name = "ComboBoxTicketLang3"
		Me.ComboBoxTicketLang3.Size = New System.Drawing.Size(216, 20)
		Me.ComboBoxTicketLang3.TabIndex = 22
		'
		'Label19
		'
		Me.Label19.AutoSize = True
		Me.Label19.Location = New System.Drawing.Point(69, 175)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(59, 12)
		Me.Label19.TabIndex = 21
		Me.Label19.Text = "小票语言2"
		'
		'ComboBoxTicketLang2
		'
		Me.ComboBoxTicketLang2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxTicketLang2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBoxTicketLang2.FormattingEnabled = True
		Me.ComboBoxTicketLang2.Items.AddRange(New Object() {"简体中文(Simple Chinese)", "西班牙语(Español)", "法语(Français" & Global.Microsoft.VisualBasic.ChrW(8206) & ")"})
		Me.ComboBoxTicketLang2.Location = New System.Drawing.Point(147, 172)
		Me.ComboBoxTicketLang2.Name = "ComboBoxTicketLang2"
		Me.ComboBoxTicketLang2.Size = New System.Drawing.Size(216, 20)
		Me.ComboBoxTicketLang2.TabIndex = 20
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.Location = New System.Drawing.Point(69, 147)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(59, 12)
		Me.Label18.TabIndex = 19
		Me.Label18.Text = "小票语言1"
		'
		'ComboBoxTicketLang1
		'
		Me.ComboBoxTicketLang1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxTicketLang1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBoxTicketLang1.FormattingEnabled = True
		Me.ComboBoxTicketLang1.Items.AddRange(New Object() {"西班牙语(Español)", "法语(Français" & Global.Microsoft.VisualBasic.ChrW(8206) & ")", "简体中文(Simple Chinese)"})
		Me.ComboBoxTicketLang1.Location = New System.Drawing.Point(147, 143)
		Me.ComboBoxTicketLang1.Name = "ComboBoxTicketLang1"
		Me.ComboBoxTicketLang1.Size = New System.Drawing.Size(216, 20)
		Me.ComboBoxTicketLang1.TabIndex = 18
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(39, 32)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(89, 12)
		Me.Label2.TabIndex = 13
		Me.Label2.Text = "小票打印机类型"
		'
		'ComboBoxCashDrawer
		'
		Me.ComboBoxCashDrawer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxCashDrawer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBoxCashDrawer.FormattingEnabled = True
		Me.ComboBoxCashDrawer.Items.AddRange(New Object() {"SPR-350", "SPR-270", "SAMSUNG STP102", "None"})
		Me.ComboBoxCashDrawer.Location = New System.Drawing.Point(147, 29)
		Me.ComboBoxCashDrawer.Name = "ComboBoxCashDrawer"
		Me.ComboBoxCashDrawer.Size = New System.Drawing.Size(152, 20)
		Me.ComboBoxCashDrawer.TabIndex = 12
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.Location = New System.Drawing.Point(48, 61)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(83, 12)
		Me.Label9.TabIndex = 0
		Me.Label9.Text = "每行打印字数:"
		'
		'Label28
		'
		Me.Label28.AutoSize = True
		Me.Label28.Location = New System.Drawing.Point(104, 15)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(59, 12)
		Me.Label28.TabIndex = 29
		Me.Label28.Text = "是否打印:"
		'
		'CheckBoxPrint
		'
		Me.CheckBoxPrint.AutoSize = True
		Me.CheckBoxPrint.Location = New System.Drawing.Point(184, 15)
		Me.CheckBoxPrint.Name = "CheckBoxPrint"
		Me.CheckBoxPrint.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxPrint.TabIndex = 28
		Me.CheckBoxPrint.UseVisualStyleBackColor = True
		'
		'TabPageCustomer
		'
		Me.TabPageCustomer.Controls.Add(Me.PanelHead)
		Me.TabPageCustomer.Location = New System.Drawing.Point(4, 21)
		Me.TabPageCustomer.Name = "TabPageCustomer"
		Me.TabPageCustomer.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPageCustomer.Size = New System.Drawing.Size(576, 396)
		Me.TabPageCustomer.TabIndex = 2
		Me.TabPageCustomer.Text = "客户信息"
		Me.TabPageCustomer.UseVisualStyleBackColor = True
		'
		'PanelHead
		'
		Me.PanelHead.Controls.Add(Label48)
		Me.PanelHead.Controls.Add(Me.TextBoxCompanyName2)
		Me.PanelHead.Controls.Add(Me.TextBoxFoot3)
		Me.PanelHead.Controls.Add(Me.TextBoxFoot2)
		Me.PanelHead.Controls.Add(Label12)
		Me.PanelHead.Controls.Add(Me.TextBoxFoot1)
		Me.PanelHead.Controls.Add(Me.TextBoxPhone)
		Me.PanelHead.Controls.Add(Label4)
		Me.PanelHead.Controls.Add(Me.TextBoxFax)
		Me.PanelHead.Controls.Add(Label8)
		Me.PanelHead.Controls.Add(Me.TextBoxRegion)
		Me.PanelHead.Controls.Add(Label7)
		Me.PanelHead.Controls.Add(Me.TextBoxCity)
		Me.PanelHead.Controls.Add(Label6)
		Me.PanelHead.Controls.Add(Me.TextBoxAdress)
		Me.PanelHead.Controls.Add(Label5)
		Me.PanelHead.Controls.Add(Label3)
		Me.PanelHead.Controls.Add(Me.TextBoxPostalCode)
		Me.PanelHead.Controls.Add(Label10)
		Me.PanelHead.Controls.Add(Me.TextBoxTaxNo)
		Me.PanelHead.Controls.Add(Label11)
		Me.PanelHead.Controls.Add(Me.TextBoxCompanyName)
		Me.PanelHead.Enabled = False
		Me.PanelHead.Location = New System.Drawing.Point(40, 17)
		Me.PanelHead.Name = "PanelHead"
		Me.PanelHead.Size = New System.Drawing.Size(464, 340)
		Me.PanelHead.TabIndex = 21
		'
		'TextBoxCompanyName2
		'
		Me.TextBoxCompanyName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxCompanyName2.Location = New System.Drawing.Point(88, 33)
		Me.TextBoxCompanyName2.Name = "TextBoxCompanyName2"
		Me.TextBoxCompanyName2.Size = New System.Drawing.Size(312, 22)
		Me.TextBoxCompanyName2.TabIndex = 1
		Me.TextBoxCompanyName2.Text = "CAFE ES,S.A."
		'
		'TextBoxFoot3
		'
		Me.TextBoxFoot3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxFoot3.Location = New System.Drawing.Point(88, 305)
		Me.TextBoxFoot3.Name = "TextBoxFoot3"
		Me.TextBoxFoot3.Size = New System.Drawing.Size(312, 22)
		Me.TextBoxFoot3.TabIndex = 10
		Me.TextBoxFoot3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxFoot2
		'
		Me.TextBoxFoot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxFoot2.Location = New System.Drawing.Point(88, 282)
		Me.TextBoxFoot2.Name = "TextBoxFoot2"
		Me.TextBoxFoot2.Size = New System.Drawing.Size(312, 22)
		Me.TextBoxFoot2.TabIndex = 9
		Me.TextBoxFoot2.Text = "Merci de votre visite"
		Me.TextBoxFoot2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxFoot1
		'
		Me.TextBoxFoot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxFoot1.Location = New System.Drawing.Point(89, 214)
		Me.TextBoxFoot1.Multiline = True
		Me.TextBoxFoot1.Name = "TextBoxFoot1"
		Me.TextBoxFoot1.Size = New System.Drawing.Size(311, 62)
		Me.TextBoxFoot1.TabIndex = 8
		Me.TextBoxFoot1.Text = "NO HACEMOS DEVOLUCION EN EFECTIVO!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PERIDO DE CAMBIA EN 15 DIAS!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MUCHAS GRACIAS POR SU VISITA!"
		Me.TextBoxFoot1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBoxPhone
		'
		Me.TextBoxPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxPhone.Location = New System.Drawing.Point(88, 177)
		Me.TextBoxPhone.Name = "TextBoxPhone"
		Me.TextBoxPhone.Size = New System.Drawing.Size(128, 22)
		Me.TextBoxPhone.TabIndex = 6
		Me.TextBoxPhone.Text = "600123456"
		'
		'TextBoxFax
		'
		Me.TextBoxFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxFax.Location = New System.Drawing.Point(280, 177)
		Me.TextBoxFax.Name = "TextBoxFax"
		Me.TextBoxFax.Size = New System.Drawing.Size(128, 22)
		Me.TextBoxFax.TabIndex = 7
		Me.TextBoxFax.Text = "910123456"
		'
		'TextBoxRegion
		'
		Me.TextBoxRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxRegion.Location = New System.Drawing.Point(88, 129)
		Me.TextBoxRegion.Name = "TextBoxRegion"
		Me.TextBoxRegion.Size = New System.Drawing.Size(312, 22)
		Me.TextBoxRegion.TabIndex = 4
		Me.TextBoxRegion.Text = "California,España"
		'
		'TextBoxCity
		'
		Me.TextBoxCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxCity.Location = New System.Drawing.Point(88, 105)
		Me.TextBoxCity.Name = "TextBoxCity"
		Me.TextBoxCity.Size = New System.Drawing.Size(312, 22)
		Me.TextBoxCity.TabIndex = 3
		Me.TextBoxCity.Text = "MADRID"
		'
		'TextBoxAdress
		'
		Me.TextBoxAdress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxAdress.Location = New System.Drawing.Point(88, 81)
		Me.TextBoxAdress.Name = "TextBoxAdress"
		Me.TextBoxAdress.Size = New System.Drawing.Size(312, 22)
		Me.TextBoxAdress.TabIndex = 2
		Me.TextBoxAdress.Text = "C./Los Angeles,208  BAJO"
		'
		'TextBoxPostalCode
		'
		Me.TextBoxPostalCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxPostalCode.Location = New System.Drawing.Point(88, 153)
		Me.TextBoxPostalCode.Name = "TextBoxPostalCode"
		Me.TextBoxPostalCode.Size = New System.Drawing.Size(96, 22)
		Me.TextBoxPostalCode.TabIndex = 5
		Me.TextBoxPostalCode.Text = "10093"
		'
		'TextBoxTaxNo
		'
		Me.TextBoxTaxNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxTaxNo.Location = New System.Drawing.Point(88, 57)
		Me.TextBoxTaxNo.Name = "TextBoxTaxNo"
		Me.TextBoxTaxNo.ReadOnly = True
		Me.TextBoxTaxNo.Size = New System.Drawing.Size(312, 22)
		Me.TextBoxTaxNo.TabIndex = 11
		Me.TextBoxTaxNo.Text = "CIF: V1234569-R"
		'
		'TextBoxCompanyName
		'
		Me.TextBoxCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxCompanyName.Location = New System.Drawing.Point(88, 7)
		Me.TextBoxCompanyName.Name = "TextBoxCompanyName"
		Me.TextBoxCompanyName.Size = New System.Drawing.Size(312, 24)
		Me.TextBoxCompanyName.TabIndex = 0
		Me.TextBoxCompanyName.Text = "Cafe Blue"
		'
		'TabPageNetDB
		'
		Me.TabPageNetDB.Controls.Add(Me.Button2)
		Me.TabPageNetDB.Controls.Add(Me.DBnameTextBox)
		Me.TabPageNetDB.Controls.Add(Me.LabelDBname)
		Me.TabPageNetDB.Controls.Add(Me.Label24)
		Me.TabPageNetDB.Controls.Add(Me.Button1)
		Me.TabPageNetDB.Controls.Add(Me.ButtonSetNet)
		Me.TabPageNetDB.Location = New System.Drawing.Point(4, 21)
		Me.TabPageNetDB.Name = "TabPageNetDB"
		Me.TabPageNetDB.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPageNetDB.Size = New System.Drawing.Size(576, 396)
		Me.TabPageNetDB.TabIndex = 4
		Me.TabPageNetDB.Text = "网络/数据库"
		Me.TabPageNetDB.UseVisualStyleBackColor = True
		'
		'Button2
		'
		Me.Button2.Location = New System.Drawing.Point(216, 96)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(112, 22)
		Me.Button2.TabIndex = 7
		Me.Button2.Text = "SQL Server"
		Me.Button2.UseVisualStyleBackColor = True
		Me.Button2.Visible = False
		'
		'DBnameTextBox
		'
		Me.DBnameTextBox.AllowDrop = True
		Me.DBnameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DBnameTextBox.Location = New System.Drawing.Point(16, 37)
		Me.DBnameTextBox.Name = "DBnameTextBox"
		Me.DBnameTextBox.Size = New System.Drawing.Size(520, 45)
		Me.DBnameTextBox.TabIndex = 6
		Me.DBnameTextBox.Text = ""
		'
		'LabelDBname
		'
		Me.LabelDBname.DetectUrls = False
		Me.LabelDBname.Location = New System.Drawing.Point(16, 133)
		Me.LabelDBname.Name = "LabelDBname"
		Me.LabelDBname.ReadOnly = True
		Me.LabelDBname.Size = New System.Drawing.Size(520, 222)
		Me.LabelDBname.TabIndex = 5
		Me.LabelDBname.Text = ""
		'
		'Label24
		'
		Me.Label24.AutoSize = True
		Me.Label24.Location = New System.Drawing.Point(16, 15)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(41, 12)
		Me.Label24.TabIndex = 3
		Me.Label24.Text = "数据库"
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(344, 89)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(80, 30)
		Me.Button1.TabIndex = 2
		Me.Button1.Text = "恢复初始值"
		Me.Button1.UseVisualStyleBackColor = True
		'
		'ButtonSetNet
		'
		Me.ButtonSetNet.Location = New System.Drawing.Point(440, 89)
		Me.ButtonSetNet.Name = "ButtonSetNet"
		Me.ButtonSetNet.Size = New System.Drawing.Size(80, 30)
		Me.ButtonSetNet.TabIndex = 1
		Me.ButtonSetNet.Text = "更改数据库"
		Me.ButtonSetNet.UseVisualStyleBackColor = True
		'
		'TabPageDBAdmin
		'
		Me.TabPageDBAdmin.Controls.Add(Me.GroupBox2)
		Me.TabPageDBAdmin.Controls.Add(Me.ButtonDelFile)
		Me.TabPageDBAdmin.Controls.Add(Me.ButtonRestore)
		Me.TabPageDBAdmin.Controls.Add(Me.ButtonBack)
		Me.TabPageDBAdmin.Controls.Add(Me.ComboBoxDBbakList)
		Me.TabPageDBAdmin.Location = New System.Drawing.Point(4, 21)
		Me.TabPageDBAdmin.Name = "TabPageDBAdmin"
		Me.TabPageDBAdmin.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPageDBAdmin.Size = New System.Drawing.Size(576, 396)
		Me.TabPageDBAdmin.TabIndex = 5
		Me.TabPageDBAdmin.Text = "数据备份和恢复"
		Me.TabPageDBAdmin.UseVisualStyleBackColor = True
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.Label45)
		Me.GroupBox2.Controls.Add(Me.Label46)
		Me.GroupBox2.Controls.Add(Me.NumericUpDownAutobakNumber)
		Me.GroupBox2.Controls.Add(Me.CheckBoxAutobak)
		Me.GroupBox2.Controls.Add(Me.Label44)
		Me.GroupBox2.Controls.Add(Me.Label43)
		Me.GroupBox2.Controls.Add(Me.NumericUpDownAutobakDay)
		Me.GroupBox2.Location = New System.Drawing.Point(40, 288)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(352, 81)
		Me.GroupBox2.TabIndex = 36
		Me.GroupBox2.TabStop = False
		'
		'Label45
		'
		Me.Label45.AutoSize = True
		Me.Label45.Location = New System.Drawing.Point(120, 59)
		Me.Label45.Name = "Label45"
		Me.Label45.Size = New System.Drawing.Size(41, 12)
		Me.Label45.TabIndex = 38
		Me.Label45.Text = "个备份"
		'
		'Label46
		'
		Me.Label46.AutoSize = True
		Me.Label46.Location = New System.Drawing.Point(24, 59)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(29, 12)
		Me.Label46.TabIndex = 36
		Me.Label46.Text = "保留"
		'
		'NumericUpDownAutobakNumber
		'
		Me.NumericUpDownAutobakNumber.Location = New System.Drawing.Point(64, 55)
		Me.NumericUpDownAutobakNumber.Name = "NumericUpDownAutobakNumber"
		Me.NumericUpDownAutobakNumber.Size = New System.Drawing.Size(48, 21)
		Me.NumericUpDownAutobakNumber.TabIndex = 37
		'
		'CheckBoxAutobak
		'
		Me.CheckBoxAutobak.AutoSize = True
		Me.CheckBoxAutobak.BackColor = System.Drawing.SystemColors.Window
		Me.CheckBoxAutobak.Location = New System.Drawing.Point(16, 0)
		Me.CheckBoxAutobak.Name = "CheckBoxAutobak"
		Me.CheckBoxAutobak.Size = New System.Drawing.Size(72, 16)
		Me.CheckBoxAutobak.TabIndex = 32
		Me.CheckBoxAutobak.Text = "自动备份"
		Me.CheckBoxAutobak.UseVisualStyleBackColor = False
		'
		'Label44
		'
		Me.Label44.AutoSize = True
		Me.Label44.Location = New System.Drawing.Point(120, 30)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(17, 12)
		Me.Label44.TabIndex = 35
		Me.Label44.Text = "天"
		'
		'Label43
		'
		Me.Label43.AutoSize = True
		Me.Label43.Location = New System.Drawing.Point(24, 30)
		Me.Label43.Name = "Label43"
		Me.Label43.Size = New System.Drawing.Size(29, 12)
		Me.Label43.TabIndex = 33
		Me.Label43.Text = "每隔"
		'
		'NumericUpDownAutobakDay
		'
		Me.NumericUpDownAutobakDay.Location = New System.Drawing.Point(64, 26)
		Me.NumericUpDownAutobakDay.Name = "NumericUpDownAutobakDay"
		Me.NumericUpDownAutobakDay.Size = New System.Drawing.Size(48, 21)
		Me.NumericUpDownAutobakDay.TabIndex = 34
		'
		'ButtonDelFile
		'
		Me.ButtonDelFile.Location = New System.Drawing.Point(432, 111)
		Me.ButtonDelFile.Name = "ButtonDelFile"
		Me.ButtonDelFile.Size = New System.Drawing.Size(96, 30)
		Me.ButtonDelFile.TabIndex = 5
		Me.ButtonDelFile.Text = "删除文件"
		Me.ButtonDelFile.UseVisualStyleBackColor = True
		'
		'ButtonRestore
		'
		Me.ButtonRestore.Location = New System.Drawing.Point(432, 66)
		Me.ButtonRestore.Name = "ButtonRestore"
		Me.ButtonRestore.Size = New System.Drawing.Size(96, 30)
		Me.ButtonRestore.TabIndex = 4
		Me.ButtonRestore.Text = "恢复"
		Me.ButtonRestore.UseVisualStyleBackColor = True
		'
		'ButtonBack
		'
		Me.ButtonBack.Location = New System.Drawing.Point(432, 22)
		Me.ButtonBack.Name = "ButtonBack"
		Me.ButtonBack.Size = New System.Drawing.Size(96, 30)
		Me.ButtonBack.TabIndex = 3
		Me.ButtonBack.Text = "备份"
		Me.ButtonBack.UseVisualStyleBackColor = True
		'
		'ComboBoxDBbakList
		'
		Me.ComboBoxDBbakList.DropDownHeight = 100
		Me.ComboBoxDBbakList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.ComboBoxDBbakList.FormattingEnabled = True
		Me.ComboBoxDBbakList.IntegralHeight = False
		Me.ComboBoxDBbakList.Location = New System.Drawing.Point(24, 22)
		Me.ComboBoxDBbakList.Name = "ComboBoxDBbakList"
		Me.ComboBoxDBbakList.Size = New System.Drawing.Size(376, 259)
		Me.ComboBoxDBbakList.TabIndex = 2
		'
		'TabPageDBbackup
		'
		Me.TabPageDBbackup.Controls.Add(Me.GroupBox5)
		Me.TabPageDBbackup.Controls.Add(Me.GroupBox4)
		Me.TabPageDBbackup.Controls.Add(Me.GroupBox3)
		Me.TabPageDBbackup.Location = New System.Drawing.Point(4, 21)
		Me.TabPageDBbackup.Name = "TabPageDBbackup"
		Me.TabPageDBbackup.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPageDBbackup.Size = New System.Drawing.Size(576, 396)
		Me.TabPageDBbackup.TabIndex = 6
		Me.TabPageDBbackup.Text = "系统初始化"
		Me.TabPageDBbackup.UseVisualStyleBackColor = True
		'
		'GroupBox5
		'
		Me.GroupBox5.Controls.Add(Me.ButtonReset)
		Me.GroupBox5.Controls.Add(Me.Label27)
		Me.GroupBox5.Location = New System.Drawing.Point(32, 281)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Size = New System.Drawing.Size(496, 89)
		Me.GroupBox5.TabIndex = 42
		Me.GroupBox5.TabStop = False
		'
		'ButtonReset
		'
		Me.ButtonReset.Location = New System.Drawing.Point(32, 30)
		Me.ButtonReset.Name = "ButtonReset"
		Me.ButtonReset.Size = New System.Drawing.Size(104, 30)
		Me.ButtonReset.TabIndex = 8
		Me.ButtonReset.Text = "恢复到初始状态"
		Me.ButtonReset.UseVisualStyleBackColor = True
		'
		'Label27
		'
		Me.Label27.AutoSize = True
		Me.Label27.ForeColor = System.Drawing.Color.Navy
		Me.Label27.Location = New System.Drawing.Point(184, 22)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(221, 48)
		Me.Label27.TabIndex = 12
		Me.Label27.Text = "数据库将恢复到初始状态。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "库存，销售量统计，所有单据清空。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "非单据类型如商品和客户信息也不保留。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'GroupBox4
		'
		Me.GroupBox4.Controls.Add(Me.Button4)
		Me.GroupBox4.Controls.Add(Me.Label26)
		Me.GroupBox4.Location = New System.Drawing.Point(32, 207)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(496, 59)
		Me.GroupBox4.TabIndex = 41
		Me.GroupBox4.TabStop = False
		'
		'Button4
		'
		Me.Button4.Enabled = False
		Me.Button4.Location = New System.Drawing.Point(32, 15)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(104, 30)
		Me.Button4.TabIndex = 9
		Me.Button4.Text = "压缩"
		Me.Button4.UseVisualStyleBackColor = True
		'
		'Label26
		'
		Me.Label26.AutoSize = True
		Me.Label26.ForeColor = System.Drawing.Color.Navy
		Me.Label26.Location = New System.Drawing.Point(184, 22)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(137, 12)
		Me.Label26.TabIndex = 11
		Me.Label26.Text = "减少数据库的空间占用．"
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.ButtonClearDates)
		Me.GroupBox3.Controls.Add(Me.CheckBoxNoFapiao)
		Me.GroupBox3.Controls.Add(Me.Label25)
		Me.GroupBox3.Controls.Add(Me.CheckBoxShangpin)
		Me.GroupBox3.Controls.Add(Me.RadioButtonAll)
		Me.GroupBox3.Controls.Add(Me.CheckBoxKuhu)
		Me.GroupBox3.Controls.Add(Me.RadioButtonCusTim)
		Me.GroupBox3.Controls.Add(Me.CheckBoxXiaoshoutongji)
		Me.GroupBox3.Controls.Add(Me.DateTimePickerStart)
		Me.GroupBox3.Controls.Add(Me.CheckBoxJinhuoTongji)
		Me.GroupBox3.Controls.Add(Me.DateTimePickerEnd)
		Me.GroupBox3.Controls.Add(Me.CheckBoxFeiyong)
		Me.GroupBox3.Controls.Add(Label42)
		Me.GroupBox3.Controls.Add(Me.CheckBoxKucun)
		Me.GroupBox3.Controls.Add(Me.CheckBoxJinhuo)
		Me.GroupBox3.Controls.Add(Me.CheckBoxDaijinquan)
		Me.GroupBox3.Controls.Add(Me.CheckBoxXiaoshou)
		Me.GroupBox3.Location = New System.Drawing.Point(32, 15)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(504, 182)
		Me.GroupBox3.TabIndex = 40
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "销账"
		'
		'ButtonClearDates
		'
		Me.ButtonClearDates.Location = New System.Drawing.Point(32, 15)
		Me.ButtonClearDates.Name = "ButtonClearDates"
		Me.ButtonClearDates.Size = New System.Drawing.Size(104, 30)
		Me.ButtonClearDates.TabIndex = 7
		Me.ButtonClearDates.Text = "销账"
		Me.ButtonClearDates.UseVisualStyleBackColor = True
		'
		'CheckBoxNoFapiao
		'
		Me.CheckBoxNoFapiao.AutoSize = True
		Me.CheckBoxNoFapiao.Checked = True
		Me.CheckBoxNoFapiao.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxNoFapiao.Location = New System.Drawing.Point(288, 103)
		Me.CheckBoxNoFapiao.Name = "CheckBoxNoFapiao"
		Me.CheckBoxNoFapiao.Size = New System.Drawing.Size(108, 16)
		Me.CheckBoxNoFapiao.TabIndex = 39
		Me.CheckBoxNoFapiao.Text = "清除非发票单据"
		Me.CheckBoxNoFapiao.UseVisualStyleBackColor = True
		'
		'Label25
		'
		Me.Label25.AutoSize = True
		Me.Label25.ForeColor = System.Drawing.Color.Navy
		Me.Label25.Location = New System.Drawing.Point(168, 15)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(209, 24)
		Me.Label25.TabIndex = 10
		Me.Label25.Text = "库存，销售量统计，所有单据清空。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "非单据类型如商品和客户信息等保留。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'CheckBoxShangpin
		'
		Me.CheckBoxShangpin.AutoSize = True
		Me.CheckBoxShangpin.ForeColor = System.Drawing.Color.Red
		Me.CheckBoxShangpin.Location = New System.Drawing.Point(152, 148)
		Me.CheckBoxShangpin.Name = "CheckBoxShangpin"
		Me.CheckBoxShangpin.Size = New System.Drawing.Size(84, 16)
		Me.CheckBoxShangpin.TabIndex = 38
		Me.CheckBoxShangpin.Text = "清除商品表"
		Me.CheckBoxShangpin.UseVisualStyleBackColor = True
		'
		'RadioButtonAll
		'
		Me.RadioButtonAll.AutoSize = True
		Me.RadioButtonAll.Checked = True
		Me.RadioButtonAll.Location = New System.Drawing.Point(48, 58)
		Me.RadioButtonAll.Name = "RadioButtonAll"
		Me.RadioButtonAll.Size = New System.Drawing.Size(47, 16)
		Me.RadioButtonAll.TabIndex = 13
		Me.RadioButtonAll.TabStop = True
		Me.RadioButtonAll.Text = "全部"
		Me.RadioButtonAll.UseVisualStyleBackColor = True
		'
		'CheckBoxKuhu
		'
		Me.CheckBoxKuhu.AutoSize = True
		Me.CheckBoxKuhu.ForeColor = System.Drawing.Color.Red
		Me.CheckBoxKuhu.Location = New System.Drawing.Point(152, 126)
		Me.CheckBoxKuhu.Name = "CheckBoxKuhu"
		Me.CheckBoxKuhu.Size = New System.Drawing.Size(84, 16)
		Me.CheckBoxKuhu.TabIndex = 37
		Me.CheckBoxKuhu.Text = "清除客户表"
		Me.CheckBoxKuhu.UseVisualStyleBackColor = True
		'
		'RadioButtonCusTim
		'
		Me.RadioButtonCusTim.AutoSize = True
		Me.RadioButtonCusTim.Location = New System.Drawing.Point(128, 58)
		Me.RadioButtonCusTim.Name = "RadioButtonCusTim"
		Me.RadioButtonCusTim.Size = New System.Drawing.Size(71, 16)
		Me.RadioButtonCusTim.TabIndex = 14
		Me.RadioButtonCusTim.Text = "指定时段"
		Me.RadioButtonCusTim.UseVisualStyleBackColor = True
		'
		'CheckBoxXiaoshoutongji
		'
		Me.CheckBoxXiaoshoutongji.AutoSize = True
		Me.CheckBoxXiaoshoutongji.Checked = True
		Me.CheckBoxXiaoshoutongji.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxXiaoshoutongji.Location = New System.Drawing.Point(48, 148)
		Me.CheckBoxXiaoshoutongji.Name = "CheckBoxXiaoshoutongji"
		Me.CheckBoxXiaoshoutongji.Size = New System.Drawing.Size(72, 16)
		Me.CheckBoxXiaoshoutongji.TabIndex = 36
		Me.CheckBoxXiaoshoutongji.Text = "销售统计"
		Me.CheckBoxXiaoshoutongji.UseVisualStyleBackColor = True
		'
		'DateTimePickerStart
		'
		Me.DateTimePickerStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.DateTimePickerStart.Location = New System.Drawing.Point(248, 56)
		Me.DateTimePickerStart.Name = "DateTimePickerStart"
		Me.DateTimePickerStart.Size = New System.Drawing.Size(88, 21)
		Me.DateTimePickerStart.TabIndex = 27
		'
		'CheckBoxJinhuoTongji
		'
		Me.CheckBoxJinhuoTongji.AutoSize = True
		Me.CheckBoxJinhuoTongji.Checked = True
		Me.CheckBoxJinhuoTongji.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxJinhuoTongji.Location = New System.Drawing.Point(48, 103)
		Me.CheckBoxJinhuoTongji.Name = "CheckBoxJinhuoTongji"
		Me.CheckBoxJinhuoTongji.Size = New System.Drawing.Size(72, 16)
		Me.CheckBoxJinhuoTongji.TabIndex = 35
		Me.CheckBoxJinhuoTongji.Text = "进货统计"
		Me.CheckBoxJinhuoTongji.UseVisualStyleBackColor = True
		'
		'DateTimePickerEnd
		'
		Me.DateTimePickerEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.DateTimePickerEnd.Location = New System.Drawing.Point(344, 56)
		Me.DateTimePickerEnd.Name = "DateTimePickerEnd"
		Me.DateTimePickerEnd.Size = New System.Drawing.Size(85, 21)
		Me.DateTimePickerEnd.TabIndex = 28
		'
		'CheckBoxFeiyong
		'
		Me.CheckBoxFeiyong.AutoSize = True
		Me.CheckBoxFeiyong.Checked = True
		Me.CheckBoxFeiyong.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxFeiyong.Enabled = False
		Me.CheckBoxFeiyong.Location = New System.Drawing.Point(152, 103)
		Me.CheckBoxFeiyong.Name = "CheckBoxFeiyong"
		Me.CheckBoxFeiyong.Size = New System.Drawing.Size(72, 16)
		Me.CheckBoxFeiyong.TabIndex = 34
		Me.CheckBoxFeiyong.Text = "费用数据"
		Me.CheckBoxFeiyong.UseVisualStyleBackColor = True
		'
		'CheckBoxKucun
		'
		Me.CheckBoxKucun.AutoSize = True
		Me.CheckBoxKucun.Checked = True
		Me.CheckBoxKucun.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxKucun.Location = New System.Drawing.Point(152, 81)
		Me.CheckBoxKucun.Name = "CheckBoxKucun"
		Me.CheckBoxKucun.Size = New System.Drawing.Size(96, 16)
		Me.CheckBoxKucun.TabIndex = 33
		Me.CheckBoxKucun.Text = "清除库存数量"
		Me.CheckBoxKucun.UseVisualStyleBackColor = True
		'
		'CheckBoxJinhuo
		'
		Me.CheckBoxJinhuo.AutoSize = True
		Me.CheckBoxJinhuo.Checked = True
		Me.CheckBoxJinhuo.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxJinhuo.Location = New System.Drawing.Point(48, 81)
		Me.CheckBoxJinhuo.Name = "CheckBoxJinhuo"
		Me.CheckBoxJinhuo.Size = New System.Drawing.Size(60, 16)
		Me.CheckBoxJinhuo.TabIndex = 30
		Me.CheckBoxJinhuo.Text = "进货账"
		Me.CheckBoxJinhuo.UseVisualStyleBackColor = True
		'
		'CheckBoxDaijinquan
		'
		Me.CheckBoxDaijinquan.AutoSize = True
		Me.CheckBoxDaijinquan.Checked = True
		Me.CheckBoxDaijinquan.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxDaijinquan.Location = New System.Drawing.Point(288, 81)
		Me.CheckBoxDaijinquan.Name = "CheckBoxDaijinquan"
		Me.CheckBoxDaijinquan.Size = New System.Drawing.Size(60, 16)
		Me.CheckBoxDaijinquan.TabIndex = 32
		Me.CheckBoxDaijinquan.Text = "代金券"
		Me.CheckBoxDaijinquan.UseVisualStyleBackColor = True
		'
		'CheckBoxXiaoshou
		'
		Me.CheckBoxXiaoshou.AutoSize = True
		Me.CheckBoxXiaoshou.Checked = True
		Me.CheckBoxXiaoshou.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBoxXiaoshou.Location = New System.Drawing.Point(48, 126)
		Me.CheckBoxXiaoshou.Name = "CheckBoxXiaoshou"
		Me.CheckBoxXiaoshou.Size = New System.Drawing.Size(60, 16)
		Me.CheckBoxXiaoshou.TabIndex = 31
		Me.CheckBoxXiaoshou.Text = "销售账"
		Me.CheckBoxXiaoshou.UseVisualStyleBackColor = True
		'
		'TabPageREG
		'
		Me.TabPageREG.Controls.Add(Me.ButtonREG)
		Me.TabPageREG.Controls.Add(Me.TextBoxREG_Name)
		Me.TabPageREG.Controls.Add(Label15)
		Me.TabPageREG.Controls.Add(Me.TextBoxREG_Key)
		Me.TabPageREG.Controls.Add(Label13)
		Me.TabPageREG.Controls.Add(Me.TextBoxREG_ID)
		Me.TabPageREG.Controls.Add(Label14)
		Me.TabPageREG.Location = New System.Drawing.Point(4, 21)
		Me.TabPageREG.Name = "TabPageREG"
		Me.TabPageREG.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPageREG.Size = New System.Drawing.Size(576, 396)
		Me.TabPageREG.TabIndex = 3
		Me.TabPageREG.Text = "注册"
		Me.TabPageREG.UseVisualStyleBackColor = True
		'
		'ButtonREG
		'
		Me.ButtonREG.Location = New System.Drawing.Point(240, 303)
		Me.ButtonREG.Name = "ButtonREG"
		Me.ButtonREG.Size = New System.Drawing.Size(112, 30)
		Me.ButtonREG.TabIndex = 22
		Me.ButtonREG.Text = "注册"
		Me.ButtonREG.UseVisualStyleBackColor = True
		'
		'TextBoxREG_Name
		'
		Me.TextBoxREG_Name.Location = New System.Drawing.Point(232, 140)
		Me.TextBoxREG_Name.Name = "TextBoxREG_Name"
		Me.TextBoxREG_Name.Size = New System.Drawing.Size(168, 21)
		Me.TextBoxREG_Name.TabIndex = 39
		'
		'TextBoxREG_Key
		'
		Me.TextBoxREG_Key.Location = New System.Drawing.Point(232, 185)
		Me.TextBoxREG_Key.Name = "TextBoxREG_Key"
		Me.TextBoxREG_Key.Size = New System.Drawing.Size(168, 21)
		Me.TextBoxREG_Key.TabIndex = 37
		'
		'TextBoxREG_ID
		'
		Me.TextBoxREG_ID.Location = New System.Drawing.Point(232, 162)
		Me.TextBoxREG_ID.Name = "TextBoxREG_ID"
		Me.TextBoxREG_ID.ReadOnly = True
		Me.TextBoxREG_ID.Size = New System.Drawing.Size(168, 21)
		Me.TextBoxREG_ID.TabIndex = 35
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.Button3)
		Me.TabPage1.Controls.Add(Me.Label30)
		Me.TabPage1.Controls.Add(Me.TextBoxOrderNo)
		Me.TabPage1.Controls.Add(Me.CheckBox2)
		Me.TabPage1.Controls.Add(Me.CheckBox12)
		Me.TabPage1.Controls.Add(Me.Label47)
		Me.TabPage1.Controls.Add(Me.TextBox1)
		Me.TabPage1.Controls.Add(Me.CheckBox11)
		Me.TabPage1.Controls.Add(Me.CheckBoxBUnitPrice)
		Me.TabPage1.Controls.Add(Me.CheckBoxBDiscount)
		Me.TabPage1.Controls.Add(Me.CheckBoxBTax)
		Me.TabPage1.Controls.Add(Me.CheckBoxBProductID)
		Me.TabPage1.Controls.Add(Me.CheckBoxBQuantity)
		Me.TabPage1.Controls.Add(Me.CheckBoxBProductName)
		Me.TabPage1.Controls.Add(Me.CheckBoxTax)
		Me.TabPage1.Controls.Add(Me.CheckBoxUnitPrice)
		Me.TabPage1.Controls.Add(Me.CheckBoxDiscount)
		Me.TabPage1.Controls.Add(Me.Label41)
		Me.TabPage1.Controls.Add(Me.Label40)
		Me.TabPage1.Controls.Add(Me.Label39)
		Me.TabPage1.Controls.Add(Me.Label38)
		Me.TabPage1.Controls.Add(Me.Label37)
		Me.TabPage1.Controls.Add(Me.Label36)
		Me.TabPage1.Controls.Add(Me.Label35)
		Me.TabPage1.Controls.Add(Me.Label34)
		Me.TabPage1.Controls.Add(Me.CheckBoxQuantity)
		Me.TabPage1.Controls.Add(Me.CheckBoxProductID)
		Me.TabPage1.Controls.Add(Me.CheckBoxProductName)
		Me.TabPage1.Location = New System.Drawing.Point(4, 21)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(576, 396)
		Me.TabPage1.TabIndex = 7
		Me.TabPage1.Text = "输入控制"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'Label30
		'
		Me.Label30.AutoSize = True
		Me.Label30.Location = New System.Drawing.Point(359, 280)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(65, 12)
		Me.Label30.TabIndex = 27
		Me.Label30.Text = "起始发票号"
		'
		'TextBoxOrderNo
		'
		Me.TextBoxOrderNo.Location = New System.Drawing.Point(361, 312)
		Me.TextBoxOrderNo.Name = "TextBoxOrderNo"
		Me.TextBoxOrderNo.Size = New System.Drawing.Size(119, 21)
		Me.TextBoxOrderNo.TabIndex = 26
		'
		'CheckBox2
		'
		Me.CheckBox2.AutoSize = True
		Me.CheckBox2.Checked = My.MySettings.Default.NewImportFuction
		Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NewImportFuction", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.CheckBox2.Location = New System.Drawing.Point(38, 347)
		Me.CheckBox2.Name = "CheckBox2"
		Me.CheckBox2.Size = New System.Drawing.Size(144, 16)
		Me.CheckBox2.TabIndex = 25
		Me.CheckBox2.Text = "试用价格导入比较功能"
		Me.CheckBox2.UseVisualStyleBackColor = True
		'
		'CheckBox12
		'
		Me.CheckBox12.AutoSize = True
		Me.CheckBox12.Location = New System.Drawing.Point(38, 312)
		Me.CheckBox12.Name = "CheckBox12"
		Me.CheckBox12.Size = New System.Drawing.Size(246, 16)
		Me.CheckBox12.TabIndex = 24
		Me.CheckBox12.Text = "启用VIP折扣(在客户信息里设置对应折扣)"
		Me.CheckBox12.UseVisualStyleBackColor = True
		Me.CheckBox12.Visible = False
		'
		'Label47
		'
		Me.Label47.AutoSize = True
		Me.Label47.Location = New System.Drawing.Point(206, 275)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(83, 12)
		Me.Label47.TabIndex = 23
		Me.Label47.Text = "(0.8既为八折)"
		Me.Label47.Visible = False
		'
		'TextBox1
		'
		Me.TextBox1.Location = New System.Drawing.Point(150, 271)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New System.Drawing.Size(40, 21)
		Me.TextBox1.TabIndex = 22
		Me.TextBox1.Visible = False
		'
		'CheckBox11
		'
		Me.CheckBox11.AutoSize = True
		Me.CheckBox11.Location = New System.Drawing.Point(38, 273)
		Me.CheckBox11.Name = "CheckBox11"
		Me.CheckBox11.Size = New System.Drawing.Size(96, 16)
		Me.CheckBox11.TabIndex = 21
		Me.CheckBox11.Text = "启用全场打折"
		Me.CheckBox11.UseVisualStyleBackColor = True
		Me.CheckBox11.Visible = False
		'
		'CheckBoxBUnitPrice
		'
		Me.CheckBoxBUnitPrice.AutoSize = True
		Me.CheckBoxBUnitPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxBUnitPrice.Location = New System.Drawing.Point(200, 162)
		Me.CheckBoxBUnitPrice.Name = "CheckBoxBUnitPrice"
		Me.CheckBoxBUnitPrice.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxBUnitPrice.TabIndex = 20
		Me.CheckBoxBUnitPrice.UseVisualStyleBackColor = True
		'
		'CheckBoxBDiscount
		'
		Me.CheckBoxBDiscount.AutoSize = True
		Me.CheckBoxBDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxBDiscount.Location = New System.Drawing.Point(256, 162)
		Me.CheckBoxBDiscount.Name = "CheckBoxBDiscount"
		Me.CheckBoxBDiscount.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxBDiscount.TabIndex = 19
		Me.CheckBoxBDiscount.UseVisualStyleBackColor = True
		'
		'CheckBoxBTax
		'
		Me.CheckBoxBTax.AutoSize = True
		Me.CheckBoxBTax.Enabled = False
		Me.CheckBoxBTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxBTax.Location = New System.Drawing.Point(312, 162)
		Me.CheckBoxBTax.Name = "CheckBoxBTax"
		Me.CheckBoxBTax.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxBTax.TabIndex = 18
		Me.CheckBoxBTax.UseVisualStyleBackColor = True
		Me.CheckBoxBTax.Visible = False
		'
		'CheckBoxBProductID
		'
		Me.CheckBoxBProductID.AutoSize = True
		Me.CheckBoxBProductID.Enabled = False
		Me.CheckBoxBProductID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxBProductID.Location = New System.Drawing.Point(372, 162)
		Me.CheckBoxBProductID.Name = "CheckBoxBProductID"
		Me.CheckBoxBProductID.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxBProductID.TabIndex = 17
		Me.CheckBoxBProductID.UseVisualStyleBackColor = True
		Me.CheckBoxBProductID.Visible = False
		'
		'CheckBoxBQuantity
		'
		Me.CheckBoxBQuantity.AutoSize = True
		Me.CheckBoxBQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxBQuantity.Location = New System.Drawing.Point(142, 162)
		Me.CheckBoxBQuantity.Name = "CheckBoxBQuantity"
		Me.CheckBoxBQuantity.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxBQuantity.TabIndex = 16
		Me.CheckBoxBQuantity.UseVisualStyleBackColor = True
		'
		'CheckBoxBProductName
		'
		Me.CheckBoxBProductName.AutoSize = True
		Me.CheckBoxBProductName.Enabled = False
		Me.CheckBoxBProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxBProductName.Location = New System.Drawing.Point(444, 162)
		Me.CheckBoxBProductName.Name = "CheckBoxBProductName"
		Me.CheckBoxBProductName.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxBProductName.TabIndex = 15
		Me.CheckBoxBProductName.UseVisualStyleBackColor = True
		Me.CheckBoxBProductName.Visible = False
		'
		'CheckBoxTax
		'
		Me.CheckBoxTax.AutoSize = True
		Me.CheckBoxTax.Enabled = False
		Me.CheckBoxTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxTax.Location = New System.Drawing.Point(312, 118)
		Me.CheckBoxTax.Name = "CheckBoxTax"
		Me.CheckBoxTax.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxTax.TabIndex = 14
		Me.CheckBoxTax.UseVisualStyleBackColor = True
		Me.CheckBoxTax.Visible = False
		'
		'CheckBoxUnitPrice
		'
		Me.CheckBoxUnitPrice.AutoSize = True
		Me.CheckBoxUnitPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxUnitPrice.Location = New System.Drawing.Point(200, 118)
		Me.CheckBoxUnitPrice.Name = "CheckBoxUnitPrice"
		Me.CheckBoxUnitPrice.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxUnitPrice.TabIndex = 12
		Me.CheckBoxUnitPrice.UseVisualStyleBackColor = True
		'
		'CheckBoxDiscount
		'
		Me.CheckBoxDiscount.AutoSize = True
		Me.CheckBoxDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxDiscount.Location = New System.Drawing.Point(256, 118)
		Me.CheckBoxDiscount.Name = "CheckBoxDiscount"
		Me.CheckBoxDiscount.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxDiscount.TabIndex = 11
		Me.CheckBoxDiscount.UseVisualStyleBackColor = True
		'
		'Label41
		'
		Me.Label41.AutoSize = True
		Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label41.Location = New System.Drawing.Point(70, 118)
		Me.Label41.Name = "Label41"
		Me.Label41.Size = New System.Drawing.Size(38, 16)
		Me.Label41.TabIndex = 10
		Me.Label41.Text = "销售"
		'
		'Label40
		'
		Me.Label40.AutoSize = True
		Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label40.Location = New System.Drawing.Point(70, 162)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(38, 16)
		Me.Label40.TabIndex = 9
		Me.Label40.Text = "进货"
		'
		'Label39
		'
		Me.Label39.AutoSize = True
		Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label39.Location = New System.Drawing.Point(190, 74)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(38, 16)
		Me.Label39.TabIndex = 8
		Me.Label39.Text = "单价"
		'
		'Label38
		'
		Me.Label38.AutoSize = True
		Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label38.Location = New System.Drawing.Point(245, 74)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(38, 16)
		Me.Label38.TabIndex = 7
		Me.Label38.Text = "折扣"
		'
		'Label37
		'
		Me.Label37.AutoSize = True
		Me.Label37.Enabled = False
		Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label37.Location = New System.Drawing.Point(300, 74)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(38, 16)
		Me.Label37.TabIndex = 6
		Me.Label37.Text = "税率"
		Me.Label37.Visible = False
		'
		'Label36
		'
		Me.Label36.AutoSize = True
		Me.Label36.Enabled = False
		Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.Location = New System.Drawing.Point(427, 74)
		Me.Label36.Name = "Label36"
		Me.Label36.Size = New System.Drawing.Size(53, 16)
		Me.Label36.TabIndex = 5
		Me.Label36.Text = "商品名"
		Me.Label36.Visible = False
		'
		'Label35
		'
		Me.Label35.AutoSize = True
		Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.Location = New System.Drawing.Point(132, 74)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(38, 16)
		Me.Label35.TabIndex = 4
		Me.Label35.Text = "数量"
		'
		'Label34
		'
		Me.Label34.AutoSize = True
		Me.Label34.Enabled = False
		Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.Location = New System.Drawing.Point(348, 74)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(72, 16)
		Me.Label34.TabIndex = 3
		Me.Label34.Text = "编号/条码"
		Me.Label34.Visible = False
		'
		'CheckBoxQuantity
		'
		Me.CheckBoxQuantity.AutoSize = True
		Me.CheckBoxQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxQuantity.Location = New System.Drawing.Point(142, 118)
		Me.CheckBoxQuantity.Name = "CheckBoxQuantity"
		Me.CheckBoxQuantity.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxQuantity.TabIndex = 2
		Me.CheckBoxQuantity.UseVisualStyleBackColor = True
		'
		'CheckBoxProductID
		'
		Me.CheckBoxProductID.AutoSize = True
		Me.CheckBoxProductID.Enabled = False
		Me.CheckBoxProductID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxProductID.Location = New System.Drawing.Point(372, 118)
		Me.CheckBoxProductID.Name = "CheckBoxProductID"
		Me.CheckBoxProductID.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxProductID.TabIndex = 1
		Me.CheckBoxProductID.UseVisualStyleBackColor = True
		Me.CheckBoxProductID.Visible = False
		'
		'CheckBoxProductName
		'
		Me.CheckBoxProductName.AutoSize = True
		Me.CheckBoxProductName.Enabled = False
		Me.CheckBoxProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxProductName.Location = New System.Drawing.Point(444, 118)
		Me.CheckBoxProductName.Name = "CheckBoxProductName"
		Me.CheckBoxProductName.Size = New System.Drawing.Size(15, 14)
		Me.CheckBoxProductName.TabIndex = 0
		Me.CheckBoxProductName.UseVisualStyleBackColor = True
		Me.CheckBoxProductName.Visible = False
		'
		'ButtonCancel
		'
		Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.ButtonCancel.Location = New System.Drawing.Point(344, 443)
		Me.ButtonCancel.Name = "ButtonCancel"
		Me.ButtonCancel.Size = New System.Drawing.Size(113, 30)
		Me.ButtonCancel.TabIndex = 21
		Me.ButtonCancel.Text = "取消[ESC]"
		Me.ButtonCancel.UseVisualStyleBackColor = True
		'
		'OpenFileDialogNet
		'
		Me.OpenFileDialogNet.FileName = "date.mdb"
		Me.OpenFileDialogNet.Filter = "DB Files 数据文件|*.mdb"
		Me.OpenFileDialogNet.SupportMultiDottedExtensions = True
		Me.OpenFileDialogNet.Title = "选择数据库"
		'
		'OrdersTableAdapter
		'
		Me.OrdersTableAdapter.ClearBeforeFill = True
		'
		'CustomersTableAdapter
		'
		Me.CustomersTableAdapter.ClearBeforeFill = True
		'
		'ProductsTableAdapter
		'
		Me.ProductsTableAdapter.ClearBeforeFill = True
		'
		'VouchersTableAdapter
		'
		Me.VouchersTableAdapter.ClearBeforeFill = True
		'
		'PurchaseTableAdapter
		'
		Me.PurchaseTableAdapter.ClearBeforeFill = True
		'
		'NorthwindDataSet
		'
		Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
		Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'ExpenseIncomeBindingSource
		'
		Me.ExpenseIncomeBindingSource.DataMember = "ExpenseIncome"
		Me.ExpenseIncomeBindingSource.DataSource = Me.NorthwindDataSet
		'
		'ExpenseIncomeTableAdapter
		'
		Me.ExpenseIncomeTableAdapter.ClearBeforeFill = True
		'
		'Button3
		'
		Me.Button3.Location = New System.Drawing.Point(495, 312)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(56, 23)
		Me.Button3.TabIndex = 28
		Me.Button3.Text = "OK"
		Me.Button3.UseVisualStyleBackColor = True
		'
		'FormConfig
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(612, 485)
		Me.Controls.Add(Me.ButtonCancel)
		Me.Controls.Add(Me.TabControl1)
		Me.Controls.Add(Me.ButtonSave)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.MaximizeBox = False
		Me.Name = "FormConfig"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "设置"
		Me.TabControl1.ResumeLayout(False)
		Me.TabPageNormal.ResumeLayout(False)
		Me.TabPageNormal.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		CType(Me.NumericUpDownSerialPortNames, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBoxINVOICE_PERCENTN, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPagePrint.ResumeLayout(False)
		Me.TabPagePrint.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.GroupBoxTicket.ResumeLayout(False)
		Me.GroupBoxTicket.PerformLayout()
		CType(Me.NumericUpDownEndTicket, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBoxPrnOneLineWordsN, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPageCustomer.ResumeLayout(False)
		Me.PanelHead.ResumeLayout(False)
		Me.PanelHead.PerformLayout()
		Me.TabPageNetDB.ResumeLayout(False)
		Me.TabPageNetDB.PerformLayout()
		Me.TabPageDBAdmin.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		CType(Me.NumericUpDownAutobakNumber, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDownAutobakDay, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPageDBbackup.ResumeLayout(False)
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox5.PerformLayout()
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox4.PerformLayout()
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		Me.TabPageREG.ResumeLayout(False)
		Me.TabPageREG.PerformLayout()
		Me.TabPage1.ResumeLayout(False)
		Me.TabPage1.PerformLayout()
		CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ExpenseIncomeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
End Class
