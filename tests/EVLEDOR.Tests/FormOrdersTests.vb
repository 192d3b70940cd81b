Imports EVLEDOR
Imports EVLEDOR.NorthwindDataSetTableAdapters

''' <summary>
''' The sale screen FormOrders: ticket lines, pay panel, saving, vouchers, held orders.
''' Products A1 (10.00) and B2 (5.00) are added to a fresh database for each test.
''' </summary>
Public Class FormOrdersTests

    Private Function NewData() As NorthwindDataSet
        FreshDatabase()
        Dim ds As New NorthwindDataSet
        ' A1 costs 10 and B2 costs 5, with discount and tax 0, so every total below is plain price
        ' × quantity.
        For Each p As Object() In {New Object() {"A1", "Apple", 10}, New Object() {"B2", "Bread", 5}}
            Dim r As DataRow = ds.Products.NewRow()
            r("UserCode") = p(0)
            r("ProductName") = p(1)
            r("UnitPrice") = p(2)
            r("Discount") = 0
            r("Tax") = 0
            ds.Products.Rows.Add(r)
        Next
        Call New ProductsTableAdapter().Update(ds.Products)
        Return ds
    End Function

    ''' <summary>Types text into a grid cell as a cashier does: edit, type, leave.</summary>
    Private Sub TypeCell(ByVal g As DataGridView, ByVal col As String, ByVal row As Integer, ByVal text As String)
        g.CurrentCell = g(col, row)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
        ' DoEvents lets the handlers queued by the edit run before the next cell is typed.
        Application.DoEvents()
    End Sub

    ''' <summary>A sale window, once its one-shot Timer1 has run after Load.</summary>
    Private Function Open() As FormOrders
        Dim f As New FormOrders
        f.Show()
        Do While f.Timer1.Enabled
            Application.DoEvents()
        Loop
        Return f
    End Function

    ''' <summary>
    ''' A sale window with A1 typed by code (quantity 2) and B2 picked in the product list (the
    ''' FormProduct hand-off through id_from_nemu and Timer2): total 25.00.
    ''' </summary>
    Private Function OpenSale() As FormOrders
        Dim f As FormOrders = Open()
        Dim g As DataGridView = f.Order_DetailsDataGridView
        ' The cursor waits on the empty line at the end of the ticket.
        TypeCell(g, "ProductID_Orders", g.RowCount - 1, "A1")
        ' Quantity 2 on the A1 line gives 20; adding B2 on the current row brings the total to 25.
        TypeCell(g, "Quantity_Orders", 0, "2")
        f.id_from_nemu = "B2"
        ' The row to fill is the one the cursor is on after the A1 line.
        f.Rowid_from_nemu = g.CurrentCell.RowIndex
        f.Timer2.Enabled = True
        ' Timer2 runs the hand-off; the loop waits until it has switched itself off.
        Do While f.Timer2.Enabled
            Application.DoEvents()
        Loop
        Return f
    End Function

    ''' <summary>Answers the next dialogs in turn: an InputBox gets the text, a message box is closed.</summary>
    Private Sub Answer(ByVal ParamArray texts() As String)
        Dim k As Integer = 0
        Dim last As Form = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' Each tick looks for a modal window not yet answered; last keeps a
                               ' window that is still closing from taking a second text.
                               For Each d As Form In Application.OpenForms
                                   If d.Modal And d IsNot last Then
                                       last = d
                                       For Each c As Control In d.Controls
                                           ' The current text goes into every TextBox; a message
                                           ' box has none, so its entry, often "", is only
                                           ' counted.
                                           If TypeOf c Is TextBox Then c.Text = texts(k)
                                       Next
                                       If d.AcceptButton IsNot Nothing Then d.AcceptButton.PerformClick() Else d.Close()
                                       k += 1
                                       ' The timer stops once every text has been used.
                                       If k = texts.Length Then t.Stop()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>The saved orders (beyond the blank database's opening order 1), by number, with all lines.</summary>
    Private Function SavedOrders(Optional ByRef lines As NorthwindDataSet.Order_DetailsDataTable = Nothing) As DataRow()
        ' The caller gets the lines through the ByRef parameter; the orders are sorted by number,
        ' so index 0 is the first sale.
        Dim ds As New NorthwindDataSet
        Call New OrdersTableAdapter().Fill(ds.Orders)
        Call New Order_DetailsTableAdapter().Fill(ds.Order_Details)
        lines = ds.Order_Details
        Return ds.Orders.Select("OrderID > 1", "OrderID")
    End Function

    <Fact>
    Public Sub CashSaleIsSavedPaidWithItsLinesAndNumber()
        NewData()
        Dim f As FormOrders = OpenSale()
        Assert.Equal(FormatNumber000(25), f.SubtotalLabel1.Text)
        f.ButtonClose.PerformClick()
        ' ButtonClose opens the pay panel instead of closing the window.
        Assert.True(f.PanelPay.Visible)
        f.TextBoxPay.Text = "30"
        ' 30 − 25 = 5.
        Assert.Equal(FormatNumber000(5), f.TextBoxChange.Text)
        f.ButtonPayOk.PerformClick()

        Dim details As NorthwindDataSet.Order_DetailsDataTable = Nothing
        Dim saved() As DataRow = SavedOrders(details)
        Assert.Equal(1, saved.Length)
        Dim o As DataRow = saved(0)
        Assert.Equal("已结账", o("Status"))
        Assert.Equal(25D, CDec(o("SubTotal")))
        Assert.Equal(25D, CDec(o("Cash")))
        ' A cash sale gets either an invoice number or a delivery-note number.
        Assert.True(Val("" & o("FacturaID")) > 0 Or Val("" & o("AlbaranID")) > 0)
        ' Sorted by quantity, the A1 line (2) comes before the B2 line (1).
        Dim lines() As DataRow = details.Select("OrderID = " & o("OrderID"), "Quantity DESC")
        Assert.Equal(2, lines.Length)
        Assert.Equal("A1", lines(0)("UserCode"))
        Assert.Equal(2.0, CDbl(lines(0)("Quantity")))
        Assert.Equal("B2", lines(1)("UserCode"))
        Assert.Equal(1.0, CDbl(lines(1)("Quantity")))
        Dim ds As New NorthwindDataSet
        Call New ProductsTableAdapter().FillByPID(ds.Products, "A1", "A1")
        ' Stock starts at 0, so selling 2 of A1 leaves −2 in stock and 2 on order; customer "1" is
        ' charged the 25.
        Assert.Equal(-2, CInt(ds.Products(0)("UnitsInStock")))
        Assert.Equal(2, CInt(ds.Products(0)("UnitsOnOrder")))
        Call New CustomersTableAdapter().FillBy(ds.Customers, "1")
        Assert.Equal(25D, CDec(ds.Customers(0)("ConsumerOnOrder")))
    End Sub

    <Fact>
    Public Sub VisaAndCashSplitTheTender()
        NewData()
        Dim f As FormOrders = OpenSale()
        f.ButtonClose.PerformClick()
        f.RadioButtonVISA.Checked = True
        ' Choosing VISA first puts the whole 25 on the card.
        Assert.Equal(FormatNumber000(25), f.TextBoxVISA.Text)
        f.TextBoxVISA.Text = "10"
        f.TextBoxPay.Text = "20"
        ' 10 by card and 20 in cash make 30, so the change is 30 − 25 = 5, and the cash kept is 25
        ' − 10 = 15.
        Assert.Equal(FormatNumber000(5), f.TextBoxChange.Text)
        f.ButtonPayOk.PerformClick()

        Dim o As DataRow = SavedOrders()(0)
        Assert.Equal(10D, CDec(o("VISA")))
        Assert.Equal(15D, CDec(o("Cash")))
        ' A card payment always gets an invoice number.
        Assert.True(Val("" & o("FacturaID")) > 0)
    End Sub

    <Fact>
    Public Sub AVoucherPaysOnlyOnce()
        Dim ds As NorthwindDataSet = NewData()
        Dim v As DataRow = ds.Vouchers.NewRow()
        ' The voucher is worth 10, and Final "0" marks it as not yet used.
        v("Cash") = 10
        v("Final") = "0"
        ds.Vouchers.Rows.Add(v)
        Dim vta As New VouchersTableAdapter
        vta.Update(ds.Vouchers)
        vta.Fill(ds.Vouchers)
        Dim id As String = ds.Vouchers.Rows(0)("VouchersID")

        Dim f As FormOrders = OpenSale()
        f.ButtonClose.PerformClick()
        ' The answer is queued before the voucher radio is checked, because checking it asks for
        ' the voucher number.
        Answer(id)
        f.RadioButtonVouchers.Checked = True
        f.TextBoxPay.Text = "15"
        ' 15 in cash and the 10 voucher cover the 25 exactly, so there is no change.
        Assert.Equal(FormatNumber000(0), f.TextBoxChange.Text)
        f.ButtonPayOk.PerformClick()

        f = OpenSale()
        f.ButtonClose.PerformClick()
        ' The voucher is used up: the number is asked, then a message box says so.
        Answer(id, "")
        f.RadioButtonVouchers.Checked = True
        ' The used voucher adds nothing, so the full 25 is paid in cash.
        f.TextBoxPay.Text = "25"
        Assert.Equal(FormatNumber000(0), f.TextBoxChange.Text)
        f.ButtonPayOk.PerformClick()

        Dim o() As DataRow = SavedOrders()
        Assert.Equal(10D, CDec(o(0)("Vouchers")))
        Assert.Equal(id, o(0)("VouchersID"))
        Assert.Equal(0D, CDec(o(1)("Vouchers")))
        vta.Fill(ds.Vouchers)
        ' After the first sale, Final is "1".
        Assert.Equal("1", ds.Vouchers.Rows(0)("Final"))
    End Sub

    <Fact>
    Public Sub AHeldOrderReopensWithItsLines()
        NewData()
        Dim f As FormOrders = OpenSale()
        ' Closing an unpaid sale keeps it as a held order.
        f.Close()
        Dim o As DataRow = SavedOrders()(0)
        Assert.Equal("服务中", o("Status"))

        ' Ordering_customer_id names the order for Open to reload; it is expected back at 0 once
        ' the window has taken it.
        Ordering_customer_id = o("OrderID")
        f = Open()
        Assert.Equal(0, Ordering_customer_id)
        ' The blank entry row has no ProductID, so only the two real lines are counted.
        Assert.Equal(2, f.NorthwindDataSet.Order_Details.Select("ProductID IS NOT NULL AND OrderID = " & o("OrderID")).Length)
        Assert.Equal(FormatNumber000(25), f.SubtotalLabel1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ACodeTypedAfterSavingBecomesANewLine()
        NewData()
        Dim f As FormOrders = OpenSale()
        f.ButtonSave.PerformClick()
        TypeCell(f.Order_DetailsDataGridView, "ProductID_Orders", f.Order_DetailsDataGridView.RowCount - 1, "A1")
        ' After saving, the typed A1 is added as a third line: 25 + 10 = 35.
        Assert.Equal(FormatNumber000(35), f.SubtotalLabel1.Text)
        f.Close()
    End Sub

    ''' <summary>Pays the open ticket with this much cash.</summary>
    Private Sub Pay(ByVal f As FormOrders, ByVal cash As String)
        f.ButtonClose.PerformClick()
        f.TextBoxPay.Text = cash
        f.ButtonPayOk.PerformClick()
    End Sub

    <Fact>
    Public Sub AReopenedHeldOrderWithAnEditedQuantityIsPaidAndMovesStockOnce()
        NewData()
        Dim f As FormOrders = OpenSale()
        f.Close()
        Ordering_customer_id = SavedOrders()(0)("OrderID")
        f = Open()
        ' Changing A1 to quantity 3 makes the total 3 × 10 + 5 = 35.
        TypeCell(f.Order_DetailsDataGridView, "Quantity_Orders", 0, "3")
        Pay(f, "35")
        Assert.Equal("已结账", SavedOrders()(0)("Status"))
        Dim ds As New NorthwindDataSet
        Call New ProductsTableAdapter().Fill(ds.Products)
        ' Stock moves once, by the final quantities: A1 −3 and B2 −1, not −2 − 3.
        Assert.Equal({-3, -1}, ds.Products.Select("", "UserCode").Select(Function(p) CInt(p("UnitsInStock"))).ToArray())
    End Sub

    <Fact>
    Public Sub APaymentShortOfTheDueLeavesTheOrderUnpaid()
        NewData()
        Dim f As FormOrders = OpenSale()
        ' 24.99 is 0.01 short, so the pay panel stays open with the cursor back in TextBoxPay.
        Pay(f, "24.99")
        Assert.True(f.PanelPay.Visible)
        Assert.Same(f.TextBoxPay, f.ActiveControl)
        f.Close()
        Assert.Equal("服务中", SavedOrders()(0)("Status"))
    End Sub

    <Fact>
    Public Sub WithContinuousSalesTheDemoSellsNoOrderPast250()
        Dim ds As NorthwindDataSet = NewData()
        ds.Orders.AddOrdersRow(ds.Orders.NewOrdersRow())
        ' Order 249 is already saved, so this sale takes number 250.
        ds.Orders(0).OrderID = 249
        Call New OrdersTableAdapter().Update(ds.Orders)
        EVLEDOR.My.MySettings.Default.Restaurant = False
        MessageBoxes.AnswerWith(DialogResult.OK)
        Dim f As FormOrders = OpenSale()
        ' Once order 250 is paid the window closes with the demo message, and no order later than
        ' 250 is saved.
        Pay(f, "25")
        Assert.True(f.IsDisposed)
        Assert.Contains("演示版过期，如果您对本系统满意。请向经销商注册.", MessageBoxes.Texts)
        Assert.Equal(250, CInt(SavedOrders().Last()("OrderID")))
    End Sub

    <Fact>
    Public Sub APaidDeliveryNoteReopensFromTheOrderListAndTurnsIntoAnInvoice()
        NewData()
        ' With INVOICE_PERCENT 0 the paid sale is expected to get a delivery-note number.
        EVLEDOR.My.MySettings.Default.INVOICE_PERCENT = 0
        Authority_DelDB = False
        Pay(OpenSale(), "25")
        Dim o As DataRow = SavedOrders()(0)
        Assert.True(Val("" & o("AlbaranID")) > 0)
        ' A sale window is open when the order is chosen: it gives way to the chosen order.
        Dim f As FormOrders = EVLEDOR.My.MyProject.Forms.FormOrders
        f.Show()
        Dim list As FormOrdersList = EVLEDOR.My.MyProject.Forms.FormOrdersList
        list.Show()
        ' The list is put on the paid order before ButtonLoad.
        list.OrderSubtotalsDayNewBindingSource.Position = list.OrderSubtotalsDayNewBindingSource.Find("OrderID", o("OrderID"))
        list.ButtonLoad.PerformClick()
        ' The default instance is read again, so the assertions look at the window that now holds
        ' the chosen order.
        f = EVLEDOR.My.MyProject.Forms.FormOrders
        Assert.Equal(o("OrderID").ToString, f.OrderIDTextBox.Text)
        Assert.True(f.ButtonTFac.Visible)
        EVLEDOR.My.MySettings.Default.TicketChn = False
        Dim printed As String = IO.Path.Combine(Application.StartupPath, "OPOSPrinter.txt")
        IO.File.Delete(printed)
        ' 修改 unlocks the lines; a quantity changed before 转为发票 is still saved by 保存.
        Do While f.Timer1.Enabled
            Application.DoEvents()
        Loop
        ' The answer "" is queued for the dialog that Button10 raises.
        Answer("")
        f.Button10.PerformClick()
        TypeCell(f.Order_DetailsDataGridView, "Quantity_Orders", 0, "3")
        f.ButtonTFac.PerformClick()
        f.ButtonSave.PerformClick()
        f.Close()
        Dim lines As NorthwindDataSet.Order_DetailsDataTable = Nothing
        Dim factura As String = "" & SavedOrders(lines)(0)("FacturaID")
        Assert.True(Val(factura) > 0)
        ' After ButtonTFac the order has an invoice number, and the printed ticket shows it.
        Assert.Contains("Factura " & factura, IO.File.ReadAllText(printed))
        Assert.Equal(3.0, CDbl(lines.Select("", "Quantity DESC")(0)("Quantity")))
    End Sub

    <Fact>
    Public Sub APaymentThatCannotBeSavedIsShownAndMovesNoStock()
        NewData()
        Dim f As FormOrders = OpenSale()
        f.ButtonSave.PerformClick()
        ' Another till deletes the order meanwhile, so writing the edited header fails.
        Dim ds As New NorthwindDataSet
        Dim orders As New OrdersTableAdapter
        orders.Fill(ds.Orders)
        ds.Orders.Select("OrderID > 1")(0).Delete()
        orders.Update(ds.Orders)
        ' The message box that reports the failed save is answered OK.
        MessageBoxes.AnswerWith(DialogResult.OK)
        Pay(f, "25")
        Assert.Equal(1, MessageBoxes.Texts.Count)
        ' The failed header write leaves its changes pending in the window's dataset.
        Assert.NotNull(f.NorthwindDataSet.Orders.GetChanges())
        Call New ProductsTableAdapter().Fill(ds.Products)
        ' Val reads an empty stock value as 0; both products must still be at 0.
        Assert.Equal({0, 0}, ds.Products.Select("", "UserCode").Select(Function(p) CInt(Val("" & p("UnitsInStock")))).ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub AVoidedTicketIsSavedVoidAndLeavesTheHeldList()
        NewData()
        ' ButtonRemove voids the open sale.
        OpenSale().ButtonRemove.PerformClick()
        Dim o As DataRow = SavedOrders()(0)
        Assert.Equal("被注销", o("Status"))
        Assert.Equal("1", o("Final"))
        Dim held As New NorthwindDataSet.OrderingMainDataTable
        Call New OrderingMainTableAdapter().Fill(held)
        ' A voided order no longer appears among the held orders.
        Assert.Equal(0, held.Count)
    End Sub

    <Fact>
    Public Sub AfterADeletionInTheDayReportANewSaleOpens()
        NewData()
        Pay(OpenSale(), "25")
        Authority_ReportHide = True
        Authority_DelDB = True
        Dim r As FormReportNew = EVLEDOR.My.MyProject.Forms.FormReportNew
        r.Show()
        r.CheckBoxAdv.Checked = True
        r.ButtonDayF.PerformClick()
        ' With both authority flags set and CheckBoxAdv checked, ButtonDayF and then ButtonDEL
        ' delete the day's orders.
        r.ButtonDEL.PerformClick()
        Assert.Equal(0, SavedOrders().Length)
        Dim f As FormOrders = Open()
        Assert.True(f.Visible)
        ' With the paid sale deleted, the next sale opens as number 2 again.
        Assert.Equal("2", f.OrderIDTextBox.Text)
        f.Close()
        r.Close()
        ' Authority_DelDB is cleared again so that the tests which follow start without it.
        Authority_DelDB = False
    End Sub

End Class
