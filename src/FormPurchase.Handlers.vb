Partial Public Class FormPurchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Totals the lines (LineTotal), shown in Total_Orders, then the quantity and amount labels. A new
    ''' purchase with no status gets the first one.
    ''' </summary>
    Private Sub Orders_Ptotal()
        Try
            total_price = 0
            total_Quantity = 0
            For Each line As DataRowView In Lines()
                Try
                    total_Quantity += line("Quantity")
                    total_price += LineTotal(line)
                Catch ex As Exception

                End Try
            Next
            For Each row As DataGridViewRow In Order_DetailsDataGridView.Rows
                Try
                    If row.DataBoundItem IsNot Nothing Then row.Cells("Total_Orders").Value = FormatNumber000(LineTotal(row.DataBoundItem))
                Catch ex As Exception
                End Try
            Next
            QuantityTotalLabel1.Text = total_Quantity
            SubtotalLabel1.Text = FormatNumber000(total_price)
            If IsDBNull(PurchaseBindingSource.Current("Status")) Then StatusComboBox.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The purchase's lines that hold a product (not the empty entry line).
    ''' </summary>
    Private Function Lines() As List(Of DataRowView)
        Return PurchaseDetailsBindingSource.Cast(Of DataRowView)().Where(Function(l) Not IsDBNull(l("ProductID"))).ToList()
    End Function

    ''' <summary>
    ''' A line's amount to the cent: Quantity × UnitPrice × (1 - Discount).
    ''' </summary>
    Private Function LineTotal(ByVal line As DataRowView) As Double
        Return Math.Round(line("Quantity") * line("UnitPrice") * (1 - CDec(line("Discount"))), 2)
    End Function

    ''' <summary>
    ''' Writes only the purchase headers (deletes, inserts, edits), as the multi-user Load needs
    ''' for a new purchase.
    ''' </summary>
    Private Sub Save_Orders()
        WriteHeader()
        Me.Validate()
        Me.PurchaseBindingSource.EndEdit()
        Try
            For Each state As DataRowState In New DataRowState() {DataRowState.Deleted, DataRowState.Added, DataRowState.Modified}
                Dim changes As NorthwindDataSet.PurchaseDataTable = CType(Me.NorthwindDataSet.Purchase.GetChanges(state), NorthwindDataSet.PurchaseDataTable)
                If Not (changes Is Nothing) Then Me.PurchaseTableAdapter.Update(changes)
            Next
            Me.NorthwindDataSet.Purchase.AcceptChanges()
        Catch ex As Exception
            MsgBox("Update failed [Purchase]更新记录失败  " & ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
        End Try
    End Sub

    ''' <summary>
    ''' The lines are the Purchase Details rows of the purchase shown, kept by OrderIDTextBox_TextChanged
    ''' (Mono's BindingSource does not follow the Purchase_Purchase Details relation of the designer).
    ''' The grid is bound once they are loaded (Timer1; Mono's grid misses rows filled after binding) and
    ''' has no new-row line (Mono's goes wrong after the first line): the form keeps an empty line (NewLine).
    ''' </summary>
    Private Sub FormPurchase_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        Order_DetailsDataGridView.DataSource = Nothing
        Order_DetailsDataGridView.AllowUserToAddRows = False
        PurchaseDetailsBindingSource.DataMember = ""
        PurchaseDetailsBindingSource.DataSource = Me.NorthwindDataSet
        PurchaseDetailsBindingSource.DataMember = "Purchase Details"
        OrderIDTextBox_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' A purchase added through AddNew becomes the current one (Mono's BindingSource leaves the position).
    ''' </summary>
    Private Sub PurchaseBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles PurchaseBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso PurchaseBindingSource(e.NewIndex).IsNew Then PurchaseBindingSource.Position = e.NewIndex
    End Sub

    ''' <summary>
    ''' Before a save the header fields that code has set (supplier, dates, employee, status) are
    ''' written to the purchase, which Mono's Validate and EndEdit leave undone.
    ''' </summary>
    Private Sub WriteHeader()
        For Each b As Binding In PurchaseBindingSource.CurrencyManager.Bindings
            Try
                b.WriteValue()
            Catch ex As Exception
                ' an empty number box (AlbaranID, FacturaID) stays empty
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Lines without a product are dropped before a save: Mono's grid adds them when its cursor
    ''' enters the new row.
    ''' </summary>
    Private Sub DropEmptyLines()
        For i As Integer = PurchaseDetailsBindingSource.Count - 1 To 0 Step -1
            If IsDBNull(PurchaseDetailsBindingSource(i)("ProductID")) Then PurchaseDetailsBindingSource.RemoveAt(i)
        Next
    End Sub

    ''' <summary>
    ''' Keeps one empty line at the end, where the cursor goes for the next code; the grid is redrawn
    ''' from the lines, as Mono's grid falls out of step with lines added in code.
    ''' </summary>
    Private Sub NewLine()
        If PurchaseDetailsBindingSource.Count = 0 OrElse Not IsDBNull(PurchaseDetailsBindingSource(PurchaseDetailsBindingSource.Count - 1)("ProductID")) Then
            PurchaseDetailsBindingSource.AddNew()
            PurchaseDetailsBindingSource.EndEdit()
        End If
        PurchaseDetailsBindingSource.ResetBindings(False)
        Orders_Ptotal()
        Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, Order_DetailsDataGridView.RowCount - 1)
    End Sub

    Private Sub FormPurchase_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono cancels the close beforehand once the grid has had the focus. The grid's new-row line
        ' comes back, which SaveTwo reads as "no lines" when the purchase is empty.
        e.Cancel = False
        DropEmptyLines()
        Order_DetailsDataGridView.AllowUserToAddRows = True
        WriteHeader()
    End Sub

    Private Sub QuantityTotalLabel_Click(ByVal sender As Object, ByVal e As EventArgs)
        Orders_Ptotal()
    End Sub

    Private Sub SubtotalLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubtotalLabel1.Click
        Orders_Ptotal()
    End Sub

    ''' <summary>
    ''' The settle panel shows the total; in multi-user mode every change of the total is saved.
    ''' </summary>
    Private Sub SubtotalLabel1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubtotalLabel1.TextChanged
        TextBoxTotal.Text = SubtotalLabel1.Text
        If Loadok And My.Settings.MultiUser Then TimerSaveP.Enabled = True
    End Sub

    Private Sub TimerSaveP_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSaveP.Tick
        TimerSaveP.Enabled = False
        DropEmptyLines()
        WriteHeader()
        SaveTwo()
        NewLine()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Not Loadok Then Exit Sub
        Timer1.Enabled = False
        Order_DetailsDataGridView.DataSource = PurchaseDetailsBindingSource
        Order_DetailsDataGridView.Focus()
        NewLine()
    End Sub

    Private Sub CustomerIDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerIDTextBox.TextChanged
        TimerFindCustomer.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads the supplier's name, discount and purchase total for the typed or picked supplier.
    ''' </summary>
    Private Sub TimerFindCustomer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFindCustomer.Tick
        TimerFindCustomer.Enabled = False
        Try
            Me.CustomersTableAdapter.FillBy(Me.NorthwindDataSet.Customers, CustomerIDTextBox.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enter opens the supplier list, which writes the chosen supplier back into CustomerIDTextBox.
    ''' </summary>
    Private Sub CustomerIDTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CustomerIDTextBox.KeyUp
        If e.KeyCode = Keys.Enter Then
            Customers_sale = False
            FormCustomer.Show()
        End If
    End Sub

    Private Sub OrderIDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderIDTextBox.TextChanged
        PurchaseDetailsBindingSource.Filter = "OrderID = " & Val(OrderIDTextBox.Text)
        Me.NorthwindDataSet.Purchase_Details.OrderIDColumn.DefaultValue = Val(OrderIDTextBox.Text)
        Try
            Me.Purchase_Qry_TotalTableAdapter.Fill(Me.NorthwindDataSet.Purchase_Qry_Total)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Status index 2 (settled) locks the header, the buttons and the lines, as Load does.
    ''' </summary>
    Private Sub StatusComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusComboBox.SelectedIndexChanged
        If Loadok And StatusComboBox.SelectedIndex = 2 Then
            PanelTitle.Enabled = False
            PanelFuncion.Enabled = False
            Order_DetailsDataGridView.Enabled = False
            Button10.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' With the edit password a settled purchase is opened again.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If InputBox("请输入密码:", "身份管理", "") = My.Settings.EditPW Then
            PanelTitle.Enabled = True
            PanelFuncion.Enabled = True
            Order_DetailsDataGridView.Enabled = True
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

    End Sub

    ''' <summary>
    ''' The product list picks a product for this purchase and hands it back through id_from_nemu,
    ''' Rowid_from_nemu and TimerSelectProduct.
    ''' </summary>
    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        FormProduct.Orders_Format = "Purchase"
        FormProduct.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Puts the product whose code is id_from_nemu into line Rowid_from_nemu when that line is empty
    ''' or holds the same code (typed into the grid), otherwise into a new line: purchase price, tax,
    ''' one unit; the retail price is shown beside it.
    ''' </summary>
    Private Sub TimerSelectProduct_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSelectProduct.Tick
        TimerSelectProduct.Enabled = False
        Me.Show()
        PIDTextBox.Text = id_from_nemu
        ToolStripButton1.PerformClick()
        If ProductsBindingSource.Count = 0 Then Exit Sub
        If Rowid_from_nemu < 0 OrElse Rowid_from_nemu >= PurchaseDetailsBindingSource.Count OrElse Not (IsDBNull(PurchaseDetailsBindingSource(Rowid_from_nemu)("ProductID")) Or PurchaseDetailsBindingSource(Rowid_from_nemu)("UserCode").ToString = id_from_nemu) Then
            NewLine()
            Rowid_from_nemu = PurchaseDetailsBindingSource.Count - 1
        End If
        Dim line As DataRowView = PurchaseDetailsBindingSource(Rowid_from_nemu)
        line("UserCode") = UserCodeTextBox.Text
        line("ProductName") = ProductNameTextBox.Text
        line("UnitPrice") = Val(UnitPriceTextBox.Text)
        line("Tax") = Val(TaxTextBox.Text)
        line("ProductID") = TextBoxProductID.Text
        If IsDBNull(line("Quantity")) Then line("Quantity") = 1
        line.EndEdit()
        NewLine()
        Order_DetailsDataGridView.Rows(Rowid_from_nemu).Cells("UnitPrice_Orders").Value = TextBoxPrice.Text
    End Sub

    Private Sub Order_DetailsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' A code typed or scanned into the first column is looked up once the edit is over; other
    ''' columns re-total.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellEndEdit
        If Order_DetailsDataGridView.Columns(e.ColumnIndex).Name = "ProductID_Orders" Then
            id_from_nemu = "" & Order_DetailsDataGridView.Rows(e.RowIndex).Cells("ProductID_Orders").Value
            Rowid_from_nemu = e.RowIndex
            TimerSelectProduct.Enabled = True
        Else
            Orders_Ptotal()
        End If
    End Sub

    Private Sub Order_DetailsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Order_DetailsDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Keypad + and - change the quantity of the current line.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Order_DetailsDataGridView.KeyDown
        Try
            If Order_DetailsDataGridView.CurrentCell.OwningColumn.Name = "Quantity" And (e.KeyCode = Keys.Add Or e.KeyCode = Keys.Subtract) Then
                e.SuppressKeyPress = True
                Order_DetailsDataGridView.CurrentCell.Value += IIf(e.KeyCode = Keys.Add, 1, -1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Order_DetailsDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Order_DetailsDataGridView.KeyUp
        Orders_Ptotal()
    End Sub

    ''' <summary>
    ''' Enter applies the typed discount to every line: "折扣 %" as a percentage, "金额" as an amount
    ''' off the whole purchase, shared over the lines in proportion.
    ''' </summary>
    Private Sub TextBoxDiscunt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDiscunt.KeyUp
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim dto As Double = Val(TextBoxDiscunt.Text) / 100
        If ComboBoxDiscunt.SelectedIndex = 1 Then
            Dim gross As Double = 0
            For Each line As DataRowView In Lines()
                gross += line("Quantity") * line("UnitPrice")
            Next
            dto = Val(TextBoxDiscunt.Text) / gross
        End If
        For Each line As DataRowView In Lines()
            line("Discount") = dto
            line.EndEdit()
        Next
        Orders_Ptotal()
    End Sub

    Private Sub ButtonRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemove.Click
        PurchaseDetailsBindingSource.RemoveCurrent()
        NewLine()
    End Sub

    ''' <summary>
    ''' A returned line goes back with its quantity negated.
    ''' </summary>
    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Try
            Order_DetailsDataGridView.CurrentRow.Cells("Quantity").Value = -Order_DetailsDataGridView.CurrentRow.Cells("Quantity").Value
        Catch ex As Exception

        End Try
        Orders_Ptotal()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        DropEmptyLines()
        WriteHeader()
        SaveTwo()
        NewLine()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ButtonPrintAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintAuto.Click
        CheckBoxFactura.Checked = False
        PanelPay.Visible = True
    End Sub

    Private Sub ButtonPrintF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintF.Click
        CheckBoxFactura.Checked = True
        PanelPay.Visible = True
    End Sub

    Private Sub ButtonPayCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayCancel.Click
        PanelPay.Visible = False
    End Sub

    ''' <summary>
    ''' Settles the purchase: status index 2 and Final 1, saved; once it is saved each line's quantity
    ''' is added to its product's stock and the total to the supplier's purchases (then printed).
    ''' </summary>
    Private Sub ButtonPayOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayOk.Click
        DropEmptyLines()
        Orders_Ptotal()
        FinalTextBox.Text = "1"
        StatusComboBox.SelectedIndex = 2
        WriteHeader()
        SaveTwo()
        If Not Me.NorthwindDataSet.HasChanges() Then
            For Each line As DataRowView In Lines()
                PIDTextBox.Text = line("UserCode").ToString
                ToolStripButton1.PerformClick()
                UnitsInStockTextBox.Text = Val(UnitsInStockTextBox.Text) + line("Quantity")
                UnitsInStockTextBox.DataBindings("Text").WriteValue()
                ProductsBindingSource.EndEdit()
                Me.ProductsTableAdapter.Update(Me.NorthwindDataSet.Products)
            Next
            ConsumerOnOrderTextBox.Text = Math.Round(Val(ConsumerOnOrderTextBox.Text) + total_price, 2)
            ConsumerOnOrderTextBox.DataBindings("Text").WriteValue()
            CustomersBindingSource.EndEdit()
            Me.CustomersTableAdapter.Update(Me.NorthwindDataSet.Customers)
        End If
        Orders_Ptotal()
        If CheckBoxPrn.Checked Then ButtonPrint_Click(sender, e)
        PanelPay.Visible = False
    End Sub

    ''' <summary>
    ''' Prints the purchase note on the ticket printer: one line per product, then the total.
    ''' </summary>
    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        Dim PnrText As String = "No. " & OrderIDTextBox.Text & "  " & CompanyNameTextBox.Text & vbCrLf
        For Each line As DataRowView In Lines()
            PnrText = PnrText & line("Quantity") & "x" & FormatNumber000(line("UnitPrice")) & " " & line("ProductName") & "   " & FormatNumber000(LineTotal(line)) & vbCrLf
        Next
        PnrText = PnrText & "Total " & SubtotalLabel1.Text & vbCrLf
        FormTicketHead.PrintTicket(PnrText, Now, Now, CheckBoxFactura.Checked)
    End Sub

    Private Sub 打印条码设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打印条码设置ToolStripMenuItem.Click
        FormBarcodeConfig.ShowDialog()
    End Sub

    ''' <summary>
    ''' One label per unit bought: the lines' products are looked up for their bar codes, which go
    ''' into BarcodeDataSet.Barcode and are printed as FormBarcodeSelect prints them.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        BarcodeDataSet.Barcode.Clear()
        For Each line As DataRowView In Lines()
            PIDTextBox.Text = line("UserCode").ToString
            ToolStripButton1.PerformClick()
            For n As Integer = 1 To line("Quantity")
                If TextBoxBarCode.Text <> "" Then BarcodeDataSet.Barcode.AddBarcodeRow(TextBoxProductID.Text, TextBoxBarCode.Text)
            Next
        Next
        If BarcodeDataSet.Barcode.Count = 0 Then Exit Sub
        FormBarcodeSelect.PrintBarcodes(BarcodeDataSet.Barcode)
    End Sub

End Class
