''' <summary>
''' The purchase list (进货记录): every Purchase, the chosen one opened in FormPurchase, which reads
''' OrderID from this form's default instance.
''' </summary>
Public Class FormPurchaseList
    ''' <summary>
    ''' The chosen purchase's ID, read by FormPurchase's Load. Nothing until a purchase is chosen.
    ''' </summary>
    Public OrderID As String = Nothing

    Private Sub FormPurchaseList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PurchaseTableAdapter.Fill(Me.NorthwindDataSet.Purchase)
    End Sub

    ''' <summary>
    ''' FormPurchase's Load reads OrderID while this form is still open; closing it then clears
    ''' OrderID for the next new purchase.
    ''' </summary>
    Private Sub ButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad.Click, PurchaseDataGridView.CellMouseDoubleClick
        If PurchaseBindingSource.Current Is Nothing Then Exit Sub
        OrderID = CType(PurchaseBindingSource.Current, DataRowView)("OrderID").ToString
        FormPurchase.Show()
        Me.Close()
    End Sub
End Class
