Imports System.ComponentModel
Imports System.Globalization
Imports EVLEDOR

Public Class MainMenuTests
    ''' <summary>
    ''' The OK answer is queued before Show, so any message box raised while the login window opens,
    ''' or after a failed login, closes without waiting for a user.
    ''' </summary>
    Private Function OpenLogin(ByVal user As String, ByVal password As String) As FormLogin
        MessageBoxes.AnswerWith(DialogResult.OK)
        Dim login As New FormLogin
        login.Show()
        login.UserIDComboBox.Text = user
        login.PasswordTextBox.Text = password
        login.OK.PerformClick()
        Return login
    End Function

    <Fact>
    Public Sub SeededUserOpensTheMainWindowWithItsRights()
        FreshDatabase()
        ' admin/admin is the seeded user, and its rights enable the settings and backup items.
        Dim login = OpenLogin("admin", "admin")
        Dim main = EVLEDOR.My.MyProject.Forms.FormMainMenu
        Assert.True(main.Visible)
        Assert.False(login.Visible)
        Assert.True(LoginOK)
        Assert.Equal("admin", main.ToolStripStatusLabelEmployee.Text)
        Assert.True(main.设置ToolStripMenuItem.Enabled)
        Assert.True(main.数据备份ToolStripMenuItem.Enabled)
        main.Close()
        login.Close()
    End Sub

    <Fact>
    Public Sub LoginDeletesTheOldestBackupsBeyondTheLimit()
        FreshDatabase()
        ' Keeps at most one automatic backup.
        EVLEDOR.My.MySettings.Default.AutobakNumber = 1
        Dim folder As String = IO.Path.Combine(Application.StartupPath, "Bakup")
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        IO.Directory.CreateDirectory(folder)
        ' The files are written 20 ms apart, so the second one is the newer of the two.
        For Each name In {"Auto[9-1-2026]8-0-0.bak", "Auto[10-1-2026]8-0-0.bak"}
            IO.File.WriteAllText(IO.Path.Combine(folder, name), name)
            Threading.Thread.Sleep(20)
        Next
        MessageBoxes.AnswerWith(DialogResult.OK)
        Dim login As New FormLogin
        login.Show()
        ' Only the newer file remains: opening the login window deleted the oldest backup beyond
        ' the limit of one.
        Assert.Equal({IO.Path.Combine(folder, "Auto[10-1-2026]8-0-0.bak")}, IO.Directory.GetFiles(folder))
        login.Close()
    End Sub

    <Fact>
    Public Sub AUserWithoutRightsFindsTheirItemsDisabled()
        FreshDatabase()
        Dim data As New NorthwindDataSet
        Dim users As New NorthwindDataSetTableAdapters.ConfigTableAdapter
        users.Fill(data.Config)
        ' Every right column is set to False, so the new user holds none of them.
        Dim row = data.Config.NewConfigRow()
        row.UserID = "caja"
        row.UserPW = "1"
        row.Language = "zh"
        row.OrderList = False
        row.Config = False
        row.ReportDay = False
        row.ReportMonth = False
        row.ReportHide = False
        row.DelDB = False
        row.EditCustomer = False
        row.EditProduct = False
        data.Config.AddConfigRow(row)
        users.Update(data.Config)
        Dim login = OpenLogin("caja", "1")
        Dim main = EVLEDOR.My.MyProject.Forms.FormMainMenu
        Assert.True(main.Visible)
        Assert.False(main.设置ToolStripMenuItem.Enabled)
        Assert.False(main.ToolStripButtonConfig.Enabled)
        Assert.False(main.日报表ToolStripMenuItem.Enabled)
        Assert.False(main.系统初始化ToolStripMenuItem.Enabled)
        Assert.False(main.客户列表ToolStripMenuItem.Enabled)
        Assert.False(main.ProductToolStripMenuItem.Enabled)
        ' 开单 stays enabled because none of the rights cleared here governs it.
        Assert.True(main.开单ToolStripMenuItem.Enabled)
        main.Close()
        login.Close()
    End Sub

    <Fact>
    Public Sub WrongPasswordGivesItsMessageAndStays()
        FreshDatabase()
        Dim login = OpenLogin("admin", "nimda")
        Assert.Contains("用户名或密码不正确，请再次输入。", MessageBoxes.Texts)
        Assert.True(login.Visible)
        ' A failed login leaves LoginOK False, and no main window is opened.
        Assert.False(LoginOK)
        Assert.Empty(Application.OpenForms.OfType(Of FormMainMenu)())
        login.Close()
    End Sub

    <Fact>
    Public Sub FindReopensTheHeldOrderOfThatCustomer()
        FreshDatabase()
        Dim data As New NorthwindDataSet
        Dim orders As New NorthwindDataSetTableAdapters.OrdersTableAdapter
        orders.Fill(data.Orders)
        Dim row = data.Orders.NewOrdersRow()
        row.CustomerID = "1"
        row.OrderDate = Today
        ' The order is left open (Final "0"), so it is held for customer 1.
        row.Final = "0"
        data.Orders.AddOrdersRow(row)
        orders.Update(data.Orders)
        Dim main As New FormMainMenu
        main.Show()
        main.TxtBoxInput.Text = "1"
        ' Searching for customer 1 opens FormOrders on that customer's held order. Its ID is the
        ' one the adapter's Update left in row.OrderID.
        main.ButtonFind.PerformClick()
        Dim sale = EVLEDOR.My.MyProject.Forms.FormOrders
        Assert.True(sale.Visible)
        Assert.Equal(CStr(row.OrderID), sale.OrderIDTextBox.Text)
        sale.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub AHeldOrderChosenAfterTheDemoRefusedANewSaleShowsItsLine()
        FreshDatabase()
        Dim data As New NorthwindDataSet
        ' Orders 5 and 6 are held and order 250 is settled. Only order 5 gets a line: 2 × 2.50 =
        ' 5.00.
        For Each id As Integer In {5, 6, 250}
            Dim row = data.Orders.NewOrdersRow()
            row.OrderID = id
            row.CustomerID = "1"
            row.OrderDate = Today
            row.Status = If(id < 250, "服务中", "已结账")
            data.Orders.AddOrdersRow(row)
        Next
        Dim line = data.Order_Details.NewOrder_DetailsRow()
        line.OrderID = 5
        line.ProductName = "Apple"
        line.UnitPrice = 2.5
        line.Quantity = 2
        line.Discount = 0
        data.Order_Details.AddOrder_DetailsRow(line)
        Call New NorthwindDataSetTableAdapters.OrdersTableAdapter().Update(data.Orders)
        Call New NorthwindDataSetTableAdapters.Order_DetailsTableAdapter().Update(data.Order_Details)
        Dim main As New FormMainMenu
        main.Show()
        MessageBoxes.AnswerWith(DialogResult.OK)
        ' With the demo limit reached, the sale button refuses a new sale and shows its message,
        ' which was pre-answered with OK.
        main.ToolStripButtonSale.PerformClick()
        Assert.Contains("演示版过期，如果您对本系统满意。请向经销商注册.", MessageBoxes.Texts)
        ' The window that 开单's Activate made lives unshown a while, then order 5 is clicked in the held-order panel.
        Dim until As Date = Now.AddMilliseconds(300)
        Do While Now < until
            Application.DoEvents()
        Loop
        ' OnCellMouseClick is protected, so a left click on column 0 of the given row is raised
        ' through reflection, as a real click would be.
        Dim clickRow = Sub(row As Integer) GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.OrderingMainDataGridView, {New DataGridViewCellMouseEventArgs(0, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
        clickRow(0)
        Dim sale = EVLEDOR.My.MyProject.Forms.FormOrders
        until = Now.AddSeconds(5)
        ' Waits up to 5 seconds for the sale window's Timer1 to stop before reading its fields.
        Do While sale.Timer1.Enabled And Now < until
            Application.DoEvents()
        Loop
        Assert.Equal("5", sale.OrderIDTextBox.Text)
        Assert.Equal("Apple", sale.Order_DetailsDataGridView.Rows(0).Cells("ProductName_Orders").Value)
        ' Order 5's single line, 2 × 2.50, gives a subtotal of 5 in the format FormatNumber000
        ' produces.
        Assert.Equal(FormatNumber000(5), sale.SubtotalLabel1.Text)
        ' The other held order, chosen while order 5 is open, takes its place (the refused window is no sale window).
        Dim other As String = main.OrderingMainDataGridView.Rows(1).Cells("OrderID").Value.ToString
        clickRow(1)
        sale = EVLEDOR.My.MyProject.Forms.FormOrders
        Assert.Equal(other, sale.OrderIDTextBox.Text)
        sale.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub BackupItemOpensTheSettingsOnTheirBackupPage()
        FreshDatabase()
        Authority_DelDB = True
        Dim main As New FormMainMenu
        main.Show()
        ' Rights applies the authority flags to the menu again, so the DelDB right set just above
        ' enables the backup item.
        main.Rights()
        main.数据备份ToolStripMenuItem.PerformClick()
        Dim config = EVLEDOR.My.MyProject.Forms.FormConfig
        Assert.True(config.Visible)
        Assert.Same(config.TabPageDBAdmin, config.TabControl1.SelectedTab)
        config.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub LanguageSwitchSavesTheSettingAndTheNewWindowSpeaksIt()
        FreshDatabase()
        Dim culture = Threading.Thread.CurrentThread.CurrentUICulture
        Dim main As New FormMainMenu
        main.Show()
        main.EspañolToolStripMenuItem.PerformClick()
        ' The choice is stored in the settings, and the old window is disposed and replaced by a
        ' new one.
        Assert.Equal("es-ES", EVLEDOR.My.MySettings.Default.Language)
        Assert.True(main.IsDisposed)
        Dim shown = Application.OpenForms.OfType(Of FormMainMenu)().Single()
        Dim resources As New ComponentResourceManager(GetType(FormMainMenu))
        Dim spanish = resources.GetString("开单ToolStripMenuItem.Text", New CultureInfo("es-ES"))
        ' Checking that the Spanish text differs from the neutral one means the last comparison
        ' proves the new window was built in Spanish.
        Assert.NotEqual(resources.GetString("开单ToolStripMenuItem.Text", CultureInfo.InvariantCulture), spanish)
        Assert.Equal(spanish, shown.开单ToolStripMenuItem.Text)
        shown.Close()
        ' Restores the UI culture read at the start, so later tests on this thread begin from the
        ' same culture.
        Threading.Thread.CurrentThread.CurrentUICulture = culture
    End Sub
End Class
