''' <summary>
''' A Windows form for viewing and editing the Products table. On load it fills the Customers,
''' Categories and Products tables of NorthwindDataSet. Products are reloaded through either Fill or
''' FillByDto depending on CheckBoxAll, both after a save and when the box is toggled. Pressing
''' Enter in ComboBoxFind builds a search pattern from the typed text and the mode chosen in
''' ComboBoxSQL.
''' </summary>
Public Class FormDto

    Private Sub FormDto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.CustomersTableAdapter.Fill(Me.NorthwindDataSet.Customers)
        '加载类别
        Me.CategoriesTableAdapter.Fill(Me.NorthwindDataSet.Categories)
        '只显示折扣不为0的
        Try
            ' Only this fill is wrapped in Try, so its errors appear in a message box. Errors from
            ' the Customers and Categories fills are not caught here.
            Me.ProductsTableAdapter.FillByDto(Me.NorthwindDataSet.Products)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBoxFind_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxFind.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Empty input reloads the FillByDto set and jumps past the pattern building.
            If ComboBoxFind.Text = "" Then Me.ProductsTableAdapter.FillByDto(Me.NorthwindDataSet.Products) : GoTo xy
            '以下4句话空白时出错
            Dim str As String = ComboBoxFind.Text
            Dim sst As String = Me.ComboBoxSQL.Text
            ' These build SQL LIKE wildcards. For example, "ab" becomes "%ab%", "%ab" or "ab%".
            ' Any other mode text leaves str as the raw input.
            If sst = "查询[模糊]" Then
                str = "%" & ComboBoxFind.Text & "%"
            ElseIf sst = "查询[后端]" Then
                str = "%" & ComboBoxFind.Text
            ElseIf sst = "查询[前端]" Then
                str = ComboBoxFind.Text & "%"
            ElseIf sst = "查询[精确]" Then
                str = ComboBoxFind.Text
            End If
            '查询
            If Me.RadioButtonNO.Checked Then
                ' The same pattern fills all three parameters.
                Me.ProductsTableAdapter.FillLikePid(Me.NorthwindDataSet.Products, str, str, str)
            ElseIf Me.RadioButtonName.Checked Then
                Me.ProductsTableAdapter.FillByName(Me.NorthwindDataSet.Products, str, str)
            End If
xy:
            Me.ComboBoxFind.DataSource = Nothing
            Me.ProductsDataGridView.Focus()
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            Me.ComboBoxFind.DataSource = Nothing
            Me.ProductsDataGridView.Focus()
        End If
    End Sub

    '保存
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSavee.Click
        ' When Authority_EditProduct is false, the handler exits without saving.
        If Not Authority_EditProduct Then Exit Sub
        Try
            ' Validate, EndEdit and then Update must run in this order, so pending grid edits
            ' reach the DataTable before they are written back.
            Me.Validate()
            Me.ProductsBindingSource.EndEdit()
            Me.ProductsTableAdapter.Update(Me.NorthwindDataSet.Products)
            '显示
            Try
                ' Reload errors are swallowed here, so only errors from the save itself are shown.
                If Me.CheckBoxAll.Checked Then '显示全部记录
                    Me.ProductsTableAdapter.Fill(Me.NorthwindDataSet.Products)
                Else '只显示折扣不为0的
                    Me.ProductsTableAdapter.FillByDto(Me.NorthwindDataSet.Products)
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CheckBoxAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAll.CheckedChanged
        Try
            If CheckBoxAll.Checked Then
                Me.ProductsTableAdapter.Fill(Me.NorthwindDataSet.Products) '显示全部记录
            Else
                Me.ProductsTableAdapter.FillByDto(Me.NorthwindDataSet.Products) '只显示折扣不为0的
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
