''' <summary>
''' Refills the order-subtotal table on FormOrdersList using the chosen status, the two date pickers
''' and an optional customer number, then closes the dialog.
''' </summary>
Public Class FormSelectDate
    Private Sub ButtonOrderMonthF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOrderMonthF.Click
        Try
            Dim Status As String
            Status = StatusComboBox.Text

            ' The all-statuses choice filters by the two dates only, so the status and
            ' customer-number boxes are ignored.
            If Status = "所有" Then
                FormOrdersList.Order_Subtotals_Day_NewTableAdapter.FillBy2Dates(FormOrdersList.NorthwindDataSet.Order_Subtotals_Day_New, DateTimePickerMonthF.Value, DateTimePickerMonthF_end.Value)
            Else
                ' An empty TextBoxFind picks the status-only query, which ignores both date
                ' pickers; a customer number keeps that customer's orders between the two dates.
                If TextBoxFind.Text = "" Then
                    FormOrdersList.Order_Subtotals_Day_NewTableAdapter.FillByStatus(FormOrdersList.NorthwindDataSet.Order_Subtotals_Day_New, Status)
                Else
                    FormOrdersList.Order_Subtotals_Day_NewTableAdapter.FillBy2DateStatus(FormOrdersList.NorthwindDataSet.Order_Subtotals_Day_New, DateTimePickerMonthF.Value, DateTimePickerMonthF_end.Value, Status, TextBoxFind.Text)
                End If
            End If
            ' Reached only when the fill succeeds, so an exception leaves this dialog open.
            Me.Close()


        Catch ex As Exception
            ' A failed fill shows only its message, and the user can try again.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
