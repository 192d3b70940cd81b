''' <summary>
''' Each button except Cancel stores a distinct choice string in FormProduct.DialogResult1 and
''' closes the dialog.
''' </summary>
Public Class DialogUpdate

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The choice is stored before Close, so it is already set when the form closes.
        FormProduct.DialogResult1 = "Update"
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel writes nothing, so FormProduct.DialogResult1 keeps its earlier value.
        Me.Close()
    End Sub

    Private Sub ButtonAllUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAllUpdate.Click
        FormProduct.DialogResult1 = "AllUpdate"
        Me.Close()
    End Sub

    Private Sub ButtonAllStone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAllStone.Click
        FormProduct.DialogResult1 = "AllStone"
        Me.Close()
    End Sub
End Class
