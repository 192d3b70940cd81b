Imports EVLEDOR
Imports EVLEDOR.NorthwindDataSetTableAdapters

''' <summary>The TableAdapters on a database made from the shipped schema (Data\reset.den).</summary>
Public Class DatabaseTests
    ''' <summary>
    ''' One dataset is shared by SaveOrder, the assertions and Codes, so rows saved by a helper can
    ''' be read back here.
    ''' </summary>
    Private ReadOnly ds As New NorthwindDataSet
    Private ReadOnly orders As New OrdersTableAdapter
    Private ReadOnly details As New Order_DetailsTableAdapter

    ''' <summary>A new order with its lines (unit price, quantity, discount rate), saved as the sale windows save:
    ''' Update on the GetChanges copies, orders first, then AcceptChanges.</summary>
    Private Function SaveOrder(ByVal day As Date, ByVal facturaID As Integer, ByVal ParamArray lines()() As Object) As NorthwindDataSet.OrdersRow
        ' The existing orders and lines are loaded before new rows are added; the product name "P"
        ' & count then differs from those of the loaded lines.
        orders.FillByTop10(ds.Orders)
        details.Fill(ds.Order_Details)
        Dim o As NorthwindDataSet.OrdersRow = ds.Orders.NewOrdersRow()
        o.CustomerID = "1"
        o.OrderDate = day
        o.Status = "服务中"
        ' facturaID is stored as given; FacturaIDGivesTheNextInvoiceNumber uses it to move the
        ' next invoice number.
        o.FacturaID = facturaID
        ds.Orders.AddOrdersRow(o)
        For Each line() As Object In lines
            Dim d As NorthwindDataSet.Order_DetailsRow = ds.Order_Details.NewOrder_DetailsRow()
            ' The line takes the OrderID the dataset gave the new order, which is why orders are
            ' written before details.
            d.OrderID = o.OrderID
            d.ProductName = "P" & ds.Order_Details.Count
            d.UnitPrice = line(0)
            d.Quantity = line(1)
            d.Discount = line(2)
            ds.Order_Details.AddOrder_DetailsRow(d)
        Next
        orders.Update(CType(ds.Orders.GetChanges(DataRowState.Added), NorthwindDataSet.OrdersDataTable))
        details.Update(CType(ds.Order_Details.GetChanges(DataRowState.Added), NorthwindDataSet.Order_DetailsDataTable))
        ' AcceptChanges marks everything unchanged, so a later GetChanges(Modified) picks up only
        ' edits made after saving.
        ds.AcceptChanges()
        Return o
    End Function

    <Fact>
    Public Sub NewOrderAndItsLinesReadBackByOrderID()
        FreshDatabase()
        Dim o = SaveOrder(#3/1/2024#, 0, New Object() {2.5D, 2.0, 0.0F}, New Object() {1D, 3.0, 0.5F})
        ' The first saved order is number 2, after the blank database's opening order.
        Assert.Equal(2, o.OrderID)
        o.Status = "已结账"
        ' Only the status edit is written: because of the earlier AcceptChanges,
        ' GetChanges(Modified) holds this one row.
        orders.Update(CType(ds.Orders.GetChanges(DataRowState.Modified), NorthwindDataSet.OrdersDataTable))
        Dim back As New NorthwindDataSet
        orders.FillByOrderID(back.Orders, o.OrderID)
        details.Fill(back.Order_Details)
        Assert.Equal(1, back.Orders.Count)
        Assert.Equal("1", back.Orders(0).CustomerID)
        Assert.Equal(#3/1/2024#, back.Orders(0).OrderDate)
        Assert.Equal("已结账", back.Orders(0).Status)
        Dim lines = back.Orders(0).GetOrder_DetailsRows()
        Assert.Equal(2, lines.Length)
        ' The subtotals add up as price × quantity × (1 − discount): 2.5 × 2 = 5 and 1 × 3 × 0.5 =
        ' 1.5, for 6.5.
        Assert.Equal(6.5D, lines.Sum(Function(l) l.Subtotal))
    End Sub

    <Fact>
    Public Sub DayTotalsOfTwoOrdersOnTwoDays()
        FreshDatabase()
        SaveOrder(#3/1/2024#, 0, New Object() {2.5D, 2.0, 0.0F}, New Object() {1D, 1.0, 0.5F})
        SaveOrder(#3/2/2024 6:30:00 PM#, 0, New Object() {4D, 3.0, 0.0F})
        Dim t = ds.Order_Subtotals_Day_New
        Dim days As New Order_Subtotals_Day_NewTableAdapter
        ' With the same first and last day, only that day's order is counted: 2.5 × 2 + 1 × 1 ×
        ' 0.5 = 5.5, and the quantity is 2 + 1 = 3.
        days.FillBy2Dates(t, #3/1/2024#, #3/1/2024#)
        Assert.Equal(1, t.Count)
        Assert.Equal(5.5D, t(0).SubTotal)
        Assert.Equal(3.0, t(0).QuantityTotal)
        ' The second order is timed in the evening and is still counted when the range ends on
        ' that day: 4 × 3 = 12.
        days.FillBy2Dates(t, #3/2/2024#, #3/2/2024#)
        Assert.Equal(1, t.Count)
        Assert.Equal(12D, t(0).SubTotal)
        days.FillBy2Dates(t, #3/1/2024#, #3/2/2024#)
        Assert.Equal(2, t.Count)
        ' A range over both days gives one row per day, and together they make 5.5 + 12 = 17.5.
        Assert.Equal(17.5D, Aggregate r As NorthwindDataSet.Order_Subtotals_Day_NewRow In t.Rows Into Sum(r.SubTotal))
    End Sub

    <Fact>
    Public Sub FacturaIDGivesTheNextInvoiceNumber()
        FreshDatabase()
        ' On the fresh database the next invoice number is 1; after an order with FacturaID 7 it
        ' is 8.
        Assert.Equal(1L, orders.ScalarQueryFacturaID())
        SaveOrder(#3/1/2024#, 7, New Object() {1D, 1.0, 0.0F})
        Assert.Equal(8L, orders.ScalarQueryFacturaID())
        orders.InsertQueryOpenFac(#3/1/2024#, 100)
        ' After InsertQueryOpenFac with 100, the next number expected is 100 itself, not 101.
        Assert.Equal(100L, orders.ScalarQueryFacturaID())
    End Sub

    <Fact>
    Public Sub FillLikePidMatchesACodePattern()
        FreshDatabase()
        Dim products As New ProductsTableAdapter
        For Each code As String In New String() {"A100", "A200", "B100"}
            Dim p As NorthwindDataSet.ProductsRow = ds.Products.NewProductsRow()
            p.UserCode = code
            p.BarCode = "84" & code
            p.ProductName = "Product " & code
            ds.Products.AddProductsRow(p)
        Next
        products.Update(ds.Products)
        ' FillLikePid takes three patterns; the same LIKE pattern is passed to all three, and its
        ' % matches any run of characters.
        products.FillLikePid(ds.Products, "A%", "A%", "A%")
        Assert.Equal({"A100", "A200"}, Codes())
        products.FillLikePid(ds.Products, "%100", "%100", "%100")
        Assert.Equal({"A100", "B100"}, Codes())
    End Sub

    ''' <summary>
    ''' The codes are sorted by UserCode, so the comparison does not depend on the order the query
    ''' returns rows in.
    ''' </summary>
    Private Function Codes() As String()
        Return (From p As NorthwindDataSet.ProductsRow In ds.Products.Rows Order By p.UserCode Select p.UserCode).ToArray()
    End Function
End Class
