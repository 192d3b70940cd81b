<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrdering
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
        Me.ButtonLoad = New System.Windows.Forms.Button()
        Me.OrderingMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.OrderingMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet()
        Me.OrderingMainTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.OrderingMainTableAdapter()
        CType(Me.OrderingMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderingMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonLoad
        '
        Me.ButtonLoad.Location = New System.Drawing.Point(16, 16)
        Me.ButtonLoad.Name = "ButtonLoad"
        Me.ButtonLoad.Size = New System.Drawing.Size(104, 40)
        Me.ButtonLoad.TabIndex = 0
        Me.ButtonLoad.Text = "打开"
        Me.ButtonLoad.UseVisualStyleBackColor = True
        '
        'OrderingMainDataGridView
        '
        Me.OrderingMainDataGridView.AllowUserToAddRows = False
        Me.OrderingMainDataGridView.AllowUserToDeleteRows = False
        Me.OrderingMainDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrderingMainDataGridView.DataSource = Me.OrderingMainBindingSource
        Me.OrderingMainDataGridView.Location = New System.Drawing.Point(16, 72)
        Me.OrderingMainDataGridView.Name = "OrderingMainDataGridView"
        Me.OrderingMainDataGridView.ReadOnly = True
        Me.OrderingMainDataGridView.RowHeadersVisible = False
        Me.OrderingMainDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OrderingMainDataGridView.Size = New System.Drawing.Size(448, 392)
        Me.OrderingMainDataGridView.TabIndex = 1
        '
        'OrderingMainBindingSource
        '
        Me.OrderingMainBindingSource.DataMember = "OrderingMain"
        Me.OrderingMainBindingSource.DataSource = Me.NorthwindDataSet
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrderingMainTableAdapter
        '
        Me.OrderingMainTableAdapter.ClearBeforeFill = True
        '
        'FormOrdering
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 480)
        Me.Controls.Add(Me.OrderingMainDataGridView)
        Me.Controls.Add(Me.ButtonLoad)
        Me.Name = "FormOrdering"
        Me.Text = "挂单列表"
        CType(Me.OrderingMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderingMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents OrderingMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrderingMainTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.OrderingMainTableAdapter
    Friend WithEvents OrderingMainDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonLoad As System.Windows.Forms.Button
End Class
