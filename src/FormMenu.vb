' Manages a product list bound to a typed dataset. It loads categories and products, saves edits
' through a table adapter, searches by number or name with LIKE patterns, and sums stock value and
' quantities into labels. Editing controls are enabled only when Authority_EditProduct is set at
' load, and every save path runs through the navigator save button's click handler. A stock report
' viewer can be toggled, is refreshed when the grid gains focus or is re-sorted, and can be
' printed. To print, Export renders one EMF stream per page into m_streams, and PrintPage then
' draws them in turn using m_currentPageIndex, which must be reset to zero before each print.
Imports System.Drawing.Imaging
Imports System.Drawing.Printing '引入打印类
Imports System.IO '引入IO流类
Imports System.Text
Imports Microsoft.Reporting.WinForms '引入报表控件类
Public Class FormMenu
    Public Orders_Format As String
    ''' <summary>
    ''' Saves only when Authority_EditProduct is true. The order matters: ending the grid edit and
    ''' validating push pending cell values into the binding source, and its EndEdit commits the
    ''' current row to the Products table before the adapter writes it. Any exception from these
    ''' steps is shown in a message box rather than propagated.
    ''' </summary>
    Private Sub ProductsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsBindingNavigatorSaveItem.Click
        If (Authority_EditProduct) Then
            Try
                ProductsDataGridView.EndEdit()
                Me.Validate()
                Me.ProductsBindingSource.EndEdit()
                Me.ProductsTableAdapter.Update(Me.NorthwindDataSet.Products)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub FormMenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub FormMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CategoriesTableAdapter.Fill(Me.NorthwindDataSet.Categories)
        Me.ProductsTableAdapter.Fill(Me.NorthwindDataSet.Products)
        ' Total reads the grid's rows, so it must run after the products fill has populated the
        ' bound grid.
        Total()
        ' ButtonSave's Enabled state is the one value the other edit controls copy, so a single
        ' flag read gates saving, adding, deleting, the edit panel, grid editing and the stock
        ' button.
        ButtonSave.Enabled = Authority_EditProduct
        ButtonS1.Enabled = ButtonSave.Enabled
        BindingNavigatorAddNewItem.Enabled = ButtonSave.Enabled
        BindingNavigatorDeleteItem.Enabled = ButtonSave.Enabled
        GroupBoxPruEdit.Enabled = ButtonSave.Enabled
        ProductsDataGridView.ReadOnly = Not ButtonSave.Enabled
        ButtonStock.Enabled = ButtonSave.Enabled
    End Sub
    Private Sub ProductsDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsDataGridView.CellDoubleClick
        ' The edit panel shown here is hidden again only by ButtonSave or ButtonHide.
        GroupBoxPruEdit.Visible = True
    End Sub
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' Reuses the navigator save handler, so its permission check and error message apply here
        ' too; the panel is hidden even if the save failed.
        ProductsBindingNavigatorSaveItem.PerformClick()
        GroupBoxPruEdit.Hide()
        ProductsDataGridView.Focus()
    End Sub
    Private Sub ButtonHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHide.Click
        ' CancelEdit discards uncommitted changes to the current row before the panel is hidden.
        ProductsBindingSource.CancelEdit()
        GroupBoxPruEdit.Hide()
        ProductsDataGridView.Focus()
    End Sub

    Private Sub ToolStripButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFind.Click
        ' An empty search box reloads every product, undoing any earlier filtered fill.
        If (ToolStripTextBoxFind.Text = "") Then
            Me.ProductsTableAdapter.Fill(Me.NorthwindDataSet.Products)
        Else
            Dim FindT As String
            FindT = ToolStripTextBoxFind.Text
            ' Builds a LIKE pattern from the chosen match mode. For input "ab", fuzzy gives
            ' "%ab%", suffix gives "%ab", prefix gives "ab%" and exact gives "ab". If the caption
            ' matches no case, FindT keeps the raw text, as in exact mode.
            Select Case ToolStripSplitButtonQ_type.Text
                Case "查询[模糊]"
                    '“LIKE”，它可以和通配符一起使用，更灵活地实现字符串查询
                    FindT = "%" & ToolStripTextBoxFind.Text & "%"
                Case "查询[后端]"
                    '就是需匹配符合其结尾,如:搜索所有以abc结尾的字->%abc
                    FindT = "%" & ToolStripTextBoxFind.Text
                Case "查询[前端]"
                    '匹配起始,如:搜索所有ab开头的字->ab%  
                    FindT = ToolStripTextBoxFind.Text & "%"
                Case "查询[精确]"
                    FindT = ToolStripTextBoxFind.Text '没%表示绝对匹配了
            End Select
            ' The same pattern is passed once per query parameter: three times for number, twice
            ' for name. If the caption matches neither case, no fill runs and the grid keeps its
            ' current rows.
            Select Case ToolStripSplitButton1.Text
                Case "查找类型[号码]"
                    Me.ProductsTableAdapter.FillLikePid(Me.NorthwindDataSet.Products, FindT, FindT, FindT)
                Case "查找类型[名称]"
                    Me.ProductsTableAdapter.FillByName(Me.NorthwindDataSet.Products, FindT, FindT)
            End Select
        End If
    End Sub

    Private Sub 号码ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 号码ToolStripMenuItem.Click
        ' The split-button captions serve as the search state: these menu handlers set exactly the
        ' strings the Select Case blocks in ToolStripButtonFind_Click compare against, so a
        ' changed caption must be changed in both places.
        ToolStripSplitButton1.Text = "查找类型[号码]"
    End Sub
    Private Sub 名称ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名称ToolStripMenuItem.Click
        ToolStripSplitButton1.Text = "查找类型[名称]"
    End Sub
    Private Sub 模糊查询ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 模糊查询ToolStripMenuItem.Click
        ToolStripSplitButtonQ_type.Text = "查询[模糊]"
    End Sub
    Private Sub 前端ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 前端ToolStripMenuItem.Click
        ToolStripSplitButtonQ_type.Text = "查询[前端]"
    End Sub
    Private Sub 后端ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 后端ToolStripMenuItem.Click
        ToolStripSplitButtonQ_type.Text = "查询[后端]"
    End Sub
    Private Sub 精确ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 精确ToolStripMenuItem.Click
        ToolStripSplitButtonQ_type.Text = "查询[精确]"
    End Sub

    Private Sub ButtonStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStock.Click
        ' Refreshes only when showing the report; hiding it leaves its last render in place.
        If (ReportViewerStock.Visible = False) Then
            ReportViewerStock.Visible = True
            ReportViewerStock.RefreshReport()
        Else
            ReportViewerStock.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sums units in stock, units on order, and stock value (purchase price times stock, with
    ''' negative stock counted as zero). For example, rows (stock 10, price 2.5, order 3) and (stock
    ''' -4, price 5, order 1) give a stock total of 6, orders of 4 and a value of 25. All three
    ''' reads come before any addition, so a cell that fails to convert skips the whole row.
    ''' </summary>
    Private Sub Total()
        Dim i As Integer
        Dim Price As Double
        Dim PriceTotal As Double = 0
        Dim QuantityOrder As Integer = 0
        Dim QuantityTotal As Integer = 0
        Dim QuantityStockT As Integer
        Dim QuantityOrderT As Double
        ' Every grid row is summed: the grid shows no placeholder row for a new record
        ' (AllowUserToAddRows is off).
        For i = 0 To ProductsDataGridView.RowCount - 1
            Try
                QuantityStockT = ProductsDataGridView.Rows(i).Cells.Item("UnitsInStock").Value
                Price = ProductsDataGridView.Rows(i).Cells.Item("PricePurchase").Value
                ' UnitsOnOrder is read as a Double and rounded implicitly when added to the
                ' Integer order total.
                QuantityOrderT = ProductsDataGridView.Rows(i).Cells.Item("UnitsOnOrder").Value
                QuantityTotal += QuantityStockT '加总所有该行的数量数
                QuantityOrder += QuantityOrderT '加总所有该行的销售量
                ' The clamp comes after QuantityTotal was updated, so negative stock still lowers
                ' the unit count but adds nothing to the value.
                If (QuantityStockT < 0) Then
                    QuantityStockT = 0
                End If
                PriceTotal += Price * QuantityStockT '加总所有该行的价格数量数总和
            Catch ex As Exception
            End Try
        Next i
        PriceStockLabel.Text = FormatNumber000(PriceTotal)
        StockLabel.Text = QuantityTotal
        OrdresLabel.Text = QuantityOrder
    End Sub

    Private Sub ProductsDataGridView_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductsDataGridView.Enter
        ' Re-renders the report when the user returns to the grid, so edits made while it was
        ' visible appear.
        If (ReportViewerStock.Visible = True) Then
            ReportViewerStock.RefreshReport()
        End If
    End Sub

    Private Sub ProductsDataGridView_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsDataGridView.CellEndEdit
        ' Totals are recomputed only when the edited column has one of these names. The save that
        ' follows runs after every cell edit, subject to the save handler's permission check.
        If (ProductsDataGridView.Columns(ProductsDataGridView.CurrentCell.ColumnIndex).Name _
          = "UnitsInStock" Or ProductsDataGridView.Columns(ProductsDataGridView.CurrentCell.ColumnIndex).Name _
          = "UnitPrice" Or ProductsDataGridView.Columns(ProductsDataGridView.CurrentCell.ColumnIndex).Name _
          = "UnitsOnOrder") Then
            Total()
        End If
        ProductsBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub ProductsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsDataGridView.CellContentClick

    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ReportViewerStock.RefreshReport()
    End Sub

    Private Sub ProductsDataGridView_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ProductsDataGridView.ColumnHeaderMouseClick
        If (ReportViewerStock.Visible = True) Then
            ' While the report is visible, refills products using the sorted column's name as the
            ' query argument, then re-renders the report.
            Me.ProductsTableAdapter.FillByORDER(Me.NorthwindDataSet.Products, ProductsDataGridView.SortedColumn.Name)
            ReportViewerStock.RefreshReport()
        End If
    End Sub
    Private Sub ButtonS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS1.Click
        ProductsBindingNavigatorSaveItem.PerformClick()
    End Sub
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FormStockPlan.Show()
    End Sub

    Private Sub Button3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseHover
        ' Label2 is shown only while the pointer is over Button3; MouseLeave hides it again.
        Label2.Visible = True
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Label2.Visible = False
    End Sub
    Private Sub Button3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseMove

    End Sub

