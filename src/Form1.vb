Public Class Form1

    Private Sub PurchaseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the grid's pending cell edit to the row first, otherwise
        ' Update misses it.
        Me.Validate()
        Me.PurchaseBindingSource.EndEdit()
        Me.PurchaseTableAdapter.Update(Me.NorthwindDataSet.Purchase)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Purchase_DetailsTableAdapter.Fill(Me.NorthwindDataSet.Purchase_Details)
        Me.PurchaseTableAdapter.Fill(Me.NorthwindDataSet.Purchase)

    End Sub
End Class
