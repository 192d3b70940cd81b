' Drives a purchase-order form that loads one order with its detail lines, or starts a new one,
' and saves both back to the database when the form closes. Load picks the order ID from one of
' three sources in priority order, fills the order table, then the detail table, then totals via
' Orders_Ptotal. SaveTwo commits pending grid edits and sends order changes before detail changes
' through table adapters. It works on change copies and accepts changes on the data set only after
' a full success. The FormPurchaseToolStripMenuItem on FormMainMenu is shown while the form is
' open and hidden when it closes.
Partial Public Class FormPurchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raised by the OPOS printer control after queued output finishes, so the message appears only
    ''' once printing has completed.
    ''' </summary>
    Private Sub OPOSPOSPrinter1_OutputCompleteEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxOposPOSPrinter_1_9_Lib._IOPOSPOSPrinterEvents_OutputCompleteEventEvent) Handles OPOSPOSPrinter1.OutputCompleteEvent
        MsgBox("Complete printing", MsgBoxStyle.Information)
    End Sub

    Private Sub FormPurchase_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saving happens before the menu item is hidden, so a failed save still shows its message
        ' while the form is closing.
        SaveTwo()
        FormMainMenu.FormPurchaseToolStripMenuItem.Visible = False
    End Sub

    Private Sub FormPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormMainMenu.FormPurchaseToolStripMenuItem.Visible = True

        Panel1.Visible = False
        BindingNavigator1.Visible = False
        PurchaseBindingNavigator.Visible = False


        PanelPay.Visible = False

        ComboBoxDiscunt.SelectedIndex = 0
        Customers_sale = False

        ' The numeric Purchasing_customer_id is used as a Boolean, so any nonzero value wins over
        ' the IDs held by FormPurchaseList and FormReportNew.
        If Purchasing_customer_id Then
            LoadOrderID = Purchasing_customer_id
        ElseIf FormPurchaseList.OrderID <> Nothing Then
            LoadOrderID = FormPurchaseList.OrderID
        ElseIf FormReportNew.OrderID <> Nothing Then
            LoadOrderID = FormReportNew.OrderID
        End If
        ' Cleared after use so the next opening of the form does not reload the same order from
        ' this source.
        Purchasing_customer_id = Nothing
        If LoadOrderID <> Nothing Then
            Me.PurchaseTableAdapter.FillByOrderID(Me.NorthwindDataSet.Purchase, LoadOrderID)
            If TextBoxEmploye.Text = "" Then TextBoxEmploye.Text = EmployeName
            Orders_Ptotal()
        Else
            ' A new order is started by clicking the navigator's add button, which adds a row to
            ' PurchaseBindingSource that the following lines fill with defaults.
            Me.PurchaseTableAdapter.Fill(Me.NorthwindDataSet.Purchase)
            Me.BindingNavigatorAddNewItem.PerformClick()
            Me.CustomerIDTextBox.Text = "2"
            Me.OrderDateTextBox.Text = Today
            DateTimePickerRequiredDate.Value = Now
            TextBoxEmploye.Text = EmployeName
            If My.Settings.MultiUser Then
                ' In multi-user mode the new order is passed to Save_Orders straight away.
                Save_Orders()
            End If
        End If

        Try
        Catch ex As Exception

        End Try

        Try
            ' The comparison converts the order ID text to a number; if the text cannot be
            ' converted, the Catch shows the same message and closes the form.
            If My.Settings.IamSuke And OrderIDTextBox.Text > 100 Then
                MsgBox("演示版过期，如果您对本系统满意。请向经销商注册.")
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox("演示版过期，如果您对本系统满意。请向经销商注册.")
            Me.Close()
        End Try


        ' The full detail table is filled after the order so the grid can show the lines of the
        ' loaded order.
        Me.Purchase_DetailsTableAdapter.Fill(Me.NorthwindDataSet.Purchase_Details)

        Me.Text = Me.Text & " [" & StatusComboBox.Text & "]"
        ' At status index 2 the order is made read-only by disabling the title, function and grid
        ' areas, and Button10 is shown.
        If StatusComboBox.SelectedIndex = 2 Then
            PanelTitle.Enabled = False
            PanelFuncion.Enabled = False
            Order_DetailsDataGridView.Enabled = False
            Button10.Visible = True
        End If
        ' Loadok is set only after both tables are filled, just before the final totals are
        ' computed.
        Loadok = True
        Orders_Ptotal()

    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.ProductsTableAdapter.FillByPID(Me.NorthwindDataSet.Products, Me.PIDTextBox.Text, Me.PIDTextBox.Text)
    End Sub

    Private Sub SaveTwo()
        Try
            ' Rows(0) throws when the grid has no rows, and the Catch then exits without saving.
            If Not Me.Order_DetailsDataGridView.Rows(0).Cells("ProductName_Orders").Value Is Nothing Then
                ' A filled order is not saved while ButtonClose is disabled and the pay panel is
                ' hidden.
                If ButtonClose.Enabled = False And PanelPay.Visible = False Then Exit Sub
            Else
                ' An order with no product on its first line is saved only in multi-user mode, and
                ' is first marked with status index 4.
                If My.Settings.MultiUser Then
                    DelTextBox.Text = 1 '标记一个零明细是要删除的标记项目
                    FinalTextBox.Text = "1" '针对客户的
                    StatusComboBox.SelectedIndex = 4
                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' Validate pushes the value in the active editor into its binding before EndEdit commits
        ' the current rows.
        Me.Validate()
        Me.PurchaseBindingSource.EndEdit()
        Try
            Me.PurchaseDetailsBindingSource.EndEdit()

        Catch ex As Exception
            ' A detail row that fails to commit is rolled back so that it does not block saving
            ' the order.
            Me.PurchaseDetailsBindingSource.CancelEdit()

        End Try

        ' GetChanges returns Nothing when a table has no rows in that state, which is why each
        ' copy is checked before Update and Dispose.
        Dim changesD As NorthwindDataSet.PurchaseDataTable = CType(Me.NorthwindDataSet.Purchase.GetChanges(DataRowState.Deleted), NorthwindDataSet.PurchaseDataTable)
        Dim changesA As NorthwindDataSet.PurchaseDataTable = CType(Me.NorthwindDataSet.Purchase.GetChanges(DataRowState.Added), NorthwindDataSet.PurchaseDataTable)
        Dim changesM As NorthwindDataSet.PurchaseDataTable = CType(Me.NorthwindDataSet.Purchase.GetChanges(DataRowState.Modified), NorthwindDataSet.PurchaseDataTable)

        Dim changesDDDetails As NorthwindDataSet.Purchase_DetailsDataTable = CType(Me.NorthwindDataSet.Purchase_Details.GetChanges(DataRowState.Deleted), NorthwindDataSet.Purchase_DetailsDataTable)
        Dim changesADDetails As NorthwindDataSet.Purchase_DetailsDataTable = CType(Me.NorthwindDataSet.Purchase_Details.GetChanges(DataRowState.Added), NorthwindDataSet.Purchase_DetailsDataTable)
        Dim changesMDDetails As NorthwindDataSet.Purchase_DetailsDataTable = CType(Me.NorthwindDataSet.Purchase_Details.GetChanges(DataRowState.Modified), NorthwindDataSet.Purchase_DetailsDataTable)
        Try

            If (Not (changesD) Is Nothing) Then
                ' Order rows are sent before detail rows, so a newly inserted order exists before
                ' its lines are added.
                Me.PurchaseTableAdapter.Update(changesD)
            End If
            If (Not (changesA) Is Nothing) Then
                Me.PurchaseTableAdapter.Update(changesA)
            End If
            If (Not (changesM) Is Nothing) Then
                Me.PurchaseTableAdapter.Update(changesM)
            End If

            Try

                If (Not (changesDDDetails) Is Nothing) Then
                    Me.Purchase_DetailsTableAdapter.Update(changesDDDetails)
                End If
                If (Not (changesADDetails) Is Nothing) Then
                    Me.Purchase_DetailsTableAdapter.Update(changesADDetails)
                End If
                If (Not (changesMDDetails) Is Nothing) Then
                    Me.Purchase_DetailsTableAdapter.Update(changesMDDetails)
                End If
            Catch ex As Exception
                MsgBox("Update failed [Purchase_Details]更新记录失败  " & ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
                ' The lines stay pending for the next save.
                Me.NorthwindDataSet.Purchase.AcceptChanges()
                Exit Sub
            End Try

            ' Updates ran on copies, so the form's own table is marked unchanged here. If an order
            ' update throws, this line is skipped and all changes stay pending.
            Me.NorthwindDataSet.AcceptChanges()
        Catch ex As Exception
            MsgBox("Update failed [Purchase/Purchase_Details]更新记录失败  " & ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
        Finally
            ' The change copies are disposed on every path, including after a failed update.
            If (Not (changesD) Is Nothing) Then
                changesD.Dispose()
            End If
            If (Not (changesA) Is Nothing) Then
                changesA.Dispose()
            End If
            If (Not (changesM) Is Nothing) Then
                changesM.Dispose()
            End If
            If (Not (changesDDDetails) Is Nothing) Then
                changesDDDetails.Dispose()
            End If
            If (Not (changesADDetails) Is Nothing) Then
                changesADDetails.Dispose()
            End If
            If (Not (changesMDDetails) Is Nothing) Then
                changesMDDetails.Dispose()
            End If
        End Try
    End Sub


End Class
