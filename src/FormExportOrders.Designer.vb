<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormExportOrders
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OrdersDataGridView = New System.Windows.Forms.DataGridView()
        Me.Orders_ticketDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OrderSubtotalsDayNewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet()
        Me.DataTableA4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_Subtotals_Day_NewTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_NewTableAdapter()
        Me.DataTableA4TableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.DataTableA4TableAdapter()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.listOrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlbaranID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FacturaID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalRRR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orders_ticketDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderSubtotalsDayNewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableA4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar1.Location = New System.Drawing.Point(94, 317)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(564, 24)
        Me.ProgressBar1.TabIndex = 36
        Me.ProgressBar1.Visible = False
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.FileName = "Menu.txt"
        Me.SaveFileDialog.Filter = "数据文件 *.txt|*.txt|所有文件|*.*"
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        '
        'OrdersDataGridView
        '
        Me.OrdersDataGridView.AllowUserToAddRows = False
        Me.OrdersDataGridView.AllowUserToDeleteRows = False
        Me.OrdersDataGridView.AllowUserToOrderColumns = True
        Me.OrdersDataGridView.AllowUserToResizeRows = False
        Me.OrdersDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OrdersDataGridView.AutoGenerateColumns = False
        Me.OrdersDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.OrdersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderDate, Me.listOrderID, Me.AlbaranID, Me.FacturaID, Me.SubtotalRRR})
        Me.OrdersDataGridView.DataSource = Me.OrderSubtotalsDayNewBindingSource
        Me.OrdersDataGridView.Location = New System.Drawing.Point(16, 72)
        Me.OrdersDataGridView.Name = "OrdersDataGridView"
        Me.OrdersDataGridView.ReadOnly = True
        Me.OrdersDataGridView.RowHeadersVisible = False
        Me.OrdersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OrdersDataGridView.Size = New System.Drawing.Size(290, 560)
        Me.OrdersDataGridView.TabIndex = 49
        '
        'Orders_ticketDataGridView
        '
        Me.Orders_ticketDataGridView.AllowUserToAddRows = False
        Me.Orders_ticketDataGridView.AllowUserToDeleteRows = False
        Me.Orders_ticketDataGridView.AllowUserToOrderColumns = True
        Me.Orders_ticketDataGridView.AllowUserToResizeRows = False
        Me.Orders_ticketDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Orders_ticketDataGridView.AutoGenerateColumns = False
        Me.Orders_ticketDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductName, Me.UnitPrice, Me.Quantity, Me.Discount, Me.Subtotal})
        Me.Orders_ticketDataGridView.DataSource = Me.DataTableA4BindingSource
        Me.Orders_ticketDataGridView.Location = New System.Drawing.Point(328, 72)
        Me.Orders_ticketDataGridView.Name = "Orders_ticketDataGridView"
        Me.Orders_ticketDataGridView.ReadOnly = True
        Me.Orders_ticketDataGridView.RowHeadersVisible = False
        Me.Orders_ticketDataGridView.Size = New System.Drawing.Size(392, 560)
        Me.Orders_ticketDataGridView.TabIndex = 48
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(40, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 47)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "导出"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OrderSubtotalsDayNewBindingSource
        '
        Me.OrderSubtotalsDayNewBindingSource.DataMember = "Order Subtotals Day New"
        Me.OrderSubtotalsDayNewBindingSource.DataSource = Me.NorthwindDataSet
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataTableA4BindingSource
        '
        Me.DataTableA4BindingSource.DataMember = "DataTableA4"
        Me.DataTableA4BindingSource.DataSource = Me.NorthwindDataSet
        '
        'Order_Subtotals_Day_NewTableAdapter
        '
        Me.Order_Subtotals_Day_NewTableAdapter.ClearBeforeFill = True
        '
        'DataTableA4TableAdapter
        '
        Me.DataTableA4TableAdapter.ClearBeforeFill = True
        '
        'ProductName
        '
        Me.ProductName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.HeaderText = "商品名"
        Me.ProductName.Name = "ProductName"
        Me.ProductName.ReadOnly = True
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.UnitPrice.DefaultCellStyle = DataGridViewCellStyle1
        Me.UnitPrice.HeaderText = "价格"
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.ReadOnly = True
        Me.UnitPrice.Width = 70
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "Quantity"
        Me.Quantity.HeaderText = "数量"
        Me.Quantity.Name = "Quantity"
        Me.Quantity.ReadOnly = True
        Me.Quantity.Width = 60
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Discount.DefaultCellStyle = DataGridViewCellStyle3
        Me.Discount.HeaderText = "折扣"
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        Me.Discount.Width = 40
        '
        'Subtotal
        '
        Me.Subtotal.DataPropertyName = "SubtotalA"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Subtotal.DefaultCellStyle = DataGridViewCellStyle2
        Me.Subtotal.HeaderText = "合计"
        Me.Subtotal.Name = "Subtotal"
        Me.Subtotal.ReadOnly = True
        Me.Subtotal.Width = 75
        '
        'OrderDate
        '
        Me.OrderDate.DataPropertyName = "OrderDate"
        Me.OrderDate.HeaderText = "日期"
        Me.OrderDate.Name = "OrderDate"
        Me.OrderDate.ReadOnly = True
        Me.OrderDate.Width = 80
        '
        'listOrderID
        '
        Me.listOrderID.DataPropertyName = "OrderID"
        Me.listOrderID.HeaderText = "流水号"
        Me.listOrderID.Name = "listOrderID"
        Me.listOrderID.ReadOnly = True
        Me.listOrderID.Width = 50
        '
        'AlbaranID
        '
        Me.AlbaranID.DataPropertyName = "AlbaranID"
        Me.AlbaranID.HeaderText = "订单号"
        Me.AlbaranID.Name = "AlbaranID"
        Me.AlbaranID.ReadOnly = True
        Me.AlbaranID.Width = 49
        '
        'FacturaID
        '
        Me.FacturaID.DataPropertyName = "FacturaID"
        Me.FacturaID.HeaderText = "发票号"
        Me.FacturaID.Name = "FacturaID"
        Me.FacturaID.ReadOnly = True
        Me.FacturaID.Width = 50
        '
        'SubtotalRRR
        '
        Me.SubtotalRRR.DataPropertyName = "SubTotal"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.SubtotalRRR.DefaultCellStyle = DataGridViewCellStyle4
        Me.SubtotalRRR.HeaderText = "合计"
        Me.SubtotalRRR.Name = "SubtotalRRR"
        Me.SubtotalRRR.ReadOnly = True
        Me.SubtotalRRR.Width = 50
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(160, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 47)
        Me.Button2.TabIndex = 51
        Me.Button2.Text = "停止"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FormExportOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 659)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.OrdersDataGridView)
        Me.Controls.Add(Me.Orders_ticketDataGridView)
        Me.Name = "FormExportOrders"
        Me.Text = "导出单据"
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orders_ticketDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderSubtotalsDayNewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTableA4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OrderSubtotalsDayNewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_Subtotals_Day_NewTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_NewTableAdapter
    Friend WithEvents DataTableA4TableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.DataTableA4TableAdapter
    Friend WithEvents DataTableA4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Orders_ticketDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subtotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents listOrderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlbaranID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FacturaID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalRRR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
