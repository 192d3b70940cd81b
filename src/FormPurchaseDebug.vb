Public Class FormPurchaseDebug

    Private Sub PurchaseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the grid's pending cell edit to the row first, otherwise
        ' Update misses it.
        PurchaseDataGridView.EndEdit()
        Me.Validate()
        Me.PurchaseBindingSource.EndEdit()
        Me.PurchaseTableAdapter.Update(Me.NorthwindDataSet.Purchase)

    End Sub

    ''' <summary>
    ''' The lower grid shows the Purchase Details table (Mono's BindingSource does not follow the
    ''' Purchase_Purchase Details relation of the designer and would show the purchases twice).
    ''' </summary>
    Private Sub FormPurchaseDebug_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        Purchase_DetailsBindingSource.DataMember = ""
        Purchase_DetailsBindingSource.DataSource = Me.NorthwindDataSet
        Purchase_DetailsBindingSource.DataMember = "Purchase Details"
    End Sub

    ''' <summary>
    ''' Bound again, the grids show the rows that Load filled (Mono's grid misses rows added one by one).
    ''' </summary>
    Private Sub FormPurchaseDebug_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        PurchaseDataGridView.DataSource = Nothing
        PurchaseDataGridView.DataSource = PurchaseBindingSource
        Purchase_DetailsDataGridView.DataSource = Nothing
        Purchase_DetailsDataGridView.DataSource = Purchase_DetailsBindingSource
    End Sub

    Private Sub FormPurchaseDebug_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Purchase_DetailsTableAdapter.Fill(Me.NorthwindDataSet.Purchase_Details)
        Me.PurchaseTableAdapter.Fill(Me.NorthwindDataSet.Purchase)

    End Sub
End Class
