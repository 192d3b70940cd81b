''' <summary>
''' Exports orders from the form's grids to plain-text files. Button1_Click walks every row of
''' OrdersDataGridView, makes it the current row, refills DataTableA4 for that order and calls
''' PrintTicketChn. PrintTicketChn builds a receipt in the shared strOutputData field, and
''' Button1_Click then writes that text to its own .txt file under the startup folder. Because
''' PrintTicketChn reads CurrentRow and this field, the row must be selected before the call and the
''' file written right after it. Button2 toggles stop_1, which the loop checks after each order.
''' ToolStripButton1_Click writes Orders_ticketDataGridView to one tab-separated file.
''' </summary>
Public Class FormExportOrders
    ''' <summary>
    ''' CRLF goes into message-box text only, and CRLF2 holds a tab despite its name, used as the
    ''' field separator in the tab-separated export.
    ''' </summary>
    Dim CRLF As String = ControlChars.CrLf
    Dim CRLF2 As String = ControlChars.Tab

    ''' <summary>
    ''' Receipt buffer shared by PrintTicketChn, which fills it, and Button1_Click, which writes it
    ''' out; the local of the same name in ToolStripButton1_Click hides this field.
    ''' </summary>
    Dim strOutputData As String = ""
    ''' <summary>
    ''' Button2 flips this, so a second press clears it again. Button1_Click clears it when a run
    ''' starts and reads it between orders.
    ''' </summary>
    Public stop_1 As Boolean = False

    Private Sub FormExportOrders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills Order_Subtotals_Day_New through the FillByFin query once, when the form opens.
        Me.Order_Subtotals_Day_NewTableAdapter.FillByFin(Me.NorthwindDataSet.Order_Subtotals_Day_New)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myDocs As String = Application.StartupPath
        Dim file As String
        Dim strOutputData As String = ""
        Dim watch As New Stopwatch()
        watch.Reset()
        watch.Start()
        ProgressBar1.Visible = True
        ' Maximum is the last row index, so Value can follow the loop index directly.
        ProgressBar1.Maximum = Orders_ticketDataGridView.RowCount - 1
        Try
            If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                file = SaveFileDialog.FileName
                ' Creates or empties the chosen file first, so the appends below start from
                ' nothing.
                My.Computer.FileSystem.WriteAllText(file, "", False)
                Dim l_str_data As String = ""
                Dim l_int_count As Integer
                For l_int_count = 0 To Orders_ticketDataGridView.RowCount - 1
                    ProgressBar1.Value = l_int_count
                    ' Each line holds column 1, then columns 3 to 9, each after a tab, ending in
                    ' CR LF; column 2 is never added, so a row gives "a1<TAB>a3<TAB>...<TAB>a9".
                    l_str_data = l_str_data & Orders_ticketDataGridView.Rows(l_int_count).Cells("DataGridViewTextBoxColumna1").Value
                    If Orders_ticketDataGridView.Rows(l_int_count).Cells("DataGridViewTextBoxColumna2").Value = "" Then
                        Orders_ticketDataGridView.Rows(l_int_count).Cells("DataGridViewTextBoxColumna2").Value = Orders_ticketDataGridView.Rows(l_int_count).Cells("DataGridViewTextBoxColumna2").Value
                    End If
                    l_str_data = l_str_data & CRLF2 & Orders_ticketDataGridView.Rows(l_int_count).Cells("DataGridViewTextBoxColumna3").Value
                    l_str_data = l_str_data & CRLF2 & Orders_ticketDataGridView.Rows(l_int_count).Cells("DataGridViewTextBoxColumna4").Value
                    l_str_data = l_str_data & CRLF2 & Orders_ticketDataGridView.Rows(l_int_count).Cells("DataGridViewTextBoxColumna5").Value
                    l_str_data = l_str_data & CRLF2 & Orders_ticketDataGridView.Rows(l_int_count).Cells("DataGridViewTextBoxColumna6").Value
                    l_str_data = l_str_data & CRLF2 & Orders_ticketDataGridView.Rows(l_int_count).Cells("DataGridViewTextBoxColumna7").Value
                    l_str_data = l_str_data & CRLF2 & Orders_ticketDataGridView.Rows(l_int_count).Cells("DataGridViewTextBoxColumna8").Value
                    l_str_data = l_str_data & CRLF2 & Orders_ticketDataGridView.Rows(l_int_count).Cells("DataGridViewTextBoxColumna9").Value & vbCr & vbLf
                    ' Each line is appended to the file as soon as it is built and the buffer is
                    ' then emptied, so only one row's text is held at a time.
                    My.Computer.FileSystem.WriteAllText(file, l_str_data, True)


                    l_str_data = ""
                    ' Lets the progress bar repaint and the window respond during a long export.
                    Windows.Forms.Application.DoEvents()
                Next
                watch.Stop()
                Try
                    ' After the For loop the counter equals RowCount, so the count shown is the
                    ' number of rows; the time is milliseconds divided by 1000 and 60, i.e.
                    ' minutes, so 90000 ms shows 1.5.
                    MsgBox("导出到文件" & file & "完成。" & CRLF & "成功导出" & CStr(l_int_count) & "条记录。" & "  处理时间: " & CStr(watch.ElapsedMilliseconds / 1000 / 60), MsgBoxStyle.OkOnly)
                    ProgressBar1.Visible = False
                Catch ex As Exception
                    MsgBox("导出到文件" & file & "出错  处理时间: " & CStr(watch.ElapsedMilliseconds / 1000 / 60))
                    ProgressBar1.Visible = False
                End Try
            End If
        Catch ex As Exception
            ' Errors from the dialog or from any write end up here, with the exception message
            ' appended.
            MsgBox("文件不存在或者格式不能识别" & ex.Message)
            ProgressBar1.Visible = False
        End Try
    End Sub

    ''' <summary>
    ''' Builds the receipt for the order in OrdersDataGridView.CurrentRow, taking line items from
    ''' Orders_ticketDataGridView, into strOutputData; it writes no file itself.
    ''' </summary>
    Private Sub PrintTicketChn()
        Dim row As DataGridViewRow = OrdersDataGridView.CurrentRow
        Dim tel As String
        ' The invoice number is kept only when Val of FacturaID is above zero, so "0" or "" gives
        ' an empty string, which also suppresses the tax-number and invoice lines below.
        Dim ticketFactura As String = IIf(Val(row.Cells("FacturaID").Value.ToString) > 0, row.Cells("FacturaID").Value.ToString, "")
        Dim ticketFecha As String = row.Cells("OrderDate").Value.ToString
        Dim sNumOrdenT As String = row.Cells("listOrderID").Value.ToString
        Dim ticketTotal As String = FormatNumber(row.Cells("SubtotalRRR").Value, 2)
        Dim tmp As String

        Dim ticket_entraga As String = "Entraga"
        Dim ticket_visa As String = "Visa"
        Dim ticket_pagar_vale As String = "Pagar a Vale"
        Dim ticket_trasferir_vale As String = "Transferir a Vale"
        Dim ticket_changer As String = "Cambio"
        Dim ticket_date As String = "Fecha"
        Dim ticket_comanda As String = "Num.Venta"
        Dim ticket_facturado As String = "Num.Factura"
        Dim ticket_bon As String = "Num.Vale"
        Dim ticket_l7 As String = "Total"
        Dim ticket_c0 As String = "Base"
        Dim ticket_c1 As String = "IVA Impuesto"
        Dim ticket_tel As String = "Tel/Tabla"

        'Load Lang Strings
        Try
            ' Only value 1 swaps in the French labels; any other value keeps the defaults above.
            Select Case My.Settings.PrintTicketLang1
                Case 1 'Fr
                    ticket_entraga = "Cash"
                    ticket_visa = "Visa"
                    ticket_pagar_vale = "Bon"
                    ticket_changer = "Changer"
                    ticket_date = "Date"
                    ticket_comanda = "Commande"
                    ticket_facturado = "Facture"
                    ticket_bon = "Bon"
                    ticket_l7 = "Ttc"
                    ticket_c0 = "Dont HT"
                    ticket_c1 = "Dont TVA 19.60%"
                    ticket_tel = "Tel/Table"
            End Select
        Catch ex As Exception
            MsgBox("Select Lang Err" + ex.Message)
        End Try


        ' Receipt width in characters: with PrnOneLineWords of 28 this is 42, which sets the
        ' dashed rule, the name column and the total padding.
        Dim display_ticket_length As Integer = My.Settings.PrnOneLineWords + 14
        Dim ticketHead0 As String = My.Settings.CompanyName
        Dim ticketHead1 As String = My.Settings.CompanyName2
        Dim ticketHead1a As String = "C.I.F.: " + My.Settings.TaxNo
        Dim ticketHead2 As String = My.Settings.Adress
        Dim ticketHead3 As String = My.Settings.City
        Dim ticketHead3a As String = My.Settings.Region
        Dim ticketHead3b As String = My.Settings.PostalCode
        Dim ticketHead4 As String = My.Settings.Phone
        Dim ticketHead4a As String = My.Settings.Fax
        Dim ticketHead5 As String = My.Settings.foot_txt
        Dim ticketHead6 As String = My.Settings.foot_txt2
        Dim ticketHead7 As String = My.Settings.foot_txt3

        Try
            'load Header
            Dim lineBreak As String = vbCrLf
            Dim ESC = Chr(27)
            'Print Ticket
            Try
                ' The header assignment replaces strOutputData rather than appending, so text from
                ' the previous order does not carry into this receipt.
                strOutputData = ticketHead0 + lineBreak
                If ticketHead1 <> "" Then
                    strOutputData = strOutputData + ticketHead1 + lineBreak
                End If
                If ticketFactura <> "" Then
                    strOutputData = strOutputData + ticketHead1a + lineBreak
                End If
                strOutputData = strOutputData + "   " + ticketHead2 + "," + ticketHead3 + lineBreak
                strOutputData = strOutputData + "   " + ticketHead3a + " " + ticketHead3b + lineBreak
                strOutputData = strOutputData + "   " + "Tel: " + ticketHead4 + "  " + "Fax: " + ticketHead4a + lineBreak
                strOutputData = strOutputData + ticket_date + " : " + ticketFecha + lineBreak
                If My.Settings.Restaurant Then
                    strOutputData = strOutputData + ticket_tel + " : " + tel + lineBreak
                End If
                If ticketFactura <> "" Then
                    strOutputData = strOutputData + ticket_facturado + " : " + ticketFactura + lineBreak
                End If
            Catch ex As Exception
                MsgBox("POS Ticket Head")
            End Try
            Dim dtl_pual As String = ""
            ' A rule of display_ticket_length dashes, used above and below the item lines.
            dtl_pual = dtl_pual.PadRight(display_ticket_length, "-")
            strOutputData = strOutputData + dtl_pual + lineBreak
            'detail
            Dim discountRate As Double

            Try
                Dim lineCount As Integer = 0
                For lineCount = 0 To Orders_ticketDataGridView.RowCount - 1
                    Try

                        'Products Line
                        discountRate = Orders_ticketDataGridView.Rows(lineCount).Cells("Discount").Value
                        Dim disc_name As String = Orders_ticketDataGridView.Rows(lineCount).Cells("ProductName").Value.ToString
                        Dim disc_quan As String = Orders_ticketDataGridView.Rows(lineCount).Cells("Quantity").Value.ToString
                        Dim disc_Price_string As String = Orders_ticketDataGridView.Rows(lineCount).Cells("UnitPrice").Value.ToString
                        Dim disc_Price As Double = Orders_ticketDataGridView.Rows(lineCount).Cells("UnitPrice").Value
                        ' This is the unit price after discount, stored back as a string. For
                        ' example, 10.00 with a 0.2 discount gives 8. The value is rounded to
                        ' whole cents.
                        disc_Price_string = Math.Round(disc_Price_string * (1 - discountRate), 2, MidpointRounding.AwayFromZero)
                        ' Name column width; with a width of 42 it is 23, and longer names are cut
                        ' to 23 characters while shorter ones are padded with spaces.
                        Dim name_length As Integer = display_ticket_length - 19
                        If Len(disc_name) > name_length Then
                            disc_name = disc_name.Remove(name_length, Len(disc_name) - name_length)
                        Else
                            disc_name = disc_name.PadRight(name_length, " ")
                        End If
                        ' With a discount, the last four characters of the name column give way to
                        ' the percentage, so 0.15 appends "-15%" and the column keeps its width
                        ' for two-digit rates.
                        If discountRate <> 0 Then
                            disc_name = disc_name.Remove(name_length - 4, 4) + "-" + CStr(Math.Round(discountRate * 100, 2)) + "%"
                        End If

                        ' tmp keeps the discounted unit price for the "qty x price" text, then the
                        ' price string becomes the line total rounded to cents; quantity 3 at 8
                        ' gives "3x8" padded to 8 characters and "    24" padded to 6.
                        tmp = disc_Price_string
                        disc_Price_string = Math.Round(disc_Price_string * disc_quan, 2, MidpointRounding.AwayFromZero)
                        disc_quan = disc_quan + "x" + tmp
                        disc_quan = disc_quan.PadRight(8, " ")
                        disc_name = disc_quan + " " + disc_name
                        disc_Price_string = disc_Price_string.PadLeft(6, " ")
                        strOutputData = strOutputData + disc_name + " " + disc_Price_string + lineBreak
                        ' Echoes each item line to the console as well.
                        Console.WriteLine(disc_name + "   " + disc_Price_string)
                    Catch ex As Exception
                        ' A row that fails is left off; the rows after it are still written.
                        Continue For
                    End Try
                Next
            Catch ex As Exception
                MsgBox("Ticket Details")
            End Try


            ' Closing rule after the last item line.
            strOutputData = strOutputData + dtl_pual + lineBreak
            'total
            Try
                dtl_pual = ""
                ' Pads so the total lines up: width 42 and total "24.00" give 42-5-5-10 = 22
                ' spaces, and the line "Total" + spaces + total + "  Euros" is 39 characters.
                Dim ticketPaddSpace As String = dtl_pual.PadRight(display_ticket_length - Len("Total") - Len(ticketTotal) - 10, " ")
                strOutputData = strOutputData + lineBreak + "Total" + ticketPaddSpace + ticketTotal + "  Euros" + lineBreak

            Catch ex As Exception
                MsgBox("Ticket Total")
            End Try
            strOutputData = strOutputData + "Iva Incluido." + lineBreak
            strOutputData = strOutputData + ticketHead5 + lineBreak
            If ticketHead6 <> "" Then
                strOutputData = strOutputData + ticketHead6 + lineBreak
            End If
            If ticketHead7 <> "" Then
                strOutputData = strOutputData + ticketHead7 + lineBreak
            End If
            strOutputData = strOutputData + lineBreak

            ' The order number is the last line and has no trailing line break.
            strOutputData = strOutputData + ticket_comanda + "   " + sNumOrdenT
        Catch ex As Exception
            MsgBox("Ticket ERR" + ex.Message)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes one text file per order row, counting failures instead of stopping on them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ProgressBar1.Visible = True
        stop_1 = False
        Dim failCount As Integer = 0
        ProgressBar1.Maximum = OrdersDataGridView.RowCount - 1
        Dim l_int_count As Integer
        Dim watch As New Stopwatch()
        watch.Reset()
        watch.Start()
        For l_int_count = 0 To OrdersDataGridView.RowCount - 1
            ProgressBar1.Value = l_int_count
            ' Shows progress in the title bar as current index over last index.
            Me.Text = "进度:" + CStr(ProgressBar1.Value) + " / " + CStr(ProgressBar1.Maximum)
            ' Moving the current cell makes this row CurrentRow, which PrintTicketChn and the
            ' file-name lines below read.
            OrdersDataGridView.CurrentCell = OrdersDataGridView.Item(0, l_int_count)
            ' Any error for one order is counted. That order gets no new file and the loop moves
            ' on to the next.
            Try
                ' Refills DataTableA4 with the current order's listOrderID before the receipt is
                ' built.
                DataTableA4TableAdapter.Fill(Me.NorthwindDataSet.DataTableA4, OrdersDataGridView.Rows(OrdersDataGridView.CurrentRow.Index).Cells("listOrderID").Value)
                PrintTicketChn()
                Try
                    ' The folder is placed under Application.StartupPath, whatever the process's
                    ' current directory is.
                    If My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\导出单据") = False Then
                        My.Computer.FileSystem.CreateDirectory(Application.StartupPath & "\导出单据")
                    End If
                Catch ex As Exception
                End Try
                ' File name is the order id plus "- Fac " and FacturaID when that is above zero,
                ' else "- Alb " and AlbaranID; order 1050 with invoice 12 gives "1050- Fac
                ' 12.txt", and an existing file of that name is overwritten.
                If Val(OrdersDataGridView.Rows(OrdersDataGridView.CurrentRow.Index).Cells("FacturaID").Value.ToString) > 0 Then
                    My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\导出单据\" & OrdersDataGridView.Rows(OrdersDataGridView.CurrentRow.Index).Cells("listOrderID").Value & "- Fac " & OrdersDataGridView.Rows(OrdersDataGridView.CurrentRow.Index).Cells("FacturaID").Value & ".txt", strOutputData, False)
                Else
                    My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\导出单据\" & OrdersDataGridView.Rows(OrdersDataGridView.CurrentRow.Index).Cells("listOrderID").Value & "- Alb " & OrdersDataGridView.Rows(OrdersDataGridView.CurrentRow.Index).Cells("AlbaranID").Value & ".txt", strOutputData, False)
                End If
                ' Processes pending clicks, so a Button2 press can set stop_1 before the check
                ' below.
                Windows.Forms.Application.DoEvents()
                ' The stop check runs only after a file is written; an order that throws skips it,
                ' and the loop goes on to the next row.
                If stop_1 = True Then
                    Exit For
                End If
            Catch ex As Exception
                failCount += 1
            End Try
        Next
        watch.Stop()
        Try
            If failCount > 0 Then
                ' The message reports the number of failed orders and the elapsed time in minutes.
                MsgBox("导出到文件出错: " & CStr(failCount) & CRLF & "  处理时间: " & CStr(watch.ElapsedMilliseconds / 1000 / 60), MsgBoxStyle.OkOnly)
            Else
                MsgBox("导出到文件完成。" & CRLF & "  处理时间: " & CStr(watch.ElapsedMilliseconds / 1000 / 60), MsgBoxStyle.OkOnly)
            End If
            Me.Text = "导出单据"
            ProgressBar1.Visible = False
        Catch ex As Exception
            MsgBox("导出到文件出错  处理时间: " & CStr(watch.ElapsedMilliseconds / 1000 / 60))
            Me.Text = "导出单据"
            ProgressBar1.Visible = False
        End Try
    End Sub

    Private Sub OrdersDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OrdersDataGridView.CellContentClick

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        stop_1 = Not stop_1
    End Sub
End Class
