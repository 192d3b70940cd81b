Partial Public Class FormMainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This item, 右, 上 and 下 only move ToolStrip1 to one edge of the window. Nothing here stores
    ''' the choice in My.Settings.
    ''' </summary>
    Private Sub 左ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 左ToolStripMenuItem.Click
        Me.ToolStrip1.Dock = DockStyle.Left
    End Sub

    Private Sub 右ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 右ToolStripMenuItem.Click
        Me.ToolStrip1.Dock = DockStyle.Right
    End Sub

    Private Sub 生产组装单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 生产组装单ToolStripMenuItem.Click
        ' Checks Enabled here too, so a disabled item cannot open the assembly screen even if this
        ' handler is called directly.
        If Me.生产组装单ToolStripMenuItem.Enabled = True Then
            ' FormAssembly is used through its default instance. While it is open, Show reuses the
            ' same window; once it is closed, the next access creates a fresh one. Most items
            ' below open their screens the same way.
            FormAssembly.Show()
        End If
    End Sub

    Private Sub 供应商ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 供应商ToolStripMenuItem.Click
        ' The flag is shared with the customer menu item, which sets it True. Set it before Show
        ' so it already holds this choice when FormCustomer opens.
        Customers_sale = False
        ' FormCustomer has its own Show, which shadows Form.Show. It turns the flag into the row
        ' filter, the window title and the Order default for new rows.
        FormCustomer.Show()

    End Sub

    ''' <summary>
    ''' Three controls open the customer side through this one handler.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click, 客户列表ToolStripMenuItem.Click, ToolStripButtonClient.Click
        ' True selects customers. FormCustomer's filter for this side also keeps rows whose Order
        ' column is empty.
        Customers_sale = True
        FormCustomer.Show()
    End Sub

    Private Sub 街道ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 街道ToolStripMenuItem.Click
        FormStreeName.Show()
    End Sub

    Private Sub FacturaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacturaToolStripMenuItem.Click

        FormOrdersFactura.Show()

    End Sub

    Private Sub FacturaToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormOrdersFactura.Show()
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        ' Modal, so the menu waits here until the page setup window is closed.
        FormPageSetup.ShowDialog()
    End Sub

    Private Sub 网络传送ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 网络传送ToolStripMenuItem.Click
        Dim code As String

        ' The developer screen opens only on an exact match. Cancel or any other input does
        ' nothing.
        code = InputBox("请输入开发商代号：", "CODE")
        If code = "888888" Then
            FormUpfile.Show()
        End If

    End Sub

    Private Sub 进货记录ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 进货记录ToolStripMenuItem.Click, ToolStripMenuItem3.Click
        FormPurchaseList.Show()
    End Sub

    Private Sub 折扣促销管理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 折扣促销管理ToolStripMenuItem.Click
        FormDto.Show()
    End Sub

    Private Sub 打印条形码ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打印条形码ToolStripMenuItem1.Click, 打印条形码ToolStripMenuItem.Click
        Try
            ' The relative name resolves against the working directory. A missing or failing
            ' program shows its error instead of ending the app.
            Process.Start("barcode.exe")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub 往来货款管理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 往来货款管理ToolStripMenuItem.Click, 应收应付ToolStripMenuItem.Click, ToolStripButtonFinancial.Click
        '往来货款管理
        PayDetailsForm.Show()
    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        FormOrders2.Show()
    End Sub

    Private Sub TestToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestToolStripMenuItem.Click
        FormTest.Show()
    End Sub

    Private Sub 制作条形码ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 制作条形码ToolStripMenuItem.Click
        FormBarcodeSelect.Show()
    End Sub

    Private Sub 英文EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 英文EnglishToolStripMenuItem.Click
        ' The flag stays True while Me.Close runs below, so anything that reads it during the
        ' close sees a language switch in progress.
        cange_leng = True
        ' The culture name is saved in My.Settings.Language. The zh-TW item below and the 中文
        ' handler repeat these same steps with their own name.
        Dim language As String = "en"
        My.Settings.Language = language
        My.Settings.Save()
        ' The culture must be set before the new menu is built, so that menu loads its text in the
        ' chosen language.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(language)
        ' The new menu is shown before this one closes, so a window of the application stays on
        ' screen through the switch.
        Me.Hide()
        ' This is a new instance, not the default one, so its designer code runs again and loads
        ' its text under the UI culture just set.
        Dim form As New FormMainMenu
        form.Show()
        Me.Close()
        cange_leng = False
    End Sub

    ''' <summary>
    ''' Follows the same sequence as the English item, using "zh-TW".
    ''' </summary>
    Private Sub 正體中文CHTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 正體中文CHTToolStripMenuItem.Click
        cange_leng = True
        Dim language As String = "zh-TW"
        My.Settings.Language = language
        My.Settings.Save()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(language)
        Me.Hide()
        Dim form As New FormMainMenu
        form.Show()
        Me.Close()
        cange_leng = False
    End Sub

    Private Sub 经销商入口ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 经销商入口ToolStripMenuItem.Click
        Dim code As String
        code = InputBox("请输入经销商代码:", "经销商入口")
        ' InputBox returns an empty string on Cancel, so this skips the lookup.
        If code.Length <> 0 Then
            ' Only this single code is recognised. Any other non-empty entry is ignored without a
            ' message.
            Select Case code
                Case "916421113"
                    ' The value becomes the caption here. Timer2_Tick also applies it whenever it
                    ' is not empty.
                    My.Settings.Ancenty_ID = "商业管理"
                    ' Saved so the dealer title persists, and shown at once in the caption.
                    My.Settings.Save()
                    Me.Text = My.Settings.Ancenty_ID
            End Select
        End If

    End Sub

    Private Sub 导出账目ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导出账目ToolStripMenuItem.Click
        FormExportOrders.Show()
    End Sub

    '权限判断
    Public Sub Rights()
        设置ToolStripMenuItem.Enabled = Authority_Config
        身份管理ToolStripMenuItem.Enabled = Authority_Config
        打印设置ToolStripMenuItem.Enabled = Authority_Config
        客户信息ToolStripMenuItem.Enabled = Authority_Config
        网络数据库ToolStripMenuItem.Enabled = Authority_Config
        ' The configuration items follow Authority_Config. 数据备份 and 系统初始化 also open FormConfig but
        ' follow Authority_DelDB below. 注册 opens FormConfig as well and is not set in this method.
        PageSetupToolStripMenuItem.Enabled = Authority_Config
        网络传送ToolStripMenuItem.Enabled = Authority_Config
        ' The toolbar button gets the same right as the menu items that lead to FormConfig.
        ToolStripButtonConfig.Enabled = Authority_Config
        日报表ToolStripMenuItem.Enabled = Authority_ReportDay
        日报表ToolStripMenuItem1.Enabled = Authority_ReportDay
        ' The quick-report button follows the daily-report right, because it opens the same
        ' FormReportNew.
        ToolStripButtonQu.Enabled = Authority_ReportDay
        月报表ToolStripMenuItem.Enabled = Authority_ReportMonth
        内部报表ToolStripMenuItem.Enabled = Authority_ReportHide
        历史纪录补单ToolStripMenuItem.Enabled = Authority_OrderList
        系统初始化ToolStripMenuItem.Enabled = Authority_DelDB
        数据备份ToolStripMenuItem.Enabled = Authority_DelDB
        客户列表ToolStripMenuItem.Enabled = Authority_EditCustomer
        ' Only these two customer entries are gated here. ToolStripMenuItem4 and the supplier item
        ' also open FormCustomer, and that form's own Load makes its grid read-only without
        ' Authority_EditCustomer.
        ToolStripButtonClient.Enabled = Authority_EditCustomer
        ProductToolStripMenuItem.Enabled = Authority_EditProduct
        ToolStripButtonProduct.Enabled = Authority_EditProduct
        ' Each call reads the current Authority_ flags and EmployeName. Calling Rights again
        ' therefore brings the menu in line with a changed login.
        ToolStripStatusLabelEmployee.Text = EmployeName
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The timer is disabled first, so this start-up work runs on its first tick only.
        Timer2.Enabled = False
        Rights()
        ' The held-orders grid is filled once here. Timer1 refills it only while GroupBox2 is
        ' visible.
        Me.OrderingMainTableAdapter.Fill(Me.NorthwindDataSet.OrderingMain)
        NotifyIcon1.Visible = True
        ' An empty Ancenty_ID leaves the caption as it is.
        If My.Settings.Ancenty_ID <> "" Then Me.Text = My.Settings.Ancenty_ID
    End Sub

    Private Sub TimerDatetime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDatetime.Tick
        ' Now.ToString formats with CurrentCulture. The language items change only
        ' CurrentUICulture, so the clock format does not follow them.
        ToolStripStatusLabelDatetime.Text = Now.ToString
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick re-reads OrderingMain, so orders held elsewhere appear without a manual
        ' refresh.
        Me.OrderingMainTableAdapter.Fill(Me.NorthwindDataSet.OrderingMain)
    End Sub

    Private Sub GroupBox2_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.VisibleChanged
        ' The panel's Visible value drives both the polling timer and the check mark. The toggle
        ' item and the close button therefore only need to set Visible.
        Timer1.Enabled = GroupBox2.Visible
        挂单列表ToolStripMenuItem2.Checked = GroupBox2.Visible
    End Sub

    Private Sub 挂单列表ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 挂单列表ToolStripMenuItem2.Click
        GroupBox2.Visible = Not GroupBox2.Visible
    End Sub

    Private Sub ButtonCloseB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCloseB2.Click
        GroupBox2.Visible = False
    End Sub

    Private Sub FormMainMenu_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' With MinimaToSysbar set, minimising hides the window entirely. The 显示 item brings it
        ' back.
        If Me.WindowState = FormWindowState.Minimized And My.Settings.MinimaToSysbar Then Me.Hide()
    End Sub

    Private Sub 显示ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 显示ToolStripMenuItem.Click
        ' WindowState is set after Show so the window returns maximised rather than minimised.
        ' Activate then brings it to the front.
        Me.Show()
        Me.WindowState = FormWindowState.Maximized
        Me.Activate()
    End Sub

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        OpenTable()
    End Sub

    Private Sub TxtBoxInput_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBoxInput.KeyUp
        ' The string is converted for the comparison with the integer key value. Keys.Enter has
        ' that value, so Enter runs the same lookup as ButtonFind.
        If e.KeyValue = "13" Then
            OpenTable()
        End If
    End Sub

    Private Sub TxtBoxInput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBoxInput.TextChanged

    End Sub

    ' FormMain's OpenTable lookup: a held order of that phone or customer reopens in FormOrders (through the module's
    ' Ordering_customer_id, which the form's own field of that name would hide); a known customer starts a new order;
    ' anyone else goes to the customer list to be registered.
    Private Sub OpenTable()
        ' A String compared with Nothing is True for both Nothing and "", so an empty box does no
        ' lookup.
        If TxtBoxInput.Text = Nothing Then
            Exit Sub
        End If
        ' Held orders are searched first. A result of Nothing means no held order matched the
        ' text.
        Dim orderID As Object = OrderingMainTableAdapter.ScalarQueryOrdringByC_No(TxtBoxInput.Text)
        If orderID IsNot Nothing Then
            ModuleGlobal.Ordering_customer_id = orderID
            ' ShowChosen closes an open sale window first, so its Load picks up this ID.
            FormOrders.ShowChosen()
        ElseIf Me.CustomersTableAdapter.ScalarQueryCID(TxtBoxInput.Text) IsNot Nothing Then
            ' The box is cleared only on this branch. With Ordering_customer_id at 0, FormOrders'
            ' Load checks the FormOrdersList and FormReportNew IDs before it starts a new order.
            TxtBoxInput.Text = ""
            ModuleGlobal.Ordering_customer_id = 0
            ' This is plain Show, not ShowChosen. A sale window that is already open is only shown
            ' again, still holding its current order.
            FormOrders.Show()
        Else
            ' Customers_sale is not set here, so the list opens on whichever side it last held.
            FormCustomer.Show()
        End If
    End Sub

    ' A row of the held-orders grid reopens its order in FormOrders (as FormOrdering does).
    Private Sub OrderingMainDataGridView_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles OrderingMainDataGridView.CellMouseClick
        ' Header clicks have RowIndex -1 and are ignored.
        If e.RowIndex >= 0 Then
            ModuleGlobal.Ordering_customer_id = OrderingMainDataGridView.Rows(e.RowIndex).Cells("OrderID").Value
            FormOrders.ShowChosen()
        End If
    End Sub

    Private Sub OrderingMainDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OrderingMainDataGridView.KeyUp
        ' This runs on KeyUp, after the grid has already handled Enter's KeyDown. CurrentRow is
        ' whichever row is current at that point. FormOrdering handles KeyDown instead.
        If e.KeyCode = Keys.Enter And OrderingMainDataGridView.CurrentRow IsNot Nothing Then
            ModuleGlobal.Ordering_customer_id = OrderingMainDataGridView.CurrentRow.Cells("OrderID").Value
            FormOrders.ShowChosen()
        End If
    End Sub

    '开单: a new sale
    Private Sub 开单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 开单ToolStripMenuItem.Click, ToolStripButtonSale.Click, ToolStripMenuItem1.Click
        ' Cleared so that FormOrders' Load does not take the held-order source.
        ModuleGlobal.Ordering_customer_id = Nothing
        ' FormOrders_FormClosed sets this flag back to False.
        Form_FormOrders = True
        FormOrders.Show()
        ' Show followed by Activate: a sale window that is already open keeps its order and is
        ' brought to the front.
        FormOrders.Activate()
    End Sub

    Private Sub FormFormOrdersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormFormOrdersToolStripMenuItem.Click
        ' Activate only. FormOrders_Load makes this item visible and enabled, and
        ' FormOrders_FormClosed hides and disables it again.
        FormOrders.Activate()
    End Sub

    Private Sub FormPurchaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormPurchaseToolStripMenuItem.Click
        FormPurchase.Activate()
    End Sub

    Private Sub 商品入仓ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 商品入仓ToolStripMenuItem.Click, ToolStripButtonBuy.Click
        FormPurchase.Show()
        FormPurchase.Activate()
    End Sub

    Private Sub 挂单列表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 挂单列表ToolStripMenuItem.Click, FormOrderingToolStripMenuItem.Click
        FormOrdering.Show()
        FormOrdering.Activate()
    End Sub

    Private Sub 历史纪录补单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 历史纪录补单ToolStripMenuItem.Click
        FormOrdersList.Show()
    End Sub

    Private Sub ProductToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductToolStripMenuItem.Click, ToolStripButtonProduct.Click
        FormProduct.Show()
    End Sub

    Private Sub 商品列表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 商品列表ToolStripMenuItem.Click, 商品列表ToolStripMenuItem1.Click
        FormMenu.Show()
    End Sub

    Private Sub 类别列表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 类别列表ToolStripMenuItem.Click
        FormFamily.Show()
    End Sub

    Private Sub 库存报警采购计划ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 库存报警采购计划ToolStripMenuItem.Click
        FormStockPlan.Show()
    End Sub

    Private Sub 日报表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日报表ToolStripMenuItem.Click, 日报表ToolStripMenuItem1.Click, ToolStripButtonQu.Click
        FormReportNew.Show()
    End Sub

    Private Sub 万能查询ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 万能查询ToolStripMenuItem.Click
        FormReportNew.Show()
        ' The tab is chosen after Show, so the form's Load has already run when TabPageOther is
        ' selected.
        FormReportNew.TabControl1.SelectedTab = FormReportNew.TabPageOther
    End Sub

    Private Sub 销售排行榜ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 销售排行榜ToolStripMenuItem.Click, 类别销售排行榜ToolStripMenuItem.Click
        FormReportNew.Show()
        ' PerformClick runs ButtonCate's Click handler as if it had been clicked. Both ranking
        ' items take this path.
        FormReportNew.ButtonCate.PerformClick()
    End Sub

    Private Sub 月报表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 月报表ToolStripMenuItem.Click
        FormReportMounthF.Show()
    End Sub

    Private Sub 内部报表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 内部报表ToolStripMenuItem.Click, Label1.Click
        ' Label1 also reaches this handler, and Rights does not disable it. The
        ' Authority_ReportHide check is what stops it without that right.
        If Authority_ReportHide Then FormReportNew.Show()
    End Sub

    Private Sub 费用及收入ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 费用及收入ToolStripMenuItem.Click
        FormExpenseIncome.Show()
    End Sub

    Private Sub 代金券管理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 代金券管理ToolStripMenuItem.Click
        FormVouchers.Show()
    End Sub

    Private Sub 身份管理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 身份管理ToolStripMenuItem.Click
        FormConfigUsers.Show()
    End Sub

    ' FormConfig, on the page the item names
    Private Sub 设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 设置ToolStripMenuItem.Click, ToolStripButtonConfig.Click, 打印设置ToolStripMenuItem.Click, 客户信息ToolStripMenuItem.Click, 网络数据库ToolStripMenuItem.Click, 数据备份ToolStripMenuItem.Click, 系统初始化ToolStripMenuItem.Click, 注册ToolStripMenuItem.Click
        ' Show and Activate come first, so each tab change below applies to a loaded FormConfig at
        ' the front. 设置 and the toolbar button leave the tab where it was.
        FormConfig.Show()
        FormConfig.Activate()
        If sender Is 打印设置ToolStripMenuItem Then FormConfig.TabControl1.SelectedTab = FormConfig.TabPagePrint
        If sender Is 客户信息ToolStripMenuItem Then FormConfig.TabControl1.SelectedTab = FormConfig.TabPageCustomer
        If sender Is 网络数据库ToolStripMenuItem Then FormConfig.TabControl1.SelectedTab = FormConfig.TabPageNetDB
        If sender Is 数据备份ToolStripMenuItem Then FormConfig.TabControl1.SelectedTab = FormConfig.TabPageDBAdmin
        If sender Is 系统初始化ToolStripMenuItem Then FormConfig.TabControl1.SelectedTab = FormConfig.TabPageDBbackup
        If sender Is 注册ToolStripMenuItem Then FormConfig.TabControl1.SelectedTab = FormConfig.TabPageREG
    End Sub

    ' 中文, Español, Français: as 英文English
    Private Sub 中文ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 中文ToolStripMenuItem.Click, ToolStripButtonCHS.Click, EspañolToolStripMenuItem.Click, ToolStripButtonES.Click, 法语FrançaisToolStripMenuItem.Click
        cange_leng = True
        ' An empty culture name gives the invariant culture. The 中文 item and button therefore load
        ' the neutral resources.
        Dim language As String = ""
        ' Español has a menu item and a toolbar button, French only a menu item. Any other sender
        ' keeps the empty name.
        If sender Is EspañolToolStripMenuItem Or sender Is ToolStripButtonES Then language = "es-ES"
        If sender Is 法语FrançaisToolStripMenuItem Then language = "fr-FR"
        My.Settings.Language = language
        My.Settings.Save()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(language)
        Me.Hide()
        Dim form As New FormMainMenu
        form.Show()
        Me.Close()
        cange_leng = False
    End Sub

    Private Sub LoginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginToolStripMenuItem.Click, 登录系统ToolStripMenuItem.Click
        FormLogin.Show()
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出ToolStripMenuItem.Click, 退出系统ToolStripMenuItem.Click, ToolStripButtonExit.Click
        ' The tray icon is hidden and disposed before End. End stops the process without raising
        ' FormClosing or FormClosed on any form, so FormOrders' save on close does not run either.
        NotifyIcon1.Visible = False
        NotifyIcon1.Dispose()
        End
    End Sub

    Private Sub 快捷菜单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 快捷菜单ToolStripMenuItem.Click
        ' The check mark is read back from Visible, so the item and the toolbar stay in step.
        ToolStrip1.Visible = Not ToolStrip1.Visible
        快捷菜单ToolStripMenuItem.Checked = ToolStrip1.Visible
    End Sub

    Private Sub 背景ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 背景ToolStripMenuItem.Click
        ' Checked means a background is shown. Hiding parks the image in the item's Tag, and
        ' showing it again takes the image back from there.
        If 背景ToolStripMenuItem.Checked Then
            背景ToolStripMenuItem.Tag = Me.BackgroundImage
            Me.BackgroundImage = Nothing
        Else
            ' Restores whatever image the branch above last stored in Tag.
            Me.BackgroundImage = 背景ToolStripMenuItem.Tag
        End If
        背景ToolStripMenuItem.Checked = Not 背景ToolStripMenuItem.Checked
    End Sub

    Private Sub 设置背景ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 设置背景ToolStripMenuItem.Click
        If OpenFileDialogIMG.ShowDialog() = DialogResult.OK Then
            ' Image.FromFile keeps the file locked while the image is in use. The image it
            ' replaces is not disposed here. The item is then checked, so the next click on 背景
            ' hides this image.
            Me.BackgroundImage = Image.FromFile(OpenFileDialogIMG.FileName)
            背景ToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub 上ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上ToolStripMenuItem.Click
        Me.ToolStrip1.Dock = DockStyle.Top
    End Sub

    Private Sub 下ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 下ToolStripMenuItem.Click
        Me.ToolStrip1.Dock = DockStyle.Bottom
    End Sub

    Private Sub 关于ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于ToolStripMenuItem.Click, 帮助ToolStripMenuItem1.Click, 技术支持ToolStripMenuItem.Click, 联络我们ToolStripMenuItem.Click, 访问主页ToolStripMenuItem.Click
        ' The box's title is the text of whichever of the five items was clicked. The cast needs a
        ' ToolStripMenuItem sender, and each handled control is named as a menu item.
        MsgBox(My.Application.Info.Title & "  " & My.Application.Info.Version.ToString & vbCrLf & My.Application.Info.Copyright & vbCrLf & My.Application.Info.CompanyName, MsgBoxStyle.Information, CType(sender, ToolStripMenuItem).Text)
    End Sub

    Private Sub DEBUGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEBUGToolStripMenuItem.Click
        FormPurchaseDebug.Show()
    End Sub
End Class
