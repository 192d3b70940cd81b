<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrdersFactura
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Order_Subtotals_Day_FDataGridView = New System.Windows.Forms.DataGridView()
        Me.Order_Subtotals_Day_FBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet()
        Me.Order_Subtotals_Day_FTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_FTableAdapter()
        CType(Me.Order_Subtotals_Day_FDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Subtotals_Day_FBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Order_Subtotals_Day_FDataGridView
        '
        Me.Order_Subtotals_Day_FDataGridView.AllowUserToAddRows = False
        Me.Order_Subtotals_Day_FDataGridView.AllowUserToDeleteRows = False
        Me.Order_Subtotals_Day_FDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Order_Subtotals_Day_FDataGridView.DataSource = Me.Order_Subtotals_Day_FBindingSource
        Me.Order_Subtotals_Day_FDataGridView.Location = New System.Drawing.Point(16, 16)
        Me.Order_Subtotals_Day_FDataGridView.Name = "Order_Subtotals_Day_FDataGridView"
        Me.Order_Subtotals_Day_FDataGridView.ReadOnly = True
        Me.Order_Subtotals_Day_FDataGridView.RowHeadersVisible = False
        Me.Order_Subtotals_Day_FDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Order_Subtotals_Day_FDataGridView.Size = New System.Drawing.Size(608, 448)
        Me.Order_Subtotals_Day_FDataGridView.TabIndex = 1
        '
        'Order_Subtotals_Day_FBindingSource
        '
        Me.Order_Subtotals_Day_FBindingSource.DataMember = "Order Subtotals Day F"
        Me.Order_Subtotals_Day_FBindingSource.DataSource = Me.NorthwindDataSet
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Order_Subtotals_Day_FTableAdapter
        '
        Me.Order_Subtotals_Day_FTableAdapter.ClearBeforeFill = True
        '
        'FormOrdersFactura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.Order_Subtotals_Day_FDataGridView)
        Me.Name = "FormOrdersFactura"
        Me.Text = "发票"
        CType(Me.Order_Subtotals_Day_FDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Subtotals_Day_FBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents Order_Subtotals_Day_FBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_Subtotals_Day_FTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Day_FTableAdapter
    Friend WithEvents Order_Subtotals_Day_FDataGridView As System.Windows.Forms.DataGridView
End Class
