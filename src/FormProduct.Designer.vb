<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormProduct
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
        Me.components = New System.ComponentModel.Container
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet
        Me.ProductsTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.ProductsTableAdapter
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductName2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitsInStock = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBoxFind = New System.Windows.Forms.TextBox
        Me.ButtonSelect = New System.Windows.Forms.Button
        Me.ButtonFamily = New System.Windows.Forms.Button
        Me.TimerCustomer = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCatalogo = New System.Windows.Forms.Timer(Me.components)
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.NorthwindDataSet
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToDeleteRows = False
        Me.ProductsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserCode, Me.ProductName, Me.ProductName2, Me.BarCode, Me.UnitPrice, Me.UnitsInStock})
        Me.ProductsDataGridView.DataSource = Me.ProductsBindingSource
        Me.ProductsDataGridView.Location = New System.Drawing.Point(12, 44)
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.ReadOnly = True
        Me.ProductsDataGridView.RowHeadersVisible = False
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProductsDataGridView.Size = New System.Drawing.Size(660, 406)
        Me.ProductsDataGridView.TabIndex = 1
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.HeaderText = "编号"
        Me.UserCode.Name = "UserCode"
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.HeaderText = "名称"
        Me.ProductName.Name = "ProductName"
        '
        'ProductName2
        '
        Me.ProductName2.DataPropertyName = "ProductName2"
        Me.ProductName2.HeaderText = "名称2"
        Me.ProductName2.Name = "ProductName2"
        '
        'BarCode
        '
        Me.BarCode.DataPropertyName = "BarCode"
        Me.BarCode.HeaderText = "条码"
        Me.BarCode.Name = "BarCode"
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        Me.UnitPrice.HeaderText = "单价"
        Me.UnitPrice.Name = "UnitPrice"
        '
        'UnitsInStock
        '
        Me.UnitsInStock.DataPropertyName = "UnitsInStock"
        Me.UnitsInStock.HeaderText = "库存"
        Me.UnitsInStock.Name = "UnitsInStock"
        '
        'TextBoxFind
        '
        Me.TextBoxFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFind.Location = New System.Drawing.Point(12, 10)
        Me.TextBoxFind.Name = "TextBoxFind"
        Me.TextBoxFind.Size = New System.Drawing.Size(240, 24)
        Me.TextBoxFind.TabIndex = 0
        '
        'ButtonSelect
        '
        Me.ButtonSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSelect.Location = New System.Drawing.Point(572, 8)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(100, 28)
        Me.ButtonSelect.TabIndex = 3
        Me.ButtonSelect.Text = "选择[Enter]"
        Me.ButtonSelect.UseVisualStyleBackColor = True
        '
        'ButtonFamily
        '
        Me.ButtonFamily.Location = New System.Drawing.Point(264, 8)
        Me.ButtonFamily.Name = "ButtonFamily"
        Me.ButtonFamily.Size = New System.Drawing.Size(120, 28)
        Me.ButtonFamily.TabIndex = 2
        Me.ButtonFamily.Text = "按供应商/类别"
        Me.ButtonFamily.UseVisualStyleBackColor = True
        '
        'TimerCustomer
        '
        Me.TimerCustomer.Interval = 1
        '
        'TimerCatalogo
        '
        Me.TimerCatalogo.Interval = 1
        '
        'FormProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 462)
        Me.Controls.Add(Me.ButtonFamily)
        Me.Controls.Add(Me.ButtonSelect)
        Me.Controls.Add(Me.TextBoxFind)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.Name = "FormProduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "商品"
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents ProductsTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents UserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsInStock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBoxFind As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents ButtonFamily As System.Windows.Forms.Button
    Friend WithEvents TimerCustomer As System.Windows.Forms.Timer
    Friend WithEvents TimerCatalogo As System.Windows.Forms.Timer
End Class
