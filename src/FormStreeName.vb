''' <summary>
''' Fills the StreeName table on load and writes the grid's edits back to the database when save is
''' clicked.
''' </summary>
Public Class FormStreeName

    Private Sub FormStreeName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StreeNameTableAdapter.Fill(Me.NorthwindDataSet.StreeName)
    End Sub

    Private Sub StreeNameBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StreeNameBindingNavigatorSaveItem.Click
        ' Commits the cell still being edited so its value reaches the row before saving.
        StreeNameDataGridView.EndEdit()
        Me.Validate()
        Me.StreeNameBindingSource.EndEdit()
        Me.StreeNameTableAdapter.Update(Me.NorthwindDataSet.StreeName)
    End Sub
End Class
