Imports System.IO
Imports EVLEDOR

Public Class ReportTests
    ''' <summary>
    ''' The two days are consecutive. A Day1-to-Day2 range covers every sale, while Day1 alone
    ''' excludes order 4.
    ''' </summary>
    Private ReadOnly Day1 As Date = #3/4/2024#
    Private ReadOnly Day2 As Date = #3/5/2024#

    ''' <summary>Three closed sales saved through the program's adapters: on Day1 order 2, invoiced (factura 1) and
    ''' paid in cash (2 x 10), and order 3 paid by VISA (1 x 15.5); on Day2 order 4 in cash (3 x 5). The last two
    ''' have no invoice number, as the simple sales window leaves it. With voidedAndUnpaid also on Day1 order 5, voided
    ''' after it was invoiced (factura 2, 3 x 1), and order 6, still unpaid (1 x 7), as FormOrders leaves them.</summary>
    Private Sub ThreeOrders(Optional ByVal voidedAndUnpaid As Boolean = False)
        ' Both report rights are granted here. Tests that need one of them off clear it after this
        ' call.
        FreshDatabase()
        Authority_ReportHide = True
        Authority_ReportDay = True
        Dim data As New NorthwindDataSet
        ' Day1 paid total: order 2 is 2 x 10 = 20 cash, order 3 is 1 x 15.5 = 15.5 VISA, 35.5 in
        ' all. Day2 has 3 x 5 = 15.
        Sale(data, 2, Day1, 1, "Cash", "Agua", 10, 2)
        Sale(data, 3, Day1, 0, "VISA", "Pan", 15.5D, 1)
        Sale(data, 4, Day2, 0, "Cash", "Vino", 5, 3)
        If voidedAndUnpaid Then
            Sale(data, 5, Day1, 2, "Cash", "Sal", 1, 3)
            Sale(data, 6, Day1, 0, "Cash", "Te", 7, 1)
            ' Voided and unpaid state is set on the in-memory rows before the single Update, so
            ' those orders are written already in that state.
            data.Orders.FindByOrderID(5).Del = "1"
            data.Orders.FindByOrderID(5).Status = "被注销"
            data.Orders.FindByOrderID(6).Final = "0"
            data.Orders.FindByOrderID(6).Status = "服务中"
        End If
        ' Orders are saved before Order_Details, parent rows first.
        Dim orders As New NorthwindDataSetTableAdapters.OrdersTableAdapter
        orders.Update(data.Orders)
        Dim details As New NorthwindDataSetTableAdapters.Order_DetailsTableAdapter
        details.Update(data.Order_Details)
    End Sub

    Private Sub Sale(ByVal data As NorthwindDataSet, ByVal id As Integer, ByVal day As Date, ByVal factura As Integer, ByVal payMode As String, ByVal product As String, ByVal price As Decimal, ByVal quantity As Double)
        ' Each sale is one order with one line. Price times quantity is the order's SubTotal and
        ' also its Cash or VISA amount.
        Dim o = data.Orders.NewOrdersRow()
        o.OrderID = id
        o.OrderDate = day
        o.CustomerID = "1"
        o.Final = "1"
        o.Status = "已结账"
        o.PayMode = payMode
        ' An order gets either a FacturaID (factura > 0) or an AlbaranID equal to its own ID. The
        ' export names show this split: order 2 is Fac 1, orders 3 and 4 are Alb 3 and Alb 4.
        If factura > 0 Then o.FacturaID = factura Else o.AlbaranID = id
        ' Only the mode "VISA" fills the VISA column; any other mode goes to Cash.
        If payMode = "VISA" Then o.VISA = price * quantity Else o.Cash = price * quantity
        o.SubTotal = price * quantity
        data.Orders.AddOrdersRow(o)
        Dim d = data.Order_Details.NewOrder_DetailsRow()
        d.OrderID = id
        d.ProductName = product
        d.UnitPrice = price
        d.Quantity = quantity
        d.Discount = 0
        data.Order_Details.AddOrder_DetailsRow(d)
    End Sub

    <Fact>
    Public Sub DayReportGivesTheDayTotalAndTheSumPerPayModeAndPrints()
        ThreeOrders()
        Dim f As New FormReportNew
        f.Show()
        f.OrderDFDateTool.Value = Day1
        f.ButtonDayF.PerformClick()
        ' 35.5 is every paid Day1 sale (20 + 15.5). 20 is order 2 alone, the only one with a
        ' FacturaID.
        Assert.Equal(FormatNumber(35.5, 2), f.LabelOrderDateFTotalTure.Text)
        Assert.Equal(FormatNumber(20, 2), f.LabelOrderDateFTotal.Text)
        Dim modes = f.NorthwindDataSet.Order_Subtotals_Day_New_paymode
        Assert.Equal(2, modes.Count)
        Assert.Equal(20D, modes.Select("PayMode = 'Cash'")(0)("Subtotal"))
        Assert.Equal(15.5D, modes.Select("PayMode = 'VISA'")(0)("Subtotal"))
        Assert.Equal(15.5D, f.NorthwindDataSet.Order_Day_Pay_Model(0).VISAtotal)
        ' The print is read back from OPOSPrinter.txt in the program folder. The file is deleted
        ' first, so the asserts see only this print.
        Dim printed As String = Path.Combine(Application.StartupPath, "OPOSPrinter.txt")
        File.Delete(printed)
        EVLEDOR.My.MySettings.Default.TicketChn = False
        f.ButtonPrintDay.PerformClick()
        Assert.Contains("VISA", File.ReadAllText(printed))
        ' The total line is "Total", five spaces, then 35.5 to two decimals.
        Assert.Contains("Total     " & FormatNumber(35.5, 2), File.ReadAllText(printed))
        f.Close()
    End Sub

    <Fact>
    Public Sub WithoutTheHiddenReportRightTheDayReportCountsOnlyInvoicedSales()
        ThreeOrders()
        ' Cleared after ThreeOrders, so only the hidden-report right is off.
        Authority_ReportHide = False
        Dim f As New FormReportNew
        f.Show()
        Assert.False(f.CheckBoxAdv.Checked)
        f.OrderDFDateTool.Value = Day1
        f.ButtonDayF.PerformClick()
        ' Only invoiced order 2 is listed for Day1, and the paid-total label stays empty.
        Assert.Equal(1, f.NorthwindDataSet.Order_Subtotals_Day_New.Count)
        Assert.Equal(FormatNumber(20, 2), f.LabelOrderDateFTotal.Text)
        Assert.Equal("", f.LabelOrderDateFTotalTure.Text)
        Assert.Equal(20D, f.NorthwindDataSet.Order_Day_Pay_Model(0).SubTotaltotal)
        f.Close()
    End Sub

    <Fact>
    Public Sub MonthReportGivesThePerDayTotalsInTheRange()
        ' Adds voided order 5 and unpaid order 6 on Day1. Day1 still totals 35.5, so neither is
        ' counted.
        ThreeOrders(True)
        Dim f As New FormReportMounthF
        f.Show()
        f.DateTimePickerMonthF.Value = Day1
        f.DateTimePickerMonthF_end.Value = Day2
        f.ButtonOrderMonthF.PerformClick()
        Dim days = f.NorthwindDataSet.Order_Subtotals_Month
        Assert.Equal(2, days.Count)
        Assert.Equal(Day1, days(0).OrderDate)
        Assert.Equal(35.5, days(0).Subtotal)
        Assert.Equal(15.0, days(1).Subtotal)
        ' 50.5 = 35.5 on Day1 + 15 on Day2.
        Assert.Equal(FormatNumber(50.5, 2), f.LabelTotal.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub MonthTabAndCategoryRankingCountOnlyPaidSales()
        ThreeOrders(True)
        Dim f As New FormReportNew
        f.Show()
        f.OrderDFDateTool.Value = Day1
        f.DateTimePickerMonthF.Value = Day1
        f.DateTimePickerMonthF_end.Value = Day2
        f.TabControl1.SelectedTab = f.TabPageMonth
        f.ButtonOrderMonthF.PerformClick()
        ' The first click gives 20, the invoiced total. With MonthDetailsRadioButton checked, the
        ' same click gives 50.5, every paid sale in the range.
        Assert.Equal(FormatNumber(20, 2), f.LabelOrderDateFTotal.Text)
        f.MonthDetailsRadioButton.Checked = True
        f.ButtonOrderMonthF.PerformClick()
        Assert.Equal(FormatNumber(50.5, 2), f.LabelOrderDateFTotal.Text)
        f.ButtonCate.PerformClick()
        ' One ranked row of 35.5, which is Day1's paid sales without orders 5 and 6.
        Assert.Equal(1, f.NorthwindDataSet.Order_Top_Products.Count)
        Assert.Equal(35.5, CDbl(f.NorthwindDataSet.Order_Top_Products(0).Subtotal))
        f.Close()
    End Sub

    <Fact>
    Public Sub OrderLinesShowTheLinesOfTheChosenOrder()
        ThreeOrders()
        Dim f As New FormReportNew
        f.Show()
        f.OrderDFDateTool.Value = Day1
        f.ButtonDayF.PerformClick()
        ' Row 1 of the Day1 list is order 3, whose single line is 1 x 15.5 of Pan.
        f.OrdersDataGridView.CurrentCell = f.OrdersDataGridView.Rows(1).Cells("listOrderID")
        f.Button1.PerformClick()
        Dim lines = f.Orders_ticketDataGridView.Rows
        Assert.Equal(1, lines.Count)
        Assert.Equal("Pan", lines(0).Cells("DataGridViewTextBoxColumn4").Value)
        Assert.Equal(15.5, CDbl(lines(0).Cells("Subtotal").Value))
        f.Close()
    End Sub

    <Fact>
    Public Sub ExportWritesOneReceiptPerFinishedOrderWithItsLines()
        ThreeOrders()
        Dim details As New NorthwindDataSetTableAdapters.Order_DetailsTableAdapter
        Dim lines As New NorthwindDataSet.Order_DetailsDataTable
        details.Fill(lines)
        ' Order 4's line gets a 20% discount: 3 x 5 = 15, less 20%, is 12, the figure its receipt
        ' must show.
        lines.Select("OrderID = 4")(0)("Discount") = 0.2
        details.Update(lines)
        Dim folder As String = Path.Combine(Application.StartupPath, "导出单据")
        ' The folder is removed first, so the file list holds only this export.
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Dim before As String = Environment.CurrentDirectory
        ' The current directory is moved to the temp folder and restored in Finally. The files are
        ' still looked for under StartupPath.
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            Dim f As New FormExportOrders
            f.Show()
            MessageBoxes.AnswerWith(DialogResult.OK)
            f.Button1.PerformClick()
            f.Close()
        Finally
            Environment.CurrentDirectory = before
        End Try
        Dim files = Directory.GetFiles(folder).Select(Function(n) Path.GetFileName(n)).OrderBy(Function(n) n).ToArray()
        ' One file per finished order. Order 2 is named by its factura number; orders 3 and 4 by
        ' their albaran numbers.
        Assert.Equal({"2- Fac 1.txt", "3- Alb 3.txt", "4- Alb 4.txt"}, files)
        Dim receipt As String = File.ReadAllText(Path.Combine(folder, "4- Alb 4.txt"))
        ' Assert.Matches takes a regular expression, so " +" allows any run of spaces between the
        ' fields.
        Assert.Matches("3x4 +Vino +-20% +12" & vbCrLf, receipt)
        Assert.Contains(FormatNumber(12, 2) & "  Euros", receipt)
        Assert.DoesNotContain("Agua", receipt)
    End Sub

    <Fact>
    Public Sub OrderListBetweenTwoDatesListsTheOrdersOfThatRange()
        ThreeOrders()
        Dim list = Global.EVLEDOR.My.MyProject.Forms.FormOrdersList
        list.Show()
        Dim dates = Global.EVLEDOR.My.MyProject.Forms.FormSelectDate
        dates.Show()
        dates.DateTimePickerMonthF.Value = Day1
        dates.DateTimePickerMonthF_end.Value = Day1
        dates.ButtonOrderMonthF.PerformClick()
        ' A Day1-to-Day1 range lists orders 2 and 3 and leaves out Day2's order 4.
        Assert.Equal({2, 3}, list.NorthwindDataSet.Order_Subtotals_Day_New.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("OrderID"))).ToArray())
        ' A status and a customer number: that customer's orders between the two dates.
        Dim data As New NorthwindDataSet
        Dim orders As New NorthwindDataSetTableAdapters.OrdersTableAdapter
        orders.Fill(data.Orders)
        ' Order 4 is moved to customer 2, so the search for "2" over both days finds it alone.
        data.Orders.FindByOrderID(4).CustomerID = "2"
        orders.Update(data.Orders)
        dates = Global.EVLEDOR.My.MyProject.Forms.FormSelectDate
        dates.Show()
        dates.DateTimePickerMonthF.Value = Day1
        dates.DateTimePickerMonthF_end.Value = Day2
        ' The status and customer filters are set along with the dates before the click runs the
        ' search.
        dates.StatusComboBox.Text = "已结账"
        dates.TextBoxFind.Text = "2"
        dates.ButtonOrderMonthF.PerformClick()
        Assert.Equal({4}, list.NorthwindDataSet.Order_Subtotals_Day_New.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("OrderID"))).ToArray())
        list.Close()
    End Sub
End Class
