Partial Class FormMainMenu
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMainMenu))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.开单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.历史纪录补单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.挂单列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.代金券管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.FacturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.进货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.商品入仓ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.进货记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.供应商ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.入仓退货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.商品调拨ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.商品报废ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.还款管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印条形码ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.制作条形码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.库存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.类别列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.商品列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.库存报警采购计划ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印条形码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.生产组装单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.折扣促销管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.客户ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.客户列表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.街道ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.城市名称ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.地区名称ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.财务ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.往来货款管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.日报表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.月报表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.内部报表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.万能查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.类别销售排行榜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.交班结算ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.数据汇总及利润盘点统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.销售排行榜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.商品进销存统计明细表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.业务员销售业绩统计表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.应收应付ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.费用及收入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.债务债权ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.身份管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.系统初始化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.数据备份ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.打印设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.客户信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.网络数据库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.网络传送ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.LenguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.中文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspañolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.法语FrançaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.英文EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.正體中文CHTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.帮助ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.锁定系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.访问主页ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.技术支持ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.联络我们ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.注册ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.主界面ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.快捷菜单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.挂单列表ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.背景ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.设置背景ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.快捷菜单方位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.上ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.下ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.左ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.右ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.经销商入口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DEBUGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.采购进货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.采购退货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.调拨单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.零售单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.批发发货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.批发退货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.损益单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.付款单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.收款单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.账户ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.货品账户ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.应付账户ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.应收账户ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrderingMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Phone_Ordering = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderingMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonCloseB2 = New System.Windows.Forms.Button()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.TxtBoxInput = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.显示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退出系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.日报表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.登录系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.商品列表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripWindowStatus = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FormFormOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormOrderingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormPayForOrthersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.FormPurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormPurchasingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.FormProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelEmployee = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelDatetime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSale = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonBuy = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonProduct = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonClient = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonQu = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFinancial = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonConfig = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonES = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonCHS = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonExit = New System.Windows.Forms.ToolStripButton
        Me.TimerDatetime = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialogIMG = New System.Windows.Forms.OpenFileDialog
        Me.OrderingMainTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.OrderingMainTableAdapter
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.CustomersTableAdapter
        Me.导出账目ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.OrderingMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderingMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.BG_title
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrdersToolStripMenuItem, Me.进货ToolStripMenuItem, Me.库存ToolStripMenuItem, Me.客户ToolStripMenuItem, Me.财务ToolStripMenuItem, Me.查询ToolStripMenuItem, Me.ToolStripSeparator5, Me.LoginToolStripMenuItem, Me.管理ToolStripMenuItem, Me.ToolStripSeparator4, Me.LenguageToolStripMenuItem, Me.帮助ToolStripMenuItem, Me.DEBUGToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'OrdersToolStripMenuItem
        '
        Me.OrdersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.开单ToolStripMenuItem, Me.ToolStripSeparator20, Me.历史纪录补单ToolStripMenuItem, Me.ToolStripSeparator21, Me.挂单列表ToolStripMenuItem, Me.ToolStripSeparator22, Me.ToolStripMenuItem4, Me.ToolStripSeparator24, Me.代金券管理ToolStripMenuItem, Me.ToolStripSeparator23, Me.FacturaToolStripMenuItem})
        Me.OrdersToolStripMenuItem.Name = "OrdersToolStripMenuItem"
        resources.ApplyResources(Me.OrdersToolStripMenuItem, "OrdersToolStripMenuItem")
        '
        '开单ToolStripMenuItem
        '
        Me.开单ToolStripMenuItem.Name = "开单ToolStripMenuItem"
        resources.ApplyResources(Me.开单ToolStripMenuItem, "开单ToolStripMenuItem")
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        resources.ApplyResources(Me.ToolStripSeparator20, "ToolStripSeparator20")
        '
        '历史纪录补单ToolStripMenuItem
        '
        Me.历史纪录补单ToolStripMenuItem.Name = "历史纪录补单ToolStripMenuItem"
        resources.ApplyResources(Me.历史纪录补单ToolStripMenuItem, "历史纪录补单ToolStripMenuItem")
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        resources.ApplyResources(Me.ToolStripSeparator21, "ToolStripSeparator21")
        '
        '挂单列表ToolStripMenuItem
        '
        Me.挂单列表ToolStripMenuItem.Name = "挂单列表ToolStripMenuItem"
        resources.ApplyResources(Me.挂单列表ToolStripMenuItem, "挂单列表ToolStripMenuItem")
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        resources.ApplyResources(Me.ToolStripSeparator22, "ToolStripSeparator22")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        resources.ApplyResources(Me.ToolStripSeparator24, "ToolStripSeparator24")
        '
        '代金券管理ToolStripMenuItem
        '
        Me.代金券管理ToolStripMenuItem.Name = "代金券管理ToolStripMenuItem"
        resources.ApplyResources(Me.代金券管理ToolStripMenuItem, "代金券管理ToolStripMenuItem")
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        resources.ApplyResources(Me.ToolStripSeparator23, "ToolStripSeparator23")
        '
        'FacturaToolStripMenuItem
        '
        Me.FacturaToolStripMenuItem.Name = "FacturaToolStripMenuItem"
        resources.ApplyResources(Me.FacturaToolStripMenuItem, "FacturaToolStripMenuItem")
        '
        '进货ToolStripMenuItem
        '
        Me.进货ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.商品入仓ToolStripMenuItem, Me.ToolStripSeparator17, Me.进货记录ToolStripMenuItem, Me.ToolStripSeparator18, Me.ToolStripMenuItem3, Me.ToolStripSeparator19, Me.供应商ToolStripMenuItem, Me.入仓退货ToolStripMenuItem, Me.商品调拨ToolStripMenuItem, Me.商品报废ToolStripMenuItem, Me.还款管理ToolStripMenuItem, Me.打印条形码ToolStripMenuItem1, Me.制作条形码ToolStripMenuItem})
        Me.进货ToolStripMenuItem.Name = "进货ToolStripMenuItem"
        resources.ApplyResources(Me.进货ToolStripMenuItem, "进货ToolStripMenuItem")
        '
        '商品入仓ToolStripMenuItem
        '
        Me.商品入仓ToolStripMenuItem.Name = "商品入仓ToolStripMenuItem"
        resources.ApplyResources(Me.商品入仓ToolStripMenuItem, "商品入仓ToolStripMenuItem")
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        resources.ApplyResources(Me.ToolStripSeparator17, "ToolStripSeparator17")
        '
        '进货记录ToolStripMenuItem
        '
        Me.进货记录ToolStripMenuItem.Name = "进货记录ToolStripMenuItem"
        resources.ApplyResources(Me.进货记录ToolStripMenuItem, "进货记录ToolStripMenuItem")
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        resources.ApplyResources(Me.ToolStripSeparator18, "ToolStripSeparator18")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        resources.ApplyResources(Me.ToolStripSeparator19, "ToolStripSeparator19")
        '
        '供应商ToolStripMenuItem
        '
        Me.供应商ToolStripMenuItem.Name = "供应商ToolStripMenuItem"
        resources.ApplyResources(Me.供应商ToolStripMenuItem, "供应商ToolStripMenuItem")
        '
        '入仓退货ToolStripMenuItem
        '
        resources.ApplyResources(Me.入仓退货ToolStripMenuItem, "入仓退货ToolStripMenuItem")
        Me.入仓退货ToolStripMenuItem.Name = "入仓退货ToolStripMenuItem"
        '
        '商品调拨ToolStripMenuItem
        '
        resources.ApplyResources(Me.商品调拨ToolStripMenuItem, "商品调拨ToolStripMenuItem")
        Me.商品调拨ToolStripMenuItem.Name = "商品调拨ToolStripMenuItem"
        '
        '商品报废ToolStripMenuItem
        '
        resources.ApplyResources(Me.商品报废ToolStripMenuItem, "商品报废ToolStripMenuItem")
        Me.商品报废ToolStripMenuItem.Name = "商品报废ToolStripMenuItem"
        '
        '还款管理ToolStripMenuItem
        '
        resources.ApplyResources(Me.还款管理ToolStripMenuItem, "还款管理ToolStripMenuItem")
        Me.还款管理ToolStripMenuItem.Name = "还款管理ToolStripMenuItem"
        '
        '打印条形码ToolStripMenuItem1
        '
        Me.打印条形码ToolStripMenuItem1.Name = "打印条形码ToolStripMenuItem1"
        resources.ApplyResources(Me.打印条形码ToolStripMenuItem1, "打印条形码ToolStripMenuItem1")
        '
        '制作条形码ToolStripMenuItem
        '
        Me.制作条形码ToolStripMenuItem.Name = "制作条形码ToolStripMenuItem"
        resources.ApplyResources(Me.制作条形码ToolStripMenuItem, "制作条形码ToolStripMenuItem")
        '
        '库存ToolStripMenuItem
        '
        Me.库存ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductToolStripMenuItem, Me.类别列表ToolStripMenuItem, Me.TestToolStripMenuItem, Me.ToolStripSeparator6, Me.商品列表ToolStripMenuItem, Me.库存报警采购计划ToolStripMenuItem, Me.打印条形码ToolStripMenuItem, Me.生产组装单ToolStripMenuItem, Me.折扣促销管理ToolStripMenuItem})
        Me.库存ToolStripMenuItem.Name = "库存ToolStripMenuItem"
        resources.ApplyResources(Me.库存ToolStripMenuItem, "库存ToolStripMenuItem")
        '
        'ProductToolStripMenuItem
        '
        Me.ProductToolStripMenuItem.Name = "ProductToolStripMenuItem"
        resources.ApplyResources(Me.ProductToolStripMenuItem, "ProductToolStripMenuItem")
        '
        '类别列表ToolStripMenuItem
        '
        Me.类别列表ToolStripMenuItem.Name = "类别列表ToolStripMenuItem"
        resources.ApplyResources(Me.类别列表ToolStripMenuItem, "类别列表ToolStripMenuItem")
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        resources.ApplyResources(Me.TestToolStripMenuItem, "TestToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        '商品列表ToolStripMenuItem
        '
        Me.商品列表ToolStripMenuItem.Name = "商品列表ToolStripMenuItem"
        resources.ApplyResources(Me.商品列表ToolStripMenuItem, "商品列表ToolStripMenuItem")
        '
        '库存报警采购计划ToolStripMenuItem
        '
        Me.库存报警采购计划ToolStripMenuItem.Name = "库存报警采购计划ToolStripMenuItem"
        resources.ApplyResources(Me.库存报警采购计划ToolStripMenuItem, "库存报警采购计划ToolStripMenuItem")
        '
        '打印条形码ToolStripMenuItem
        '
        Me.打印条形码ToolStripMenuItem.Name = "打印条形码ToolStripMenuItem"
        resources.ApplyResources(Me.打印条形码ToolStripMenuItem, "打印条形码ToolStripMenuItem")
        '
        '生产组装单ToolStripMenuItem
        '
        Me.生产组装单ToolStripMenuItem.Name = "生产组装单ToolStripMenuItem"
        resources.ApplyResources(Me.生产组装单ToolStripMenuItem, "生产组装单ToolStripMenuItem")
        '
        '折扣促销管理ToolStripMenuItem
        '
        Me.折扣促销管理ToolStripMenuItem.Name = "折扣促销管理ToolStripMenuItem"
        resources.ApplyResources(Me.折扣促销管理ToolStripMenuItem, "折扣促销管理ToolStripMenuItem")
        '
        '客户ToolStripMenuItem
        '
        Me.客户ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.客户列表ToolStripMenuItem, Me.ToolStripSeparator16, Me.街道ToolStripMenuItem, Me.城市名称ToolStripMenuItem, Me.地区名称ToolStripMenuItem})
        Me.客户ToolStripMenuItem.Name = "客户ToolStripMenuItem"
        resources.ApplyResources(Me.客户ToolStripMenuItem, "客户ToolStripMenuItem")
        '
        '客户列表ToolStripMenuItem
        '
        Me.客户列表ToolStripMenuItem.Name = "客户列表ToolStripMenuItem"
        resources.ApplyResources(Me.客户列表ToolStripMenuItem, "客户列表ToolStripMenuItem")
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        '
        '街道ToolStripMenuItem
        '
        Me.街道ToolStripMenuItem.Name = "街道ToolStripMenuItem"
        resources.ApplyResources(Me.街道ToolStripMenuItem, "街道ToolStripMenuItem")
        '
        '城市名称ToolStripMenuItem
        '
        Me.城市名称ToolStripMenuItem.Name = "城市名称ToolStripMenuItem"
        resources.ApplyResources(Me.城市名称ToolStripMenuItem, "城市名称ToolStripMenuItem")
        '
        '地区名称ToolStripMenuItem
        '
        Me.地区名称ToolStripMenuItem.Name = "地区名称ToolStripMenuItem"
        resources.ApplyResources(Me.地区名称ToolStripMenuItem, "地区名称ToolStripMenuItem")
        '
        '财务ToolStripMenuItem
        '
        Me.财务ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.往来货款管理ToolStripMenuItem})
        Me.财务ToolStripMenuItem.Name = "财务ToolStripMenuItem"
        resources.ApplyResources(Me.财务ToolStripMenuItem, "财务ToolStripMenuItem")
        '
        '往来货款管理ToolStripMenuItem
        '
        Me.往来货款管理ToolStripMenuItem.Name = "往来货款管理ToolStripMenuItem"
        resources.ApplyResources(Me.往来货款管理ToolStripMenuItem, "往来货款管理ToolStripMenuItem")
        '
        '查询ToolStripMenuItem
        '
        Me.查询ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.日报表ToolStripMenuItem, Me.月报表ToolStripMenuItem, Me.内部报表ToolStripMenuItem, Me.万能查询ToolStripMenuItem, Me.类别销售排行榜ToolStripMenuItem, Me.ToolStripSeparator2, Me.交班结算ToolStripMenuItem, Me.数据汇总及利润盘点统计ToolStripMenuItem, Me.销售排行榜ToolStripMenuItem, Me.商品进销存统计明细表ToolStripMenuItem, Me.业务员销售业绩统计表ToolStripMenuItem, Me.应收应付ToolStripMenuItem, Me.费用及收入ToolStripMenuItem, Me.债务债权ToolStripMenuItem, Me.导出账目ToolStripMenuItem})
        Me.查询ToolStripMenuItem.Name = "查询ToolStripMenuItem"
        resources.ApplyResources(Me.查询ToolStripMenuItem, "查询ToolStripMenuItem")
        '
        '日报表ToolStripMenuItem
        '
        Me.日报表ToolStripMenuItem.Name = "日报表ToolStripMenuItem"
        resources.ApplyResources(Me.日报表ToolStripMenuItem, "日报表ToolStripMenuItem")
        '
        '月报表ToolStripMenuItem
        '
        Me.月报表ToolStripMenuItem.Name = "月报表ToolStripMenuItem"
        resources.ApplyResources(Me.月报表ToolStripMenuItem, "月报表ToolStripMenuItem")
        '
        '内部报表ToolStripMenuItem
        '
        Me.内部报表ToolStripMenuItem.Name = "内部报表ToolStripMenuItem"
        resources.ApplyResources(Me.内部报表ToolStripMenuItem, "内部报表ToolStripMenuItem")
        '
        '万能查询ToolStripMenuItem
        '
        Me.万能查询ToolStripMenuItem.Name = "万能查询ToolStripMenuItem"
        resources.ApplyResources(Me.万能查询ToolStripMenuItem, "万能查询ToolStripMenuItem")
        '
        '类别销售排行榜ToolStripMenuItem
        '
        Me.类别销售排行榜ToolStripMenuItem.Name = "类别销售排行榜ToolStripMenuItem"
        resources.ApplyResources(Me.类别销售排行榜ToolStripMenuItem, "类别销售排行榜ToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        '交班结算ToolStripMenuItem
        '
        resources.ApplyResources(Me.交班结算ToolStripMenuItem, "交班结算ToolStripMenuItem")
        Me.交班结算ToolStripMenuItem.Name = "交班结算ToolStripMenuItem"
        '
        '数据汇总及利润盘点统计ToolStripMenuItem
        '
        resources.ApplyResources(Me.数据汇总及利润盘点统计ToolStripMenuItem, "数据汇总及利润盘点统计ToolStripMenuItem")
        Me.数据汇总及利润盘点统计ToolStripMenuItem.Name = "数据汇总及利润盘点统计ToolStripMenuItem"
        '
        '销售排行榜ToolStripMenuItem
        '
        Me.销售排行榜ToolStripMenuItem.Name = "销售排行榜ToolStripMenuItem"
        resources.ApplyResources(Me.销售排行榜ToolStripMenuItem, "销售排行榜ToolStripMenuItem")
        '
        '商品进销存统计明细表ToolStripMenuItem
        '
        resources.ApplyResources(Me.商品进销存统计明细表ToolStripMenuItem, "商品进销存统计明细表ToolStripMenuItem")
        Me.商品进销存统计明细表ToolStripMenuItem.Name = "商品进销存统计明细表ToolStripMenuItem"
        '
        '业务员销售业绩统计表ToolStripMenuItem
        '
        resources.ApplyResources(Me.业务员销售业绩统计表ToolStripMenuItem, "业务员销售业绩统计表ToolStripMenuItem")
        Me.业务员销售业绩统计表ToolStripMenuItem.Name = "业务员销售业绩统计表ToolStripMenuItem"
        '
        '应收应付ToolStripMenuItem
        '
        Me.应收应付ToolStripMenuItem.Name = "应收应付ToolStripMenuItem"
        resources.ApplyResources(Me.应收应付ToolStripMenuItem, "应收应付ToolStripMenuItem")
        '
        '费用及收入ToolStripMenuItem
        '
        Me.费用及收入ToolStripMenuItem.Name = "费用及收入ToolStripMenuItem"
        resources.ApplyResources(Me.费用及收入ToolStripMenuItem, "费用及收入ToolStripMenuItem")
        '
        '债务债权ToolStripMenuItem
        '
        Me.债务债权ToolStripMenuItem.Name = "债务债权ToolStripMenuItem"
        resources.ApplyResources(Me.债务债权ToolStripMenuItem, "债务债权ToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        resources.ApplyResources(Me.LoginToolStripMenuItem, "LoginToolStripMenuItem")
        '
        '管理ToolStripMenuItem
        '
        Me.管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.设置ToolStripMenuItem, Me.ToolStripSeparator1, Me.身份管理ToolStripMenuItem, Me.ToolStripSeparator3, Me.系统初始化ToolStripMenuItem, Me.数据备份ToolStripMenuItem, Me.ToolStripSeparator7, Me.打印设置ToolStripMenuItem, Me.客户信息ToolStripMenuItem, Me.ToolStripSeparator8, Me.网络数据库ToolStripMenuItem, Me.PageSetupToolStripMenuItem, Me.网络传送ToolStripMenuItem})
        Me.管理ToolStripMenuItem.Name = "管理ToolStripMenuItem"
        resources.ApplyResources(Me.管理ToolStripMenuItem, "管理ToolStripMenuItem")
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        resources.ApplyResources(Me.设置ToolStripMenuItem, "设置ToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '身份管理ToolStripMenuItem
        '
        Me.身份管理ToolStripMenuItem.Name = "身份管理ToolStripMenuItem"
        resources.ApplyResources(Me.身份管理ToolStripMenuItem, "身份管理ToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        '系统初始化ToolStripMenuItem
        '
        Me.系统初始化ToolStripMenuItem.Name = "系统初始化ToolStripMenuItem"
        resources.ApplyResources(Me.系统初始化ToolStripMenuItem, "系统初始化ToolStripMenuItem")
        '
        '数据备份ToolStripMenuItem
        '
        Me.数据备份ToolStripMenuItem.Name = "数据备份ToolStripMenuItem"
        resources.ApplyResources(Me.数据备份ToolStripMenuItem, "数据备份ToolStripMenuItem")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        '打印设置ToolStripMenuItem
        '
        Me.打印设置ToolStripMenuItem.Name = "打印设置ToolStripMenuItem"
        resources.ApplyResources(Me.打印设置ToolStripMenuItem, "打印设置ToolStripMenuItem")
        '
        '客户信息ToolStripMenuItem
        '
        Me.客户信息ToolStripMenuItem.Name = "客户信息ToolStripMenuItem"
        resources.ApplyResources(Me.客户信息ToolStripMenuItem, "客户信息ToolStripMenuItem")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        '网络数据库ToolStripMenuItem
        '
        Me.网络数据库ToolStripMenuItem.Name = "网络数据库ToolStripMenuItem"
        resources.ApplyResources(Me.网络数据库ToolStripMenuItem, "网络数据库ToolStripMenuItem")
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        resources.ApplyResources(Me.PageSetupToolStripMenuItem, "PageSetupToolStripMenuItem")
        '
        '网络传送ToolStripMenuItem
        '
        Me.网络传送ToolStripMenuItem.Name = "网络传送ToolStripMenuItem"
        resources.ApplyResources(Me.网络传送ToolStripMenuItem, "网络传送ToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'LenguageToolStripMenuItem
        '
        Me.LenguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.中文ToolStripMenuItem, Me.EspañolToolStripMenuItem, Me.法语FrançaisToolStripMenuItem, Me.英文EnglishToolStripMenuItem, Me.正體中文CHTToolStripMenuItem, Me.退出ToolStripMenuItem})
        Me.LenguageToolStripMenuItem.Name = "LenguageToolStripMenuItem"
        resources.ApplyResources(Me.LenguageToolStripMenuItem, "LenguageToolStripMenuItem")
        '
        '中文ToolStripMenuItem
        '
        Me.中文ToolStripMenuItem.Name = "中文ToolStripMenuItem"
        resources.ApplyResources(Me.中文ToolStripMenuItem, "中文ToolStripMenuItem")
        '
        'EspañolToolStripMenuItem
        '
        Me.EspañolToolStripMenuItem.Name = "EspañolToolStripMenuItem"
        resources.ApplyResources(Me.EspañolToolStripMenuItem, "EspañolToolStripMenuItem")
        '
        '法语FrançaisToolStripMenuItem
        '
        Me.法语FrançaisToolStripMenuItem.Name = "法语FrançaisToolStripMenuItem"
        resources.ApplyResources(Me.法语FrançaisToolStripMenuItem, "法语FrançaisToolStripMenuItem")
        '
        '英文EnglishToolStripMenuItem
        '
        Me.英文EnglishToolStripMenuItem.Name = "英文EnglishToolStripMenuItem"
        resources.ApplyResources(Me.英文EnglishToolStripMenuItem, "英文EnglishToolStripMenuItem")
        '
        '正體中文CHTToolStripMenuItem
        '
        Me.正體中文CHTToolStripMenuItem.Name = "正體中文CHTToolStripMenuItem"
        resources.ApplyResources(Me.正體中文CHTToolStripMenuItem, "正體中文CHTToolStripMenuItem")
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        resources.ApplyResources(Me.退出ToolStripMenuItem, "退出ToolStripMenuItem")
        '
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.帮助ToolStripMenuItem1, Me.锁定系统ToolStripMenuItem, Me.访问主页ToolStripMenuItem, Me.技术支持ToolStripMenuItem, Me.联络我们ToolStripMenuItem, Me.注册ToolStripMenuItem, Me.关于ToolStripMenuItem, Me.ToolStripSeparator9, Me.主界面ToolStripMenuItem, Me.经销商入口ToolStripMenuItem})
        Me.帮助ToolStripMenuItem.Name = "帮助ToolStripMenuItem"
        resources.ApplyResources(Me.帮助ToolStripMenuItem, "帮助ToolStripMenuItem")
        '
        '帮助ToolStripMenuItem1
        '
        Me.帮助ToolStripMenuItem1.Name = "帮助ToolStripMenuItem1"
        resources.ApplyResources(Me.帮助ToolStripMenuItem1, "帮助ToolStripMenuItem1")
        '
        '锁定系统ToolStripMenuItem
        '
        Me.锁定系统ToolStripMenuItem.Name = "锁定系统ToolStripMenuItem"
        resources.ApplyResources(Me.锁定系统ToolStripMenuItem, "锁定系统ToolStripMenuItem")
        '
        '访问主页ToolStripMenuItem
        '
        Me.访问主页ToolStripMenuItem.Name = "访问主页ToolStripMenuItem"
        resources.ApplyResources(Me.访问主页ToolStripMenuItem, "访问主页ToolStripMenuItem")
        '
        '技术支持ToolStripMenuItem
        '
        Me.技术支持ToolStripMenuItem.Name = "技术支持ToolStripMenuItem"
        resources.ApplyResources(Me.技术支持ToolStripMenuItem, "技术支持ToolStripMenuItem")
        '
        '联络我们ToolStripMenuItem
        '
        Me.联络我们ToolStripMenuItem.Name = "联络我们ToolStripMenuItem"
        resources.ApplyResources(Me.联络我们ToolStripMenuItem, "联络我们ToolStripMenuItem")
        '
        '注册ToolStripMenuItem
        '
        Me.注册ToolStripMenuItem.Name = "注册ToolStripMenuItem"
        resources.ApplyResources(Me.注册ToolStripMenuItem, "注册ToolStripMenuItem")
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        resources.ApplyResources(Me.关于ToolStripMenuItem, "关于ToolStripMenuItem")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        '主界面ToolStripMenuItem
        '
        Me.主界面ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.快捷菜单ToolStripMenuItem, Me.挂单列表ToolStripMenuItem2, Me.背景ToolStripMenuItem, Me.设置背景ToolStripMenuItem, Me.快捷菜单方位ToolStripMenuItem})
        Me.主界面ToolStripMenuItem.Name = "主界面ToolStripMenuItem"
        resources.ApplyResources(Me.主界面ToolStripMenuItem, "主界面ToolStripMenuItem")
        '
        '快捷菜单ToolStripMenuItem
        '
        Me.快捷菜单ToolStripMenuItem.Checked = True
        Me.快捷菜单ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.快捷菜单ToolStripMenuItem.Name = "快捷菜单ToolStripMenuItem"
        resources.ApplyResources(Me.快捷菜单ToolStripMenuItem, "快捷菜单ToolStripMenuItem")
        '
        '挂单列表ToolStripMenuItem2
        '
        Me.挂单列表ToolStripMenuItem2.Name = "挂单列表ToolStripMenuItem2"
        resources.ApplyResources(Me.挂单列表ToolStripMenuItem2, "挂单列表ToolStripMenuItem2")
        '
        '背景ToolStripMenuItem
        '
        Me.背景ToolStripMenuItem.Checked = True
        Me.背景ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.背景ToolStripMenuItem.Name = "背景ToolStripMenuItem"
        resources.ApplyResources(Me.背景ToolStripMenuItem, "背景ToolStripMenuItem")
        '
        '设置背景ToolStripMenuItem
        '
        Me.设置背景ToolStripMenuItem.Name = "设置背景ToolStripMenuItem"
        resources.ApplyResources(Me.设置背景ToolStripMenuItem, "设置背景ToolStripMenuItem")
        '
        '快捷菜单方位ToolStripMenuItem
        '
        Me.快捷菜单方位ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.上ToolStripMenuItem, Me.下ToolStripMenuItem, Me.左ToolStripMenuItem, Me.右ToolStripMenuItem})
        Me.快捷菜单方位ToolStripMenuItem.Name = "快捷菜单方位ToolStripMenuItem"
        resources.ApplyResources(Me.快捷菜单方位ToolStripMenuItem, "快捷菜单方位ToolStripMenuItem")
        '
        '上ToolStripMenuItem
        '
        Me.上ToolStripMenuItem.Name = "上ToolStripMenuItem"
        resources.ApplyResources(Me.上ToolStripMenuItem, "上ToolStripMenuItem")
        '
        '下ToolStripMenuItem
        '
        Me.下ToolStripMenuItem.Name = "下ToolStripMenuItem"
        resources.ApplyResources(Me.下ToolStripMenuItem, "下ToolStripMenuItem")
        '
        '左ToolStripMenuItem
        '
        Me.左ToolStripMenuItem.Name = "左ToolStripMenuItem"
        resources.ApplyResources(Me.左ToolStripMenuItem, "左ToolStripMenuItem")
        '
        '右ToolStripMenuItem
        '
        Me.右ToolStripMenuItem.Name = "右ToolStripMenuItem"
        resources.ApplyResources(Me.右ToolStripMenuItem, "右ToolStripMenuItem")
        '
        '经销商入口ToolStripMenuItem
        '
        Me.经销商入口ToolStripMenuItem.Name = "经销商入口ToolStripMenuItem"
        resources.ApplyResources(Me.经销商入口ToolStripMenuItem, "经销商入口ToolStripMenuItem")
        '
        'DEBUGToolStripMenuItem
        '
        Me.DEBUGToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.DEBUGToolStripMenuItem.Name = "DEBUGToolStripMenuItem"
        resources.ApplyResources(Me.DEBUGToolStripMenuItem, "DEBUGToolStripMenuItem")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.采购进货单ToolStripMenuItem, Me.采购退货单ToolStripMenuItem, Me.调拨单ToolStripMenuItem, Me.零售单ToolStripMenuItem, Me.批发发货单ToolStripMenuItem, Me.批发退货单ToolStripMenuItem, Me.损益单ToolStripMenuItem, Me.付款单ToolStripMenuItem, Me.收款单ToolStripMenuItem, Me.账户ToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        '采购进货单ToolStripMenuItem
        '
        Me.采购进货单ToolStripMenuItem.Name = "采购进货单ToolStripMenuItem"
        resources.ApplyResources(Me.采购进货单ToolStripMenuItem, "采购进货单ToolStripMenuItem")
        '
        '采购退货单ToolStripMenuItem
        '
        Me.采购退货单ToolStripMenuItem.Name = "采购退货单ToolStripMenuItem"
        resources.ApplyResources(Me.采购退货单ToolStripMenuItem, "采购退货单ToolStripMenuItem")
        '
        '调拨单ToolStripMenuItem
        '
        Me.调拨单ToolStripMenuItem.Name = "调拨单ToolStripMenuItem"
        resources.ApplyResources(Me.调拨单ToolStripMenuItem, "调拨单ToolStripMenuItem")
        '
        '零售单ToolStripMenuItem
        '
        Me.零售单ToolStripMenuItem.Name = "零售单ToolStripMenuItem"
        resources.ApplyResources(Me.零售单ToolStripMenuItem, "零售单ToolStripMenuItem")
        '
        '批发发货单ToolStripMenuItem
        '
        Me.批发发货单ToolStripMenuItem.Name = "批发发货单ToolStripMenuItem"
        resources.ApplyResources(Me.批发发货单ToolStripMenuItem, "批发发货单ToolStripMenuItem")
        '
        '批发退货单ToolStripMenuItem
        '
        Me.批发退货单ToolStripMenuItem.Name = "批发退货单ToolStripMenuItem"
        resources.ApplyResources(Me.批发退货单ToolStripMenuItem, "批发退货单ToolStripMenuItem")
        '
        '损益单ToolStripMenuItem
        '
        Me.损益单ToolStripMenuItem.Name = "损益单ToolStripMenuItem"
        resources.ApplyResources(Me.损益单ToolStripMenuItem, "损益单ToolStripMenuItem")
        '
        '付款单ToolStripMenuItem
        '
        Me.付款单ToolStripMenuItem.Name = "付款单ToolStripMenuItem"
        resources.ApplyResources(Me.付款单ToolStripMenuItem, "付款单ToolStripMenuItem")
        '
        '收款单ToolStripMenuItem
        '
        Me.收款单ToolStripMenuItem.Name = "收款单ToolStripMenuItem"
        resources.ApplyResources(Me.收款单ToolStripMenuItem, "收款单ToolStripMenuItem")
        '
        '账户ToolStripMenuItem
        '
        Me.账户ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.货品账户ToolStripMenuItem, Me.应付账户ToolStripMenuItem, Me.应收账户ToolStripMenuItem})
        Me.账户ToolStripMenuItem.Name = "账户ToolStripMenuItem"
        resources.ApplyResources(Me.账户ToolStripMenuItem, "账户ToolStripMenuItem")
        '
        '货品账户ToolStripMenuItem
        '
        Me.货品账户ToolStripMenuItem.Name = "货品账户ToolStripMenuItem"
        resources.ApplyResources(Me.货品账户ToolStripMenuItem, "货品账户ToolStripMenuItem")
        '
        '应付账户ToolStripMenuItem
        '
        Me.应付账户ToolStripMenuItem.Name = "应付账户ToolStripMenuItem"
        resources.ApplyResources(Me.应付账户ToolStripMenuItem, "应付账户ToolStripMenuItem")
        '
        '应收账户ToolStripMenuItem
        '
        Me.应收账户ToolStripMenuItem.Name = "应收账户ToolStripMenuItem"
        resources.ApplyResources(Me.应收账户ToolStripMenuItem, "应收账户ToolStripMenuItem")
        '
        'OrderingMainDataGridView
        '
        Me.OrderingMainDataGridView.AllowUserToAddRows = False
        Me.OrderingMainDataGridView.AllowUserToDeleteRows = False
        Me.OrderingMainDataGridView.AllowUserToResizeRows = False
        resources.ApplyResources(Me.OrderingMainDataGridView, "OrderingMainDataGridView")
        Me.OrderingMainDataGridView.AutoGenerateColumns = False
        Me.OrderingMainDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.OrderingMainDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.OrderingMainDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.OrderingMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Status, Me.Phone_Ordering, Me.DataGridViewTextBoxColumn2, Me.OrderID})
        Me.OrderingMainDataGridView.DataSource = Me.OrderingMainBindingSource
        Me.OrderingMainDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.OrderingMainDataGridView.Name = "OrderingMainDataGridView"
        Me.OrderingMainDataGridView.ReadOnly = True
        Me.OrderingMainDataGridView.RowHeadersVisible = False
        Me.OrderingMainDataGridView.RowTemplate.Height = 23
        Me.OrderingMainDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.FillWeight = 121.8274!
        resources.ApplyResources(Me.Status, "Status")
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'Phone_Ordering
        '
        Me.Phone_Ordering.DataPropertyName = "Phone"
        Me.Phone_Ordering.FillWeight = 92.7242!
        resources.ApplyResources(Me.Phone_Ordering, "Phone_Ordering")
        Me.Phone_Ordering.Name = "Phone_Ordering"
        Me.Phone_Ordering.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CustomerID"
        Me.DataGridViewTextBoxColumn2.FillWeight = 92.7242!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'OrderID
        '
        Me.OrderID.DataPropertyName = "OrderID"
        Me.OrderID.FillWeight = 92.7242!
        resources.ApplyResources(Me.OrderID, "OrderID")
        Me.OrderID.Name = "OrderID"
        Me.OrderID.ReadOnly = True
        '
        'OrderingMainBindingSource
        '
        Me.OrderingMainBindingSource.DataMember = "OrderingMain"
        Me.OrderingMainBindingSource.DataSource = Me.NorthwindDataSet
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = My.Resources.Resources.title
        Me.GroupBox2.Controls.Add(Me.ButtonCloseB2)
        Me.GroupBox2.Controls.Add(Me.ButtonFind)
        Me.GroupBox2.Controls.Add(Me.TxtBoxInput)
        Me.GroupBox2.Controls.Add(Me.OrderingMainDataGridView)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ButtonCloseB2
        '
        resources.ApplyResources(Me.ButtonCloseB2, "ButtonCloseB2")
        Me.ButtonCloseB2.BackgroundImage = My.Resources.Resources.Untitleds
        Me.ButtonCloseB2.ForeColor = System.Drawing.Color.Orange
        Me.ButtonCloseB2.Name = "ButtonCloseB2"
        Me.ButtonCloseB2.UseVisualStyleBackColor = True
        '
        'ButtonFind
        '
        resources.ApplyResources(Me.ButtonFind, "ButtonFind")
        Me.ButtonFind.BackgroundImage = My.Resources.Resources.Untitleds
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'TxtBoxInput
        '
        resources.ApplyResources(Me.TxtBoxInput, "TxtBoxInput")
        Me.TxtBoxInput.Name = "TxtBoxInput"
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.AutoEllipsis = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.AliceBlue
        Me.LinkLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        resources.ApplyResources(Me.NotifyIcon1, "NotifyIcon1")
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.显示ToolStripMenuItem, Me.退出系统ToolStripMenuItem, Me.ToolStripSeparator10, Me.ToolStripMenuItem1, Me.日报表ToolStripMenuItem1, Me.登录系统ToolStripMenuItem, Me.商品列表ToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '显示ToolStripMenuItem
        '
        Me.显示ToolStripMenuItem.Name = "显示ToolStripMenuItem"
        resources.ApplyResources(Me.显示ToolStripMenuItem, "显示ToolStripMenuItem")
        '
        '退出系统ToolStripMenuItem
        '
        Me.退出系统ToolStripMenuItem.Name = "退出系统ToolStripMenuItem"
        resources.ApplyResources(Me.退出系统ToolStripMenuItem, "退出系统ToolStripMenuItem")
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        '日报表ToolStripMenuItem1
        '
        Me.日报表ToolStripMenuItem1.Name = "日报表ToolStripMenuItem1"
        resources.ApplyResources(Me.日报表ToolStripMenuItem1, "日报表ToolStripMenuItem1")
        '
        '登录系统ToolStripMenuItem
        '
        Me.登录系统ToolStripMenuItem.Name = "登录系统ToolStripMenuItem"
        resources.ApplyResources(Me.登录系统ToolStripMenuItem, "登录系统ToolStripMenuItem")
        '
        '商品列表ToolStripMenuItem1
        '
        Me.商品列表ToolStripMenuItem1.Name = "商品列表ToolStripMenuItem1"
        resources.ApplyResources(Me.商品列表ToolStripMenuItem1, "商品列表ToolStripMenuItem1")
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'BottomToolStripPanel
        '
        resources.ApplyResources(Me.BottomToolStripPanel, "BottomToolStripPanel")
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'TopToolStripPanel
        '
        resources.ApplyResources(Me.TopToolStripPanel, "TopToolStripPanel")
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'RightToolStripPanel
        '
        resources.ApplyResources(Me.RightToolStripPanel, "RightToolStripPanel")
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'LeftToolStripPanel
        '
        resources.ApplyResources(Me.LeftToolStripPanel, "LeftToolStripPanel")
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'ContentPanel
        '
        resources.ApplyResources(Me.ContentPanel, "ContentPanel")
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripWindowStatus, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabelEmployee, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabelDatetime})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'ToolStripWindowStatus
        '
        Me.ToolStripWindowStatus.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FormFormOrdersToolStripMenuItem, Me.FormOrderingToolStripMenuItem, Me.FormPayForOrthersToolStripMenuItem, Me.ToolStripSeparator14, Me.FormPurchaseToolStripMenuItem, Me.FormPurchasingToolStripMenuItem, Me.ToolStripSeparator15, Me.FormProductToolStripMenuItem})
        Me.ToolStripWindowStatus.Image = My.Resources.Resources.S_Down
        Me.ToolStripWindowStatus.Name = "ToolStripWindowStatus"
        resources.ApplyResources(Me.ToolStripWindowStatus, "ToolStripWindowStatus")
        '
        'FormFormOrdersToolStripMenuItem
        '
        resources.ApplyResources(Me.FormFormOrdersToolStripMenuItem, "FormFormOrdersToolStripMenuItem")
        Me.FormFormOrdersToolStripMenuItem.Image = My.Resources.Resources.mycart
        Me.FormFormOrdersToolStripMenuItem.Name = "FormFormOrdersToolStripMenuItem"
        '
        'FormOrderingToolStripMenuItem
        '
        Me.FormOrderingToolStripMenuItem.Image = My.Resources.Resources.mycart
        Me.FormOrderingToolStripMenuItem.Name = "FormOrderingToolStripMenuItem"
        resources.ApplyResources(Me.FormOrderingToolStripMenuItem, "FormOrderingToolStripMenuItem")
        '
        'FormPayForOrthersToolStripMenuItem
        '
        Me.FormPayForOrthersToolStripMenuItem.Image = My.Resources.Resources.printer
        Me.FormPayForOrthersToolStripMenuItem.Name = "FormPayForOrthersToolStripMenuItem"
        resources.ApplyResources(Me.FormPayForOrthersToolStripMenuItem, "FormPayForOrthersToolStripMenuItem")
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        '
        'FormPurchaseToolStripMenuItem
        '
        Me.FormPurchaseToolStripMenuItem.Image = My.Resources.Resources.shopping_cart
        Me.FormPurchaseToolStripMenuItem.Name = "FormPurchaseToolStripMenuItem"
        resources.ApplyResources(Me.FormPurchaseToolStripMenuItem, "FormPurchaseToolStripMenuItem")
        '
        'FormPurchasingToolStripMenuItem
        '
        Me.FormPurchasingToolStripMenuItem.Image = My.Resources.Resources.shopping_cart
        Me.FormPurchasingToolStripMenuItem.Name = "FormPurchasingToolStripMenuItem"
        resources.ApplyResources(Me.FormPurchasingToolStripMenuItem, "FormPurchasingToolStripMenuItem")
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        '
        'FormProductToolStripMenuItem
        '
        Me.FormProductToolStripMenuItem.Image = My.Resources.Resources.tab_toc
        Me.FormProductToolStripMenuItem.Name = "FormProductToolStripMenuItem"
        resources.ApplyResources(Me.FormProductToolStripMenuItem, "FormProductToolStripMenuItem")
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        '
        'ToolStripStatusLabelEmployee
        '
        Me.ToolStripStatusLabelEmployee.Name = "ToolStripStatusLabelEmployee"
        resources.ApplyResources(Me.ToolStripStatusLabelEmployee, "ToolStripStatusLabelEmployee")
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        resources.ApplyResources(Me.ToolStripStatusLabel5, "ToolStripStatusLabel5")
        '
        'ToolStripStatusLabelDatetime
        '
        Me.ToolStripStatusLabelDatetime.Name = "ToolStripStatusLabelDatetime"
        resources.ApplyResources(Me.ToolStripStatusLabelDatetime, "ToolStripStatusLabelDatetime")
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButtonSale, Me.ToolStripButtonBuy, Me.ToolStripButtonProduct, Me.ToolStripSeparator11, Me.ToolStripButtonClient, Me.ToolStripButtonQu, Me.ToolStripButtonFinancial, Me.ToolStripSeparator12, Me.ToolStripButtonConfig, Me.ToolStripSeparator13, Me.ToolStripButtonES, Me.ToolStripButtonCHS, Me.ToolStripButtonExit})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.mycart
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButtonSale
        '
        Me.ToolStripButtonSale.Image = My.Resources.Resources.mycart
        resources.ApplyResources(Me.ToolStripButtonSale, "ToolStripButtonSale")
        Me.ToolStripButtonSale.Name = "ToolStripButtonSale"
        '
        'ToolStripButtonBuy
        '
        Me.ToolStripButtonBuy.Image = My.Resources.Resources.shopping_cart
        resources.ApplyResources(Me.ToolStripButtonBuy, "ToolStripButtonBuy")
        Me.ToolStripButtonBuy.Name = "ToolStripButtonBuy"
        '
        'ToolStripButtonProduct
        '
        Me.ToolStripButtonProduct.Image = My.Resources.Resources.tab_toc
        resources.ApplyResources(Me.ToolStripButtonProduct, "ToolStripButtonProduct")
        Me.ToolStripButtonProduct.Name = "ToolStripButtonProduct"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        'ToolStripButtonClient
        '
        Me.ToolStripButtonClient.Image = My.Resources.Resources.customer
        resources.ApplyResources(Me.ToolStripButtonClient, "ToolStripButtonClient")
        Me.ToolStripButtonClient.Name = "ToolStripButtonClient"
        '
        'ToolStripButtonQu
        '
        Me.ToolStripButtonQu.Image = My.Resources.Resources.h_graph
        resources.ApplyResources(Me.ToolStripButtonQu, "ToolStripButtonQu")
        Me.ToolStripButtonQu.Name = "ToolStripButtonQu"
        '
        'ToolStripButtonFinancial
        '
        Me.ToolStripButtonFinancial.Image = My.Resources.Resources.h_graphs
        resources.ApplyResources(Me.ToolStripButtonFinancial, "ToolStripButtonFinancial")
        Me.ToolStripButtonFinancial.Name = "ToolStripButtonFinancial"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        '
        'ToolStripButtonConfig
        '
        Me.ToolStripButtonConfig.Image = My.Resources.Resources.h_preferences
        resources.ApplyResources(Me.ToolStripButtonConfig, "ToolStripButtonConfig")
        Me.ToolStripButtonConfig.Name = "ToolStripButtonConfig"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        '
        'ToolStripButtonES
        '
        Me.ToolStripButtonES.Image = My.Resources.Resources.image0021
        resources.ApplyResources(Me.ToolStripButtonES, "ToolStripButtonES")
        Me.ToolStripButtonES.Name = "ToolStripButtonES"
        '
        'ToolStripButtonCHS
        '
        Me.ToolStripButtonCHS.Image = My.Resources.Resources.image012_resize
        resources.ApplyResources(Me.ToolStripButtonCHS, "ToolStripButtonCHS")
        Me.ToolStripButtonCHS.Name = "ToolStripButtonCHS"
        '
        'ToolStripButtonExit
        '
        Me.ToolStripButtonExit.Image = My.Resources.Resources.Exit_icon
        resources.ApplyResources(Me.ToolStripButtonExit, "ToolStripButtonExit")
        Me.ToolStripButtonExit.Name = "ToolStripButtonExit"
        '
        'TimerDatetime
        '
        Me.TimerDatetime.Enabled = True
        Me.TimerDatetime.Interval = 1000
        '
        'OpenFileDialogIMG
        '
        resources.ApplyResources(Me.OpenFileDialogIMG, "OpenFileDialogIMG")
        Me.OpenFileDialogIMG.InitialDirectory = "Images"
        '
        'OrderingMainTableAdapter
        '
        Me.OrderingMainTableAdapter.ClearBeforeFill = True
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.NorthwindDataSet
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        '导出账目ToolStripMenuItem
        '
        Me.导出账目ToolStripMenuItem.Name = "导出账目ToolStripMenuItem"
        resources.ApplyResources(Me.导出账目ToolStripMenuItem, "导出账目ToolStripMenuItem")
        '
        'FormMainMenu
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.img16
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormMainMenu"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.OrderingMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderingMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
