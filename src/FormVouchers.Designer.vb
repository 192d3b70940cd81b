<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormVouchers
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
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet()
        Me.VouchersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VouchersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.VouchersTableAdapter()
        Me.VouchersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.VouchersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.VouchersDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VouchersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VouchersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VouchersBindingNavigator.SuspendLayout()
        CType(Me.VouchersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VouchersBindingSource
        '
        Me.VouchersBindingSource.DataMember = "Vouchers"
        Me.VouchersBindingSource.DataSource = Me.NorthwindDataSet
        '
        'VouchersTableAdapter
        '
        Me.VouchersTableAdapter.ClearBeforeFill = True
        '
        'VouchersBindingNavigator
        '
        Me.VouchersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.VouchersBindingNavigator.BindingSource = Me.VouchersBindingSource
        Me.VouchersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.VouchersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.VouchersBindingNavigatorSaveItem})
        Me.VouchersBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VouchersBindingNavigator.Name = "VouchersBindingNavigator"
        Me.VouchersBindingNavigator.Size = New System.Drawing.Size(640, 25)
        Me.VouchersBindingNavigator.TabIndex = 0
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "新添"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "删除"
        '
        'VouchersBindingNavigatorSaveItem
        '
        Me.VouchersBindingNavigatorSaveItem.Name = "VouchersBindingNavigatorSaveItem"
        Me.VouchersBindingNavigatorSaveItem.Text = "保存数据"
        '
        'VouchersDataGridView
        '
        Me.VouchersDataGridView.AllowUserToAddRows = False
        Me.VouchersDataGridView.DataSource = Me.VouchersBindingSource
        Me.VouchersDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VouchersDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.VouchersDataGridView.Name = "VouchersDataGridView"
        Me.VouchersDataGridView.Size = New System.Drawing.Size(640, 455)
        Me.VouchersDataGridView.TabIndex = 1
        '
        'FormVouchers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.VouchersDataGridView)
        Me.Controls.Add(Me.VouchersBindingNavigator)
        Me.Name = "FormVouchers"
        Me.Text = "代金券管理"
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VouchersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VouchersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VouchersBindingNavigator.ResumeLayout(False)
        Me.VouchersBindingNavigator.PerformLayout()
        CType(Me.VouchersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents VouchersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VouchersTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.VouchersTableAdapter
    Friend WithEvents VouchersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents VouchersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents VouchersDataGridView As System.Windows.Forms.DataGridView
End Class
