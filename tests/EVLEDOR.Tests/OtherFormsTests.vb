Imports EVLEDOR
Imports EVLEDOR.NorthwindDataSetTableAdapters

''' <summary>
''' Lists and tables: held orders, purchase list, vouchers, expenses, users, what customers owe.
''' </summary>
Public Class OtherFormsTests

    ''' <summary>Types text into a cell of the grid's last row: edit, type, leave.</summary>
    Private Sub TypeCell(ByVal g As DataGridView, ByVal col As String, ByVal text As String)
        ' Works on the last row, so callers add a row first and then type into it.
        g.CurrentCell = g.Rows(g.Rows.Count - 1).Cells(col)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
        ' DoEvents lets the handlers queued by the edit run before the next step.
        Application.DoEvents()
    End Sub

    ''' <summary>A held order (or purchase), status 服务中, with one line per price, written through the adapters
    ''' after the seeded row 1, so it gets OrderID 2.</summary>
    Private Sub AddOrder(ByVal orders As DataTable, ByVal details As DataTable, ByVal ParamArray prices() As Decimal)
        ' Only adds rows to the tables. The caller writes orders first and details second, so each
        ' line's OrderID refers to an order already stored.
        Dim o As DataRow = orders.NewRow()
        o("CustomerID") = "1"
        o("OrderDate") = Today
        o("Status") = "服务中"
        orders.Rows.Add(o)
        For Each p As Decimal In prices
            Dim d As DataRow = details.NewRow()
            ' The order's OrderID is in place once the row is added to its table, so it can be
            ' copied into each line.
            d("OrderID") = o("OrderID")
            ' Names follow the price: prices 10 and 5 give lines P10 and P5, each one unit at that
            ' price.
            d("ProductName") = "P" & p
            d("UnitPrice") = p
            d("Quantity") = 1
            d("Discount") = 0
            details.Rows.Add(d)
        Next
    End Sub

    <Fact>
    Public Sub AHeldOrderListedInFormOrderingReopensInFormOrdersWithItsLines()
        FreshDatabase()
        Dim ds As New NorthwindDataSet
        Dim ota As New OrdersTableAdapter
        ota.Fill(ds.Orders)
        AddOrder(ds.Orders, ds.Order_Details, 10, 5)
        ota.Update(ds.Orders)
        Call New Order_DetailsTableAdapter().Update(ds.Order_Details)

        Dim f As New FormOrdering
        f.Show()
        Application.DoEvents()
        ' One row is listed, the held order added above.
        Assert.Equal(1, f.OrderingMainDataGridView.Rows.Count)
        f.ButtonLoad.PerformClick()
        Application.DoEvents()

        Dim o As FormOrders = EVLEDOR.My.MyProject.Forms.FormOrders
        Assert.True(o.Visible)
        Assert.Equal("2", o.OrderIDTextBox.Text)
        Assert.Equal(2, o.Order_DetailsBindingSource.Count)
        ' Loading opens order 2 with both of its lines and leaves Ordering_customer_id at 0.
        Assert.Equal(0, Ordering_customer_id)
        o.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub APurchaseChosenInFormPurchaseListReopensInFormPurchase()
        FreshDatabase()
        Dim ds As New NorthwindDataSet
        Dim pta As New PurchaseTableAdapter
        pta.Fill(ds.Purchase)
        AddOrder(ds.Purchase, ds.Purchase_Details, 3)
        pta.Update(ds.Purchase)
        Call New Purchase_DetailsTableAdapter().Update(ds.Purchase_Details)

        Dim l As FormPurchaseList = EVLEDOR.My.MyProject.Forms.FormPurchaseList
        l.Show()
        Application.DoEvents()
        ' Moving Position to order 2 makes it the purchase that ButtonLoad opens.
        l.PurchaseBindingSource.Position = l.PurchaseBindingSource.Find("OrderID", 2)
        l.ButtonLoad.PerformClick()
        Application.DoEvents()

        Dim p As FormPurchase = EVLEDOR.My.MyProject.Forms.FormPurchase
        Assert.True(p.Visible)
        Assert.Equal("2", p.OrderIDTextBox.Text)
        Assert.Contains(p.PurchaseDetailsBindingSource.Cast(Of DataRowView), Function(d) d("ProductName").Equals("P3"))
        ' The purchase list closes itself after loading.
        Assert.True(l.IsDisposed)
        p.Close()
    End Sub

    <Fact>
    Public Sub AVoucherAndAnExpenseAddedInTheirFormsReadBack()
        FreshDatabase()
        Dim v As New FormVouchers
        v.Show()
        Application.DoEvents()
        v.BindingNavigatorAddNewItem.PerformClick()
        ' The navigator has just added the row, so TypeCell types into it.
        TypeCell(v.VouchersDataGridView, "Cash", "50")
        v.VouchersBindingNavigatorSaveItem.PerformClick()
        v.Close()
        Dim x As New FormExpenseIncome
        x.Show()
        x.BindingNavigatorAddNewItem.PerformClick()
        TypeCell(x.ExpenseIncomeDataGridView, "Value", "12.5")
        TypeCell(x.ExpenseIncomeDataGridView, "Remark", "电费")
        x.ExpenseIncomeBindingNavigatorSaveItem.PerformClick()
        x.Close()

        Dim ds As New NorthwindDataSet
        Call New VouchersTableAdapter().Fill(ds.Vouchers)
        Call New ExpenseIncomeTableAdapter().Fill(ds.ExpenseIncome)
        Assert.Equal(50D, CDec(ds.Vouchers.Rows(0)("Cash")))
        ' Value comes back as the text "12.5", while Cash is converted to Decimal before the
        ' comparison.
        Assert.Equal("12.5", ds.ExpenseIncome.Rows(0)("Value"))
        Assert.Equal("电费", ds.ExpenseIncome.Rows(0)("Remark"))
    End Sub

    <Fact>
    Public Sub AUserAddedInFormConfigUsersLogsInWithTheRightsTicked()
        FreshDatabase()
        Dim u As New FormConfigUsers
        u.Show()
        u.BindingNavigatorAddNewItem.PerformClick()
        TypeCell(u.ConfigDataGridView, "UserID", "clerk")
        TypeCell(u.ConfigDataGridView, "UserPW", "123")
        ' Ticked as a click does: the box changes while the cell is in edit.
        u.ConfigDataGridView.CurrentCell = u.ConfigDataGridView.CurrentRow.Cells("ReportDay")
        u.ConfigDataGridView.BeginEdit(True)
        ' Setting EditingCellFormattedValue during the edit marks the cell as changed, as a click
        ' does. The save then commits it.
        CType(u.ConfigDataGridView.CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = True
        u.ConfigBindingNavigatorSaveItem.PerformClick()
        u.Close()

        ' FormLogin's Load tries to create Data\data.mdb next to the test host and says it failed ("创建数据库失败.").
        MessageBoxes.AnswerWith(DialogResult.OK)
        Dim login As New FormLogin
        login.Show()
        Application.DoEvents()
        ' FindStringExact gives the new user's index in the list the login window loaded, so the
        ' user is chosen from the list rather than typed.
        login.UserIDComboBox.SelectedIndex = login.UserIDComboBox.FindStringExact("clerk")
        login.PasswordTextBox.Text = "123"
        login.OK.PerformClick()
        Assert.True(LoginOK)
        Assert.Equal("clerk", EmployeName)
        ' Only the right ticked: those left unticked are stored and read as not granted.
        Assert.Equal({True, False, False, False, False, False, False, False}, {Authority_ReportDay, Authority_Config,
            Authority_ReportMonth, Authority_ReportHide, Authority_OrderList, Authority_DelDB, Authority_EditProduct, Authority_EditCustomer})
        ' DelDB is read straight from the table to show that the unticked box was stored as False.
        Assert.False(CBool(New ConfigTableAdapter().GetData().Select("UserID = 'clerk'")(0)("DelDB")))
        ' The successful login opened the main menu's default instance, which is closed here.
        EVLEDOR.My.MyProject.Forms.FormMainMenu.Close()
        login.Close()
    End Sub

    <Fact>
    Public Sub PayDetailsFormTotalsTheEntriesOfEachAccount()
        FreshDatabase()
        Dim f As New PayDetailsForm
        f.Show()
        f.BindingNavigatorAddNewItem.PerformClick()
        TypeCell(f.PayDetailsText_CustomersDataGridView, "Project", "张三")
        ' Two entries on the same account: 100 and -30.
        For Each value As String In {"100", "-30"}
            f.BindingNavigatorAddNewItem1.PerformClick()
            TypeCell(f.PayDetails_CustomersDataGridView, "Value", value)
        Next
        f.PayDetailsText_CustomersBindingNavigatorSaveItem.PerformClick()

        ' ValueTotal sums the account's entries, 100 + (-30) = 70, and both entries are stored as
        ' separate rows.
        Assert.Equal(70.0, f.NorthwindDataSet.PayDetails_CustomersTotal(0).ValueTotal)
        Dim ds As New NorthwindDataSet
        Call New PayDetails_CustomersTableAdapter().Fill(ds.PayDetails_Customers)
        Assert.Equal(2, ds.PayDetails_Customers.Count)
        f.Close()
    End Sub

End Class
