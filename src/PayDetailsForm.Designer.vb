<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PayDetailsForm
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
        Me.PayDetailsText_CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PayDetailsText_CustomersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.PayDetailsText_CustomersTableAdapter()
        Me.PayDetails_CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PayDetails_CustomersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.PayDetails_CustomersTableAdapter()
        Me.PayDetails_CustomersTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PayDetails_CustomersTotalTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.PayDetails_CustomersTotalTableAdapter()
        Me.PayDetailsText_CustomersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.PayDetailsText_CustomersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PayDetails_CustomersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.PayDetailsText_CustomersDataGridView = New System.Windows.Forms.DataGridView()
        Me.PayDetails_CustomersTotalDataGridView = New System.Windows.Forms.DataGridView()
        Me.PayDetails_CustomersDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDetailsText_CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDetails_CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDetails_CustomersTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDetailsText_CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PayDetailsText_CustomersBindingNavigator.SuspendLayout()
        CType(Me.PayDetails_CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PayDetails_CustomersBindingNavigator.SuspendLayout()
        CType(Me.PayDetailsText_CustomersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDetails_CustomersTotalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDetails_CustomersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PayDetailsText_CustomersBindingSource
        '
        Me.PayDetailsText_CustomersBindingSource.DataMember = "PayDetailsText_Customers"
        Me.PayDetailsText_CustomersBindingSource.DataSource = Me.NorthwindDataSet
        '
        'PayDetailsText_CustomersTableAdapter
        '
        Me.PayDetailsText_CustomersTableAdapter.ClearBeforeFill = True
        '
        'PayDetails_CustomersBindingSource
        '
        Me.PayDetails_CustomersBindingSource.DataMember = "PayDetails_Customers"
        Me.PayDetails_CustomersBindingSource.DataSource = Me.NorthwindDataSet
        '
        'PayDetails_CustomersTableAdapter
        '
        Me.PayDetails_CustomersTableAdapter.ClearBeforeFill = True
        '
        'PayDetails_CustomersTotalBindingSource
        '
        Me.PayDetails_CustomersTotalBindingSource.DataMember = "PayDetails_CustomersTotal"
        Me.PayDetails_CustomersTotalBindingSource.DataSource = Me.NorthwindDataSet
        '
        'PayDetails_CustomersTotalTableAdapter
        '
        Me.PayDetails_CustomersTotalTableAdapter.ClearBeforeFill = True
        '
        'PayDetailsText_CustomersBindingNavigator
        '
        Me.PayDetailsText_CustomersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PayDetailsText_CustomersBindingNavigator.BindingSource = Me.PayDetailsText_CustomersBindingSource
        Me.PayDetailsText_CustomersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PayDetailsText_CustomersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PayDetailsText_CustomersBindingNavigatorSaveItem})
        Me.PayDetailsText_CustomersBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PayDetailsText_CustomersBindingNavigator.Name = "PayDetailsText_CustomersBindingNavigator"
        Me.PayDetailsText_CustomersBindingNavigator.Size = New System.Drawing.Size(784, 25)
        Me.PayDetailsText_CustomersBindingNavigator.TabIndex = 0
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
        'PayDetailsText_CustomersBindingNavigatorSaveItem
        '
        Me.PayDetailsText_CustomersBindingNavigatorSaveItem.Name = "PayDetailsText_CustomersBindingNavigatorSaveItem"
        Me.PayDetailsText_CustomersBindingNavigatorSaveItem.Text = "保存数据"
        '
        'PayDetails_CustomersBindingNavigator
        '
        Me.PayDetails_CustomersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.PayDetails_CustomersBindingNavigator.BindingSource = Me.PayDetails_CustomersBindingSource
        Me.PayDetails_CustomersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.PayDetails_CustomersBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.PayDetails_CustomersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1})
        Me.PayDetails_CustomersBindingNavigator.Location = New System.Drawing.Point(8, 257)
        Me.PayDetails_CustomersBindingNavigator.Name = "PayDetails_CustomersBindingNavigator"
        Me.PayDetails_CustomersBindingNavigator.Size = New System.Drawing.Size(96, 25)
        Me.PayDetails_CustomersBindingNavigator.TabIndex = 3
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.Text = "新添"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.Text = "删除"
        '
        'PayDetailsText_CustomersDataGridView
        '
        Me.PayDetailsText_CustomersDataGridView.AllowUserToAddRows = False
        Me.PayDetailsText_CustomersDataGridView.DataSource = Me.PayDetailsText_CustomersBindingSource
        Me.PayDetailsText_CustomersDataGridView.Location = New System.Drawing.Point(8, 33)
        Me.PayDetailsText_CustomersDataGridView.Name = "PayDetailsText_CustomersDataGridView"
        Me.PayDetailsText_CustomersDataGridView.Size = New System.Drawing.Size(464, 216)
        Me.PayDetailsText_CustomersDataGridView.TabIndex = 1
        '
        'PayDetails_CustomersTotalDataGridView
        '
        Me.PayDetails_CustomersTotalDataGridView.AllowUserToAddRows = False
        Me.PayDetails_CustomersTotalDataGridView.AllowUserToDeleteRows = False
        Me.PayDetails_CustomersTotalDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayDetails_CustomersTotalDataGridView.DataSource = Me.PayDetails_CustomersTotalBindingSource
        Me.PayDetails_CustomersTotalDataGridView.Location = New System.Drawing.Point(480, 33)
        Me.PayDetails_CustomersTotalDataGridView.Name = "PayDetails_CustomersTotalDataGridView"
        Me.PayDetails_CustomersTotalDataGridView.ReadOnly = True
        Me.PayDetails_CustomersTotalDataGridView.RowHeadersVisible = False
        Me.PayDetails_CustomersTotalDataGridView.Size = New System.Drawing.Size(296, 216)
        Me.PayDetails_CustomersTotalDataGridView.TabIndex = 2
        '
        'PayDetails_CustomersDataGridView
        '
        Me.PayDetails_CustomersDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayDetails_CustomersDataGridView.AllowUserToAddRows = False
        Me.PayDetails_CustomersDataGridView.DataSource = Me.PayDetails_CustomersBindingSource
        Me.PayDetails_CustomersDataGridView.Location = New System.Drawing.Point(8, 282)
        Me.PayDetails_CustomersDataGridView.Name = "PayDetails_CustomersDataGridView"
        Me.PayDetails_CustomersDataGridView.Size = New System.Drawing.Size(768, 259)
        Me.PayDetails_CustomersDataGridView.TabIndex = 4
        '
        'PayDetailsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 549)
        Me.Controls.Add(Me.PayDetails_CustomersDataGridView)
        Me.Controls.Add(Me.PayDetails_CustomersBindingNavigator)
        Me.Controls.Add(Me.PayDetails_CustomersTotalDataGridView)
        Me.Controls.Add(Me.PayDetailsText_CustomersDataGridView)
        Me.Controls.Add(Me.PayDetailsText_CustomersBindingNavigator)
        Me.Name = "PayDetailsForm"
        Me.Text = "往来货款管理"
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDetailsText_CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDetails_CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDetails_CustomersTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDetailsText_CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PayDetailsText_CustomersBindingNavigator.ResumeLayout(False)
        Me.PayDetailsText_CustomersBindingNavigator.PerformLayout()
        CType(Me.PayDetails_CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PayDetails_CustomersBindingNavigator.ResumeLayout(False)
        Me.PayDetails_CustomersBindingNavigator.PerformLayout()
        CType(Me.PayDetailsText_CustomersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDetails_CustomersTotalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDetails_CustomersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents PayDetailsText_CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PayDetailsText_CustomersTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.PayDetailsText_CustomersTableAdapter
    Friend WithEvents PayDetails_CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PayDetails_CustomersTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.PayDetails_CustomersTableAdapter
    Friend WithEvents PayDetails_CustomersTotalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PayDetails_CustomersTotalTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.PayDetails_CustomersTotalTableAdapter
    Friend WithEvents PayDetailsText_CustomersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PayDetailsText_CustomersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PayDetails_CustomersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PayDetailsText_CustomersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PayDetails_CustomersTotalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PayDetails_CustomersDataGridView As System.Windows.Forms.DataGridView
End Class
