''' <summary>
''' Fills the dataset's category and customer tables, selects each combo box's first item, and
''' passes the chosen category or customer ID to FormProduct, switching on that form's matching
''' timer. Each button stores the ID before enabling the timer.
''' </summary>
Public Class FormFamily


    Private Sub FormFamily_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables are filled before the selections below, since an empty box has no index 0 to
        ' select.
        Me.CategoriesTableAdapter.Fill(Me.NorthwindDataSet.Categories)
        Me.CustomersTableAdapter.Fill(Me.NorthwindDataSet.Customers)
        ' Mono shows each box's first item without selecting it (SelectedValue Nothing): the item shown is the one chosen.
        If ComboBoxCatalogo.Items.Count > 0 Then ComboBoxCatalogo.SelectedIndex = 0
        If ComboBoxCustomer.Items.Count > 0 Then ComboBoxCustomer.SelectedIndex = 0

    End Sub

    Private Sub ButtonFindSuplier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFindSuplier.Click
        ' SelectedValue holds the customer key, or Nothing if the box is empty.
        FormProduct.SupplierID_find = ComboBoxCustomer.SelectedValue
        FormProduct.TimerCustomer.Enabled = True

    End Sub

    Private Sub ButtonCatalogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCatalogo.Click
        ' FormProduct is reached through its Visual Basic default instance.
        FormProduct.CatalogoID_find = ComboBoxCatalogo.SelectedValue
        FormProduct.TimerCatalogo.Enabled = True
    End Sub
End Class
