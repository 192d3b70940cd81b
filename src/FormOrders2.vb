''' <summary>
''' Runs a point-of-sale order screen over a typed dataset. The load fills the order and detail
''' tables, adds a working order and keeps one blank entry line at the foot of the line grid; grid
''' edits and key releases then recompute the quantity and money totals shown in labels. Payment
''' goes through PrintAuto, which reads the paid flag and FormPay's amounts. PrintAuto22 chooses
''' between an invoice number and an Albaran number, PrintTicket assigns it and clicks the save
''' button, and only after that are the drawer opened and the ticket built by PrnDay. The save
''' handler reports success only through the saved field, and every finished or unpaid call ends by
''' adding a new order row and rebuilding the totals and entry line.
''' </summary>
Public Class FormOrders2
    ''' <summary>
    ''' Running sums that every Orders_Ptotal pass resets to zero and rebuilds from the grid rows;
    ''' between passes they hold the last totals shown.
    ''' </summary>
    Dim total_Quantity As Integer
    ''' <summary>
    ''' Accumulates the Subtotal_Orders cells of the lines, which are read as Double, so the sum is
    ''' kept at Single precision.
    ''' </summary>
    Dim total_price As Single
    Dim total_discunt As Single
    ''' <summary>
    ''' PrintAuto closes the sale only while this is True; a failed save sets it back to False so
    ''' the same order can be paid again.
    ''' </summary>
    Public paid As Boolean = False
    ''' <summary>
    ''' Set by the save once the order and its lines are written.
    ''' </summary>
    Dim saved As Boolean
    ''' <summary>
    ''' A row added through AddNew becomes the current one (Mono's BindingSource leaves the position).
    ''' </summary>
    Private Sub OrdersBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles OrdersBindingSource.ListChanged
        ' The IsNew check limits the jump to rows created by AddNew; rows that Fill adds are
        ' loaded rows, so reloading does not move the position onto them.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso OrdersBindingSource(e.NewIndex).IsNew Then OrdersBindingSource.Position = e.NewIndex
    End Sub
    ''' <summary>
    ''' Commits pending edits, drops the blank entry line and numbers new orders. It then sends
    ''' deletions, additions and modifications of Orders before any Order_Details change, so a new
    ''' order exists before its lines are inserted. The saved flag turns True only after both tables
    ''' are written and the dataset is accepted; PrintAuto reads that flag after PrintTicket clicks
    ''' this button.
    ''' </summary>
    Private Sub OrdersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        ' Reset first so that every exit path below, including each caught exception, leaves saved
        ' False unless the final accept is reached.
        saved = False
        Try
            Me.Validate()
            ' Validate and EndEdit commit pending control edits to the rows before changes are
            ' collected. A failing detail edit is cancelled rather than stopping the save.
            ' Mono's EndEdit does not read the bound controls, so they write their values first.
            For Each c As Control In Controls
                ' Only the form's direct controls are walked. A binding whose control value cannot
                ' be written into its column is skipped, so the remaining bindings still push
                ' their values, such as the date and customer labels NewOrder sets.
                For Each b As Binding In c.DataBindings
                    Try
                        b.WriteValue()
                    Catch ex As Exception
                    End Try
                Next
            Next
            Me.OrdersBindingSource.EndEdit()
            Try
                Me.OrdersOrderDetailsBindingSource.EndEdit()
            Catch ex As Exception
                ' CancelEdit drops the uncommitted value in the grid cell, and the save goes on
                ' with the values the rows already hold.
                Order_DetailsDataGridView.CancelEdit()
            End Try
            ' The empty entry line (see Orders_Ptotal) is not saved.
            For i As Integer = OrdersOrderDetailsBindingSource.Count - 1 To 0 Step -1
                ' A line whose UnitPrice is DBNull counts as the entry line, because Orders_Ptotal
                ' creates it with only OrderID set. Walking from the last index down keeps the
                ' indexes still to be checked valid as RemoveAt shifts later rows. For example,
                ' with three lines where index 2 is blank, index 2 goes first and indexes 0 and 1
                ' are untouched.
                If IsDBNull(OrdersOrderDetailsBindingSource(i)("UnitPrice")) Then OrdersOrderDetailsBindingSource.RemoveAt(i)
            Next
            ' Runs before the change sets are taken, so whatever it writes into the dataset is
            ' part of the rows sent below.
            Me.OrdersTableAdapter.NumberNew(Me.NorthwindDataSet)
            ' GetChanges returns a copy holding only the rows in the given state, or Nothing when
            ' there are none, hence the Nothing checks before each Update and the Dispose calls in
            ' Finally.
            Dim ordersDataTable As NorthwindDataSet.OrdersDataTable = Me.NorthwindDataSet.Orders.GetChanges(System.Data.DataRowState.Deleted)
            Dim orders2DataTable As NorthwindDataSet.OrdersDataTable = Me.NorthwindDataSet.Orders.GetChanges(System.Data.DataRowState.Added)
            Dim orders1DataTable As NorthwindDataSet.OrdersDataTable = Me.NorthwindDataSet.Orders.GetChanges(System.Data.DataRowState.Modified)
            Dim order_DetailsDataTable As NorthwindDataSet.Order_DetailsDataTable = Me.NorthwindDataSet.Order_Details.GetChanges(System.Data.DataRowState.Deleted)
            Dim order_DetailsDataTable1 As NorthwindDataSet.Order_DetailsDataTable = Me.NorthwindDataSet.Order_Details.GetChanges(System.Data.DataRowState.Added)
            Dim order_DetailsDataTable2 As NorthwindDataSet.Order_DetailsDataTable = Me.NorthwindDataSet.Order_Details.GetChanges(System.Data.DataRowState.Modified)
            Try
                If Not (ordersDataTable Is Nothing) Then
                    Me.OrdersTableAdapter.Update(ordersDataTable)
                End If
                If Not (orders2DataTable Is Nothing) Then
                    Me.OrdersTableAdapter.Update(orders2DataTable)
                End If
                ' Failures while updating modified orders go to the handler below, which reports
                ' them and leaves the changes pending.
                If Not (orders1DataTable Is Nothing) Then
                    Me.OrdersTableAdapter.Update(orders1DataTable)
                End If
                Try
                    If Not (order_DetailsDataTable Is Nothing) Then
                        Me.Order_DetailsTableAdapter.Update(order_DetailsDataTable)
                    End If
                    If Not (order_DetailsDataTable1 Is Nothing) Then
                        Me.Order_DetailsTableAdapter.Update(order_DetailsDataTable1)
                    End If
                    If Not (order_DetailsDataTable2 Is Nothing) Then
                        Me.Order_DetailsTableAdapter.Update(order_DetailsDataTable2)
                    End If
                Catch ex As Exception
                    MsgBox("保存1张单子 [Orders_Details]更新记录失败 ,请在挂单界面调单 " & ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
                    ' On failure the order stays on screen, its lines pending for the next save.
                    Me.NorthwindDataSet.Orders.AcceptChanges()
                    ' Exit Sub still runs the Finally below, so the copied tables are disposed,
                    ' and saved stays False.
                    Exit Sub
                End Try

                ' Update ran on the copies returned by GetChanges, which leaves the row states of
                ' the dataset's own tables untouched; accepting here marks them unchanged so they
                ' are not sent a second time.
                Me.NorthwindDataSet.AcceptChanges()
                saved = True
            Catch ex As Exception
                ' Reached when a deletion, addition or modification of Orders fails. Nothing is
                ' accepted, so all changes of both tables stay pending, and saved stays False.
                MsgBox("保存1张单子 [Orders/Orders_Details]更新记录失败 ,请在挂单界面调单 " & ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
            Finally
                If Not (ordersDataTable Is Nothing) Then
                    ordersDataTable.Dispose()
                End If
                If Not (orders2DataTable Is Nothing) Then
                    orders2DataTable.Dispose()
                End If
                If Not (orders1DataTable Is Nothing) Then
                    orders1DataTable.Dispose()
                End If
                If Not (order_DetailsDataTable Is Nothing) Then
                    order_DetailsDataTable.Dispose()
                End If
                If Not (order_DetailsDataTable1 Is Nothing) Then
                    order_DetailsDataTable1.Dispose()
                End If
                If Not (order_DetailsDataTable2 Is Nothing) Then
                    order_DetailsDataTable2.Dispose()
                End If
            End Try


        Catch ex As Exception
            ' Catches failures before the change sets are taken, for example in EndEdit of the
            ' order or in NumberNew; saved stays False.
            MsgBox("保存单子 失败 ,请在挂单界面调单 " & ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
        End Try
    End Sub
    Private Sub FormOrders2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A save that fails shows its message, yet the form still closes with those changes
        ' unsaved.
        OrdersBindingNavigatorSaveItem.PerformClick()
        ' Mono fails the validation of the empty invoice number box, which would keep the form open.
        e.Cancel = False

    End Sub

    Private Sub FormOrders2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' The form's function keys stand in for toolbar clicks: F10 asks for the password that
        ' re-enables the lines, F11 opens the drawer, F12 opens payment and Escape reloads the
        ' tables.
        Select Case e.KeyCode
            Case Keys.F10
                ToolStripButtonEdit.PerformClick()
            Case Keys.F11
                ToolStripButtonCash.PerformClick()
            Case Keys.F12
                ToolStripButtonPrint.PerformClick()
            Case Keys.Escape
                ToolStripButton1.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' Fills the tables, then AddNew creates the working order row (see NewOrder).
    ''' </summary>
    Private Sub FormOrders2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Joined here, after the navigator's own AddNew, so that it runs once the new row exists.
        AddHandler BindingNavigatorAddNewItem.Click, AddressOf NewOrder
        ' Mono: entering the grid's own new row adds two lines and Enter there fails, so
        ' Orders_Ptotal keeps one empty line instead; and the grid binds its columns only when
        ' bound again once the order exists.
        Order_DetailsDataGridView.AllowUserToAddRows = False
        ' All detail rows are loaded, but FillByTop10 loads only a subset of orders. The grid's
        ' source OrdersOrderDetailsBindingSource narrows the details to the lines whose OrderID
        ' matches the current order.
        Order_DetailsTableAdapter.Fill(Me.NorthwindDataSet.Order_Details)
        OrdersTableAdapter.FillByTop10(Me.NorthwindDataSet.Orders)
        BindingNavigatorAddNewItem.PerformClick()
        Order_DetailsDataGridView.DataSource = Nothing
        Order_DetailsDataGridView.DataSource = OrdersOrderDetailsBindingSource
        ' Runs again after the grid is rebound. While the last row's UnitPrice is blank, no second
        ' entry line is added, so calling it twice leaves one blank line.
        Orders_Ptotal()
    End Sub

    ''' <summary>
    ''' Every new order (Load, 新添, the next one after a payment): date and customer "1" written
    ''' into the bound labels, the entry line and the totals. A demo copy sells no order past 250,
    ''' as 开单 (FormOrders' Load) holds it.
    ''' </summary>
    Private Sub NewOrder(ByVal sender As Object, ByVal e As EventArgs)
        ' Only the labels are set here; the save's WriteValue loop copies their text into the
        ' bound columns of the new order.
        OrderDateLabel1.Text = Now.Date
        CustomerIDLabel1.Text = "1"
        ' The text of OrderIDTextBox is converted to a number for the comparison with 250. Both
        ' sides of And are evaluated even when the setting is False.
        If My.Settings.IamLanderix = True And OrderIDTextBox.Text > 250 Then
            MsgBox("演示版过期，如果您对本系统满意。请向经销商注册.")
            ' The row just added by AddNew is removed. Close is queued with BeginInvoke, so the
            ' form closes only after the current click handling has returned.
            OrdersBindingSource.RemoveCurrent()
            Me.BeginInvoke(New MethodInvoker(AddressOf Close))
            Exit Sub
        End If
        Orders_Ptotal()
    End Sub

    ''' <summary>
    ''' Refills both tables from the database; the Escape key reaches this through
    ''' FormOrders2_KeyDown.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Order_DetailsTableAdapter.Fill(Me.NorthwindDataSet.Order_Details)
        OrdersTableAdapter.FillByTop10(Me.NorthwindDataSet.Orders)
    End Sub

    Private Sub Order_DetailsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' After a cell edit, the current column picks the action. Every case queues SendKeys arrows
    ''' that move the current cell once this event returns, and the outer Catch silently ends any
    ''' case that throws.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellEndEdit
        Dim str_Data As String
        Try
            Select Case Order_DetailsDataGridView.Columns(Order_DetailsDataGridView.CurrentCell.ColumnIndex).Name
                Case "ProductName_Orders"
                    str_Data = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("ProductName_Orders").Value
                    ' Capitalises the first character: "apple" becomes "Apple". A one-letter name
                    ' works because Substring(1, 0) is empty; an empty or missing name throws, and
                    ' the outer Catch leaves the cell as it was.
                    str_Data = str_Data.Substring(0, 1).ToUpper + str_Data.Substring(1, str_Data.Length - 1)
                    Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("ProductName_Orders").Value = str_Data
                Case "UnitPrice_Orders"
                    Try
                        With Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentCell.RowIndex)
                            ' A typed price names the line itself: a price of 3 gives the name
                            ' "Articulo 3 Euros", ProductID "0" and the same price copied into
                            ' UserCode_Orders.
                            .Cells("ProductName_Orders").Value = "Articulo " & .Cells("UnitPrice_Orders").Value & " Euros"
                            .Cells("ProductID_Orders").Value = "0"
                            .Cells("UserCode_Orders").Value = .Cells("UnitPrice_Orders").Value
                        End With
                        ' Once the last line has a price, Orders_Ptotal appends a fresh blank
                        ' entry line as well as updating the totals.
                        Orders_Ptotal()
                        ' The keys are queued into the input stream and handled after this event
                        ' returns, moving the current cell one row up and one column right.
                        SendKeys.Send("{Up}")
                        SendKeys.Send("{Right}")
                    Catch ex As Exception

                    End Try
                    Try

                    Catch ex As Exception

                    End Try
                Case "Quantity_Orders"
                    ' Quantity is locked after an edit; the grid's KeyDown unlocks it only when a
                    ' key other than +, - or Enter is pressed in that cell.
                    Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").ReadOnly = True
                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")
                Case Else
                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")
                    SendKeys.Send("{Left}")
            End Select

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the totals from the rows the grid shows, writes them to the labels, gives an order
    ''' without status a default status text, and appends a blank entry line whenever the last row
    ''' already has a price. It is called from the load, NewOrder, CellEndEdit, each grid key
    ''' release and PrintAuto.
    ''' </summary>
    Private Sub Orders_Ptotal()
        Try
            total_price = 0
            total_Quantity = 0
            total_discunt = 0
            ' AllowUserToAddRows is False, so RowCount covers only bound lines, including the
            ' blank entry line.
            For i As Integer = 0 To Order_DetailsDataGridView.RowCount - 1
                Try
                    Dim count1 As Integer
                    Dim price1 As Double

                    count1 = Order_DetailsDataGridView.Rows(i).Cells("Quantity_Orders").Value
                    price1 = Order_DetailsDataGridView.Rows(i).Cells("Subtotal_Orders").Value
                    total_Quantity += count1
                    total_price += price1
                Catch ex As Exception

                End Try
            Next
            QuantityTotalLabel1.Text = total_Quantity
            SubtotalLabel1.Text = FormatNumber_2(total_price)
            If StatusComboBox.Text = "" Then
                StatusComboBox.Text = "服务中"
            End If
            With Order_DetailsDataGridView
                ' Prefixing "" makes VB's & treat a DBNull or Nothing cell as an empty string, so
                ' a blank last line compares equal to "" instead of throwing.
                If .RowCount = 0 OrElse "" & .Rows(.RowCount - 1).Cells("UnitPrice_Orders").Value <> "" Then
                    Dim line As DataRow = NorthwindDataSet.Order_Details.NewRow()
                    ' The line takes the current order's OrderID so that the detail binding source
                    ' shows it under that order; if there is no current order, the lookup throws
                    ' and the outer Catch adds nothing.
                    line("OrderID") = OrdersBindingSource.Current("OrderID")
                    NorthwindDataSet.Order_Details.Rows.Add(line)
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Order_DetailsDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Order_DetailsDataGridView.KeyPress


    End Sub

    ''' <summary>
    ''' Handles Enter and the numpad +/- keys in the line grid. Enter is marked handled so the
    ''' grid's own move down does not run, and it is replaced by queued arrow keys. + and - change
    ''' the quantity of the current line, and Orders_Ptotal then runs on KeyUp.
    ''' </summary>
    Private Sub Order_DetailsDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Order_DetailsDataGridView.KeyDown
        Try
            Select Case Order_DetailsDataGridView.Columns(Order_DetailsDataGridView.CurrentCell.ColumnIndex).Name
                Case "ProductID_Orders"

                Case "UnitPrice_Orders"
                    If e.KeyCode = Keys.Enter Then
                        e.Handled = True
                        SendKeys.Send("{Right}")
                    ElseIf e.KeyCode = Keys.Add Then
                        Try
                            ' A blank (DBNull) quantity makes the arithmetic throw, and the
                            ' quantity becomes 1; with Subtract the same fallback gives 1 rather
                            ' than -1.
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value += 1
                        Catch ex As Exception
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value = 1
                        End Try
                    ElseIf e.KeyCode = Keys.Subtract Then
                        Try
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value -= 1
                        Catch ex As Exception
                            Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").Value = 1
                        End Try
                    End If
                Case "Quantity_Orders"
                    If e.KeyCode = Keys.Add Then
                        ' Locking the cell keeps the + or - from starting an edit that would type
                        ' the character into it; any other key unlocks it for typing.
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").ReadOnly = True
                        Try
                            Order_DetailsDataGridView.CurrentCell.Value += 1
                        Catch ex As Exception
                            Order_DetailsDataGridView.CurrentCell.Value = 1
                        End Try
                    ElseIf e.KeyCode = Keys.Subtract Then
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").ReadOnly = True
                        Try
                            Order_DetailsDataGridView.CurrentCell.Value -= 1
                        Catch ex As Exception
                            Order_DetailsDataGridView.CurrentCell.Value = 1
                        End Try
                    ElseIf e.KeyCode = Keys.Enter Then
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").ReadOnly = True
                        e.Handled = True
                        ' Left then Down sets the next cell one column left and one row down.
                        SendKeys.Send("{Left}")
                        SendKeys.Send("{Down}")
                    Else
                        Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index).Cells("Quantity_Orders").ReadOnly = False
                    End If
                Case "ProductName_Orders"
                    If e.KeyCode = Keys.Enter Then
                        Try
                            e.Handled = True
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Down}")
                        Catch ex As Exception

                        End Try

                    End If
                Case "Subtotal_Orders"
                    If (e.KeyCode = Keys.Enter) Then
                        Try
                            e.Handled = True
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Left}")
                            SendKeys.Send("{Down}")
                        Catch ex As Exception

                        End Try

                    End If

            End Select
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds the whole ticket as one string: a column header, one line per grid row, the total,
    ''' the payment lines, the order or invoice number and the footer, with ESC| control sequences
    ''' for style and alignment embedded. The text goes to FormTicketHead.PrintTicket only when the
    ''' outer Try completed; failures in the inner sections drop just that section.
    ''' </summary>
    Private Sub PrnDay()
        Dim PrintFactura As Boolean = False
        Try
            ' FacturaIDTextBox is filled by PrintTicket before this runs, so a non-empty box means
            ' the ticket is printed in invoice layout.
            If FacturaIDTextBox.Text <> "" Then PrintFactura = True
        Catch ex As Exception

        End Try
        ' The labels default to Spanish; PrintTicketLang1 set to 1 switches the ones it assigns to
        ' French, and any other value keeps the defaults.
        Dim Ticket_entrega As String = "Entraga"
        Dim Ticket_visa As String = "Visa"
        Dim Ticket_otros As String = "Pagar a Vale"
        Dim Ticket_trans As String = "Transferir a Vale"

        Dim Ticket_pagado As String = "Cambio"
        Dim Ticket_date As String = "Fecha.Hora"
        Dim Ticket_No As String = "  No."
        Dim Ticket_Num_Factura As String = "Num.Factura"
        Dim Ticket_Num_Vale As String = "Num.Vale"


        Dim Ticket_Total As String = "Total"
        Dim Ticket_Base As String = "Base"
        Dim Ticket_Impuesto As String = "IVA Impuesto"
        Dim Ticket_Telefono As String = "Tel/Tabla"

        Try
            Select Case My.Settings.PrintTicketLang1
                Case 1
                    Ticket_entrega = "Cash"
                    Ticket_visa = "Visa"
                    Ticket_otros = "Bon"
                    Ticket_pagado = "Changer"
                    Ticket_date = "Date"
                    Ticket_No = "Commande"
                    Ticket_Num_Factura = "Facture"
                    Ticket_Num_Vale = "Bon"


                    Ticket_Total = "Ttc"
                    Ticket_Base = "Dont HT"
                    Ticket_Impuesto = "Dont TVA 19.60%"
                    Ticket_Telefono = "Tel/Table"

            End Select
        Catch ex As Exception
            MsgBox("Select Lang Err" & ex.Message)
        End Try
        Dim TicketOk As Boolean = True
        Dim PrnOneLineWords As Integer = My.Settings.PrnOneLineWords
        Dim PnrText As String = ""
        Dim CRLF = vbCrLf
        Dim ESC = Chr(27)

        Dim LINEAS As String = ""
        ' A rule as wide as the configured line, for example 32 dashes for a width of 32.
        LINEAS = LINEAS.PadRight(PrnOneLineWords, "-")
        Dim LINEAS2 As String = ""
        LINEAS2 = LINEAS2.PadRight(PrnOneLineWords, "=")
        Try


            Try
                ' Description width is the line width less 19 characters, which leaves room for
                ' the 10-character quantity-and-price prefix, three spaces and a 6-character
                ' amount. With a width of 32 this is 13, so a line such as "2x1.50" padded to 10,
                ' a 13-character description, three spaces and "  3.00" fills exactly 32.
                Dim Col1 As Integer = PrnOneLineWords - 5 - 5 - 3 - 6
                Dim ColTitleS As String
                ColTitleS = "Can. Cod. Describcion"
                ' The header is padded to the width less 4, so "Suma" ends at the last column.
                ColTitleS = ColTitleS.PadRight(PrnOneLineWords - 4, " ")
                PnrText = PnrText & ColTitleS & "Suma" & CRLF

                PnrText = PnrText & LINEAS & CRLF
                ' The empty entry line is removed by the save before printing.
                For fila As Integer = 0 To Order_DetailsDataGridView.RowCount - 1
                    Try
                        Dim strCant As String, strDesc As String, strP_unitar As String, strP_otal As String, P_unitar_txt As String
                        Dim dbP_unitar As Double
                        strDesc = Order_DetailsDataGridView.Rows(fila).Cells("ProductName_Orders").Value.ToString
                        strCant = Order_DetailsDataGridView.Rows(fila).Cells("Quantity_Orders").Value.ToString
                        strP_unitar = FormatNumber_2(CDbl(Order_DetailsDataGridView.Rows(fila).Cells("UnitPrice_Orders").Value.ToString))
                        P_unitar_txt = strP_unitar
                        dbP_unitar = CDbl(Order_DetailsDataGridView.Rows(fila).Cells("UnitPrice_Orders").Value)
                        strP_otal = FormatNumber_2(CDbl(Order_DetailsDataGridView.Rows(fila).Cells("Subtotal_Orders").Value.ToString))
                        If Len(strDesc) > Col1 Then
                            ' Keeps only the first Col1 characters of a long description.
                            strDesc = strDesc.Remove(Col1, Len(strDesc) - Col1)
                        Else
                            strDesc = strDesc.PadRight(Col1, " ")
                        End If

                        ' From here strP_unitar holds the line subtotal, right-aligned in 6
                        ' characters, while the unit price moves into the quantity prefix as
                        ' "2x1.50".
                        strP_unitar = strP_otal.PadLeft(6, " ")
                        strCant = strCant & "x" & P_unitar_txt
                        strCant = strCant.PadRight(10, " ")
                        Console.WriteLine(strDesc + "   " + strP_unitar)

                        PnrText = PnrText & strCant & strDesc & "   " & strP_unitar & CRLF

                    Catch ex As Exception
                        Dim strCant As String, strDesc As String, strP_unitar As String
                        strDesc = Order_DetailsDataGridView.Rows(fila).Cells("ProductName_Orders").Value.ToString
                        strCant = Order_DetailsDataGridView.Rows(fila).Cells("Quantity_Orders").Value.ToString
                        strP_unitar = Order_DetailsDataGridView.Rows(fila).Cells("UnitPrice_Orders").Value.ToString
                        PnrText = PnrText & strDesc & "   " & strP_unitar & CRLF
                        ' After a row fails formatting, a plain line is written and the remaining
                        ' rows are still printed.
                        Continue For
                    End Try
                Next

            Catch ex As Exception
                MsgBox("Ticket Details")
            End Try
            PnrText = PnrText & LINEAS & CRLF
            Try
                Dim strTotal As String

                strTotal = "Total     " + SubtotalLabel1.Text
                ' PadLeft to half the width pushes the total toward the middle. With a width of
                ' 32, "Total     12.50" (15 characters) gets one leading space; an odd width such
                ' as 33 gives 16.5, which VB rounds to 16 when converting to Integer.
                strTotal = strTotal.PadLeft(PrnOneLineWords / 2, " ")

                PnrText = PnrText & ESC & "|N" & ESC & "|2C" & ESC & "|bC" & strTotal & CRLF
            Catch ex As Exception
                MsgBox("Ticket Total")
            End Try
            ' LINEAS is emptied so it serves as an empty base for the padding strings below.
            LINEAS = ""
            Try
                Dim str_PAY As String
                ' The pad width is the line width less the label, the amount and 18 characters for
                ' the fixed indentation. For example, 32 - 5 - 5 - 18 gives 4 spaces; a negative
                ' result throws, and the Catch then drops all payment lines.
                str_PAY = LINEAS.PadRight(PrnOneLineWords - Len("Total") - Len(SubtotalLabel1.Text) - 18, " ")

                ' Payment lines appear only when FormPay's cash box has text; the VISA and other
                ' amounts come from this form's own boxes, which PrintAuto copies from FormPay.
                If FormPay.TextBoxPay.Text <> "" Then

                    If TextBoxVISA.Text <> 0 Then
                        PnrText = PnrText & ESC & "|N" & ESC & "|2rC" & "                " & "VISA" & str_PAY & FormatNumber_2(TextBoxVISA.Text) & CRLF
                    End If

                    If TextBoxOthers.Text <> 0 Then
                        str_PAY = LINEAS.PadRight(PrnOneLineWords - Len(Ticket_otros) - Len(FormatNumber_2(FormPay.TextBoxOthers.Text)) - 18, " ")

                        PnrText = PnrText & ESC & "|N" & "              " & Ticket_otros & str_PAY & FormatNumber_2(TextBoxOthers.Text) & CRLF
                    End If
                    Try

                        If FormPay.TextBoxPay.Text <> 0 Then
                            str_PAY = LINEAS.PadRight(PrnOneLineWords - Len(Ticket_entrega) - Len(FormatNumber_2(FormPay.TextBoxPay.Text)) - 18, " ")

                            PnrText = PnrText & ESC & "|N" & "              " & Ticket_entrega & str_PAY & FormatNumber_2(FormPay.TextBoxPay.Text) & CRLF
                        End If
                    Catch ex As Exception

                    End Try

                    Dim buyer As String = FormatNumber_2(FormPay.TextBoxChange.Text)
                    str_PAY = LINEAS.PadRight(PrnOneLineWords - Len(Ticket_pagado) - Len(buyer) - 18, " ")
                    ' The change line is printed only when the formatted change is not "0.00", and
                    ' it is followed by an empty line.
                    If buyer <> "0.00" Then PnrText = PnrText & ESC & "|bC" & ESC & "|2rC" & "              " & Ticket_pagado & str_PAY & buyer & CRLF & CRLF

                End If

            Catch ex As Exception

            End Try

            Try
                Dim str1, str2, str3 As String
                str1 = My.Settings.foot_txt
                str2 = My.Settings.foot_txt2
                str3 = My.Settings.foot_txt3
                Dim str_No As String = Ticket_No + " " + OrderIDTextBox.Text
                If PrintFactura Then str_No = "Factura " + FacturaIDTextBox.Text
                ' Padding to the width less the length of "Iva Incluido." puts that text at the
                ' end of the line, after the order or invoice number.
                str_No = str_No.PadRight(PrnOneLineWords - Len("Iva Incluido."), " ")
                PnrText = PnrText & ESC & CRLF & ESC & "|N" & ESC & "|bC" & ESC & "|cA" & str_No & "Iva Incluido." & CRLF
                PnrText = PnrText & ESC & "|N" & "".PadRight(PrnOneLineWords, "-") & CRLF

                PnrText = PnrText & ESC & "|bC" & ESC & "|cA" & str1 & CRLF
                ' The second and third footer lines are printed only when their settings are
                ' non-empty; the first is always printed.
                If str2 <> "" Then PnrText = PnrText & ESC & "|bC" & ESC & "|cA" & str2 & CRLF
                If str3 <> "" Then PnrText = PnrText & ESC & "|bC" & ESC & "|cA" & str3 & CRLF

                PnrText = PnrText & CRLF
            Catch ex As Exception

            End Try
        Catch ex As Exception
            MsgBox("Ticket Details")
            TicketOk = False
        End Try
        If TicketOk Then FormTicketHead.PrintTicket(PnrText, Now, Now, PrintFactura)

    End Sub

    ''' <summary>
    ''' Formats with two decimals and digit grouping, for example 1234.5 as "1,234.50" in a culture
    ''' that uses those separators. String arguments are converted to Double on the way in, so
    ''' non-numeric text throws in the caller.
    ''' </summary>
    Function FormatNumber_2(ByVal number As Double)
        Return FormatNumber(number, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)

    End Function

    Private Sub Order_DetailsDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Order_DetailsDataGridView.KeyUp

        ' Runs after every key release in the grid, so +/- quantity changes and new entry lines
        ' show in the totals at once.
        Orders_Ptotal()

    End Sub

    Private Sub StatusComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusComboBox.SelectedIndexChanged
        ' Only the first status item leaves the lines editable; any other status locks the grid
        ' until the F10 password unlocks it.
        If StatusComboBox.SelectedIndex = 0 Then Order_DetailsDataGridView.Enabled = True Else Order_DetailsDataGridView.Enabled = False
    End Sub

    Private Sub Order_DetailsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Order_DetailsDataGridView.DataError

    End Sub

    Private Sub ToolStripButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPrint.Click
        ' Payment opens only when the total is neither "0.00" nor empty, which is how an order
        ' with no priced lines is refused.
        If SubtotalLabel1.Text <> "0.00" And SubtotalLabel1.Text <> "" Then

            FormPay.TextBoxTTOTAL.Text = SubtotalLabel1.Text

            If My.Settings.AutoFillCash Then
                FormPay.TextBoxPay.Text = SubtotalLabel1.Text
                FormPay.TextBoxPay.SelectAll()
            Else
                ' With AutoFillCash off, the cash box starts at 0 instead of the full total.
                FormPay.TextBoxPay.Text = 0
            End If
            FormPay.TextBoxVISA.Text = 0
            FormPay.TextBoxOthers.Text = 0
            FormPay.CheckBoxFac.Checked = False
            ' Shown modally, so this handler returns only after FormPay is closed.
            FormPay.ShowDialog()
        End If

    End Sub

    Private Sub ToolStripButtonCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCash.Click
        Try
            ' Any drawer error is ignored, so the button never stops the screen.
            FormTicketHead.Open_CashDrawer()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEdit.Click
        Dim pass_st As String

        pass_st = InputBox("请输入密码:", "身份管理", "")
        ' A matching password enables the line grid whatever the status, overriding the lock set
        ' by StatusComboBox.
        If pass_st = My.Settings.EditPW Then
            Order_DetailsDataGridView.Enabled = True
        End If
    End Sub

    Private Sub ToolStripButtonSYS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSYS.Click
        Dim pass_st As String

        pass_st = InputBox("请输入密码:", "身份管理", "")
        ' The current password must be entered before a new one can be set.
        If pass_st = My.Settings.EditPW Then

            ' The current password is offered as the default. A new one is saved to user settings
            ' at once; an empty answer or Cancel keeps the old one.
            Dim new_pw As String = InputBox("请输入新密码:", "身份管理", My.Settings.EditPW)
            If new_pw <> "" Then
                My.Settings.EditPW = new_pw
                My.Settings.Save()
                MsgBox("新密码已经保存！")
            End If
        Else
            MsgBox("密码不正确．")

        End If
    End Sub

    ''' <summary>
    ''' Closes a paid sale and starts the next one. Order matters: PrintAuto22 assigns the number
    ''' and saves, then the drawer opens, then PrnDay prints. PrnDay decides invoice layout
    ''' from FacturaIDTextBox, so numbering must come first. A save that failed (its message
    ''' shown) stops the payment: no drawer, no ticket, the order stays on screen.
    ''' </summary>
    Sub PrintAuto()
        Try
            If paid Then
                ' The VISA and other amounts are copied into this form's boxes, which PrnDay
                ' prints. TextBoxPay gets the total less both of them through VB's numeric
                ' conversion of the texts: 20.00 - 5.00 - 0 gives 15.
                TextBoxVISA.Text = FormPay.TextBoxVISA.Text
                TextBoxOthers.Text = FormPay.TextBoxOthers.Text
                TextBoxPay.Text = FormPay.TextBoxTTOTAL.Text - FormPay.TextBoxVISA.Text - FormPay.TextBoxOthers.Text
                FinalTextBox.Text = 1
                Try
                    ' Each step is appended to Log.txt in the working directory; a write failure
                    ' is ignored so that logging never stops the sale.
                    My.Computer.FileSystem.WriteAllText("Log.txt", Now + "  开始设定发票号码" + vbCrLf, True)
                Catch ex As Exception

                End Try
                PrintAuto22(True)
                If Not saved Then
                    paid = False
                    ' Going back to the first status item re-enables the line grid through
                    ' StatusComboBox_SelectedIndexChanged, so the order can be changed and paid
                    ' again.
                    StatusComboBox.SelectedIndex = 0
                    Exit Sub
                End If
                Try
                    My.Computer.FileSystem.WriteAllText("Log.txt", "-----------" + vbCrLf + Now + "  Open_CashDrawer" + vbCrLf, True)
                Catch ex As Exception

                End Try
                Try
                    FormTicketHead.Open_CashDrawer()
                    Try
                        My.Computer.FileSystem.WriteAllText("Log.txt", Now + "  Open_CashDrawer End" + vbCrLf, True)
                    Catch ex As Exception

                    End Try

                Catch ex As Exception

                End Try
                Try
                    Try
                        My.Computer.FileSystem.WriteAllText("Log.txt", Now + "  设定发票号码结束，打印开始" + vbCrLf, True)
                    Catch ex As Exception

                    End Try

                    PrnDay()
                    Try
                        My.Computer.FileSystem.WriteAllText("Log.txt", Now + "  打印结束" + vbCrLf, True)
                    Catch ex As Exception

                    End Try

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            Try
                My.Computer.FileSystem.WriteAllText("Log.txt", Now + "  打印代码总结束" + vbCrLf, True)
            Catch ex As Exception

            End Try
            ' Reached whether or not paid was set; only a failed save returns before this, so
            ' every other call starts a new order.
            BindingNavigatorAddNewItem.PerformClick()
            Try
                My.Computer.FileSystem.WriteAllText("Log.txt", Now + "  Orders_Ptotal" + vbCrLf, True)
            Catch ex As Exception

            End Try
            ' The blank entry line is added for the new order, and the totals drop back to zero.
            Orders_Ptotal()
            Try
                My.Computer.FileSystem.WriteAllText("Log.txt", Now + "  Orders_Ptotal End" + vbCrLf, True)
            Catch ex As Exception

            End Try
            Try
                ' Puts the cursor on the first cell of the new order's entry line; a failure is
                ' only logged.
                Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, 0)
            Catch ex As Exception
                Try
                    My.Computer.FileSystem.WriteAllText("Log.txt", Now + "  Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(0, 0)" + vbCrLf, True)
                Catch ex2 As Exception

                End Try


            End Try
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Gives the order the number it lacks, then always clicks save, which writes the boxes into
    ''' the row through their bindings. An invoice number comes from ScalarQueryFacturaID when an
    ''' invoice is asked for and none is set. Otherwise an Albaran number is taken only when neither
    ''' number exists, so an order never carries both from here.
    ''' </summary>
    Private Sub PrintTicket(ByVal PrintFactura As Boolean, ByVal PrintAlbalan As Boolean, ByVal Print As Boolean)
        Try
            If PrintFactura And FacturaIDTextBox.Text = "" Then

                Try
                    FacturaIDTextBox.Text = OrdersTableAdapter.ScalarQueryFacturaID
                Catch ex As Exception
                    ' If the query fails, numbering starts at 1.
                    FacturaIDTextBox.Text = 1
                End Try

                ' Skips the Albaran step, so a newly numbered invoice does not also get an Albaran
                ' number.
                GoTo salir22
            End If
            If PrintAlbalan And AlbaranIDTextBox.Text = "" And FacturaIDTextBox.Text = "" Then

                Try
                    AlbaranIDTextBox.Text = OrdersTableAdapter.ScalarQueryAlbaranID
                Catch ex As Exception
                    AlbaranIDTextBox.Text = 1
                End Try
            End If
