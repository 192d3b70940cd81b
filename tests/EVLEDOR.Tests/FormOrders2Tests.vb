Imports System.IO
Imports System.Reflection
Imports EVLEDOR

Public Class FormOrders2Tests
    ''' <summary>
    ''' The print click shows FormPay before it returns, so the answer must come from this timer,
    ''' which ticks while FormPay is open.
    ''' </summary>
    Private WithEvents PayWatch As New Timer With {.Interval = 50}
    Private Cash As String
    ''' <summary>
    ''' The printer control's PrintNormal and CutPaper append to this file, so its text is the
    ''' printed ticket.
    ''' </summary>
    Private Ticket As String = Path.Combine(Application.StartupPath, "OPOSPrinter.txt")

    ''' <summary>Answers FormPay once it is shown: types the cash, presses OK, and cancels if OK was refused.</summary>
    Private Sub PayWatch_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles PayWatch.Tick
        Dim pay = Global.EVLEDOR.My.MyProject.Forms.FormPay
        ' Ticks before FormPay appears do nothing, and the timer keeps polling every 50 ms.
        If Not pay.Visible Then Exit Sub
        ' The timer is stopped before answering, so a later tick cannot answer the same window
        ' again.
        PayWatch.Stop()
        pay.TextBoxPay.Text = Cash
        pay.ButtonPayOk.PerformClick()
        ' When OK is refused FormPay stays open; Cancel closes it so that the print click can
        ' return.
        If Not Global.EVLEDOR.My.MyProject.Forms.FormOrders2.paid Then pay.ButtonPayCancel.PerformClick()
    End Sub

    ''' <summary>Types text into a grid cell and releases the key, as the cashier does.</summary>
    Private Sub TypeIn(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As String, ByVal text As String)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
        ReleaseKey(grid)
    End Sub

    Private Sub ReleaseKey(ByVal grid As DataGridView)
        ' OnKeyUp is protected, so reflection raises the grid's KeyUp with Enter, the key release
        ' the sale window reacts to after each typed cell.
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Function SellTwoLines() As FormOrders2
        FreshDatabase()
        ' TicketChn is set False before the window opens, and the ticket file is deleted so each
        ' check reads only this sale's ticket.
        EVLEDOR.My.MySettings.Default.TicketChn = False
        File.Delete(Ticket)
        Dim f = Global.EVLEDOR.My.MyProject.Forms.FormOrders2
        f.Show()
        TypeIn(f.Order_DetailsDataGridView, 0, "UnitPrice_Orders", "3.50")
        TypeIn(f.Order_DetailsDataGridView, 0, "Quantity_Orders", "2")
        TypeIn(f.Order_DetailsDataGridView, 1, "UnitPrice_Orders", "2.25")
        TypeIn(f.Order_DetailsDataGridView, 1, "Quantity_Orders", "1")
        ' Moving to the empty third row and releasing the key finishes the second line, as the
        ' cashier moving on would.
        f.Order_DetailsDataGridView.CurrentCell = f.Order_DetailsDataGridView.Rows(2).Cells("UnitPrice_Orders")
        ReleaseKey(f.Order_DetailsDataGridView)
        Return f
    End Function

    <Fact>
    Public Sub TwoPriceLinesPaidInFormPayAreSavedAndTheTicketPrinted()
        Dim f = SellTwoLines()
        ' 3.50 × 2 + 2.25 × 1 = 7.00 + 2.25 = 9.25.
        Assert.Equal("9.25", f.SubtotalLabel1.Text)
        Cash = "20"
        PayWatch.Start()
        f.ToolStripButtonPrint.PerformClick()
        Assert.True(f.paid)
        f.Close()

        Dim data As New NorthwindDataSet
        Dim orders As New NorthwindDataSetTableAdapters.OrdersTableAdapter
        Dim details As New NorthwindDataSetTableAdapters.Order_DetailsTableAdapter
        orders.FillByTop10(data.Orders)
        details.Fill(data.Order_Details)
        Dim paid = data.Orders.Select("Status = '已结账'")
        Assert.Equal(1, paid.Length)
        Dim sale = CType(paid(0), NorthwindDataSet.OrdersRow)
        Assert.Equal(9.25D, sale.SubTotal)
        ' Cash holds the amount due, 9.25, not the 20 handed over; the change 20 − 9.25 = 10.75
        ' appears only on the ticket.
        Assert.Equal(9.25D, sale.Cash)
        ' Sorted by UnitPrice, the 2.25 line comes first and the 3.50 line second, with quantity 2
        ' and subtotal 7.
        Dim lines = data.Order_Details.Select("OrderID = " & sale.OrderID, "UnitPrice")
        Assert.Equal(2, lines.Length)
        ' With no product chosen, the line is named after its typed price.
        Assert.Equal("Articulo 2.25 Euros", lines(0)("ProductName"))
        Assert.Equal(2.0, lines(1)("Quantity"))
        Assert.Equal(7D, lines(1)("Subtotal"))

        Dim text = File.ReadAllText(Ticket)
        Assert.Contains("2x3.50", text)
        Assert.Contains("Articulo 3.50 Euros", text)
        Assert.Contains("1x2.25", text)
        Assert.Contains("Total     9.25", text)
        Assert.Contains("10.75", text)
        Dim width As Integer = EVLEDOR.My.MySettings.Default.PrnOneLineWords
        ' The footer puts "Iva Incluido." at the right edge of a line PrnOneLineWords wide, with
        ' "Factura 1" padded on its left, then the escape sequence as written and a rule of that
        ' many dashes.
        Assert.Contains("Factura 1".PadRight(width - Len("Iva Incluido.")) & "Iva Incluido." & vbCrLf & Chr(27) & "|N" & New String("-"c, width) & vbCrLf, text)
    End Sub

    <Fact>
    Public Sub CashShortOfTheTotalIsRefusedAndNothingPrinted()
        Dim f = SellTwoLines()
        Cash = "5"
        PayWatch.Start()
        f.ToolStripButtonPrint.PerformClick()
        ' 5 − 9.25 = −4.25; the negative change is shown, the sale stays unpaid, and no ticket
        ' file is created.
        Assert.Equal("-4.25", Global.EVLEDOR.My.MyProject.Forms.FormPay.TextBoxChange.Text)
        Assert.False(f.paid)
        Assert.False(File.Exists(Ticket))
        f.Close()
    End Sub
    <Fact>
    Public Sub NewOrderFromTheNavigatorTakesATypedPriceAsALineWithItsTotal()
        Dim f = SellTwoLines()
        f.BindingNavigatorAddNewItem.PerformClick()
        ' A new order from the navigator starts with an empty ticket and a subtotal of 0.00.
        Assert.Equal("0.00", f.SubtotalLabel1.Text)
        TypeIn(f.Order_DetailsDataGridView, 0, "UnitPrice_Orders", "4.00")
        TypeIn(f.Order_DetailsDataGridView, 0, "Quantity_Orders", "3")
        Assert.Equal("Articulo 4.00 Euros", f.Order_DetailsDataGridView.Rows(0).Cells("ProductName_Orders").Value)
        ' 4.00 × 3 = 12.00.
        Assert.Equal("12.00", f.SubtotalLabel1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ADemoCopyHoldingOrder250SellsNoOrder251()
        FreshDatabase()
        Dim data As New NorthwindDataSet
        Dim orders As New NorthwindDataSetTableAdapters.OrdersTableAdapter
        Dim order = data.Orders.NewOrdersRow()
        order.OrderID = 250
        data.Orders.AddOrdersRow(order)
        ' Order 250 is saved straight into the database, so the window finds that number already
        ' in use when it opens.
        orders.Update(data.Orders)
        MessageBoxes.AnswerWith(DialogResult.OK)
        Dim f = Global.EVLEDOR.My.MyProject.Forms.FormOrders2
        f.Show()
        ' DoEvents lets the check made while the window opens run, show its message box and hide
        ' the window.
        Application.DoEvents()
        Assert.Contains("演示版过期，如果您对本系统满意。请向经销商注册.", MessageBoxes.Texts)
        Assert.False(f.Visible)
        orders.FillByTop10(data.Orders)
        Assert.Empty(data.Orders.Select("OrderID > 250"))
    End Sub

    ''' <summary>Another window (开单) saves its new order, with a line, under the number this window gave its sale.</summary>
    <Fact>
    Public Sub ASaleWhoseNumberAnotherWindowSavedIsSavedUnderAFreeNumberWithItsLines()
        Dim f = SellTwoLines()
        ' The number the window gave its sale is taken, and below another dataset saves an order
        ' and a line under that same number.
        Dim taken As Integer = f.OrdersBindingSource.Current("OrderID")
        Dim other As New NorthwindDataSet
        Dim orders As New NorthwindDataSetTableAdapters.OrdersTableAdapter
        Dim details As New NorthwindDataSetTableAdapters.Order_DetailsTableAdapter
        ' The lines are loaded first, so Update inserts only the one added line.
        details.Fill(other.Order_Details)
        Dim order = other.Orders.NewOrdersRow()
        order.OrderID = taken
        other.Orders.AddOrdersRow(order)
        Dim line = other.Order_Details.NewOrder_DetailsRow()
        line.OrderID = taken
        line.ProductName = "Other"
        other.Order_Details.AddOrder_DetailsRow(line)
        ' The order goes first, because the line refers to its number.
        orders.Update(other.Orders)
        details.Update(other.Order_Details)

        MessageBoxes.AnswerWith(DialogResult.OK)
        Cash = "20"
        PayWatch.Start()
        f.ToolStripButtonPrint.PerformClick()
        f.Close()
        ' The clash is settled without any message box, and the sale gets a free number with both
        ' its lines while the other order keeps its own line.
        Assert.Empty(MessageBoxes.Texts)
        orders.FillByTop10(other.Orders)
        details.Fill(other.Order_Details)
        Dim sale = CType(other.Orders.Select("Status = '已结账'").Single(), NorthwindDataSet.OrdersRow)
        Assert.NotEqual(taken, sale.OrderID)
        Assert.Equal(2, other.Order_Details.Select("OrderID = " & sale.OrderID).Length)
        Assert.Equal("Other", other.Order_Details.Select("OrderID = " & taken).Single()("ProductName"))
        Assert.Contains("2x3.50", File.ReadAllText(Ticket))
    End Sub
End Class
