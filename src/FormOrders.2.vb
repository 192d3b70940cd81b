Imports System.Data.SqlClient

Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    Private Sub OPOSPOSPrinter1_OutputCompleteEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxOposPOSPrinter_1_9_Lib._IOPOSPOSPrinterEvents_OutputCompleteEventEvent) Handles OPOSPOSPrinter1.OutputCompleteEvent
    End Sub

    ''' <summary>
    ''' Saves on close unless the order was printed, then clears the open-form flag and hides the
    ''' main-menu entry.
    ''' </summary>
    Private Sub FormOrders_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        If printed = False Then
            SaveTwoB()
        End If
        Form_FormOrders = False
        FormMainMenu.FormFormOrdersToolStripMenuItem.Visible = False
        FormMainMenu.FormFormOrdersToolStripMenuItem.Enabled = False
    End Sub


    Private Sub FormOrders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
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

            CheckBoxA4Alb.Checked = My.Settings.PrnA4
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
    Sub cici()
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
    ''' Saves only when there is something to save. If the first grid row has no product name, a
    ''' single-user setup exits here. In multi-user mode an existing order is instead marked with
    ''' DelTextBox 1, FinalTextBox "1" and status index 4, and a new order still goes ahead. Any
    ''' exception in this check, such as the grid having no row 0, also skips the save.
    ''' </summary>
    Private Sub SaveTwoB()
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
            ' A failed header edit is swallowed here, so line items are still written.
            Try
                If Not (ordersDataTable2 Is Nothing) Then
                    Me.OrdersTableAdapter.Update(ordersDataTable2)
                End If
            Catch ex As Exception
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
            End Try


            ' Reached only if header deletes and inserts succeeded. Otherwise the outer Catch
            ' skips it and every change stays pending for the next save.
            Me.NorthwindDataSet.AcceptChanges()
        Catch ex As Exception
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
            Me.NorthwindDataSet.AcceptChanges()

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
            Me.NorthwindDataSet.AcceptChanges()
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
    ''' Orders_Format is set before FormProduct is shown. Hiding rather than closing keeps this
    ''' order loaded and does not trigger the save on close.
    ''' </summary>
    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        FormProduct.Orders_Format = "Orders"
        FormProduct.Show()
        Me.Hide()
    End Sub

End Class
