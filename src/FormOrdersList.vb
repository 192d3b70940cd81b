''' <summary>
''' The order list of 历史纪录补单: today's sales on opening, other dates and statuses through
''' FormSelectDate (which fills this form's table), and the chosen order opened in FormOrders, which
''' reads OrderID from this form's default instance.
''' </summary>
Public Class FormOrdersList
    ''' <summary>
    ''' The chosen order's ID, read by FormOrders' Load. Nothing until an order is chosen.
    ''' </summary>
    Public OrderID As String = Nothing

    Private Sub FormOrdersList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Order_Subtotals_Day_NewTableAdapter.FillBy2Dates(Me.NorthwindDataSet.Order_Subtotals_Day_New, Today, Today)
    End Sub

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        FormSelectDate.ShowDialog()
    End Sub

    ''' <summary>
    ''' FormOrders' Load reads OrderID while this form is still open; closing it then clears OrderID
    ''' for the next new order.
    ''' </summary>
    Private Sub ButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad.Click, OrdersDataGridView.CellMouseDoubleClick
        If OrderSubtotalsDayNewBindingSource.Current Is Nothing Then Exit Sub
        OrderID = CType(OrderSubtotalsDayNewBindingSource.Current, DataRowView)("OrderID").ToString
        FormOrders.ShowChosen()
        Me.Close()
    End Sub
End Class
