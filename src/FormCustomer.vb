''' <summary>
''' The customer list (Customers_sale True) or the supplier list (False). Both live in the Customers
''' table: a row's Order column is True for a customer (the sales side, as the Orders table and
''' ConsumerOnOrder) and False for a supplier; a row without it counts as a customer.
''' </summary>
Public Class FormCustomer

    Private Sub FormCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.Fill(Me.NorthwindDataSet.Customers)
        ' New rows start as the seeded ones do: no discount (factor 1) and nothing bought or
        ' sold; the sale and purchase screens can't load a customer whose totals or discount are empty.
        Me.NorthwindDataSet.Customers.DiscountColumn.DefaultValue = 1
        Me.NorthwindDataSet.Customers.ConsumerOnOrderColumn.DefaultValue = 0
        Me.NorthwindDataSet.Customers.ConsumerOnPurchaseColumn.DefaultValue = 0
        ' A line without its code stays in the list (Mono's grid throws on leaving it, raising no DataError); saving refuses it.
        Me.NorthwindDataSet.Customers.CustomerIDColumn.AllowDBNull = True
        ButtonSave.Enabled = Authority_EditCustomer
        ButtonAdd.Enabled = Authority_EditCustomer
        CustomersDataGridView.ReadOnly = Not Authority_EditCustomer
    End Sub

    ''' <summary>
    ''' The one window serves both sides: each opening shows the side Customers_sale asks for, with its
    ''' title; new rows belong to it.
    ''' </summary>
    Public Shadows Sub Show()
        Me.NorthwindDataSet.Customers.OrderColumn.DefaultValue = Customers_sale
        If Customers_sale Then
            CustomersBindingSource.Filter = "[Order] = True OR [Order] IS NULL"
            Me.Text = "客户列表"
        Else
            CustomersBindingSource.Filter = "[Order] = False"
            Me.Text = "供应商"
        End If
        MyBase.Show()
    End Sub

    ' A new line to type in; the grid has no new-row line of its own (Mono's adds blank rows).
    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        ' Mono leaves the position where it was: the new line is made the current one.
        CustomersBindingSource.Position = CustomersBindingSource.IndexOf(CustomersBindingSource.AddNew())
        CustomersDataGridView.Focus()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Try
            Me.Validate()
            Me.CustomersBindingSource.EndEdit()
            If Me.NorthwindDataSet.Customers.Select("CustomerID IS NULL OR CustomerID = ''").Length > 0 Then
                MsgBox("编号不能为空。")
                Exit Sub
            End If
            Me.CustomersTableAdapter.Update(Me.NorthwindDataSet.Customers)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The chosen customer goes to the open sale, the chosen supplier to the open purchase: their
    ''' TimerFindCustomer loads it from CustomerIDTextBox.
    ''' </summary>
    Private Sub ButtonSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelect.Click
        If CustomersBindingSource.Current Is Nothing Then Exit Sub
        Dim id As String = CustomersBindingSource.Current("CustomerID").ToString
        If Customers_sale Then
            If Application.OpenForms("FormOrders") Is Nothing Then Exit Sub
            FormOrders.CustomerIDTextBox.Text = id
            FormOrders.TimerFindCustomer.Enabled = True
        Else
            If Application.OpenForms("FormPurchase") Is Nothing Then Exit Sub
            FormPurchase.CustomerIDTextBox.Text = id
            FormPurchase.TimerFindCustomer.Enabled = True
        End If
        Me.Close()
    End Sub
End Class
