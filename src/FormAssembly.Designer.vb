<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAssembly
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
        Me.AssemblyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AssemblyTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.AssemblyTableAdapter()
        Me.AssemblyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.AssemblyBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.AssemblyDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssemblyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssemblyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AssemblyBindingNavigator.SuspendLayout()
        CType(Me.AssemblyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AssemblyBindingSource
        '
        Me.AssemblyBindingSource.DataMember = "Assembly"
        Me.AssemblyBindingSource.DataSource = Me.NorthwindDataSet
        '
        'AssemblyTableAdapter
        '
        Me.AssemblyTableAdapter.ClearBeforeFill = True
        '
        'AssemblyBindingNavigator
        '
        Me.AssemblyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.AssemblyBindingNavigator.BindingSource = Me.AssemblyBindingSource
        Me.AssemblyBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.AssemblyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.AssemblyBindingNavigatorSaveItem})
        Me.AssemblyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AssemblyBindingNavigator.Name = "AssemblyBindingNavigator"
        Me.AssemblyBindingNavigator.Size = New System.Drawing.Size(640, 25)
        Me.AssemblyBindingNavigator.TabIndex = 0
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
        'AssemblyBindingNavigatorSaveItem
        '
        Me.AssemblyBindingNavigatorSaveItem.Name = "AssemblyBindingNavigatorSaveItem"
        Me.AssemblyBindingNavigatorSaveItem.Text = "保存数据"
        '
        'AssemblyDataGridView
        '
        Me.AssemblyDataGridView.AllowUserToAddRows = False
        Me.AssemblyDataGridView.DataSource = Me.AssemblyBindingSource
        Me.AssemblyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AssemblyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.AssemblyDataGridView.Name = "AssemblyDataGridView"
        Me.AssemblyDataGridView.Size = New System.Drawing.Size(640, 455)
        Me.AssemblyDataGridView.TabIndex = 1
        '
        'FormAssembly
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.AssemblyDataGridView)
        Me.Controls.Add(Me.AssemblyBindingNavigator)
        Me.Name = "FormAssembly"
        Me.Text = "生产组装单"
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssemblyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssemblyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AssemblyBindingNavigator.ResumeLayout(False)
        Me.AssemblyBindingNavigator.PerformLayout()
        CType(Me.AssemblyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents AssemblyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssemblyTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.AssemblyTableAdapter
    Friend WithEvents AssemblyBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents AssemblyBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents AssemblyDataGridView As System.Windows.Forms.DataGridView
End Class
