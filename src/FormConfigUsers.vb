Public Class FormConfigUsers

    Private Sub FormConfigUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ConfigTableAdapter.Fill(Me.NorthwindDataSet.Config)
    End Sub

    Private Sub ConfigBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ConfigBindingSource.EndEdit()
        Me.ConfigTableAdapter.Update(Me.NorthwindDataSet.Config)
    End Sub
End Class
