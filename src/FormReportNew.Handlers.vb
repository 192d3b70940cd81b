' Runs a day and month report window for sales and purchases. Load applies the user's rights and
' starts Timer1. Timer1's first tick sets Loadok and runs Chaxun, the shared re-query that fills
' the day lists, the pay-mode split and the totals. Option changes (sale or purchase, order type,
' advanced mode, tab) re-query only once Loadok is set. Grids, the lines popup and both print
' buttons read the same NorthwindDataSet tables, and PrnLine and PrnReport build the ticket text
' handed to FormTicketHead. Deleting a sale sets DEL_OK and enables ButtonRebuildID, which
' renumbers the invoices and clears the flag.
Partial Public Class FormReportNew
    Inherits System.Windows.Forms.Form

    Private Sub FormReportNew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Shortcuts go through PerformClick, which raises Click only when the button can be
        ' selected. So F2 and F3 do nothing once Load has hidden or disabled ButtonDEL or
        ' ButtonLoad for lack of rights.
        Select Case e.KeyCode
            Case Keys.F12
                ButtonPrintDay.PerformClick()
            Case Keys.F1
                Button1.PerformClick()
            Case Keys.F2
                ButtonDEL.PerformClick()
            Case Keys.F3
                ButtonLoad.PerformClick()
            Case Keys.F4
                ButtonCate.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub FormReportNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Orders_ticketTableAdapter.Fill(Me.NorthwindDataSet.Orders_ticket)
        Try
            Me.OrderDFDateTool.Value = Now()
            ' First day of the current month: on the 17th, AddDays(-17 + 1) goes back 16 days to
            ' the 1st. The month range therefore starts there and ends now.
            Dim dt0 As DateTime = Today.AddDays(-Today.Day + 1)
            Dim dt1 As DateTime = Now
            DateTimePickerMonthF.Value = dt0
            DateTimePickerMonthF_end.Value = dt1
            LabelOrderDateFTotalTure.Text = ""
            LabelOrderDateFTotal.Text = ""
            ' The saved setting picks the starting order type, index 1 or 0. It only affects the
            ' query when CheckBoxAdv is checked.
            If My.Settings.FacturaNoStock Then
                ComboBoxOrdersType.SelectedIndex = 1
            Else
                ComboBoxOrdersType.SelectedIndex = 0
            End If
            ' Without this right the advanced mode is forced off, so Chaxun always queries type 1.
            ' The delete and renumber controls are also hidden.
            If Authority_ReportHide = False Then
                CheckBoxAdv.Checked = 0
                CheckBoxAdv.Visible = 0
                Me.ButtonRebuildID.Visible = False
                Me.ButtonDEL.Visible = False
                Me.ButtonDelNoFac.Visible = False
                Me.TextBoxFacNO.Visible = False
                Me.Label3.Visible = False
            End If
            If Authority_ReportHide = False Then
                ' The second RemoveAt(1) removes what was the third tab, since the first removal
                ' shifts it down to index 1. Both branches remove the same two tabs, so they stay
                ' only when both rights are true.
                Me.TabControl1.TabPages.RemoveAt(1)
                Me.TabControl1.TabPages.RemoveAt(1)
            Else
                If Authority_ReportDay = False Then
                    Me.TabControl1.TabPages.RemoveAt(1)
                    Me.TabControl1.TabPages.RemoveAt(1)
                End If
            End If
            If Authority_OrderList = False Then
                Me.ButtonLoad.Enabled = False
                Me.ButtonLoad.Visible = False
            End If
            If Authority_DelDB = False Then
                Me.ButtonDEL.Enabled = False
                Me.ButtonDEL.Visible = False
            End If
            Try
                ' The integer 1 converts to True. The first tick comes only after Load has
                ' returned, so the controls changed above no longer trigger queries before Loadok
                ' is set.
                Timer1.Enabled = 1
            Catch ex As Exception
            End Try
        Catch ex As Exception
            ' Any failure in the setup above ends it early with this message. The form still
            ' opens, with Timer1 possibly never started.
            MsgBox("Report Err")
        End Try
    End Sub
    Private Sub OrdersDataGridView_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles OrdersDataGridView.CellMouseDoubleClick
        GroupBoxTicket.Visible = Not GroupBoxTicket.Visible
    End Sub
    ''' <summary>
    ''' The lines popup shows the lines of the order current in the list. Its sources hold the whole lines tables
    ''' (under Mono a source bound through the relation does not follow the list), filtered here.
    ''' </summary>
    Private Sub OrdersDataGridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrdersDataGridView.CurrentCellChanged
        Dim id As Integer = 0
        ' Val parses the cell text and the result is narrowed to Integer. With no current row the
        ' id stays 0, so both filters ask for OrderID 0.
        If OrdersDataGridView.CurrentRow IsNot Nothing Then id = Val(OrdersDataGridView.CurrentRow.Cells("listOrderID").Value.ToString)
        ' Both sources are filtered at once so the popup stays right whichever of them
        ' Orders_ticketDataGridView is bound to.
        OrderSubtotalsDayNewOrdersticketBindingSource.Filter = "OrderID = " & id
        PurchaseSubtotalsDayNew_Purchase_ticketBindingSource.Filter = "OrderID = " & id
    End Sub
    Private Sub TextBoxFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFind.TextChanged

    End Sub

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        ' The month grid lies over the day list, so it is hidden before any day-list query.
        Me.DataGridViewMonth.Visible = False
        If Me.TextBoxFind.Text = "" Then
            ' An empty search text reloads the whole table.
            Me.Order_Subtotals_Day_NewTableAdapter.Fill(Me.NorthwindDataSet.Order_Subtotals_Day_New)
        Else
            Try
                ' The same text is passed as three search arguments, with an empty fourth one and
                ' the chosen status. If neither radio button is checked no query runs.
                If RadioButtonNO.Checked = True Then
                    Me.Order_Subtotals_Day_NewTableAdapter.FillByAll(Me.NorthwindDataSet.Order_Subtotals_Day_New, TextBoxFind.Text, TextBoxFind.Text, TextBoxFind.Text, "", StatusComboBox.Text)
                Else
                    If RadioButtonCusNo.Checked = True Then
                        Me.Order_Subtotals_Day_NewTableAdapter.FillBy2Dates(Me.NorthwindDataSet.Order_Subtotals_Day_New, DateTimePickerStart.Text, DateTimePickerEnd.Text)
                    End If
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBoxTicket.Visible = Not GroupBoxTicket.Visible
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub ButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad.Click
        Try
            ' OrderID is read by the form opened next to load that order. With no current row the
            ' exception is swallowed and this form stays open.
            OrderID = OrdersDataGridView.Rows(OrdersDataGridView.CurrentRow.Index).Cells("listOrderID").Value.ToString
            If CheckBoxPurchase.Checked = True Then
                FormPurchase.Show()
            Else
                FormOrders.Show()
            End If
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonDEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDEL.Click
        If CheckBoxPurchase.Checked = True Then
            Try
                ' The grids are rebound to the purchase sources first, so the listOrderID read
                ' next comes from the purchase list.
                OrdersDataGridView.DataSource = Purchase_Subtotals_Day_NewBindingSource
                DataGridView2.DataSource = Purchase_Subtotals_Day_New_paymodeBindingSource
                OrderID = OrdersDataGridView.Rows(OrdersDataGridView.CurrentRow.Index).Cells("listOrderID").Value.ToString
                PurchaseTableAdapter.DeleteQueryFromOid(OrderID)
            Catch ex As Exception

            End Try
        Else
            Try
                OrdersDataGridView.DataSource = OrderSubtotalsDayNewBindingSource
                DataGridView2.DataSource = OrderSubtotalsDayNewPaymodeBindingSource
                OrderID = OrdersDataGridView.Rows(OrdersDataGridView.CurrentRow.Index).Cells("listOrderID").Value.ToString
                OrdersTableAdapter.DeleteQueryFromOid(OrderID)
                ' Only a sale deletion arms ButtonRebuildID. Deleting a purchase leaves the
                ' invoice numbering alone.
                DEL_OK = True
                Me.ButtonRebuildID.Enabled = 1
            Catch ex As Exception

            End Try
        End If
        ' The lists are refreshed after either branch, even when the delete failed. OrderID is
        ' then reset so no other form picks up the deleted id.
        Chaxun()
        OrderID = Nothing
    End Sub

    ''' <summary>
    ''' Set by the first Timer1 tick after Load. The handlers that query wait for it, because the
    ''' designer and Load change checked boxes and the combo before the rights are applied.
    ''' </summary>
    Dim Loadok As Boolean = False

    ''' <summary>
    ''' The shared re-query: the day report of OrderDFDateTool's date, for sales or purchases. Without
    ''' CheckBoxAdv only invoiced sales are counted (as FormReportMounthF without CheckBoxAll); with it
    ''' ComboBoxOrdersType picks all (0), invoiced (1) or not invoiced (2). CheckBoxFinal keeps to
    ''' closed sales that are not voided.
    ''' </summary>
    Private Sub Chaxun()
        Dim day As Date = OrderDFDateTool.Value.Date
        Dim table As DataTable
        Me.DataGridViewMonth.Visible = False
        If CheckBoxPurchase.Checked = True Then
            Me.Purchase_Subtotals_Day_NewTableAdapter.Fill(Me.NorthwindDataSet.Purchase_Subtotals_Day_New, day, day)
            Me.Purchase_Subtotals_Day_New_paymodeTableAdapter.Fill(Me.NorthwindDataSet.Purchase_Subtotals_Day_New_paymode, day, day)
            Me.NorthwindDataSet.Order_Day_Pay_Model.Clear()
            ' Purchases have no pay split: one empty row blanks the pay totals.
            Me.NorthwindDataSet.Order_Day_Pay_Model.Rows.Add()
            table = Me.NorthwindDataSet.Purchase_Subtotals_Day_New
        Else
            ' Without advanced mode the type is fixed at 1, so only invoiced sales are counted.
            Dim type As Integer = 1
            If CheckBoxAdv.Checked Then type = ComboBoxOrdersType.SelectedIndex
            Me.Order_Subtotals_Day_NewTableAdapter.FillByDay(Me.NorthwindDataSet.Order_Subtotals_Day_New, day, CheckBoxFinal.Checked, type)
            Me.Order_Subtotals_Day_New_paymodeTableAdapter.FillByDay(Me.NorthwindDataSet.Order_Subtotals_Day_New_paymode, day, CheckBoxFinal.Checked, type)
            Me.Order_Day_Pay_ModelTableAdapter.FillByDay(Me.NorthwindDataSet.Order_Day_Pay_Model, day, CheckBoxFinal.Checked, type)
            table = Me.NorthwindDataSet.Order_Subtotals_Day_New
        End If
        ' Compute over no rows returns DBNull, which Money turns into 0.00. With rows (FacturaID
        ' 5, SubTotal 10) and (FacturaID 0, SubTotal 4), this label shows 10.00 and the advanced
        ' label 14.00.
        LabelOrderDateFTotal.Text = Money(table.Compute("SUM(SubTotal)", "FacturaID > 0"))
        LabelOrderDateFTotalTure.Text = ""
        ' The total over every listed row is shown only in advanced mode. Otherwise the label is
        ' left blank.
        If CheckBoxAdv.Checked Then LabelOrderDateFTotalTure.Text = Money(table.Compute("SUM(SubTotal)", ""))
    End Sub

    Private Function Money(ByVal value As Object) As String
        If IsDBNull(value) Then value = 0
        ' FormatNumber gives two decimals, with digit grouping from the regional settings, so
        ' 1234.5 may become "1,234.50".
        Return FormatNumber(value, 2)
    End Function

    ''' <summary>
    ''' One ticket line as FormReportMounthF's PrnDay lays it out: the text padded to 14, the amount
    ''' right-aligned to the line width.
    ''' </summary>
    Private Function PrnLine(ByVal text As String, ByVal amount As Object) As String
        ' With PrnOneLineWords = 42, "Cash" pads to 14 characters and "12.50" is right-aligned in
        ' 28, making a 42-character line. PadRight never cuts, so text longer than 14 characters
        ' pushes the amount out of line.
        Return text.PadRight(14) & Money(amount).PadLeft(My.Settings.PrnOneLineWords - 14) & vbCrLf
    End Function

    ''' <summary>
    ''' Prints the lines between dashed lines, then the total in double width, under the shop's header.
    ''' </summary>
    Private Sub PrnReport(ByVal lines As String, ByVal total As String, ByVal from As Date, ByVal [to] As Date)
        Dim Line As Integer = My.Settings.PrnOneLineWords
        Dim DashedLine As String = "".PadRight(Line, "-")
        Dim Esc As String = Chr(27)
        Dim Str As String = DashedLine & vbCrLf & lines & DashedLine & vbCrLf
        ' The OPOS escapes reset the style, then select double width and bold. Because characters
        ' are twice as wide, the total is padded to half the line: with Line = 42, "Total
        ' 1,234.50" is padded to 21.
        Str = Str & Esc & "|N" & Esc & "|2C" & Esc & "|bC" & ("Total     " & total).PadLeft(Line / 2) & vbCrLf
        ' The same date is passed twice for a single-day report. The month print passes its range.
        FormTicketHead.PrintTicket(Str, from, [to], False)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is stopped first so it fires exactly once. Its only job is to mark the end of
        ' loading and run the first query.
        Timer1.Enabled = False
        Loadok = True
        Chaxun()
    End Sub

    Private Sub ButtonDayF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDayF.Click
        Chaxun()
    End Sub

    Private Sub ComboBoxOrdersType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOrdersType.SelectedIndexChanged
        If Loadok Then Chaxun()
    End Sub

    Private Sub CheckBoxAdv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAdv.CheckedChanged
        If Loadok Then Chaxun()
    End Sub

    Private Sub RadioButtonSale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSale.CheckedChanged
        ' Unchecking also raises this event. Only the newly checked state rebinds the grids and
        ' re-queries.
        If Not (Loadok And RadioButtonSale.Checked) Then Exit Sub
        OrdersDataGridView.DataSource = OrderSubtotalsDayNewBindingSource
        DataGridView2.DataSource = OrderSubtotalsDayNewPaymodeBindingSource
        Orders_ticketDataGridView.DataSource = OrderSubtotalsDayNewOrdersticketBindingSource
        Chaxun()
    End Sub

    Private Sub CheckBoxPurchase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPurchase.CheckedChanged
        If Not (Loadok And CheckBoxPurchase.Checked) Then Exit Sub
        ' The purchase lines table is filled here, on switching, so the lines popup has purchase
        ' data to filter.
        Me.Purchase__ticketTableAdapter.Fill(Me.NorthwindDataSet.Purchase__ticket)
        OrdersDataGridView.DataSource = Purchase_Subtotals_Day_NewBindingSource
        DataGridView2.DataSource = Purchase_Subtotals_Day_New_paymodeBindingSource
        Orders_ticketDataGridView.DataSource = PurchaseSubtotalsDayNew_Purchase_ticketBindingSource
        Chaxun()
    End Sub

    Private Sub CheckBoxRealTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxRealTime.CheckedChanged
        TimerRealTimeCheck.Enabled = CheckBoxRealTime.Checked
    End Sub

    Private Sub TimerRealTimeCheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRealTimeCheck.Tick
        ' Each tick moves the day to now, so the report follows the current date while real-time
        ' mode is on.
        OrderDFDateTool.Value = Now
        Chaxun()
    End Sub

    ''' <summary>
    ''' The month tab: per-day invoiced totals, or totals per day, pay mode and status, over the range.
    ''' The month grid covers the day lists and LabelOrderDateFTotal shows the range's total.
    ''' </summary>
    Private Sub ButtonOrderMonthF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOrderMonthF.Click
        Dim table As DataTable
        ' Either query uses the same date range from the two month pickers. Only the grid's source
        ' and the table summed differ.
        If MonthDetailsRadioButton.Checked Then
            DataGridViewMonth.DataSource = OrderSubtotalsMonthDetailsBindingSource
            Me.Order_Subtotals_Month_DetailsTableAdapter.Fill(Me.NorthwindDataSet.Order_Subtotals_Month_Details, Me.DateTimePickerMonthF.Value.Date, Me.DateTimePickerMonthF_end.Value.Date)
            table = Me.NorthwindDataSet.Order_Subtotals_Month_Details
        Else
            DataGridViewMonth.DataSource = OrderSubtotalsMonthFBindingSource
            Me.Order_Subtotals_Month_FTableAdapter.FillByMonth(Me.NorthwindDataSet.Order_Subtotals_Month_F, Me.DateTimePickerMonthF.Value.Date, Me.DateTimePickerMonthF_end.Value.Date)
            table = Me.NorthwindDataSet.Order_Subtotals_Month_F
        End If
        DataGridViewMonth.Visible = True
        LabelOrderDateFTotal.Text = Money(table.Compute("SUM(Subtotal)", ""))
    End Sub

    Private Sub MonthTotalRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthTotalRadioButton.CheckedChanged, MonthDetailsRadioButton.CheckedChanged
        ' Both radio buttons share this handler. Checking sender.Checked runs the month query once
        ' per switch, for the newly checked one.
        If Loadok And sender.Checked Then ButtonOrderMonthF_Click(sender, e)
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If Not Loadok Then Exit Sub
        If TabControl1.SelectedTab Is TabPageMonth Then
            ButtonOrderMonthF_Click(sender, e)
        ElseIf TabControl1.SelectedTab Is TabPageDay Then
            Chaxun()
        Else
            ' Any other tab hides the month grid so the day list shows through again.
            DataGridViewMonth.Visible = False
        End If
    End Sub

    Private Sub TabPageMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPageMonth.Click, TabPageMonth.GotFocus
        ' Nothing to do: the month query runs when the tab is selected.
    End Sub

    ''' <summary>
    ''' Prints the day report: one line per pay mode and status, with CheckBoxDayDetails one line per
    ''' order, then the total of the listed orders.
    ''' </summary>
    Private Sub ButtonPrintDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintDay.Click, ButtonPrint.Click
        Dim lines As String = ""
        ' One printed line per row of DataGridView2, the pay-mode and status split: its pay mode
        ' and status, then its subtotal.
        For Each row As DataGridViewRow In DataGridView2.Rows
            lines = lines & PrnLine(row.Cells("PayModeBB").Value.ToString & " " & row.Cells("StatusBB").Value.ToString, row.Cells("SubtotalBB").Value)
        Next
        If CheckBoxDayDetails.Checked Then
            For Each row As DataGridViewRow In OrdersDataGridView.Rows
                ' A row with an invoice number prints as "Fac" and that number. Any other row
                ' prints as "Alb" and its AlbaranID.
                If Val(row.Cells("FacturaIDAA").Value.ToString) > 0 Then
                    lines = lines & PrnLine("Fac " & row.Cells("FacturaIDAA").Value.ToString, row.Cells("SubtotalAA").Value)
                Else
                    lines = lines & PrnLine("Alb " & row.Cells("AlbaranID").Value.ToString, row.Cells("SubtotalAA").Value)
                End If
            Next
        End If
        ' The grid's source must be a BindingSource over a DataView. Its Table is the whole table
        ' behind the list, so the printed total sums every row of the table.
        Dim table As DataTable = CType(CType(OrdersDataGridView.DataSource, BindingSource).List, DataView).Table
        PrnReport(lines, Money(table.Compute("SUM(SubTotal)", "")), OrderDFDateTool.Value.Date, OrderDFDateTool.Value.Date)
    End Sub

    ''' <summary>
    ''' Prints the month grid as FormReportMounthF does: the date and the amount of each row.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim lines As String = ""
        For Each row As DataGridViewRow In DataGridViewMonth.Rows
            ' Each row prints its date as d/M/yyyy and its subtotal. The total is the already
            ' formatted text in LabelOrderDateFTotal, set by the last month or day query.
            lines = lines & PrnLine(CDate(row.Cells("OrderDateDataGridViewTextBoxColumn").Value).ToString("d/M/yyyy"), row.Cells("SubtotalDataGridViewTextBoxColumn").Value)
        Next
        PrnReport(lines, LabelOrderDateFTotal.Text, DateTimePickerMonthF.Value.Date, DateTimePickerMonthF_end.Value.Date)
    End Sub

    ''' <summary>
    ''' The other tab's search by the two dates and the status ("所有" for every status).
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.DataGridViewMonth.Visible = False
        ' An empty status is treated like the every-status choice and runs the query by dates
        ' alone.
        If StatusComboBox.Text = "所有" Or StatusComboBox.Text = "" Then
            Me.Order_Subtotals_Day_NewTableAdapter.FillBy2Dates(Me.NorthwindDataSet.Order_Subtotals_Day_New, DateTimePickerStart.Value.Date, DateTimePickerEnd.Value.Date)
        Else
            Me.Order_Subtotals_Day_NewTableAdapter.FillBy2DateStatus(Me.NorthwindDataSet.Order_Subtotals_Day_New, DateTimePickerStart.Value.Date, DateTimePickerEnd.Value.Date, StatusComboBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides the day's sales ranking by category.
    ''' </summary>
    Private Sub ButtonCate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCate.Click
        GroupBox1.Visible = Not GroupBox1.Visible
        If GroupBox1.Visible Then
            ' The ranking is loaded only when the box becomes visible, for the single day in
            ' OrderDFDateTool. It is brought to front because it overlaps the grids.
            Me.Order_Top_ProductsTableAdapter.Fill(Me.NorthwindDataSet.Order_Top_Products, OrderDFDateTool.Value.Date, OrderDFDateTool.Value.Date)
            GroupBox1.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the sale whose invoice number is in TextBoxFacNO; ButtonRebuildID can then close the gap.
    ''' </summary>
    Private Sub ButtonDelNoFac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelNoFac.Click
        Try
            ' The orders table is reloaded first so the search sees the current database.
            Me.OrdersTableAdapter.Fill(Me.NorthwindDataSet.Orders)
            ' A non-numeric invoice number makes CInt throw, which is caught before any delete. A
            ' number of zero or below matches nothing because of FacturaID > 0, and every row
            ' sharing the number is deleted.
            For Each row As DataRow In Me.NorthwindDataSet.Orders.Select("FacturaID > 0 AND FacturaID = " & CInt(TextBoxFacNO.Text))
                OrdersTableAdapter.DeleteQueryFromOid(row("OrderID"))
                DEL_OK = True
                Me.ButtonRebuildID.Enabled = 1
            Next
        Catch ex As Exception

        End Try
        ' Runs even when nothing was deleted, so the day list is refreshed either way.
        Chaxun()
    End Sub

    ''' <summary>
    ''' After a sale was deleted, renumbers the invoices in their order from the lowest number up, so
    ''' the numbering has no gap.
    ''' </summary>
    Private Sub ButtonRebuildID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRebuildID.Click
        If DEL_OK Then
            Me.OrdersTableAdapter.Fill(Me.NorthwindDataSet.Orders)
            ' Only invoiced sales are taken, sorted by invoice number. The lowest keeps its number
            ' and becomes the base.
            Dim rows() As DataRow = Me.NorthwindDataSet.Orders.Select("FacturaID > 0", "FacturaID")
            For n As Integer = 1 To rows.Length - 1
                ' Each later row gets base + n. For invoices 3, 4, 6, 7 after deleting 5, the rows
                ' become 3, 4, 5, 6. With fewer than two rows the loop does not run.
                rows(n)("FacturaID") = rows(0)("FacturaID") + n
            Next
            ' Update writes back the rows changed above.
            Me.OrdersTableAdapter.Update(Me.NorthwindDataSet.Orders)
        End If
        ' The flag and button are cleared even when DEL_OK was false. A new sale deletion is
        ' needed to arm the button again.
        DEL_OK = False
        Me.ButtonRebuildID.Enabled = False
        Chaxun()
    End Sub

    Private Sub OPOSPOSPrinter1_OutputCompleteEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxOposPOSPrinter_1_9_Lib._IOPOSPOSPrinterEvents_OutputCompleteEventEvent) Handles OPOSPOSPrinter1.OutputCompleteEvent
    End Sub
End Class