#Region "===报表打印函数==="
    ''' <summary>
    ''' m_streams holds one stream per rendered page, filled by Export and read by PrintPage;
    ''' m_currentPageIndex is the next page to draw.
    ''' </summary>
    Dim m_streams As IList(Of Stream)
    Dim m_currentPageIndex As Integer

    '在文件夹下，以流的方式打印文件
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
        ' The renderer calls this once per page. It creates a file in the working directory from
        ' name and extension, overwriting any existing file through FileMode.Create, and records
        ' the stream for printing. The encoding, mimeType and willSeek arguments are not used.
        Dim stream As Stream = New FileStream(name & "." & fileNameExtension, FileMode.Create)
        m_streams.Add(stream)
        Return stream
    End Function

    Private Sub Export()
        ' Asks the Image renderer for EMF pages on 8.5 by 11 inch paper with quarter-inch margins.
        Dim deviceInfo As String = _
            "<DeviceInfo>" _
            + "  <OutputFormat>EMF</OutputFormat>" _
            + "  <PageWidth>8.5in</PageWidth>" _
            + "  <PageHeight>11in</PageHeight>" _
            + "  <MarginTop>0.25in</MarginTop>" _
            + "  <MarginLeft>0.25in</MarginLeft>" _
            + "  <MarginRight>0.25in</MarginRight>" _
            + "  <MarginBottom>0.25in</MarginBottom>" _
            + "</DeviceInfo>"

        Dim warnings() As Warning = Nothing
        ' A fresh list on each export keeps pages from an earlier print from being printed again.
        m_streams = New List(Of Stream)()

        ReportViewerStock.LocalReport.Render("Image", deviceInfo, AddressOf CreateStream, warnings)

        ' Each stream is rewound after rendering so PrintPage reads its metafile from the start.
        For Each stream As Stream In m_streams
            stream.Position = 0
        Next
    End Sub

    Private Sub PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        ' Scales the current page's metafile to the whole page bounds. With 3 streams, the handler
        ' draws indexes 0, 1 and 2, and HasMorePages turns false once the index reaches 3.
        Dim pageImage As New Metafile(m_streams(m_currentPageIndex))
        ev.Graphics.DrawImage(pageImage, ev.PageBounds)
        m_currentPageIndex += 1
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub

    Private Sub Print()
        ' The printer name comes from application settings; if that printer is not valid, a
        ' message is written to the console and nothing prints.
        Dim printerName As String = My.Settings.PrinterCookName
        If m_streams Is Nothing Or m_streams.Count = 0 Then
            Return
        End If

        Dim printDoc As New PrintDocument()
        printDoc.PrinterSettings.PrinterName = printerName

        If Not printDoc.PrinterSettings.IsValid Then
            Dim msg As String = String.Format("Can't find printer ""{0}"".", printerName)
            Console.WriteLine(msg)
            Return
        End If
        ' PrintDocument.Print raises PrintPage repeatedly until HasMorePages is false.
        AddHandler printDoc.PrintPage, New PrintPageEventHandler(AddressOf PrintPage)
        printDoc.Print()
    End Sub

#End Region

    Private Sub ButtonPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonPrint.Click
        ' Export fills m_streams, the index is reset so printing starts at the first page, and the
        ' form closes whether or not anything printed.
        Export()
        m_currentPageIndex = 0
        Print()
        Close()
    End Sub


End Class
