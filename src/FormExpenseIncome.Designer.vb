<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormExpenseIncome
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
        Me.ExpenseIncomeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpenseIncomeTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.ExpenseIncomeTableAdapter()
        Me.ExpenseIncomeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ExpenseIncomeBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ExpenseIncomeDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseIncomeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseIncomeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpenseIncomeBindingNavigator.SuspendLayout()
        CType(Me.ExpenseIncomeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExpenseIncomeBindingSource
        '
        Me.ExpenseIncomeBindingSource.DataMember = "ExpenseIncome"
        Me.ExpenseIncomeBindingSource.DataSource = Me.NorthwindDataSet
        '
        'ExpenseIncomeTableAdapter
        '
        Me.ExpenseIncomeTableAdapter.ClearBeforeFill = True
        '
        'ExpenseIncomeBindingNavigator
        '
        Me.ExpenseIncomeBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ExpenseIncomeBindingNavigator.BindingSource = Me.ExpenseIncomeBindingSource
        Me.ExpenseIncomeBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ExpenseIncomeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ExpenseIncomeBindingNavigatorSaveItem})
        Me.ExpenseIncomeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ExpenseIncomeBindingNavigator.Name = "ExpenseIncomeBindingNavigator"
        Me.ExpenseIncomeBindingNavigator.Size = New System.Drawing.Size(640, 25)
        Me.ExpenseIncomeBindingNavigator.TabIndex = 0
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
        'ExpenseIncomeBindingNavigatorSaveItem
        '
        Me.ExpenseIncomeBindingNavigatorSaveItem.Name = "ExpenseIncomeBindingNavigatorSaveItem"
        Me.ExpenseIncomeBindingNavigatorSaveItem.Text = "保存数据"
        '
        'ExpenseIncomeDataGridView
        '
        Me.ExpenseIncomeDataGridView.AllowUserToAddRows = False
        Me.ExpenseIncomeDataGridView.DataSource = Me.ExpenseIncomeBindingSource
        Me.ExpenseIncomeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExpenseIncomeDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ExpenseIncomeDataGridView.Name = "ExpenseIncomeDataGridView"
        Me.ExpenseIncomeDataGridView.Size = New System.Drawing.Size(640, 455)
        Me.ExpenseIncomeDataGridView.TabIndex = 1
        '
        'FormExpenseIncome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.ExpenseIncomeDataGridView)
        Me.Controls.Add(Me.ExpenseIncomeBindingNavigator)
        Me.Name = "FormExpenseIncome"
        Me.Text = "费用及收入"
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseIncomeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseIncomeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpenseIncomeBindingNavigator.ResumeLayout(False)
        Me.ExpenseIncomeBindingNavigator.PerformLayout()
        CType(Me.ExpenseIncomeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents ExpenseIncomeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExpenseIncomeTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.ExpenseIncomeTableAdapter
    Friend WithEvents ExpenseIncomeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExpenseIncomeBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExpenseIncomeDataGridView As System.Windows.Forms.DataGridView
End Class