salir22:
            OrdersBindingNavigatorSaveItem.PerformClick()
        Catch ex As Exception
            MessageBox.Show("发票号码／订单号码控制 " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Decides between an invoice and an Albaran for the order. A VISA payment, a configured
    ''' percentage of 100 or the ticked invoice box always gives an invoice. Otherwise the share of
    ''' the day's sales already invoiced is compared with INVOICE_PERCENT, and the order becomes an
    ''' invoice while that share is below the setting.
    ''' </summary>
    Private Sub PrintAuto22(ByVal Print As Boolean)
        Dim TotalD As Single

        Dim DateD As String
        Dim TotalDayReal As Single
        Dim TotalDayFactura As Single
        Dim CurrentTotal As Single
        Dim CurrPorcentage_int As Integer
        DateD = OrderDateLabel1.Text
        CurrentTotal = SubtotalLabel1.Text
        Dim CfgPorcentage As Single = System.Convert.ToSingle(My.Settings.INVOICE_PERCENT)

        ' The VISA text is compared numerically, so any positive card amount forces an invoice.
        If FormPay.TextBoxVISA.Text > 0 Or CfgPorcentage = 100 Or FormPay.CheckBoxFac.Checked Then

            PrintTicket(True, False, True)
        Else

            Try
                Order_Subtotals_DayTableAdapter.FillBy(Me.NorthwindDataSet.Order_Subtotals_Day, CDate(DateD))
                ' The day's total of all sales; a failing query counts as 0.
                TotalDayReal = System.Convert.ToSingle(Order_Subtotals_DayTableAdapter.ScalarQueryTotalyDate(CDate(DateD)))

                Try
                    Order_Subtotals_DayTableAdapter.FillOrdersID(Me.NorthwindDataSet.Order_Subtotals_Day, CInt(OrderIDTextBox.Text))
                Catch ex As Exception

                End Try
            Catch ex As Exception
                TotalDayReal = 0
            End Try
            Try
                Order_Subtotals_Day_FTableAdapter.FillBy(Me.NorthwindDataSet.Order_Subtotals_Day_F, CDate(DateD))
                TotalDayFactura = Order_Subtotals_Day_FTableAdapter.ScalarQueryTotalbyDate(CDate(DateD))
            Catch ex As Exception
                TotalDayFactura = 0

            End Try
            CurrentTotal = SubtotalLabel1.Text
            CurrPorcentage_int = 0
            Try
                If TotalDayReal >= TotalDayFactura Then
                    ' The share is rounded to an Integer: 30 invoiced of 100 gives 30, so a
                    ' setting of 40 makes this order an invoice, and a share of 40 or more gives
                    ' an Albaran. A day with no sales gives 0/0, which cannot become an Integer,
                    ' so the Catch sets 0; an invoiced total above the day total also gives 0.
                    CurrPorcentage_int = TotalDayFactura / TotalDayReal * 100
                Else
                    CurrPorcentage_int = 0
                End If
            Catch ex As Exception
                CurrPorcentage_int = 0
            End Try


            ' With a share of 0, any positive setting yields an invoice, so the first orders of a
            ' day are invoiced until the share reaches the setting.
            If CfgPorcentage > CurrPorcentage_int Then
                PrintTicket(True, False, True)
            Else
                PrintTicket(False, True, True)
            End If

        End If

    End Sub


End Class
