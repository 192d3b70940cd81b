''' <summary>
''' Stock alarm / purchase plan: the products whose stock is at or under their reorder level.
''' </summary>
Public Class FormStockPlan

    Private Sub FormStockPlan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProductsTableAdapter.Fill(Me.NorthwindDataSet.Products)
        ' A product without a reorder level is never listed.
        ProductsBindingSource.Filter = "UnitsInStock <= ReorderLevel"
    End Sub
End Class
