Imports System.IO
Imports System.Reflection
Imports EVLEDOR

Public Class FormOrders2Tests
    Private WithEvents PayWatch As New Timer With {.Interval = 50}
    Private Cash As String
    Private Ticket As String = Path.Combine(Application.StartupPath, "OPOSPrinter.txt")

    ''' <summary>Answers FormPay once it is shown: types the cash, presses OK, and cancels if OK was refused.</summary>
    Private Sub PayWatch_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles PayWatch.Tick
        Dim pay = Global.EVLEDOR.My.MyProject.Forms.FormPay
        If Not pay.Visible Then Exit Sub
        PayWatch.Stop()
        pay.TextBoxPay.Text = Cash
        pay.ButtonPayOk.PerformClick()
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
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Function SellTwoLines() As FormOrders2
        FreshDatabase()
        EVLEDOR.My.MySettings.Default.TicketChn = False
        File.Delete(Ticket)
        Dim f = Global.EVLEDOR.My.MyProject.Forms.FormOrders2
        f.Show()
        TypeIn(f.Order_DetailsDataGridView, 0, "UnitPrice_Orders", "3.50")
        TypeIn(f.Order_DetailsDataGridView, 0, "Quantity_Orders", "2")
        TypeIn(f.Order_DetailsDataGridView, 1, "UnitPrice_Orders", "2.25")
        TypeIn(f.Order_DetailsDataGridView, 1, "Quantity_Orders", "1")
        f.Order_DetailsDataGridView.CurrentCell = f.Order_DetailsDataGridView.Rows(2).Cells("UnitPrice_Orders")
        ReleaseKey(f.Order_DetailsDataGridView)
        Return f
    End Function

    <Fact>
    Public Sub TwoPriceLinesPaidInFormPayAreSavedAndTheTicketPrinted()
        Dim f = SellTwoLines()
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
        Assert.Equal(9.25D, sale.Cash)
        Dim lines = data.Order_Details.Select("OrderID = " & sale.OrderID, "UnitPrice")
        Assert.Equal(2, lines.Length)
        Assert.Equal("Articulo 2.25 Euros", lines(0)("ProductName"))
        Assert.Equal(2.0, lines(1)("Quantity"))
        Assert.Equal(7D, lines(1)("Subtotal"))

        Dim text = File.ReadAllText(Ticket)
        Assert.Contains("2x3.50", text)
        Assert.Contains("Articulo 3.50 Euros", text)
        Assert.Contains("1x2.25", text)
        Assert.Contains("Total     9.25", text)
        Assert.Contains("10.75", text)
    End Sub

    <Fact>
    Public Sub CashShortOfTheTotalIsRefusedAndNothingPrinted()
        Dim f = SellTwoLines()
        Cash = "5"
        PayWatch.Start()
        f.ToolStripButtonPrint.PerformClick()
        Assert.Equal("-4.25", Global.EVLEDOR.My.MyProject.Forms.FormPay.TextBoxChange.Text)
        Assert.False(f.paid)
        Assert.False(File.Exists(Ticket))
        f.Close()
    End Sub
End Class
