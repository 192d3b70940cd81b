''' <summary>
''' Loads the Assembly table into the dataset when the form opens, and on save commits the pending
''' grid cell and binding edits before the table adapter writes the changes back.
''' </summary>
Public Class FormAssembly

    Private Sub FormAssembly_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AssemblyTableAdapter.Fill(Me.NorthwindDataSet._Assembly)
    End Sub

    Private Sub AssemblyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssemblyBindingNavigatorSaveItem.Click
        AssemblyDataGridView.EndEdit()
        Me.Validate()
        Me.AssemblyBindingSource.EndEdit()
        Me.AssemblyTableAdapter.Update(Me.NorthwindDataSet._Assembly)
    End Sub
End Class
