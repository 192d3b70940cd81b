Imports EVLEDOR

Public Class FormPurchaseTests
    ''' <summary>Two products in a fresh database: A1 (5 in stock, bought at 2.50) and B2 (none in stock).</summary>
    Private Sub AddProducts()
        ' Fill loads the rows already in the database first, so Update inserts only the two rows
        ' added below.
        Dim data As New NorthwindDataSet
        Dim products As New NorthwindDataSetTableAdapters.ProductsTableAdapter
        products.Fill(data.Products)
        ' Each array holds code, name, barcode, purchase price and stock. The sale price is set to
        ' twice the purchase price, so A1 sells at 5.00 and B2 at 8.00. Purchase totals in these
        ' tests use the purchase price.
        For Each p In {New Object() {"A1", "Arroz", "8410001000017", 2.5, 5}, New Object() {"B2", "Aceite", "8410002000014", 4, 0}}
            Dim row = data.Products.NewProductsRow()
            row.UserCode = p(0)
            row.ProductName = p(1)
            row.BarCode = p(2)
            row.PricePurchase = p(3)
            row.UnitPrice = p(3) * 2
            row.UnitsInStock = p(4)
            row.Tax = 0.1
            data.Products.AddProductsRow(row)
        Next
        products.Update(data.Products)
    End Sub

    ''' <summary>
    ''' Pumps the message loop every 5 ms until the condition holds or 5 seconds pass. On timeout it
    ''' returns without error, so a timer that never stops shows up as a failing assertion later.
    ''' </summary>
    Private Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim until = Now.AddSeconds(5)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>The purchase screen opened as the main window's 商品入仓 does, for a new purchase.</summary>
    Private Function OpenPurchase() As FormPurchase
        ' My.Forms hands back the default instance and creates a new one once the previous one has
        ' been closed and disposed.
        Dim f = EVLEDOR.My.MyProject.Forms.FormPurchase
        f.Show()
        ' Waits until both timers have switched themselves off, so the work the form runs on them
        ' after Show is done before the test touches the grid.
        WaitFor(Function() Not f.Timer1.Enabled AndAlso Not f.TimerFindCustomer.Enabled)
        Return f
    End Function

    ''' <summary>查商品 (ButtonMenu) opens the product list, where the product is chosen.</summary>
    Private Sub Pick(ByVal f As FormPurchase, ByVal code As String)
        f.ButtonMenu.PerformClick()
        Dim list = EVLEDOR.My.MyProject.Forms.FormProduct
        ' Find returns the index of the row whose UserCode matches. Moving Position there makes it
        ' the current row that ButtonSelect takes.
        list.ProductsBindingSource.Position = list.ProductsBindingSource.Find("UserCode", code)
        list.ButtonSelect.PerformClick()
        ' Returns once TimerSelectProduct has stopped, which these tests take as the sign that the
        ' chosen product is in the purchase grid.
        WaitFor(Function() Not f.TimerSelectProduct.Enabled)
    End Sub

    ''' <summary>Types a code into the grid's empty line at the end, as the cashier does.</summary>
    Private Sub TypeCode(ByVal f As FormPurchase, ByVal code As String)
        Dim grid = f.Order_DetailsDataGridView
        ' The last row is the grid's empty line for new entries, and the code goes into its
        ' ProductID_Orders cell.
        grid.CurrentCell = grid.Rows(grid.RowCount - 1).Cells("ProductID_Orders")
        grid.BeginEdit(True)
        grid.EditingControl.Text = code
        ' EndEdit commits the typed text to the cell, as leaving the cell would.
        grid.EndEdit()
        WaitFor(Function() Not f.TimerSelectProduct.Enabled)
    End Sub

    ''' <summary>整单折扣: the percentage typed and Enter released.</summary>
    Private Sub Discount(ByVal f As FormPurchase, ByVal percent As String)
        f.TextBoxDiscunt.Text = percent
        ' OnKeyUp is protected, so it is called through reflection. It raises the text box's KeyUp
        ' handlers with Enter, as releasing the key would.
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.TextBoxDiscunt, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Function LineNames(ByVal f As FormPurchase) As IEnumerable(Of Object)
        ' Concatenating with an empty string turns unset cells into an empty string. The empty
        ' line at the end therefore drops out, and only filled lines are returned, in grid order.
        Return f.Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("ProductName_Orders").Value).Where(Function(v) "" & v <> "")
    End Function

    <Fact>
    Public Sub CodesTypedOneAfterTheOtherEachBecomeALine()
        FreshDatabase()
        AddProducts()
        Dim f = OpenPurchase()
        TypeCode(f, "A1")
        ' Saving after the first code means the second code is typed into a fresh empty line.
        f.ButtonSave.PerformClick()
        TypeCode(f, "B2")
        Assert.Equal({"Arroz", "Aceite"}, LineNames(f))
        ' One unit each at purchase price: 2.50 + 4.00 = 6.50.
        Assert.Equal("6.50", f.SubtotalLabel1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ALineThatCannotBeSavedStaysPending()
        FreshDatabase()
        AddProducts()
        Dim f = OpenPurchase()
        TypeCode(f, "A1")
        f.ButtonSave.PerformClick()
        ' Another till deletes the line meanwhile, so writing its new quantity fails.
        Dim data As New NorthwindDataSet
        Dim details As New NorthwindDataSetTableAdapters.Purchase_DetailsTableAdapter
        details.Fill(data.Purchase_Details)
        ' Deleting through a separate dataset removes the saved line from the database while the
        ' form still holds its own copy.
        data.Purchase_Details(0).Delete()
        details.Update(data.Purchase_Details)
        Dim grid = f.Order_DetailsDataGridView
        grid.CurrentCell = grid.Rows(0).Cells("Quantity")
        grid.BeginEdit(True)
        ' Changing the quantity to 3 gives the form an edit that the next save tries to write to
        ' the line that is now gone.
        grid.EditingControl.Text = "3"
        grid.EndEdit()
        ' Pre-answers the message box so that the failing save does not block the test.
        MessageBoxes.AnswerWith(DialogResult.OK)
        f.ButtonSave.PerformClick()
        Assert.Equal(1, MessageBoxes.Texts.Count)
        ' Exactly one message plus a non-empty GetChanges shows that the failed line was reported
        ' once and kept as an unsaved change rather than discarded.
        Assert.NotNull(f.NorthwindDataSet.Purchase_Details.GetChanges())
        f.Close()
    End Sub

    <Fact>
    Public Sub SavedPurchaseReopenedFromTheListShowsItsLinesAndTotal()
        FreshDatabase()
        AddProducts()
        Dim f = OpenPurchase()
        Pick(f, "A1")
        Pick(f, "B2")
        ' Read before Close, since closing disposes the default instance.
        Dim orderID As Integer = f.OrderIDTextBox.Text
        f.Close()
        Dim list = EVLEDOR.My.MyProject.Forms.FormPurchaseList
        list.Show()
        list.PurchaseBindingSource.Position = list.PurchaseBindingSource.Find("OrderID", orderID)
        list.ButtonLoad.PerformClick()
        ' Loading from the list shows the purchase in the default FormPurchase, which OpenPurchase
        ' reaches again and waits on.
        f = OpenPurchase()
        Assert.Equal({"Arroz", "Aceite"}, LineNames(f))
        Assert.Equal("6.50", f.SubtotalLabel1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TypedCodeWithADiscountIsSettledAndRaisesTheStockOnce()
        FreshDatabase()
        AddProducts()
        Dim f = OpenPurchase()
        TypeCode(f, "A1")
        Discount(f, "10")
        ' One unit of A1 at 2.50 less 10% gives 2.25, booked to customer 2 in ConsumerOnPurchase.
        ' Stock goes from 5 to 6, so a second increase on settling would show as 7.
        f.ButtonPrintAuto.PerformClick()
        f.ButtonPayOk.PerformClick()
        f.Close()
        Dim data As New NorthwindDataSet
        Call New NorthwindDataSetTableAdapters.ProductsTableAdapter().Fill(data.Products)
        Call New NorthwindDataSetTableAdapters.CustomersTableAdapter().FillBy(data.Customers, "2")
        Assert.Equal(6S, data.Products.Cast(Of NorthwindDataSet.ProductsRow)().Single(Function(p) p.UserCode = "A1").UnitsInStock)
        Assert.Equal(2.25D, data.Customers(0).ConsumerOnPurchase)
    End Sub

    <Fact>
    Public Sub PrintedLineAmountIsToTheCent()
        FreshDatabase()
        AddProducts()
        EVLEDOR.My.MySettings.Default.TicketChn = False
        Dim ticket = IO.Path.Combine(Application.StartupPath, "OPOSPrinter.txt")
        ' Deleted first so that the assertion reads only what this print writes.
        IO.File.Delete(ticket)
        Dim f = OpenPurchase()
        Pick(f, "A1")
        ' Setting the cell value directly changes the quantity without going through the editing
        ' control.
        f.Order_DetailsDataGridView.Rows(0).Cells("Quantity").Value = 4
        Discount(f, "10")
        f.ButtonPrint.PerformClick()
        ' 4 × 2.50 = 10.00, less 10% = 9.00, written with two decimals.
        Assert.Contains("4x2.50 Arroz   9.00" & vbCrLf, IO.File.ReadAllText(ticket))
        f.Close()
    End Sub

    <Fact>
    Public Sub PurchaseOfTwoProductsIsSavedWithItsLinesAndRaisesTheStock()
        FreshDatabase()
        AddProducts()
        Dim f = OpenPurchase()
        ' A new purchase opens with customer 2.
        Assert.Equal("2", f.CustomerIDTextBox.Text)
        Pick(f, "A1")
        Pick(f, "B2")
        f.Order_DetailsDataGridView.Rows(0).Cells("Quantity").Value = 3
        f.Order_DetailsDataGridView.Rows(1).Cells("Quantity").Value = 2
        f.ButtonPrintAuto.PerformClick()
        f.ButtonPayOk.PerformClick()
        Dim orderID As Integer = f.OrderIDTextBox.Text
        f.Close()

        Dim data As New NorthwindDataSet
        Call New NorthwindDataSetTableAdapters.PurchaseTableAdapter().FillByOrderID(data.Purchase, orderID)
        Call New NorthwindDataSetTableAdapters.Purchase_DetailsTableAdapter().Fill(data.Purchase_Details)
        Call New NorthwindDataSetTableAdapters.ProductsTableAdapter().Fill(data.Products)
        Assert.Equal("2", data.Purchase(0).CustomerID)
        Assert.Equal("1", data.Purchase(0).Final)
        ' All purchase lines are read, filtered to this OrderID and sorted by code, so the checks
        ' do not depend on the order in which lines are stored.
        Dim lines = data.Purchase_Details.Cast(Of NorthwindDataSet.Purchase_DetailsRow)().Where(Function(d) d.OrderID = orderID).OrderBy(Function(d) d.UserCode).ToList()
        Assert.Equal({"A1", "B2"}, lines.Select(Function(d) d.UserCode))
        Assert.Equal({3.0, 2.0}, lines.Select(Function(d) d.Quantity))
        Assert.Equal(2.5D, lines(0).UnitPrice)
        ' Stock rises by the quantities bought: A1 goes 5 + 3 = 8 and B2 goes 0 + 2 = 2.
        Assert.Equal({8S, 2S}, data.Products.Cast(Of NorthwindDataSet.ProductsRow)().OrderBy(Function(p) p.UserCode).Select(Function(p) p.UnitsInStock))
    End Sub

    <Fact>
    Public Sub PickedProductLandsInANewLineAndATypedCodeFillsItsOwnLine()
        FreshDatabase()
        AddProducts()
        Dim f = OpenPurchase()
        Pick(f, "B2")
        Pick(f, "A1")
        ' Each pick adds a new line, so A1, picked second, sits in row 1 with purchase price 2.50
        ' and quantity 1.
        Dim line = f.Order_DetailsDataGridView.Rows(1)
        Assert.Equal("Arroz", line.Cells("ProductName_Orders").Value)
        Assert.Equal(2.5D, line.Cells("UnitPricePP").Value)
        Assert.Equal(1.0, line.Cells("Quantity").Value)
        Assert.Equal("6.50", f.SubtotalLabel1.Text)
        Dim grid = f.Order_DetailsDataGridView
        ' Typing A1 over the B2 line replaces that line's product instead of adding a line. Both
        ' rows then read Arroz, followed by the empty line.
        grid.CurrentCell = grid.Rows(0).Cells("ProductID_Orders")
        grid.BeginEdit(True)
        grid.EditingControl.Text = "A1"
        grid.EndEdit()
        WaitFor(Function() Not f.TimerSelectProduct.Enabled)
        Assert.Equal("Arroz", grid.Rows(0).Cells("ProductName_Orders").Value)
        Assert.Equal("Arroz", grid.Rows(1).Cells("ProductName_Orders").Value)
        Assert.Equal(3, grid.RowCount) ' and the empty line for the next code
        f.Close()
    End Sub

    <Fact>
    Public Sub BarcodeLabelsAreOnePerUnitBought()
        FreshDatabase()
        AddProducts()
        Dim f = OpenPurchase()
        Pick(f, "A1")
        Pick(f, "B2")
        f.Order_DetailsDataGridView.Rows(0).Cells("Quantity").Value = 3
        ' Button15 fills BarcodeDataSet with one row per unit, in line order: three for A1, then
        ' one for B2.
        f.Button15.PerformClick()
        Assert.Equal({"8410001000017", "8410001000017", "8410001000017", "8410002000014"}, f.BarcodeDataSet.Barcode.Cast(Of barcodeDataSet.BarcodeRow)().Select(Function(b) b.BarCode))
        f.Close()
    End Sub
End Class
