<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStreeName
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
        Me.StreeNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StreeNameTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.StreeNameTableAdapter()
        Me.StreeNameBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.StreeNameBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.StreeNameDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StreeNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StreeNameBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StreeNameBindingNavigator.SuspendLayout()
        CType(Me.StreeNameDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StreeNameBindingSource
        '
        Me.StreeNameBindingSource.DataMember = "StreeName"
        Me.StreeNameBindingSource.DataSource = Me.NorthwindDataSet
        '
        'StreeNameTableAdapter
        '
        Me.StreeNameTableAdapter.ClearBeforeFill = True
        '
        'StreeNameBindingNavigator
        '
        Me.StreeNameBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.StreeNameBindingNavigator.BindingSource = Me.StreeNameBindingSource
        Me.StreeNameBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.StreeNameBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.StreeNameBindingNavigatorSaveItem})
        Me.StreeNameBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StreeNameBindingNavigator.Name = "StreeNameBindingNavigator"
        Me.StreeNameBindingNavigator.Size = New System.Drawing.Size(640, 25)
        Me.StreeNameBindingNavigator.TabIndex = 0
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
        'StreeNameBindingNavigatorSaveItem
        '
        Me.StreeNameBindingNavigatorSaveItem.Name = "StreeNameBindingNavigatorSaveItem"
        Me.StreeNameBindingNavigatorSaveItem.Text = "保存数据"
        '
        'StreeNameDataGridView
        '
        Me.StreeNameDataGridView.AllowUserToAddRows = False
        Me.StreeNameDataGridView.DataSource = Me.StreeNameBindingSource
        Me.StreeNameDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StreeNameDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.StreeNameDataGridView.Name = "StreeNameDataGridView"
        Me.StreeNameDataGridView.Size = New System.Drawing.Size(640, 455)
        Me.StreeNameDataGridView.TabIndex = 1
        '
        'FormStreeName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.StreeNameDataGridView)
        Me.Controls.Add(Me.StreeNameBindingNavigator)
        Me.Name = "FormStreeName"
        Me.Text = "街道"
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StreeNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StreeNameBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StreeNameBindingNavigator.ResumeLayout(False)
        Me.StreeNameBindingNavigator.PerformLayout()
        CType(Me.StreeNameDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents StreeNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StreeNameTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.StreeNameTableAdapter
    Friend WithEvents StreeNameBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents StreeNameBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents StreeNameDataGridView As System.Windows.Forms.DataGridView
End Class
