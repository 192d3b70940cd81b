''' <summary>
''' The product list. FormOrders ("Orders") and FormPurchase ("Purchase") set Orders_Format and hide
''' themselves to pick a product here; FormFamily filters the list by supplier or category.
''' </summary>
Public Class FormProduct
    Public Orders_Format As String
    Public SupplierID_find As Object
    Public CatalogoID_find As Object
    ' Written by DialogUpdate's buttons ("Update", "AllUpdate", "AllStone").
    Public DialogResult1 As String

    Private Sub FormProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProductsTableAdapter.Fill(Me.NorthwindDataSet.Products)
    End Sub

    ' FormFamily sets SupplierID_find or CatalogoID_find and starts one of these timers.
    Private Sub TimerCustomer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCustomer.Tick
        TimerCustomer.Enabled = False
        Me.Show()
        ProductsBindingSource.Filter = "SupplierID = '" & Replace("" & SupplierID_find, "'", "''") & "'"
    End Sub

    Private Sub TimerCatalogo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCatalogo.Tick
        TimerCatalogo.Enabled = False
        Me.Show()
        ProductsBindingSource.Filter = "CategoryID = " & Val("" & CatalogoID_find)
    End Sub

    ' Enter searches the code, barcode or number containing the text, else the names.
    Private Sub TextBoxFind_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxFind.KeyUp
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim FindT As String = "%" & TextBoxFind.Text & "%"
        ProductsBindingSource.Filter = Nothing
        If Me.ProductsTableAdapter.FillLikePid(Me.NorthwindDataSet.Products, FindT, FindT, FindT) = 0 Then
            Me.ProductsTableAdapter.FillByName(Me.NorthwindDataSet.Products, FindT, FindT)
        End If
        ProductsDataGridView.Focus()
    End Sub

    Private Sub ButtonFamily_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFamily.Click
        FormFamily.Show()
    End Sub

    Private Sub ProductsDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsDataGridView.CellDoubleClick
        ButtonSelect.PerformClick()
    End Sub

    Private Sub ProductsDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProductsDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            ButtonSelect.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Hands the current product's code to the form that asked for it; its timer puts the product in
    ''' the line Rowid_from_nemu (or a new line) and shows that form again.
    ''' </summary>
    Private Sub ButtonSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelect.Click
        If ProductsBindingSource.Current Is Nothing Then Exit Sub
        Dim code As String = "" & ProductsBindingSource.Current("UserCode")
        Select Case Orders_Format
            Case "Orders"
                FormOrders.id_from_nemu = code
                FormOrders.Rowid_from_nemu = LineFor(FormOrders.Order_DetailsDataGridView)
                FormOrders.Timer2.Enabled = True
            Case "Purchase"
                FormPurchase.id_from_nemu = code
                FormPurchase.Rowid_from_nemu = LineFor(FormPurchase.Order_DetailsDataGridView)
                FormPurchase.TimerSelectProduct.Enabled = True
            Case Else
                Exit Sub
        End Select
        Me.Close()
    End Sub

    ' The caller's current line while it holds no product yet (a code typed but not found), else -1: a new line.
    Private Function LineFor(ByVal g As DataGridView) As Integer
        If g.CurrentRow IsNot Nothing AndAlso "" & g.CurrentRow.Cells("ProductID").Value = "" Then Return g.CurrentRow.Index
        Return -1
    End Function

    ' The form that hid itself to pick comes back, picked or not.
    Private Sub FormProduct_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Select Case Orders_Format
            Case "Orders"
                FormOrders.Show()
            Case "Purchase"
                FormPurchase.Show()
        End Select
    End Sub
End Class
