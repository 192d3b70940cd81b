''' <summary>
''' The pay dialog of the simple sales window. FormOrders2 fills the total and the amounts before
''' ShowDialog; OK closes the sale there through PrintAuto.
''' </summary>
Public Class FormPay

    ''' <summary>
    ''' Change is cash + card + other minus the total. Example: total 9.25, cash 20 gives "10.75".
    ''' Text that is not a number leaves the change empty.
    ''' </summary>
    Private Sub TextBoxPay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPay.TextChanged, TextBoxVISA.TextChanged, TextBoxOthers.TextChanged, TextBoxTTOTAL.TextChanged
        Try
            TextBoxChange.Text = FormatNumber000(CDbl(TextBoxPay.Text) + CDbl(TextBoxVISA.Text) + CDbl(TextBoxOthers.Text) - CDbl(TextBoxTTOTAL.Text))
        Catch ex As Exception
            TextBoxChange.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Refused while the amounts do not cover the total. Otherwise the order is marked paid and
    ''' FormOrders2.PrintAuto saves, numbers and prints it and starts the next sale.
    ''' </summary>
    Private Sub ButtonPayOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayOk.Click
        If TextBoxChange.Text = "" OrElse CDbl(TextBoxChange.Text) < 0 Then
            TextBoxPay.Focus()
            TextBoxPay.SelectAll()
            Exit Sub
        End If
        FormOrders2.StatusComboBox.SelectedIndex = 2
        FormOrders2.paid = True
        FormOrders2.PrintAuto()
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
