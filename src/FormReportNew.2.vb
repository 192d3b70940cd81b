Partial Public Class FormReportNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PerformClick raises Click only when the button can be selected, so shortcuts for buttons
    ''' hidden or disabled by permissions do nothing.
    ''' </summary>
    Private Sub FormReportNew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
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
        ' This fill sits outside the Try, so a failure here is not caught by the handler below.
        Me.Orders_ticketTableAdapter.Fill(Me.NorthwindDataSet.Orders_ticket)
        Try
            Me.OrderDFDateTool.Value = Now()
            ' Today minus (Day - 1) days is the first of the current month, e.g. on the 17th it
            ' subtracts 16 days. The range then runs from that midnight to the current moment.
            Dim dt0 As DateTime = Today.AddDays(-Today.Day + 1)
            Dim dt1 As DateTime = Now
            DateTimePickerMonthF.Value = dt0
            DateTimePickerMonthF_end.Value = dt1
            LabelOrderDateFTotalTure.Text = ""
            LabelOrderDateFTotal.Text = ""
            If My.Settings.FacturaNoStock Then
                ' When FacturaNoStock is set, the second order type is preselected instead of the
                ' first.
                ComboBoxOrdersType.SelectedIndex = 1
            Else
                ComboBoxOrdersType.SelectedIndex = 0
            End If
            If Authority_ReportHide = False Then
                CheckBoxAdv.Checked = 0
                CheckBoxAdv.Visible = 0
                Me.ButtonRebuildID.Visible = False
                Me.ButtonDEL.Visible = False
                Me.ButtonDelNoFac.Visible = False
                Me.TextBoxFacNO.Visible = False
                Me.Label3.Visible = False
            End If
            ' Without Authority_ReportHide, both tabs go whatever Authority_ReportDay says.
            If Authority_ReportHide = False Then
                ' After the first RemoveAt(1), the next tab shifts into index 1, so these two
                ' calls remove the tabs originally at positions 1 and 2. With fewer than three
                ' tabs this throws, shows "Report Err", and skips the permission checks below.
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
                Timer1.Enabled = 1
            Catch ex As Exception
            End Try
        Catch ex As Exception
            MsgBox("Report Err")
        End Try
    End Sub
    Private Sub OrdersDataGridView_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles OrdersDataGridView.CellMouseDoubleClick
        GroupBoxTicket.Visible = Not GroupBoxTicket.Visible
    End Sub
    Private Sub TextBoxFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFind.TextChanged

    End Sub

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        Me.DataGridViewMonth.Visible = False
        ' An empty search box loads every row. Otherwise the radio buttons pick the filter, and
        ' with neither checked nothing is reloaded.
        If Me.TextBoxFind.Text = "" Then
            Me.Order_Subtotals_Day_NewTableAdapter.Fill(Me.NorthwindDataSet.Order_Subtotals_Day_New)
        Else
            Try
                If RadioButtonNO.Checked = True Then
                    ' The same search text goes into three query parameters, so one box matches
                    ' any of those fields. The status comes from the combo text.
                    Me.Order_Subtotals_Day_NewTableAdapter.FillByAll(Me.NorthwindDataSet.Order_Subtotals_Day_New, TextBoxFind.Text, TextBoxFind.Text, TextBoxFind.Text, "", StatusComboBox.Text)
                Else
                    If RadioButtonCusNo.Checked = True Then
                        ' The pickers' display text is passed, so the date string follows the
                        ' picker format and culture.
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
            ' A missing current row or an empty cell throws here, and the form stays open with no
            ' message.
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
                ' The grids are rebound before the current row is read, so the ID comes from the
                ' current row of the newly bound source.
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
                ' Only a sale deletion sets DEL_OK and enables ButtonRebuildID. A purchase
                ' deletion leaves both unchanged.
                OrdersTableAdapter.DeleteQueryFromOid(OrderID)
                DEL_OK = True
                Me.ButtonRebuildID.Enabled = 1
            Catch ex As Exception

            End Try
        End If
        ' This runs even when the deletion failed, because the exceptions above are swallowed.
        Chaxun()
    End Sub
End Class
