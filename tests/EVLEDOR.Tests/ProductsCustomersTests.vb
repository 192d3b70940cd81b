Imports EVLEDOR
Imports EVLEDOR.NorthwindDataSetTableAdapters

''' <summary>
''' Products (FormMenu, FormFamily, FormProduct, FormStockPlan) and customers (FormCustomer).
''' </summary>
Public Class ProductsCustomersTests
    ' The program's default form instances (FormProduct and FormCustomer hand back to FormOrders' own).
    Private ReadOnly Forms As EVLEDOR.My.MyProject.MyForms = EVLEDOR.My.MyProject.Forms

    ''' <summary>Products (code, name, category, stock, reorder level) put into a fresh database.</summary>
    Private Sub AddProducts(ByVal ParamArray p()() As Object)
        ' Rows go into a new, empty dataset, so each one is in the Added state. The single Update
        ' call at the end then inserts all of them.
        Dim ds As New NorthwindDataSet
        For Each v As Object() In p
            Dim r As DataRow = ds.Products.NewRow()
            r("UserCode") = v(0)
            r("ProductName") = v(1)
            r("CategoryID") = v(2)
            r("UnitsInStock") = v(3)
            r("ReorderLevel") = v(4)
            ' Every product starts at price 5 with no discount or tax. A saved price of 2.5 or 3.5
            ' in a later test can therefore only come from the form under test.
            r("UnitPrice") = 5
            r("Discount") = 0
            r("Tax") = 0
            ds.Products.Rows.Add(r)
        Next
        ' The adapter writes to whatever database the settings point at, so every caller runs
        ' FreshDatabase first.
        Call New ProductsTableAdapter().Update(ds.Products)
    End Sub

    ''' <summary>
    ''' Walks the rows the binding source currently exposes, so any filter or sort on it applies,
    ''' and collects each UserCode as text. Rows still being added (IsNew) are skipped, so the
    ''' grid's pending new line never counts.
    ''' </summary>
    Private Function Codes(ByVal b As BindingSource) As List(Of String)
        Dim l As New List(Of String)
        For Each r As DataRowView In b
            If Not r.IsNew Then l.Add("" & r("UserCode"))
        Next
        Return l
    End Function

    ''' <summary>
    ''' Same walk as Codes, but it reads CustomerID.
    ''' </summary>
    Private Function CustomerIDs(ByVal b As BindingSource) As List(Of String)
        Dim l As New List(Of String)
        For Each r As DataRowView In b
            If Not r.IsNew Then l.Add("" & r("CustomerID"))
        Next
        Return l
    End Function

    ''' <summary>Types text into a grid cell as a person does: edit, type, leave.</summary>
    Private Sub TypeCell(ByVal g As DataGridView, ByVal col As String, ByVal row As Integer, ByVal text As String)
        ' BeginEdit opens the editor on the current cell only, so the cell is made current first.
        ' EndEdit commits the typed text, and DoEvents lets the grid's queued messages run before
        ' the next step.
        g.CurrentCell = g(col, row)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
        Application.DoEvents()
    End Sub

    ''' <summary>A new customer (or, with sale False, supplier) typed into FormCustomer's grid and saved.</summary>
    Private Sub NewCustomer(ByVal sale As Boolean, ByVal id As String, ByVal name As String)
        ' The global is set before the form is created and shown. With False, the typed line is
        ' stored as a supplier.
        Customers_sale = sale
        Dim f As New FormCustomer
        f.Show()
        Application.DoEvents()
        f.ButtonAdd.PerformClick()
        Dim g As DataGridView = f.CustomersDataGridView
        ' The code relies on ButtonAdd leaving the binding source on the new line, so Position is
        ' the grid row to type into.
        Dim row As Integer = f.CustomersBindingSource.Position
        TypeCell(g, "CustomerID", row, id)
        TypeCell(g, "CompanyName", row, name)
        ' The line is saved with the form's own Save button before closing, so later asserts can
        ' read it back from the database.
        f.ButtonSave.PerformClick()
        f.Close()
    End Sub

    <Fact>
    Public Sub ProductEditedInFormMenuIsSavedAndReadsBack()
        FreshDatabase()
        AddProducts({"A1", "Apple", 1, 4, 2})
        ' The right is set before FormMenu is created, so the grid opens writable, as the next
        ' assert checks.
        Authority_EditProduct = True
        Dim f As New FormMenu
        f.Show()
        Application.DoEvents()
        Assert.False(f.ProductsDataGridView.ReadOnly)
        ' Row 0 is the only product, the Apple added above.
        f.ProductsDataGridView.CurrentCell = f.ProductsDataGridView("ProductName", 0)
        f.GroupBoxPruEdit.Visible = True ' as a double-click on the row does
        ' Each pair is a text box and the text typed into it. The boxes are focused one after
        ' another, in the order a user fills them.
        For Each box As Object() In {New Object() {f.ProductNameTextBox, "Green apple"}, New Object() {f.UnitPriceTextBox, "2.5"}, New Object() {f.QuantityTotalTextBox, "9"}}
            box(0).Focus()
            box(0).Text = box(1)
        Next
        f.ButtonSave.Focus() ' a click moves the focus to the button
        f.ButtonSave.PerformClick()
        f.Close()
        ' A new adapter reads straight from the file, so these values show what the save wrote,
        ' not what the form still holds.
        Dim p = New ProductsTableAdapter().GetData()
        Assert.Equal(1, p.Count)
        Assert.Equal("Green apple", p(0)("ProductName"))
        Assert.Equal(2.5D, p(0)("UnitPrice"))
        ' Assert.Equal compares typed values, so the literals match the column types: Decimal for
        ' the price, Short for the stock.
        Assert.Equal(9S, p(0)("UnitsInStock"))
    End Sub

    <Fact>
    Public Sub APriceStillBeingTypedInTheGridIsSavedByTheToolbar()
        FreshDatabase()
        AddProducts({"A1", "Apple", 1, 4, 2})
        Authority_EditProduct = True
        Dim f As New FormMenu
        f.Show()
        Application.DoEvents()
        f.ProductsDataGridView.CurrentCell = f.ProductsDataGridView("UnitPrice", 0)
        ' No EndEdit is called, so 3.5 exists only in the editing control when the toolbar save
        ' runs. The saved value shows the save committed the open edit.
        f.ProductsDataGridView.BeginEdit(True)
        f.ProductsDataGridView.EditingControl.Text = "3.5"
        f.ProductsBindingNavigatorSaveItem.PerformClick()
        f.Close()
        Assert.Equal(3.5D, New ProductsTableAdapter().GetData()(0)("UnitPrice"))
    End Sub

    <Fact>
    Public Sub WithoutTheRightFormMenuNeitherEditsNorSaves()
        FreshDatabase()
        AddProducts({"A1", "Apple", 1, 4, 2})
        Authority_EditProduct = False
        Dim f As New FormMenu
        f.Show()
        Application.DoEvents()
        ' ReadOnly only blocks typing in the grid. The dataset row is also changed directly, to
        ' check that the toolbar save itself writes nothing.
        Assert.True(f.ProductsDataGridView.ReadOnly)
        f.NorthwindDataSet.Products(0)("ProductName") = "Changed"
        f.ProductsBindingNavigatorSaveItem.PerformClick()
        f.Close()
        Assert.Equal("Apple", New ProductsTableAdapter().GetData()(0)("ProductName"))
    End Sub

    <Fact>
    Public Sub SearchByCodePrefixFindsOnlyMatchingProducts()
        FreshDatabase()
        ' XAB contains AB but not at its start. It is the row a prefix search must leave out.
        AddProducts({"AB1", "Apple", 1, 4, 2}, {"AB2", "Avocado", 1, 4, 2}, {"XAB", "Bread", 1, 4, 2})
        Dim f As New FormMenu
        f.Show()
        Application.DoEvents()
        ' These two clicks choose the search field and the match mode before searching. The result
        ' below shows they give a search on the start of the code.
        f.号码ToolStripMenuItem.PerformClick()
        f.前端ToolStripMenuItem.PerformClick()
        f.ToolStripTextBoxFind.Text = "AB"
        f.ToolStripButtonFind.PerformClick()
        ' Codes keeps the binding source's order, so the list is sorted before comparing.
        Assert.Equal({"AB1", "AB2"}, Codes(f.ProductsBindingSource).OrderBy(Function(c) c))
        f.Close()
    End Sub

    ''' <summary>FormFamily's 按类别查找 and what FormProduct then lists.</summary>
    Private Function ListedByCategory(ByVal family As FormFamily) As List(Of String)
        ' The click starts FormProduct's TimerCatalogo. Messages are pumped until the timer is
        ' disabled, and only then is the list read.
        family.ButtonCatalogo.PerformClick()
        Do While Forms.FormProduct.TimerCatalogo.Enabled
            Application.DoEvents()
        Loop
        Assert.True(Forms.FormProduct.Visible)
        Return Codes(Forms.FormProduct.ProductsBindingSource).OrderBy(Function(c) c).ToList()
    End Function

    <Fact>
    Public Sub FormFamilyCategoryShownOrChosenListsOnlyThatCategoryInFormProduct()
        FreshDatabase()
        Dim ds As New NorthwindDataSet
        ' Categories 5 and 6 are inserted with explicit IDs, so the products can point at them and
        ' SelectedValue can pick 6.
        ds.Categories.Rows.Add(5, "Fruit")
        ds.Categories.Rows.Add(6, "Bread")
        Call New CategoriesTableAdapter().Update(ds.Categories)
        AddProducts({"F1", "Apple", 5, 4, 2}, {"F2", "Pear", 5, 4, 2}, {"B1", "Baguette", 6, 4, 2})
        Dim family As New FormFamily
        family.Show()
        Application.DoEvents()
        Try
            Assert.Equal("Fruit", family.ComboBoxCatalogo.Text) ' shown first, not chosen
            Assert.Equal({"F1", "F2"}, ListedByCategory(family))
            ' Choosing category 6 switches the listing to B1 alone.
            family.ComboBoxCatalogo.SelectedValue = 6
            Assert.Equal({"B1"}, ListedByCategory(family))
        Finally
            ' The default FormProduct is closed in Finally. A failed assert then cannot leave it
            ' open for the next test, which shares the default instances.
            Forms.FormProduct.Close()
            family.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ProductPickedInFormProductLandsInTheSaleTicket()
        FreshDatabase()
        AddProducts({"A1", "Apple", 1, 4, 2}, {"B2", "Bread", 1, 4, 2})
        Dim sale As FormOrders = Forms.FormOrders
        Try
            sale.Show()
            Application.DoEvents()
            sale.ButtonMenu.PerformClick()
            Application.DoEvents()
            ' Opening the product list hides the sale window until the pick has been handled.
            Assert.False(sale.Visible)
            Dim list As FormProduct = Forms.FormProduct
            Assert.True(list.Visible)
            ' Find gives the index of B2. Making it current means ButtonSelect takes Bread rather
            ' than the first row, Apple.
            list.ProductsBindingSource.Position = list.ProductsBindingSource.Find("UserCode", "B2")
            list.ButtonSelect.PerformClick()
            ' The sale is checked only after Timer2 has stopped, with messages pumped while
            ' waiting.
            Do While sale.Timer2.Enabled
                Application.DoEvents()
            Loop
            Assert.True(sale.Visible)
            Assert.Equal({"B2"}, Codes(sale.Order_DetailsBindingSource))
            Assert.Equal("Bread", sale.Order_DetailsBindingSource(0)("ProductName"))
        Finally
            sale.Close()
        End Try
    End Sub

    <Fact>
    Public Sub StockPlanListsProductsAtOrUnderTheirReorderLevelOnly()
        FreshDatabase()
        ' Stock compared with reorder level: LOW (1 ≤ 5) and EVEN (5 = 5) are listed, HIGH (9 > 5)
        ' is not. EVEN pins the boundary as "at or under".
        AddProducts({"LOW", "Low", 1, 1, 5}, {"EVEN", "Even", 1, 5, 5}, {"HIGH", "High", 1, 9, 5})
        Dim f As New FormStockPlan
        f.Show()
        Application.DoEvents()
        Assert.Equal({"EVEN", "LOW"}, Codes(f.ProductsBindingSource).OrderBy(Function(c) c))
        f.Close()
    End Sub

    <Fact>
    Public Sub NewCustomerReadsBackAndSuppliersStayOutOfTheCustomerList()
        FreshDatabase()
        Authority_EditCustomer = True
        NewCustomer(False, "S9", "Mill")
        NewCustomer(True, "C9", "Ana")
        Dim c = New CustomersTableAdapter().GetData()
        Assert.Equal("Ana", c.FindByCustomerID("C9")("CompanyName"))
        ' The supplier row's Order column reads back False. The customer list below leaves that
        ' row out.
        Assert.False(CBool(c.FindByCustomerID("S9")("Order")))
        Customers_sale = True
        Dim f As New FormCustomer
        f.Show()
        Application.DoEvents()
        Assert.Contains("C9", CustomerIDs(f.CustomersBindingSource))
        ' Customer 1 is in the blank database, so it is listed alongside C9.
        Assert.Contains("1", CustomerIDs(f.CustomersBindingSource))
        Assert.DoesNotContain("S9", CustomerIDs(f.CustomersBindingSource))
        f.Close()
    End Sub

    <Fact>
    Public Sub CustomerChosenInFormCustomerGoesToTheSale()
        FreshDatabase()
        Authority_EditCustomer = True
        NewCustomer(True, "C9", "Ana")
        Dim sale As FormOrders = Forms.FormOrders
        Try
            sale.Show()
            Application.DoEvents()
            ' ButtonCustomer opens the default FormCustomer, which is reached here through
            ' Forms.FormCustomer.
            sale.ButtonCustomer.PerformClick()
            Application.DoEvents()
            Dim list As FormCustomer = Forms.FormCustomer
            list.CustomersBindingSource.Position = list.CustomersBindingSource.Find("CustomerID", "C9")
            list.ButtonSelect.PerformClick()
            ' Select hides the list at once. The customer reaches the sale's text boxes only after
            ' TimerFindCustomer has run, hence the wait.
            Assert.False(list.Visible)
            Do While sale.TimerFindCustomer.Enabled
                Application.DoEvents()
            Loop
            Assert.Equal("C9", sale.CustomerIDTextBox.Text)
            Assert.Equal("Ana", sale.CompanyNameTextBox.Text)
        Finally
            sale.Close()
        End Try
    End Sub

    <Fact>
    Public Sub WithoutTheRightFormCustomerCannotSave()
        FreshDatabase()
        Authority_EditCustomer = False
        Customers_sale = True
        Dim f As New FormCustomer
        f.Show()
        Application.DoEvents()
        ' With the right off, the form opens with save, add and grid editing all disabled.
        Assert.False(f.ButtonSave.Enabled)
        Assert.True(f.CustomersDataGridView.ReadOnly)
        Assert.False(f.ButtonAdd.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub ACustomerLineWithoutACodeIsRefusedAndTheListGoesOn()
        FreshDatabase()
        Authority_EditCustomer = True
        Customers_sale = True
        ' Set before the save, so the message box is answered OK and its text collected instead of
        ' blocking the test.
        MessageBoxes.AnswerWith(DialogResult.OK)
        Dim f As New FormCustomer
        f.Show()
        Application.DoEvents()
        f.ButtonAdd.PerformClick()
        Dim g As DataGridView = f.CustomersDataGridView
        Dim row As Integer = f.CustomersBindingSource.Position
        TypeCell(g, "CompanyName", row, "Ana")
        f.ButtonSave.PerformClick()
        ' Exactly one message was shown, the one for the missing code.
        Assert.Equal({"编号不能为空。"}, MessageBoxes.Texts)
        ' Row 0 is customer 1 from the blank database. Editing it after the refusal checks that
        ' the form still accepts input.
        TypeCell(g, "CompanyName", 0, "Walk-in") ' another line
        TypeCell(g, "CustomerID", row, "C9")
        f.ButtonSave.PerformClick()
        f.Close()
        Dim c = New CustomersTableAdapter().GetData()
        Assert.Equal("Ana", c.FindByCustomerID("C9")("CompanyName"))
        ' The second save writes both the corrected new line and the edit to customer 1.
        Assert.Equal("Walk-in", c.FindByCustomerID("1")("CompanyName"))
    End Sub

    <Fact>
    Public Sub OpeningTheSupplierListThenTheCustomerListShowsCustomersOnly()
        FreshDatabase()
        Authority_EditCustomer = True
        ' Both menu actions use the same default FormCustomer, so one list is checked before and
        ' after the switch.
        Dim main As New FormMainMenu
        main.Show()
        main.供应商ToolStripMenuItem.PerformClick()
        Dim list As FormCustomer = Forms.FormCustomer
        ' In the blank database, 2 is the only supplier and 1 the only customer.
        Assert.Equal({"2"}, CustomerIDs(list.CustomersBindingSource))
        main.ToolStripButtonClient.PerformClick()
        Assert.Equal({"1"}, CustomerIDs(list.CustomersBindingSource))
        Assert.Equal("客户列表", list.Text)
        list.Close()
        main.Close()
    End Sub
End Class
