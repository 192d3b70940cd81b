<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigUsers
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
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.ConfigTableAdapter()
        Me.ConfigBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ConfigBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ConfigDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfigBindingNavigator.SuspendLayout()
        CType(Me.ConfigDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config"
        Me.ConfigBindingSource.DataSource = Me.NorthwindDataSet
        '
        'ConfigTableAdapter
        '
        Me.ConfigTableAdapter.ClearBeforeFill = True
        '
        'ConfigBindingNavigator
        '
        Me.ConfigBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ConfigBindingNavigator.BindingSource = Me.ConfigBindingSource
        Me.ConfigBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ConfigBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ConfigBindingNavigatorSaveItem})
        Me.ConfigBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ConfigBindingNavigator.Name = "ConfigBindingNavigator"
        Me.ConfigBindingNavigator.Size = New System.Drawing.Size(640, 25)
        Me.ConfigBindingNavigator.TabIndex = 0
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
        'ConfigBindingNavigatorSaveItem
        '
        Me.ConfigBindingNavigatorSaveItem.Name = "ConfigBindingNavigatorSaveItem"
        Me.ConfigBindingNavigatorSaveItem.Text = "保存数据"
        '
        'ConfigDataGridView
        '
        Me.ConfigDataGridView.AllowUserToAddRows = False
        Me.ConfigDataGridView.DataSource = Me.ConfigBindingSource
        Me.ConfigDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConfigDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ConfigDataGridView.Name = "ConfigDataGridView"
        Me.ConfigDataGridView.Size = New System.Drawing.Size(640, 455)
        Me.ConfigDataGridView.TabIndex = 1
        '
        'FormConfigUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.ConfigDataGridView)
        Me.Controls.Add(Me.ConfigBindingNavigator)
        Me.Name = "FormConfigUsers"
        Me.Text = "身份管理"
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfigBindingNavigator.ResumeLayout(False)
        Me.ConfigBindingNavigator.PerformLayout()
        CType(Me.ConfigDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.ConfigTableAdapter
    Friend WithEvents ConfigBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ConfigBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ConfigDataGridView As System.Windows.Forms.DataGridView
End Class
