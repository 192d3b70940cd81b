''' <summary>
''' The held orders (挂单列表): the open orders of OrderingMain, refilled whenever the form is
''' activated, as FormMain's list is. The chosen order reopens in FormOrders, which reads the
''' module's Ordering_customer_id.
''' </summary>
Public Class FormOrdering

    Private Sub FormOrdering_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, Me.Activated
        Me.OrderingMainTableAdapter.Fill(Me.NorthwindDataSet.OrderingMain)
    End Sub

    Private Sub ButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad.Click, OrderingMainDataGridView.CellMouseDoubleClick
        If OrderingMainBindingSource.Current Is Nothing Then Exit Sub
        Ordering_customer_id = CType(OrderingMainBindingSource.Current, DataRowView)("OrderID")
        FormOrders.ShowChosen()
    End Sub

    ''' <summary>
    ''' Enter opens the current row; it is handled here so the grid does not first move to the next row.
    ''' </summary>
    Private Sub OrderingMainDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OrderingMainDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            ButtonLoad.PerformClick()
        End If
    End Sub
End Class
