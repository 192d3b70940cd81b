Public Class FormConfigUsers

    Private Sub FormConfigUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ConfigTableAdapter.Fill(Me.NorthwindDataSet.Config)
    End Sub

    Private Sub ConfigBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigBindingNavigatorSaveItem.Click
        ' Mono doesn't implement Validate: a box ticked in the grid is written to its row by ending the edit.
        ConfigDataGridView.EndEdit()
        Me.Validate()
        Me.ConfigBindingSource.EndEdit()
        Me.ConfigTableAdapter.Update(Me.NorthwindDataSet.Config)
    End Sub
End Class
