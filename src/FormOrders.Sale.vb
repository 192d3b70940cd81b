Imports System.Data.SqlClient

Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    Private Sub OPOSPOSPrinter1_OutputCompleteEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxOposPOSPrinter_1_9_Lib._IOPOSPOSPrinterEvents_OutputCompleteEventEvent) Handles OPOSPOSPrinter1.OutputCompleteEvent
    End Sub

    ''' <summary>
    ''' Saves on close unless the order was printed, then clears the open-form flag and hides the
    ''' main-menu entry.
    ''' </summary>
    Private Sub FormOrders_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If printed = False Then
            SaveTwoB()
        End If
        Form_FormOrders = False
        FormMainMenu.FormFormOrdersToolStripMenuItem.Visible = False
        FormMainMenu.FormFormOrdersToolStripMenuItem.Enabled = False
    End Sub


    Private Sub FormOrders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PanelCtotal.Visible = My.Settings.CtotalVisible
            FormMainMenu.FormFormOrdersToolStripMenuItem.Visible = True
            FormMainMenu.FormFormOrdersToolStripMenuItem.Enabled = True
            Panel1.Visible = False
            BindingNavigator1.Visible = False
            OrdersBindingNavigator.Visible = False
            PanelPay.Visible = False
            ' Requires the discount combo to hold at least one item.
            ComboBoxDiscunt.SelectedIndex = 0
            Customers_sale = True

            CheckBoxPrnA4.Checked = My.Settings.PrnA4
            ' Order ID sources in priority order: Ordering_customer_id, then FormOrdersList, then
            ' FormReportNew. With none set, a new order is started.
            If Ordering_customer_id <> 0 Then
                LoadOrderID = Ordering_customer_id
            ElseIf FormOrdersList.OrderID <> Nothing Then
                LoadOrderID = FormOrdersList.OrderID
            ElseIf FormReportNew.OrderID <> Nothing Then
                LoadOrderID = FormReportNew.OrderID
            End If

            caption_ori = Me.Text
            If LoadOrderID <> Nothing Then
                Me.OrdersTableAdapter.FillByOrderID(Me.NorthwindDataSet.Orders, LoadOrderID)
                Try
                    Order_Subtotals_DayTableAdapter.FillOrdersID(Me.NorthwindDataSet.Order_Subtotals_Day, OrderIDTextBox.Text)
                Catch ex As Exception

                End Try

                ' Cleared after use so the next opening does not reload the same order.
                Ordering_customer_id = Nothing
                ' The status is appended here and again in brackets further down, so existing
                ' orders show it twice in the caption.
                Me.Text = Me.Text & StatusComboBox.Text
                save_new = False
            Else
                ' New order: a new row is added with customer 1, today's date, the current time as
                ' required date and the logged-in employee.
                Me.OrdersTableAdapter.FillByTop10(Me.NorthwindDataSet.Orders)
                save_new = True
                Me.BindingNavigatorAddNewItem.PerformClick()
                CustomerIDTextBox.Text = "1"
                OrderDateTextBox.Text = Today()
                DateTimePickerRequiredDate.Value = Now()
                TextBoxEmploye.Text = EmployeName

            End If
            Try
                Me.CustomersTableAdapter.FillBy(Me.NorthwindDataSet.Customers, CustomerIDTextBox.Text)
            Catch ex As Exception

            End Try

            Try
                ' The text is converted for the numeric comparison, e.g. "251" > 250 closes the
                ' form. If that conversion throws, End terminates the whole application, not just
                ' this form.
                If My.Settings.IamLanderix = True And OrderIDTextBox.Text > 250 Then
                    MsgBox("演示版过期，如果您对本系统满意。请向经销商注册.")
                    close_nosure = True
                    Me.Close()
                End If
            Catch ex As Exception
                End
            End Try


            Me.Order_DetailsTableAdapter.Fill(Me.NorthwindDataSet.Order_Details)

            ' In multi-user mode the new order row is written at once.
            If save_new And My.Settings.MultiUser = True Then
                SaveTwoB()
            End If
            Me.Text = Me.Text & " " & "[" & StatusComboBox.Text & "]"

            ' Status index 2 shows Button10, and ButtonTFac while FacturaID is "0". Without
            ' Authority_DelDB the header, function panel and grid are locked.
            If StatusComboBox.SelectedIndex = 2 Then
                Button10.Visible = True
                If FacturaIDTextBox.Text = "0" Then
                    ButtonTFac.Visible = True
                End If
                If Authority_DelDB = False Then
                    PanelTitle.Enabled = False
                    PanelFuncion.Enabled = False
                    Order_DetailsDataGridView.Enabled = False
                End If
            End If

            ' Set just before totals are computed. Any exception earlier in Load is swallowed, so
            ' Loadok stays unset.
            Loadok = True
            Orders_Ptotal()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Repeats the order lookup from Load without the new-order branch, demo limit or status
    ''' locking. It does nothing when no order ID is found.
    ''' </summary>
    Sub ReloadChosenOrder()
        If Ordering_customer_id <> 0 Then
            LoadOrderID = Ordering_customer_id
        ElseIf FormOrdersList.OrderID <> Nothing Then
            LoadOrderID = FormOrdersList.OrderID
        ElseIf FormReportNew.OrderID <> Nothing Then
            LoadOrderID = FormReportNew.OrderID
        End If

        caption_ori = Me.Text

        If LoadOrderID <> Nothing Then
            Me.OrdersTableAdapter.FillByOrderID(Me.NorthwindDataSet.Orders, LoadOrderID)
            Try
                Order_Subtotals_DayTableAdapter.FillOrdersID(Me.NorthwindDataSet.Order_Subtotals_Day, OrderIDTextBox.Text)
            Catch ex As Exception

            End Try

            Ordering_customer_id = Nothing
            Try
                Me.Order_DetailsTableAdapter.Fill(Me.NorthwindDataSet.Order_Details)
                ' Shares a Try with the line-item fill, so customers are not reloaded if that fill
                ' throws.
                Me.CustomersTableAdapter.FillBy(Me.NorthwindDataSet.Customers, CustomerIDTextBox.Text)
            Catch ex As Exception
            End Try

            Me.Text = Me.Text & " " & "[" & StatusComboBox.Text & "]"
            Orders_Ptotal()
        End If
    End Sub
    Sub check_oid()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' PIDTextBox supplies both query parameters.
        Me.ProductsTableAdapter.FillByPID(Me.NorthwindDataSet.Products, PIDTextBox.Text, PIDTextBox.Text)
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveTwo.Click
        SaveTwoB()
    End Sub

    ''' <summary>
    ''' Set by SaveTwoB once the order and its lines are written.
    ''' </summary>
    Private saved As Boolean
    ''' <summary>
    ''' Saves only when there is something to save. If the first grid row has no product name, a
    ''' single-user setup exits here. In multi-user mode an existing order is instead marked with
    ''' DelTextBox 1, FinalTextBox "1" and status index 4, and a new order still goes ahead. Any
    ''' exception in this check, such as the grid having no row 0, also skips the save.
    ''' </summary>
    Private Sub SaveTwoB()
        saved = False
        Try  ''' not save when delete all of the data rows
            If Order_DetailsDataGridView.Rows(0).Cells("ProductName_Orders").Value Is Nothing Then
                If My.Settings.MultiUser = False Then
                    Exit Sub
                ElseIf save_new = False Then
                    DelTextBox.Text = 1
                    FinalTextBox.Text = "1"
                    StatusComboBox.SelectedIndex = 4
                Else
                    save_new = True
                End If
            ElseIf ButtonClose.Enabled = False And PanelPay.Visible = False Then
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Me.Validate()

        Me.OrdersBindingSource.EndEdit()
        Try
            Me.Order_DetailsBindingSource.EndEdit()
        Catch ex As Exception
            Order_DetailsDataGridView.CancelEdit()

        End Try

        Try
            Me.OrdersTableAdapter.NumberNew(Me.NorthwindDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
            Exit Sub
        End Try
        Dim ordersDataTable1 As NorthwindDataSet.OrdersDataTable
        ' GetChanges returns Nothing when no row is in that state, hence the Nothing checks before
        ' each Update and Dispose.
        ordersDataTable1 = CType(Me.NorthwindDataSet.Orders.GetChanges(System.Data.DataRowState.Deleted), NorthwindDataSet.OrdersDataTable)

        Dim ordersDataTable4 As NorthwindDataSet.OrdersDataTable
        ordersDataTable4 = CType(Me.NorthwindDataSet.Orders.GetChanges(System.Data.DataRowState.Added), NorthwindDataSet.OrdersDataTable)

        Dim ordersDataTable2 As NorthwindDataSet.OrdersDataTable
        ordersDataTable2 = CType(Me.NorthwindDataSet.Orders.GetChanges(System.Data.DataRowState.Modified), NorthwindDataSet.OrdersDataTable)
        Dim order_DetailsDataTable1 As NorthwindDataSet.Order_DetailsDataTable
        order_DetailsDataTable1 = CType(Me.NorthwindDataSet.Order_Details.GetChanges(System.Data.DataRowState.Deleted), NorthwindDataSet.Order_DetailsDataTable)
        Dim order_DetailsDataTable2 As NorthwindDataSet.Order_DetailsDataTable
        order_DetailsDataTable2 = CType(Me.NorthwindDataSet.Order_Details.GetChanges(System.Data.DataRowState.Modified), NorthwindDataSet.Order_DetailsDataTable)
        Dim order_DetailsDataTable3 As NorthwindDataSet.Order_DetailsDataTable
        order_DetailsDataTable3 = CType(Me.NorthwindDataSet.Order_Details.GetChanges(System.Data.DataRowState.Added), NorthwindDataSet.Order_DetailsDataTable)

        ' Order headers are written before line items, and within each table deletions go first,
        ' then inserts, then edits.
        Try
            If Not (ordersDataTable1 Is Nothing) Then
                Me.OrdersTableAdapter.Update(ordersDataTable1)
            End If
            If Not (ordersDataTable4 Is Nothing) Then
                Me.OrdersTableAdapter.Update(ordersDataTable4)
            End If
            ' A failed header edit is shown, and every change stays pending for the next save.
            Try
                If Not (ordersDataTable2 Is Nothing) Then
                    Me.OrdersTableAdapter.Update(ordersDataTable2)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
                Exit Sub
            End Try
            Try
                If Not (order_DetailsDataTable1 Is Nothing) Then
                    Me.Order_DetailsTableAdapter.Update(order_DetailsDataTable1)
                End If

                If Not (order_DetailsDataTable3 Is Nothing) Then
                    Me.Order_DetailsTableAdapter.Update(order_DetailsDataTable3)
                End If

                If Not (order_DetailsDataTable2 Is Nothing) Then
                    Me.Order_DetailsTableAdapter.Update(order_DetailsDataTable2)
                End If
            Catch ex As Exception
                ToolStripStatusLabelPrn.Text = "[Orders_Details]更新记录失败" & ex.Message
                ' The lines stay pending for the next save.
                Me.NorthwindDataSet.Orders.AcceptChanges()
                Exit Sub
            End Try


            ' Reached only if header deletes and inserts succeeded. Otherwise the outer Catch
            ' shows the failure and every change stays pending for the next save.
            Me.NorthwindDataSet.AcceptChanges()
            saved = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
        Finally
            If Not (ordersDataTable1 Is Nothing) Then
                ordersDataTable1.Dispose()
            End If
            If Not (ordersDataTable4 Is Nothing) Then
                ordersDataTable4.Dispose()
            End If
            If Not (ordersDataTable2 Is Nothing) Then
                ordersDataTable2.Dispose()
            End If
            If Not (order_DetailsDataTable1 Is Nothing) Then
                order_DetailsDataTable1.Dispose()
            End If
            If Not (order_DetailsDataTable2 Is Nothing) Then
                order_DetailsDataTable2.Dispose()
            End If
            If Not (order_DetailsDataTable3 Is Nothing) Then
                order_DetailsDataTable3.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Writes only order headers, in the order deletes, inserts, edits. On failure it opens
    ''' FormOrdering and closes this form with close_nosure set, without AcceptChanges.
    ''' </summary>
    Private Sub Save_Orders()
        Me.Validate()
        Me.OrdersBindingSource.EndEdit()
        Try
            Me.Order_DetailsBindingSource.EndEdit()
        Catch ex As Exception
            Order_DetailsDataGridView.CancelEdit()
        End Try
        Dim ordersDataTable1 As NorthwindDataSet.OrdersDataTable
        ordersDataTable1 = CType(Me.NorthwindDataSet.Orders.GetChanges(System.Data.DataRowState.Deleted), NorthwindDataSet.OrdersDataTable)
        Dim ordersDataTable3 As NorthwindDataSet.OrdersDataTable
        ordersDataTable3 = CType(Me.NorthwindDataSet.Orders.GetChanges(System.Data.DataRowState.Added), NorthwindDataSet.OrdersDataTable)
        Dim ordersDataTable2 As NorthwindDataSet.OrdersDataTable
        ordersDataTable2 = CType(Me.NorthwindDataSet.Orders.GetChanges(System.Data.DataRowState.Modified), NorthwindDataSet.OrdersDataTable)

        Try
            If Not (ordersDataTable1 Is Nothing) Then
                Me.OrdersTableAdapter.Update(ordersDataTable1)
            End If
            If Not (ordersDataTable3 Is Nothing) Then
                Me.OrdersTableAdapter.Update(ordersDataTable3)
            End If
            If Not (ordersDataTable2 Is Nothing) Then
                Me.OrdersTableAdapter.Update(ordersDataTable2)
            End If
            Me.NorthwindDataSet.Orders.AcceptChanges()

        Catch ex As Exception
            FormOrdering.Show()
            FormOrdering.OrderingMainDataGridView.Focus()
            close_nosure = True
            Me.Close()
        Finally
            If Not (ordersDataTable1 Is Nothing) Then
                ordersDataTable1.Dispose()
            End If
            If Not (ordersDataTable3 Is Nothing) Then
                ordersDataTable3.Dispose()
            End If
            If Not (ordersDataTable2 Is Nothing) Then
                ordersDataTable2.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Writes only line items, in the same order as the headers. On failure it closes the form with
    ''' close_nosure set.
    ''' </summary>
    Private Sub Save_Orders_Details()
        Me.Validate()
        Try
            Me.Order_DetailsBindingSource.EndEdit()
        Catch ex As Exception
            Order_DetailsDataGridView.CancelEdit()
        End Try

        Dim order_DetailsDataTable1 As NorthwindDataSet.Order_DetailsDataTable
        order_DetailsDataTable1 = CType(Me.NorthwindDataSet.Order_Details.GetChanges(System.Data.DataRowState.Deleted), NorthwindDataSet.Order_DetailsDataTable)
        Dim order_DetailsDataTable3 As NorthwindDataSet.Order_DetailsDataTable
        order_DetailsDataTable3 = CType(Me.NorthwindDataSet.Order_Details.GetChanges(System.Data.DataRowState.Added), NorthwindDataSet.Order_DetailsDataTable)
        Dim order_DetailsDataTable2 As NorthwindDataSet.Order_DetailsDataTable
        order_DetailsDataTable2 = CType(Me.NorthwindDataSet.Order_Details.GetChanges(System.Data.DataRowState.Modified), NorthwindDataSet.Order_DetailsDataTable)

        Try
            If Not (order_DetailsDataTable1 Is Nothing) Then
                Me.Order_DetailsTableAdapter.Update(order_DetailsDataTable1)
            End If
            If Not (order_DetailsDataTable3 Is Nothing) Then
                Me.Order_DetailsTableAdapter.Update(order_DetailsDataTable3)
            End If
            If Not (order_DetailsDataTable2 Is Nothing) Then
                Me.Order_DetailsTableAdapter.Update(order_DetailsDataTable2)
            End If
            Me.NorthwindDataSet.Order_Details.AcceptChanges()
        Catch ex As Exception
            close_nosure = True
            Me.Close()
        Finally
            If Not (order_DetailsDataTable1 Is Nothing) Then
                order_DetailsDataTable1.Dispose()
            End If
            If Not (order_DetailsDataTable3 Is Nothing) Then
                order_DetailsDataTable3.Dispose()
            End If
            If Not (order_DetailsDataTable2 Is Nothing) Then
                order_DetailsDataTable2.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Shows the order a caller has just chosen: an open sale window is closed (and saved) first, so that
    ''' Load, with its demo check, runs on the chosen order. (A window refused in its Load stays listed,
    ''' disposed, in Mono's OpenForms.)
    ''' </summary>
    Public Shared Sub ShowChosen()
        For Each f As Form In Application.OpenForms
            If TypeOf f Is FormOrders AndAlso Not f.IsDisposed Then
                f.Close()
                Exit For
            End If
        Next
        My.Forms.FormOrders.Show()
    End Sub

    ''' <summary>
    ''' Orders_Format is set before FormProduct is shown. Hiding rather than closing keeps this
    ''' order loaded and does not trigger the save on close.
    ''' </summary>
    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        FormProduct.Orders_Format = "Orders"
        FormProduct.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' A new order gets the first status, "服务中", and becomes the current one (Mono's BindingSource
    ''' leaves the position, and its status box would go on showing the previous order's status).
    ''' </summary>
    Private Sub OrdersBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles OrdersBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso OrdersBindingSource(e.NewIndex).IsNew Then
            OrdersBindingSource(e.NewIndex)("Status") = StatusComboBox.Items(0)
            OrdersBindingSource.Position = e.NewIndex
        End If
    End Sub

    ''' <summary>
    ''' Text of a box as a number; empty or non-numeric text counts as 0.
    ''' </summary>
    Private Function Num(ByVal s As String) As Double
        If IsNumeric(s) Then Return CDbl(s)
        Return 0
    End Function

    ''' <summary>
    ''' Fills the unbound grid columns (TotalOriginal, Discount100, Total_Orders) and the quantity and
    ''' amount totals. The line amount is price × quantity × (1 - Discount).
    ''' </summary>
    Private Sub Orders_Ptotal()
        total_price = 0
        total_Quantity = 0
        For Each r As DataGridViewRow In Order_DetailsDataGridView.Rows
            Dim line As DataRowView = r.DataBoundItem
            If line IsNot Nothing Then
                Try
                    r.Cells("TotalOriginal").Value = FormatNumber000(line("Quantity") * line("UnitPrice"))
                    r.Cells("Discount100").Value = Num("" & line("Discount")) * 100
                    r.Cells("Total_Orders").Value = FormatNumber000(LineTotal(line))
                    total_Quantity += line("Quantity")
                    total_price += LineTotal(line)
                Catch ex As Exception
                End Try
            End If
        Next
        QuantityTotalLabel1.Text = total_Quantity
        SubtotalLabel1.Text = FormatNumber000(total_price)
    End Sub

    Private Function LineTotal(ByVal line As DataRowView) As Double
        Return line("Quantity") * line("UnitPrice") * (1 - Num("" & line("Discount")))
    End Function

    Private Sub QuantityTotalLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Puts the product whose code or barcode is PID into ticket line RowID when that line is empty or
    ''' holds that code, else into the empty line at the end. A new line gets quantity 1.
    ''' </summary>
    Private Sub FillProduct(ByVal RowID As Integer, ByVal PID As String)
        Me.ProductsTableAdapter.FillByPID(Me.NorthwindDataSet.Products, PID, PID)
        If Me.NorthwindDataSet.Products.Rows.Count = 0 Then
            ToolStripStatusLabelPrn.Text = PID & " ?"
            If My.Settings.SmartChkPID Then ButtonMenu.PerformClick()
            Exit Sub
        End If
        Dim p As DataRow = Me.NorthwindDataSet.Products.Rows(0)
        If RowID < 0 OrElse RowID >= Order_DetailsBindingSource.Count OrElse Not (IsDBNull(Order_DetailsBindingSource(RowID)("ProductID")) Or Order_DetailsBindingSource(RowID)("UserCode").ToString = PID) Then
            NewLine()
            RowID = Order_DetailsBindingSource.Count - 1
        End If
        Dim line As DataRowView = Order_DetailsBindingSource(RowID)
        line("UserCode") = p("UserCode")
        line("ProductID") = p("ProductID")
        line("ProductName") = p("ProductName")
        If CheckBoxPrice.Checked Then line("UnitPrice") = p("UnitPrice2") Else line("UnitPrice") = p("UnitPrice")
        line("Tax") = p("Tax")
        line("Discount") = p("Discount")
        If IsDBNull(line("Quantity")) Then line("Quantity") = 1
        line.EndEdit()
        Orders_Ptotal()
        Me.BeginInvoke(New MethodInvoker(AddressOf NewLine))
    End Sub

    ''' <summary>
    ''' Keeps one empty line at the end of the ticket, where the cursor goes for the next code. The
    ''' grid has no new-row line of its own (see Sub New) and is redrawn from the lines here, as
    ''' Mono's grid falls out of step with lines added in code.
    ''' </summary>
    Private Sub NewLine()
        If Order_DetailsBindingSource.Count = 0 OrElse Not IsDBNull(Order_DetailsBindingSource(Order_DetailsBindingSource.Count - 1)("ProductID")) Then
            Order_DetailsBindingSource.AddNew()
            Order_DetailsBindingSource.EndEdit()
        End If
        Order_DetailsBindingSource.ResetBindings(False)
        Orders_Ptotal()
        Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, Order_DetailsDataGridView.RowCount - 1)
    End Sub

    ''' <summary>
    ''' Lines without a product (the empty line at the end) are dropped before a save.
    ''' </summary>
    Private Sub DropEmptyLines()
        For i As Integer = Order_DetailsBindingSource.Count - 1 To 0 Step -1
            If IsDBNull(Order_DetailsBindingSource(i)("ProductID")) Then Order_DetailsBindingSource.RemoveAt(i)
        Next
    End Sub

    ''' <summary>
    ''' Before FormClosed saves: no empty lines, and the grid's new-row line back, which SaveTwoB
    ''' reads as "no lines" when the ticket is empty.
    ''' </summary>
    Private Sub FormOrders_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        DropEmptyLines()
        Order_DetailsDataGridView.AllowUserToAddRows = True
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        DropEmptyLines()
        SaveTwoB()
        NewLine()
    End Sub

    ''' <summary>
    ''' A code typed into the first column loads that product into the line; every edit recomputes
    ''' the totals.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellEndEdit
        Select Case Order_DetailsDataGridView.Columns(e.ColumnIndex).Name
            Case "ProductID_Orders"
                FillProduct(e.RowIndex, "" & Order_DetailsDataGridView(e.ColumnIndex, e.RowIndex).Value)
            Case "Discount100"
                Order_DetailsDataGridView("Discount_Orders", e.RowIndex).Value = Num("" & Order_DetailsDataGridView(e.ColumnIndex, e.RowIndex).Value) / 100
        End Select
        Orders_Ptotal()
    End Sub

    ''' <summary>
    ''' The product picked in FormProduct (id_from_nemu) goes into line Rowid_from_nemu.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        Me.Show()
        FillProduct(Rowid_from_nemu, id_from_nemu)
    End Sub

    ''' <summary>
    ''' Once Load has run (it ticks until then, also in a window made long before it is shown): the
    ''' ticket grid is bound now that the order is loaded (see Sub New), the totals are shown and the
    ''' cursor goes to the empty line at the end.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Loadok Then
            Timer1.Enabled = False
            Order_DetailsDataGridView.DataSource = Order_DetailsBindingSource
            Order_DetailsDataGridView.Focus()
            NewLine()
        End If
    End Sub

    ''' <summary>
    ''' On-screen keypad: the digit of the button's name (Button0 … Button9), or the decimal separator
    ''' for ButtonP, is typed into the pay box while the pay panel is open, else into the ticket's
    ''' current cell. (Written into the box: SendKeys reaches no window under Mono without a window
    ''' manager.)
    ''' </summary>
    Private Sub Button0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, ButtonP.Click
        Dim key As String = Mid(sender.Name, 7)
        If sender Is ButtonP Then key = Application.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim box As TextBox = TextBoxPay
        If Not PanelPay.Visible Then
            Order_DetailsDataGridView.Focus()
            If Not Order_DetailsDataGridView.IsCurrentCellInEditMode Then Order_DetailsDataGridView.BeginEdit(True)
            box = Order_DetailsDataGridView.EditingControl
        End If
        If box IsNot Nothing Then
            box.Focus()
            box.SelectedText = key
        End If
    End Sub

    ''' <summary>
    ''' Unlocks a paid order for editing after the edit password (My.Settings.EditPW).
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If InputBox("请输入密码:", "身份管理", "") = My.Settings.EditPW Then
            PanelTitle.Enabled = True
            PanelFuncion.Enabled = True
            Order_DetailsDataGridView.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Gives a paid delivery note an invoice number afterwards, saves the header and prints it.
    ''' </summary>
    Private Sub ButtonTFac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTFac.Click
        DocNo(True)
        Save_Orders()
        PrnTicket()
        ButtonTFac.Visible = False
    End Sub

    Private Sub ButtonCajon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCajon.Click
        Try
            FormTicketHead.Open_CashDrawer()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checkout: opens the pay panel for a ticket with a total. Cash is prefilled with the amount due
    ''' when My.Settings.AutoFillCash is set.
    ''' </summary>
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click, SubtotalLabel1.Click
        DropEmptyLines()
        If Num(SubtotalLabel1.Text) <> 0 Then
            TextBoxTotal.Text = SubtotalLabel1.Text
            Vouchers = 0
            UsedVoucher = False
            TextBoxVISA.Text = 0
            TextBoxOthers.Text = 0
            If My.Settings.AutoFillCash Then TextBoxPay.Text = TextBoxTTOTAL.Text Else TextBoxPay.Text = 0
            CheckBoxFACTURA.Checked = False
            RadioButtonCash.Checked = True
            PayMode = "Cash"
            PanelPay.Visible = True
            TextBoxPay.Focus()
            TextBoxPay.SelectAll()
        End If
    End Sub

    Private Sub ButtonCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCustomer.Click
        Customers_sale = True
        FormCustomer.Show()
    End Sub

    Private Sub ButtonPrintAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintAuto.Click
        DropEmptyLines()
        DocNo(AutoFactura())
        SaveTwoB()
        PrnTicket()
    End Sub

    Private Sub ButtonPrintF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintF.Click
        DropEmptyLines()
        DocNo(True)
        SaveTwoB()
        PrnTicket()
    End Sub

    ''' <summary>
    ''' Voids the order ("被注销", written into the row as ButtonPayOk writes its status), marked as
    ''' SaveTwoB marks an emptied one, saves it and closes.
    ''' </summary>
    Private Sub ButtonRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemove.Click
        DropEmptyLines()
        Dim row As DataRowView = Me.OrdersBindingSource.Current
        row("Del") = "1"
        row("Final") = "1"
        row("Status") = StatusComboBox.Items(3)
        row.EndEdit()
        SaveTwoB()
        printed = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Goods return: the current line's quantity changes sign.
    ''' </summary>
    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Try
            Order_DetailsDataGridView.CurrentRow.Cells("Quantity_Orders").Value = -Order_DetailsDataGridView.CurrentRow.Cells("Quantity_Orders").Value
        Catch ex As Exception
        End Try
        Orders_Ptotal()
    End Sub

    ''' <summary>
    ''' Finishes the sale: the amounts go into the order (Cash is what VISA, others and the voucher
    ''' leave of the amount due), status "已结账", an invoice or delivery-note number, save, voucher
    ''' used up, drawer, ticket. Then the window closes, or with "连续开单" (Restaurant False) a new
    ''' order starts, held to Load's demo check. A payment short of the amount due settles nothing.
    ''' </summary>
    Private Sub ButtonPayOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayOk.Click
        If Num(TextBoxChange.Text) < 0 Then
            TextBoxPay.Focus()
            TextBoxPay.SelectAll()
            Exit Sub
        End If
        Me.OrdersBindingSource.EndEdit()
        Dim row As DataRowView = Me.OrdersBindingSource.Current
        row("Cash") = Num(TextBoxTTOTAL.Text) - Num(TextBoxVISA.Text) - Num(TextBoxOthers.Text) - Vouchers
        row("VISA") = Num(TextBoxVISA.Text)
        row("PayOthers") = Num(TextBoxOthers.Text)
        row("Vouchers") = Vouchers
        row("SubTotal") = Num(TextBoxTTOTAL.Text)
        row("PayMode") = PayMode
        row("Final") = "1"
        row("Status") = StatusComboBox.Items(2)
        If UsedVoucher Then row("VouchersID") = VoucherID
        row.EndEdit()
        If Not (CheckBoxPrnA4.Checked And CheckBoxA4Ped.Checked) Then DocNo(AutoFactura())
        DropEmptyLines()
        SaveTwoB()
        ' A save that failed stops the payment: no drawer, no ticket, the order stays on screen.
        If Not saved Then Exit Sub
        SaleStatistics()
        If UsedVoucher Then
            Me.NorthwindDataSet.Vouchers.FindByVouchersID(CInt(VoucherID)).Final = "1"
            Me.VouchersTableAdapter.Update(Me.NorthwindDataSet.Vouchers)
            UsedVoucher = False
        End If
        ButtonCajon_Click(sender, e)
        payok = True
        PrnTicket()
        PanelPay.Visible = False
        If My.Settings.Restaurant Then
            Me.Close()
        Else
            printed = False
            payok = False
            Me.BindingNavigatorAddNewItem.PerformClick()
            If My.Settings.IamLanderix = True And Val(OrderIDTextBox.Text) > 250 Then
                MsgBox("演示版过期，如果您对本系统满意。请向经销商注册.")
                close_nosure = True
                Me.Close()
                Exit Sub
            End If
            CustomerIDTextBox.Text = "1"
            OrderDateTextBox.Text = Today()
            TextBoxEmploye.Text = EmployeName
            NewLine()
        End If
    End Sub

    ''' <summary>
    ''' Each line's quantity leaves its product's stock (an invoice keeps it when FacturaNoStock is set) and adds to
    ''' its sales; the total adds to the customer's consumption.
    ''' </summary>
    Private Sub SaleStatistics()
        For Each line As DataRowView In Order_DetailsBindingSource
            If "" & line("UserCode").ToString = "" Then Continue For
            Me.ProductsTableAdapter.FillByPID(Me.NorthwindDataSet.Products, line("UserCode"), line("UserCode"))
            If Me.NorthwindDataSet.Products.Count = 0 Then Continue For
            Dim product As NorthwindDataSet.ProductsRow = Me.NorthwindDataSet.Products(0)
            Dim quantity As Double = Num("" & line("Quantity").ToString)
            If Not (My.Settings.FacturaNoStock And Val(FacturaIDTextBox.Text) > 0) Then product.UnitsInStock = Val("" & product("UnitsInStock").ToString) - quantity
            product.UnitsOnOrder = Val("" & product("UnitsOnOrder").ToString) + quantity
            product.EndEdit()
            Me.ProductsTableAdapter.Update(Me.NorthwindDataSet.Products)
        Next
        Dim customer As NorthwindDataSet.CustomersRow = Me.NorthwindDataSet.Customers.FindByCustomerID(CustomerIDTextBox.Text)
        If customer IsNot Nothing Then
            customer.ConsumerOnOrder = Val("" & customer("ConsumerOnOrder").ToString) + Num(TextBoxTTOTAL.Text)
            customer.EndEdit()
            Me.CustomersTableAdapter.Update(Me.NorthwindDataSet.Customers)
        End If
    End Sub

    Private Sub ButtonPayOk_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ButtonPayOk.KeyUp
        If e.KeyCode = Keys.Escape Then ButtonPayCancel.PerformClick()
    End Sub

    Private Sub ButtonPayCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayCancel.Click
        PanelPay.Visible = False
        UsedVoucher = False
        Vouchers = 0
        Order_DetailsDataGridView.Focus()
    End Sub

    Private Sub RadioButtonCash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCash.CheckedChanged
        If RadioButtonCash.Checked Then
            PayMode = "Cash"
            TextBoxPay.Focus()
        End If
    End Sub

    ''' <summary>
    ''' VISA takes what cash, others and the voucher leave of the amount due; the cashier may lower it.
    ''' </summary>
    Private Sub RadioButtonVISA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonVISA.CheckedChanged
        If RadioButtonVISA.Checked Then
            PayMode = "VISA"
            TextBoxVISA.Text = FormatNumber000(Num(TextBoxTTOTAL.Text) - Num(TextBoxPay.Text) - Num(TextBoxOthers.Text) - Vouchers)
            TextBoxVISA.Focus()
            TextBoxVISA.SelectAll()
        End If
    End Sub

    Private Sub RadioButtonOthers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonOthers.CheckedChanged
        If RadioButtonOthers.Checked Then
            PayMode = "Others"
            TextBoxOthers.Text = FormatNumber000(Num(TextBoxTTOTAL.Text) - Num(TextBoxPay.Text) - Num(TextBoxVISA.Text) - Vouchers)
        End If
    End Sub

    ''' <summary>
    ''' Asks the voucher number; a voucher that exists, is not used up (Final "1"), not deleted and not
    ''' past its date pays its amount.
    ''' </summary>
    Private Sub RadioButtonVouchers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonVouchers.CheckedChanged
        If RadioButtonVouchers.Checked = False Then Exit Sub
        PayMode = "Vouchers"
        VoucherID = InputBox("请输入代金券号码:", "代金券", "")
        Me.VouchersTableAdapter.Fill(Me.NorthwindDataSet.Vouchers)
        Dim v As NorthwindDataSet.VouchersRow = Nothing
        If IsNumeric(VoucherID) Then v = Me.NorthwindDataSet.Vouchers.FindByVouchersID(CInt(VoucherID))
        If v Is Nothing OrElse v("Final").ToString = "1" OrElse v("Del").ToString = "1" OrElse (Not v.IsRequiredDateNull AndAlso v.RequiredDate < Today) Then
            UsedVoucher = False
            Vouchers = 0
            MsgBox("代金券无效: " & VoucherID)
        Else
            UsedVoucher = True
            Vouchers = v.Cash
            ToolStripStatusLabelPrn.Text = "代金券 " & VoucherID & ": " & FormatNumber000(Vouchers)
        End If
        PayChange()
    End Sub

    ''' <summary>
    ''' Change = cash given + VISA + others + voucher - amount due.
    ''' </summary>
    Private Sub PayChange() Handles TextBoxPay.TextChanged, TextBoxVISA.TextChanged, TextBoxOthers.TextChanged, TextBoxTTOTAL.TextChanged
        TextBoxChange.Text = FormatNumber000(Num(TextBoxPay.Text) + Num(TextBoxVISA.Text) + Num(TextBoxOthers.Text) + Vouchers - Num(TextBoxTTOTAL.Text))
    End Sub

    Private Sub TextBoxPay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPay.KeyDown
        If e.KeyCode = Keys.Enter Then ButtonPayOk.Focus()
        If e.KeyCode = Keys.Escape Then ButtonPayCancel.PerformClick()
    End Sub

    Private Sub TextBoxPay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPay.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = Application.CurrentCulture.NumberFormat.NumberDecimalSeparator) Then e.Handled = True
    End Sub

    Private Sub TextBoxVISA_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVISA.KeyUp
        If e.KeyCode = Keys.Enter Then ButtonPayOk.Focus()
    End Sub

    ''' <summary>
    ''' VIP discount: Orders.Discount is a price factor (0.8 = pay 80 %). The amount due
    ''' (TextBoxTTOTAL) follows the discounted total; TextBoxDtoTotal shows the discount.
    ''' </summary>
    Private Sub VipDiscountTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VipDiscountTextBox.TextChanged, TextBoxTotal.TextChanged
        Dim f As Double = Num(VipDiscountTextBox.Text)
        If f > 0 And f < 1 Then
            TextBoxVipDtoTotal.Text = FormatNumber000(Num(TextBoxTotal.Text) * f)
        Else
            TextBoxVipDtoTotal.Text = TextBoxTotal.Text
        End If
        TextBoxDtoTotal.Text = FormatNumber000(Num(TextBoxTotal.Text) - Num(TextBoxVipDtoTotal.Text))
    End Sub

    Private Sub TextBoxVipDtoTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVipDtoTotal.TextChanged
        TextBoxTTOTAL.Text = TextBoxVipDtoTotal.Text
    End Sub

    Private Sub VipDiscountTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VipDiscountTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then TextBoxPay.Focus()
    End Sub

    ''' <summary>
    ''' Enter on a typed discounted total sets the factor that gives it.
    ''' </summary>
    Private Sub TextBoxVipDtoTotal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxVipDtoTotal.KeyDown
        If e.KeyCode = Keys.Enter And Num(TextBoxTotal.Text) <> 0 Then
            VipDiscountTextBox.Text = Num(TextBoxVipDtoTotal.Text) / Num(TextBoxTotal.Text)
            TextBoxPay.Focus()
        End If
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click, Label10.GotFocus
        VipDiscountTextBox.Focus()
    End Sub

    Private Sub CheckBoxPrnA4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPrnA4.CheckedChanged
        PanelA4.Enabled = CheckBoxPrnA4.Checked
    End Sub

    ''' <summary>
    ''' A4 "Pedido" (order form) takes no invoice: the invoice box is off while it is chosen.
    ''' </summary>
    Private Sub CheckBoxA4Ped_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxA4Ped.CheckedChanged
        CheckBoxFACTURA.Enabled = Not CheckBoxA4Ped.Checked
    End Sub

    Private Sub CustomerIDTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CustomerIDTextBox.KeyUp
        If e.KeyCode = Keys.Enter Then TimerFindCustomer.Enabled = True
    End Sub

    ''' <summary>
    ''' FormCustomer writes CustomerIDTextBox and starts this timer; the customer is loaded here.
    ''' </summary>
    Private Sub TimerFindCustomer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFindCustomer.Tick
        TimerFindCustomer.Enabled = False
        Try
            Me.CustomersTableAdapter.FillBy(Me.NorthwindDataSet.Customers, CustomerIDTextBox.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The customer's VIP discount becomes the order's discount while the order is not paid.
    ''' </summary>
    Private Sub CusDiscountTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CusDiscountTextBox.TextChanged
        If Loadok And StatusComboBox.SelectedIndex <> 2 Then VipDiscountTextBox.Text = CusDiscountTextBox.Text
    End Sub

    ''' <summary>
    ''' Whole-ticket discount (My.Settings.DtoOneTicket) set on every line: a percent ("折扣 %"), or
    ''' an amount ("金额") taken as that share of the ticket before discounts.
    ''' </summary>
    Private Sub TextBoxDiscunt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDiscunt.TextChanged
        If Not (Loadok And My.Settings.DtoOneTicket) Then Exit Sub
        Dim dto As Double = Num(TextBoxDiscunt.Text) / 100
        If ComboBoxDiscunt.SelectedIndex = 1 Then
            Dim all As Double = 0
            For Each line As DataRowView In Order_DetailsBindingSource
                all += Num("" & line("Quantity").ToString) * Num("" & line("UnitPrice").ToString)
            Next
            If all <> 0 Then dto = Num(TextBoxDiscunt.Text) / all
        End If
        For i As Integer = 0 To Order_DetailsBindingSource.Count - 1
            Order_DetailsBindingSource(i).Row("Discount") = dto
        Next
        Orders_Ptotal()
    End Sub

    Private Sub TextBoxDiscunt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDiscunt.KeyUp
        If e.KeyCode = Keys.Enter Then Order_DetailsDataGridView.Focus()
    End Sub

    Private Sub OrderIDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderIDTextBox.TextChanged
        ToolStripStatusLabelOrders.Text = OrderIDTextBox.Text
        If Loadok Then Me.Text = caption_ori & " [" & StatusComboBox.Text & "]"
    End Sub

    ''' <summary>
    ''' Load's rule for a paid order (status index 2): Button10 shows, ButtonTFac while there is no
    ''' invoice number, and without Authority_DelDB the header, function panel and grid are locked.
    ''' </summary>
    Private Sub StatusComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusComboBox.SelectedIndexChanged
        If Not Loadok Then Exit Sub
        Dim paid As Boolean = StatusComboBox.SelectedIndex = 2
        Button10.Visible = paid
        ButtonTFac.Visible = paid And (FacturaIDTextBox.Text = "0" Or FacturaIDTextBox.Text = "")
        If Authority_DelDB = False Then
            PanelTitle.Enabled = Not paid
            PanelFuncion.Enabled = Not paid
            Order_DetailsDataGridView.Enabled = Not paid
        End If
    End Sub

    ''' <summary>
    ''' The total follows the ticket, and shows on the customer display of the settings.
    ''' </summary>
    Private Sub SubtotalLabel1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubtotalLabel1.TextChanged
        TextBoxTotal.Text = SubtotalLabel1.Text
        If My.Settings.ListBoxSerialPortNames <> "None" Then
            Try
                Using com As IO.Ports.SerialPort = My.Computer.Ports.OpenSerialPort(My.Settings.ListBoxSerialPortNames, 2400, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One)
                    com.WriteLine(Chr(12) & SubtotalLabel1.Text.PadLeft(8) & "    ")
                End Using
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub TextBoxRemark_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRemark.TextChanged
    End Sub

    ''' <summary>
    ''' Numbers the order unless it has an invoice number: an invoice number when Factura, else a
    ''' delivery-note number when it has none, its FacturaID 0 (FormOrders2.PrintTicket's rule; 1 when the
    ''' query fails).
    ''' </summary>
    Private Sub DocNo(ByVal Factura As Boolean)
        If FacturaIDTextBox.Text <> "" And FacturaIDTextBox.Text <> "0" Then Exit Sub
        If Factura Then
            Try
                FacturaIDTextBox.Text = OrdersTableAdapter.ScalarQueryFacturaID
            Catch ex As Exception
                FacturaIDTextBox.Text = 1
            End Try
        ElseIf AlbaranIDTextBox.Text = "" Or AlbaranIDTextBox.Text = "0" Then
            FacturaIDTextBox.Text = 0
            Try
                AlbaranIDTextBox.Text = OrdersTableAdapter.ScalarQueryAlbaranID
            Catch ex As Exception
                AlbaranIDTextBox.Text = 1
            End Try
        End If
    End Sub

    ''' <summary>
    ''' FormOrders2.PrintAuto22's choice: an invoice when paid by VISA, when INVOICE_PERCENT is 100,
    ''' when the invoice box or A4 Factura is ticked, or while the day's invoiced share is below
    ''' INVOICE_PERCENT; otherwise a delivery note.
    ''' </summary>
    Private Function AutoFactura() As Boolean
        Dim TotalDayReal As Single
        Dim TotalDayFactura As Single
        Dim CurrPorcentage_int As Integer
        Dim CfgPorcentage As Single = System.Convert.ToSingle(My.Settings.INVOICE_PERCENT)
        If Num(TextBoxVISA.Text) > 0 Or CfgPorcentage = 100 Or CheckBoxFACTURA.Checked Or (CheckBoxPrnA4.Checked And CheckBoxA4Fac.Checked) Then Return True
        Try
            TotalDayReal = System.Convert.ToSingle(Order_Subtotals_DayTableAdapter.ScalarQueryTotalyDate(CDate(OrderDateTextBox.Text)))
            TotalDayFactura = System.Convert.ToSingle(Order_Subtotals_Day_FTableAdapter.ScalarQueryTotalbyDate(CDate(OrderDateTextBox.Text)))
            If TotalDayReal >= TotalDayFactura Then CurrPorcentage_int = TotalDayFactura / TotalDayReal * 100
        Catch ex As Exception
            CurrPorcentage_int = 0
        End Try
        Return CfgPorcentage > CurrPorcentage_int
    End Function

    ''' <summary>
    ''' Builds the ticket into prn_stringHEAD (shop), prn_string (lines), prn_stringB (total) and
    ''' prn_stringFOOT (payment, number, footer) and prints it: on the Windows printer of the settings
    ''' through PrintDocument1 (PrinterName, or PrinterCookName for A4), or on the OPOS printer through
    ''' FormTicketHead when the Chinese ticket is off.
    ''' </summary>
    Private Sub PrnTicket()
        If My.Settings.PrintTicket = False Then Exit Sub
        Try
            Dim factura As Boolean = FacturaIDTextBox.Text <> "" And FacturaIDTextBox.Text <> "0"
            Dim width As Integer = My.Settings.PrnOneLineWords
            Dim LINEAS As String = "".PadRight(width, "-")
            prn_stringHEAD = My.Settings.CompanyName & vbCrLf
            If My.Settings.CompanyName2 <> "" Then prn_stringHEAD &= My.Settings.CompanyName2 & vbCrLf
            If factura Then prn_stringHEAD &= "C.I.F.: " & My.Settings.TaxNo & vbCrLf
            prn_stringHEAD &= My.Settings.Adress & " " & My.Settings.City & vbCrLf & "Tel: " & My.Settings.Phone & vbCrLf
            If CheckBoxPrnA4.Checked Then prn_stringHEAD &= IIf(CheckBoxA4Fac.Checked, CheckBoxA4Fac.Text, IIf(CheckBoxA4Ped.Checked, CheckBoxA4Ped.Text, CheckBoxA4Alb.Text)) & vbCrLf
            prn_stringHEAD &= "Fecha.Hora " & Now & vbCrLf
            prn_string = "Can. Cod. Describcion".PadRight(width - 4) & "Suma" & vbCrLf & LINEAS & vbCrLf
            For Each r As DataGridViewRow In Order_DetailsDataGridView.Rows
                Dim line As DataRowView = r.DataBoundItem
                If line IsNot Nothing AndAlso Not IsDBNull(line("ProductID")) Then
                    Dim strDesc As String = Microsoft.VisualBasic.Left(line("ProductName").ToString, width - 19).PadRight(width - 19)
                    prn_string &= (line("Quantity") & "x" & FormatNumber000(line("UnitPrice"))).PadRight(10) & strDesc & "   " & FormatNumber000(LineTotal(line)).PadLeft(6) & vbCrLf
                End If
            Next
            prn_stringB = "Total     " & TextBoxTTOTAL.Text
            prn_stringFOOT = LINEAS & vbCrLf
            If payok Then
                If Num(TextBoxVISA.Text) <> 0 Then prn_stringFOOT &= "Visa        " & FormatNumber000(Num(TextBoxVISA.Text)) & vbCrLf
                If Num(TextBoxOthers.Text) <> 0 Then prn_stringFOOT &= "Pagar a Vale  " & FormatNumber000(Num(TextBoxOthers.Text)) & vbCrLf
                If Vouchers <> 0 Then prn_stringFOOT &= "Num.Vale " & VoucherID & "  " & FormatNumber000(Vouchers) & vbCrLf
                If Num(TextBoxPay.Text) <> 0 Then prn_stringFOOT &= "Entraga     " & FormatNumber000(Num(TextBoxPay.Text)) & vbCrLf
                prn_stringFOOT &= "Cambio      " & TextBoxChange.Text & vbCrLf
            End If
            If factura Then prn_stringFOOT &= "Factura " & FacturaIDTextBox.Text Else prn_stringFOOT &= "  No. " & OrderIDTextBox.Text
            prn_stringFOOT &= "  Iva Incluido." & vbCrLf & LINEAS & vbCrLf & My.Settings.foot_txt & vbCrLf
            If My.Settings.foot_txt2 <> "" Then prn_stringFOOT &= My.Settings.foot_txt2 & vbCrLf
            If My.Settings.foot_txt3 <> "" Then prn_stringFOOT &= My.Settings.foot_txt3 & vbCrLf
            If CheckBoxPrnA4.Checked Or My.Settings.TicketChn Then
                If CheckBoxPrnA4.Checked Then PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterCookName Else PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
                PrintDocument1.Print()
            Else
                FormTicketHead.PrintTicket(prn_string & prn_stringB & vbCrLf & prn_stringFOOT, Now, Now, factura)
            End If
            printed = True
        Catch ex As Exception
            ToolStripStatusLabelPrn.Text = "打印失败 " & ex.Message
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim f As New Font(FontFamily.GenericMonospace, 8)
        Dim fB As New Font(FontFamily.GenericMonospace, 12, FontStyle.Bold)
        Dim y As Single = e.MarginBounds.Top
        e.Graphics.DrawString(prn_stringHEAD & prn_string, f, Brushes.Black, e.MarginBounds.Left, y)
        y += e.Graphics.MeasureString(prn_stringHEAD & prn_string, f).Height
        e.Graphics.DrawString(prn_stringB, fB, Brushes.Black, e.MarginBounds.Left, y)
        y += e.Graphics.MeasureString(prn_stringB, fB).Height
        e.Graphics.DrawString(prn_stringFOOT, f, Brushes.Black, e.MarginBounds.Left, y)
        e.HasMorePages = False
    End Sub

End Class
