''' <summary>
''' 往来货款管理 / 应收应付: the accounts of customers and suppliers (PayDetailsText_Customers: Project
''' = who, Model = receivable or payable), the entries of the current account below
''' (PayDetails_Customers, by ExpenseIncomeID) and what each account comes to
''' (PayDetails_CustomersTotal, refilled after each save).
''' </summary>
Public Class PayDetailsForm

    Private Sub PayDetailsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PayDetailsText_CustomersTableAdapter.Fill(Me.NorthwindDataSet.PayDetailsText_Customers)
        Me.PayDetails_CustomersTableAdapter.Fill(Me.NorthwindDataSet.PayDetails_Customers)
        Me.PayDetails_CustomersTotalTableAdapter.Fill(Me.NorthwindDataSet.PayDetails_CustomersTotal)
    End Sub

    ''' <summary>
    ''' The entries grid shows the current account's child view, whose new rows take the account's
    ''' ExpenseIncomeID (Mono's BindingSource does not follow a relation of another BindingSource,
    ''' nor raise CurrentChanged for a new account).
    ''' </summary>
    Private Sub PayDetailsText_CustomersBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayDetailsText_CustomersBindingSource.PositionChanged
        If Me.PayDetailsText_CustomersBindingSource.Current Is Nothing Then Exit Sub
        Me.PayDetails_CustomersBindingSource.DataSource = CType(Me.PayDetailsText_CustomersBindingSource.Current, DataRowView).CreateChildView("PayDetailsText_Customers_PayDetails_Customers")
    End Sub

    Private Sub PayDetailsText_CustomersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayDetailsText_CustomersBindingNavigatorSaveItem.Click
        PayDetailsText_CustomersDataGridView.EndEdit()
        PayDetails_CustomersDataGridView.EndEdit()
        Me.Validate()
        Me.PayDetails_CustomersBindingSource.EndEdit()
        Me.PayDetailsText_CustomersBindingSource.EndEdit()
        Me.PayDetailsText_CustomersTableAdapter.Update(Me.NorthwindDataSet.PayDetailsText_Customers)
        Me.PayDetails_CustomersTableAdapter.Update(Me.NorthwindDataSet.PayDetails_Customers)
        Me.PayDetails_CustomersTotalTableAdapter.Fill(Me.NorthwindDataSet.PayDetails_CustomersTotal)
    End Sub
End Class
