''' <summary>
''' Windows form that loads order subtotals for a date range into a grid, totals them into a label,
''' and prints that grid as a text ticket. On load, the start picker is set to the first of the
''' current month, CheckBoxAll is shown only when Authority_ReportHide is set, and the query runs
''' once. The query reads from one of two table adapters, depending on whether CheckBoxAll is both
''' visible and checked. Toggling the box or pressing F11 reruns the query. Printing (F12 or the
''' button) reads the grid rows and LabelTotal as they currently are, so it reflects the last query
''' run.
''' </summary>
Public Class FormReportMounthF
    Private Sub FormReportMounthF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F11 flips the checkbox even when it is hidden, which fires CheckedChanged and so reruns
        ' the query.
        Select Case e.KeyCode
            Case Keys.F11
                CheckBoxAll.Checked = Not CheckBoxAll.Checked
            Case Keys.F12
                ButtonPrn.PerformClick()
            Case Keys.F10
                ButtonOrderMonthF.PerformClick()
        End Select
    End Sub

    Private Sub FormReportMounthF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DateTimePickerMonthF.Value = Today.Date
        ' Example: on the 17th, AddDays(0 - 17 + 1) moves back 16 days to the 1st of the month.
        DateTimePickerMonthF.Value = Date.Today.AddDays(0 - Date.Today.Day + 1)
        If Authority_ReportHide Then
            CheckBoxAll.Visible = True
            CheckBoxAll.Checked = True
        Else
            CheckBoxAll.Visible = False
            CheckBoxAll.Checked = False
        End If
        ButtonOrderMonthF.PerformClick()
    End Sub
 
    Private Sub ButtonOrderMonthF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOrderMonthF.Click
        ' When the box is hidden, this condition is false, so those users always get the
        ' Order_Subtotals_Month_F data whatever Checked holds.
        If CheckBoxAll.Visible And CheckBoxAll.Checked Then
            DataGridViewMounth.DataSource = Order_Subtotals_MonthBindingSource
            Me.Order_Subtotals_MonthTableAdapter.FillByMonth(Me.NorthwindDataSet.Order_Subtotals_Month, Me.DateTimePickerMonthF.Value.Date, Me.DateTimePickerMonthF_end.Value.Date)
        Else
            DataGridViewMounth.DataSource = OrderSubtotalsMonthFBindingSource
            Me.Order_Subtotals_Month_FTableAdapter.FillByMonth(Me.NorthwindDataSet.Order_Subtotals_Month_F, Me.DateTimePickerMonthF.Value.Date, Me.DateTimePickerMonthF_end.Value.Date)
        End If
        ' The running sum is kept as label text and re-parsed with CDbl on each row before the
        ' formatted value is written back.
        Me.LabelTotal.Text = 0
        Dim curr_row As Integer = 0
        For curr_row = 0 To Me.DataGridViewMounth.RowCount - 1
            ' Price
            Dim current As Double = 0.0
            Try
                Try
                    ' A null or non-numeric subtotal cell fails CDbl and counts as 0, so one bad
                    ' row does not stop the sum.
                    current = CDbl(DataGridViewMounth.Rows(curr_row).Cells("SubtotalDataGridViewTextBoxColumn").Value)
                Catch ex As Exception
                    current = 0.0
                End Try
                Me.LabelTotal.Text = CDbl(Me.LabelTotal.Text) + current


            Catch ex As Exception
            End Try
        Next

        ' Example: a sum of 1234.5 becomes "1,234.50" (group separators depend on the current
        ' culture).
        Me.LabelTotal.Text = FormatNumber_2(Me.LabelTotal.Text)
    End Sub


    Private Sub PrnDay()
        Dim SignificantFigures As Boolean = False

        Try
            ' This sets the value it already holds, so SignificantFigures reaches PrintTicket as
            ' False in every case.
            If CheckBoxAll.Visible And CheckBoxAll.Checked Then SignificantFigures = False


        Catch ex As Exception
        End Try

        Dim strReportHead_bD As String = "Total"

        Dim Page As Boolean = True

        Dim Line As Integer = My.Settings.PrnOneLineWords

        Dim Str As String = ""

        ' Each ticket line ends with CR LF, and the Esc character starts the control sequences
        ' added to the total line.
        Dim Rtn As Object = Chr(13) & Chr(10)
        Dim Esc As Object = Chr(27)

        Dim DashedLine As String = ""
        ' Padding an empty string yields a rule exactly Line characters wide.
        DashedLine = DashedLine.PadRight(Line, "-")
        Dim DoubleDashedLine As String = ""
        DoubleDashedLine = DoubleDashedLine.PadRight(Line, "=")


        Try
            Try
                Dim txt_str As String = "Fecha."
                txt_str = txt_str.PadRight(14, " ")
                Str = Str & txt_str & "Total" & Rtn
                Str = Str & DashedLine & Rtn

                For x = 0 To Me.DataGridViewMounth.RowCount - 1
                    ' A row whose date or subtotal cannot be read is skipped, and the remaining
                    ' rows still print.
                    Try
                        Dim txt_PrnCashPayment As String = Me.DataGridViewMounth.Rows(x).Cells("OrderDateDataGridViewTextBoxColumn").Value.ToString
                        Dim txt_Price As String = FormatNumber_2(CDbl(Me.DataGridViewMounth.Rows(x).Cells("SubtotalDataGridViewTextBoxColumn").Value.ToString))
                        Try
                            ' DateFormat values other than 0, 1 and 2 keep the plain ToString text
                            ' from above.
                            Select Case My.Settings.DateFormat
                                Case 0
                                    txt_PrnCashPayment = Format(Me.DataGridViewMounth.Rows(x).Cells("OrderDateDataGridViewTextBoxColumn").Value, "d/M/yyyy")
                                Case 1
                                    txt_PrnCashPayment = Format(Me.DataGridViewMounth.Rows(x).Cells("OrderDateDataGridViewTextBoxColumn").Value, "g")
                                Case 2
                                    txt_PrnCashPayment = Format(Me.DataGridViewMounth.Rows(x).Cells("OrderDateDataGridViewTextBoxColumn").Value, "f")

                            End Select

                        Catch ex As Exception
                            txt_PrnCashPayment = Me.DataGridViewMounth.Rows(x).Cells("OrderDateDataGridViewTextBoxColumn").Value.ToString
                        End Try
                        txt_PrnCashPayment = txt_PrnCashPayment.PadRight(11, " ")

                        ' Example: with Line = 32, the price is right-aligned in 18 columns after
                        ' the 11-column date.
                        txt_Price = txt_Price.PadLeft(Line - 14, " ")

                        Console.WriteLine(txt_PrnCashPayment & "   " & txt_Price)

                        Str = Str & txt_PrnCashPayment & txt_Price & Rtn

                    Catch ex As Exception
                    End Try
                Next
            Catch ex As Exception
                MsgBox("Ticket Details")
            End Try

            Str = Str & DashedLine & Rtn

            Try
                Dim txt_PrnCashPayment As String = "Total     " & Me.LabelTotal.Text
                ' VB's "/" divides as Double, and the result is converted to Integer for PadLeft.
                ' A total text longer than that width is left unpadded.
                txt_PrnCashPayment = txt_PrnCashPayment.PadLeft(Line / 2, " ")
                Str = Str & Esc & "|N" & Esc & "|2C" & Esc & "|bC" & txt_PrnCashPayment & Rtn
            Catch ex As Exception
                MsgBox("Ticket Total")
            End Try

            Page = True
        Catch ex As Exception
            MsgBox("Ticket Details")
            Page = False
        End Try

        ' Page is False only when the outer block threw, and then nothing is sent to
        ' FormTicketHead.
        If Page Then
            FormTicketHead.PrintTicket(Str, DateTimePickerMonthF.Value.Date, DateTimePickerMonthF_end.Value.Date, SignificantFigures)
        End If

    End Sub


    ''' <summary>
    ''' Fixed two decimals with digit grouping on; leading-zero and parenthesis choices follow the
    ''' system defaults.
    ''' </summary>
    Public Function FormatNumber_2(ByVal number As Double)
        Return FormatNumber(number, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
    End Function

    Private Sub ButtonPrn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrn.Click
        PrnDay()
    End Sub

    ''' <summary>
    ''' Any change to the checkbox, whether by click, F11 or the Load handler, refreshes the grid
    ''' and the total.
    ''' </summary>
    Private Sub CheckBoxAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAll.CheckedChanged
        ButtonOrderMonthF.PerformClick()
    End Sub

End Class
