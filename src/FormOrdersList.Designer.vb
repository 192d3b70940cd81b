<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrdersList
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
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.ButtonLoad = New System.Windows.Forms.Button()
        Me.OrdersDataGridView = New System.Windows.Forms.DataGridView()
        Me.OrderSubtotalsDayNewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet()
        Me.Order_Subtotals_Day_NewTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_NewTableAdapter()
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderSubtotalsDayNewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonFind
        '
        Me.ButtonFind.Location = New System.Drawing.Point(16, 16)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.Size = New System.Drawing.Size(104, 40)
        Me.ButtonFind.TabIndex = 0
        Me.ButtonFind.Text = "查询"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'ButtonLoad
        '
        Me.ButtonLoad.Location = New System.Drawing.Point(136, 16)
        Me.ButtonLoad.Name = "ButtonLoad"
        Me.ButtonLoad.Size = New System.Drawing.Size(104, 40)
        Me.ButtonLoad.TabIndex = 1
        Me.ButtonLoad.Text = "补单"
        Me.ButtonLoad.UseVisualStyleBackColor = True
        '
        'OrdersDataGridView
        '
        Me.OrdersDataGridView.AllowUserToAddRows = False
        Me.OrdersDataGridView.AllowUserToDeleteRows = False
        Me.OrdersDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrdersDataGridView.DataSource = Me.OrderSubtotalsDayNewBindingSource
        Me.OrdersDataGridView.Location = New System.Drawing.Point(16, 72)
        Me.OrdersDataGridView.Name = "OrdersDataGridView"
        Me.OrdersDataGridView.ReadOnly = True
        Me.OrdersDataGridView.RowHeadersVisible = False
        Me.OrdersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OrdersDataGridView.Size = New System.Drawing.Size(720, 480)
        Me.OrdersDataGridView.TabIndex = 2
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
        'Order_Subtotals_Day_NewTableAdapter
        '
        Me.Order_Subtotals_Day_NewTableAdapter.ClearBeforeFill = True
        '
        'FormOrdersList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 568)
        Me.Controls.Add(Me.OrdersDataGridView)
        Me.Controls.Add(Me.ButtonLoad)
        Me.Controls.Add(Me.ButtonFind)
        Me.Name = "FormOrdersList"
        Me.Text = "历史纪录补单"
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderSubtotalsDayNewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents OrderSubtotalsDayNewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_Subtotals_Day_NewTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_NewTableAdapter
    Friend WithEvents OrdersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonFind As System.Windows.Forms.Button
    Friend WithEvents ButtonLoad As System.Windows.Forms.Button
End Class
