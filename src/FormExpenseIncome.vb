''' <summary>
''' Lists the ExpenseIncome table in a grid and saves edits to the database. Saving first ends the
''' grid's open cell edit, then the binding source's edit, so the adapter's Update sees every
''' change.
''' </summary>
Public Class FormExpenseIncome

    Private Sub FormExpenseIncome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ExpenseIncomeTableAdapter.Fill(Me.NorthwindDataSet.ExpenseIncome)
    End Sub

    Private Sub ExpenseIncomeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpenseIncomeBindingNavigatorSaveItem.Click
        ExpenseIncomeDataGridView.EndEdit()
        Me.Validate()
        Me.ExpenseIncomeBindingSource.EndEdit()
        Me.ExpenseIncomeTableAdapter.Update(Me.NorthwindDataSet.ExpenseIncome)
    End Sub
End Class
