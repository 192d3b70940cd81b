''' <summary>
''' Fills the Vouchers table on load and writes the grid's edits back to the database when save is
''' clicked.
''' </summary>
Public Class FormVouchers

    Private Sub FormVouchers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VouchersTableAdapter.Fill(Me.NorthwindDataSet.Vouchers)
    End Sub

    Private Sub VouchersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VouchersBindingNavigatorSaveItem.Click
        VouchersDataGridView.EndEdit()
        Me.Validate()
        ' Ends the current row's pending edit so the change is in the table when Update runs.
        Me.VouchersBindingSource.EndEdit()
        Me.VouchersTableAdapter.Update(Me.NorthwindDataSet.Vouchers)
    End Sub
End Class
