''' <summary>
''' The invoiced orders (发票): the orders that have a FacturaID.
''' </summary>
Public Class FormOrdersFactura

    Private Sub FormOrdersFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Order_Subtotals_Day_FTableAdapter.Fill(Me.NorthwindDataSet.Order_Subtotals_Day_F)
    End Sub
End Class
