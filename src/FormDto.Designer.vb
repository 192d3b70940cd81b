<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDto))
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet
        Me.CategoriesTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.CategoriesTableAdapter
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.CustomersTableAdapter
        Me.ProductsTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.ProductsTableAdapter
        Me.ProductsDataGridView = New System.Windows.Forms.DataGridView
        Me.ComboBoxSQL = New System.Windows.Forms.ComboBox
        Me.RadioButtonName = New System.Windows.Forms.RadioButton
        Me.RadioButtonNO = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxFind = New System.Windows.Forms.ComboBox
        Me.ButtonSavee = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.CategoryName = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CategoryID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SupplierID2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SupplierID = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckBoxAll = New System.Windows.Forms.CheckBox
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'CategoriesBindingSource
        '
        Me.CategoriesBindingSource.DataMember = "Categories"
        Me.CategoriesBindingSource.DataSource = Me.NorthwindDataSet
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.NorthwindDataSet
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'ProductsDataGridView
        '
        Me.ProductsDataGridView.AllowUserToAddRows = False
        Me.ProductsDataGridView.AllowUserToOrderColumns = True
        Me.ProductsDataGridView.AllowUserToResizeRows = False
        Me.ProductsDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ProductsDataGridView.AutoGenerateColumns = False
        Me.ProductsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.ProductsDataGridView.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.ProductsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProductsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CategoryName, Me.CategoryID, Me.SupplierID2, Me.UserCode, Me.ProductID, Me.ProductName, Me.BarCode, Me.Discount, Me.PricePurchase, Me.UnitPrice, Me.SupplierID, Me.Remark})
        Me.ProductsDataGridView.DataSource = Me.ProductsBindingSource
        Me.ProductsDataGridView.Location = New System.Drawing.Point(13, 47)
        Me.ProductsDataGridView.Name = "ProductsDataGridView"
        Me.ProductsDataGridView.RowHeadersVisible = False
        Me.ProductsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.ProductsDataGridView.Size = New System.Drawing.Size(776, 432)
        Me.ProductsDataGridView.TabIndex = 2
        '
        'ComboBoxSQL
        '
        Me.ComboBoxSQL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSQL.FormattingEnabled = True
        Me.ComboBoxSQL.Items.AddRange(New Object() {"查询[模糊]", "查询[后端]", "查询[前端]", "查询[精确]"})
        Me.ComboBoxSQL.Location = New System.Drawing.Point(8, 11)
        Me.ComboBoxSQL.Name = "ComboBoxSQL"
        Me.ComboBoxSQL.Size = New System.Drawing.Size(96, 24)
        Me.ComboBoxSQL.TabIndex = 38
        Me.ComboBoxSQL.Text = "查询[模糊]"
        '
        'RadioButtonName
        '
        Me.RadioButtonName.AutoSize = True
        Me.RadioButtonName.Checked = True
        Me.RadioButtonName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonName.Location = New System.Drawing.Point(112, 11)
        Me.RadioButtonName.Name = "RadioButtonName"
        Me.RadioButtonName.Size = New System.Drawing.Size(100, 22)
        Me.RadioButtonName.TabIndex = 37
        Me.RadioButtonName.TabStop = True
        Me.RadioButtonName.Text = "商品名称[*]"
        Me.RadioButtonName.UseVisualStyleBackColor = True
        '
        'RadioButtonNO
        '
        Me.RadioButtonNO.AutoSize = True
        Me.RadioButtonNO.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonNO.Location = New System.Drawing.Point(216, 11)
        Me.RadioButtonNO.Name = "RadioButtonNO"
        Me.RadioButtonNO.Size = New System.Drawing.Size(68, 22)
        Me.RadioButtonNO.TabIndex = 36
        Me.RadioButtonNO.Text = "号码[/]"
        Me.RadioButtonNO.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(296, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "F3 "
        '
        'ComboBoxFind
        '
        Me.ComboBoxFind.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxFind.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFind.FormattingEnabled = True
        Me.ComboBoxFind.Location = New System.Drawing.Point(296, 13)
        Me.ComboBoxFind.Name = "ComboBoxFind"
        Me.ComboBoxFind.Size = New System.Drawing.Size(224, 26)
        Me.ComboBoxFind.TabIndex = 34
        '
        'ButtonSavee
        '
        Me.ButtonSavee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonSavee.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSavee.BackgroundImage = CType(resources.GetObject("ButtonSavee.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSavee.FlatAppearance.BorderColor = System.Drawing.Color.LightBlue
        Me.ButtonSavee.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonSavee.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonSavee.Location = New System.Drawing.Point(616, 8)
        Me.ButtonSavee.Name = "ButtonSavee"
        Me.ButtonSavee.Size = New System.Drawing.Size(88, 32)
        Me.ButtonSavee.TabIndex = 45
        Me.ButtonSavee.Text = "保存[&S]"
        Me.ButtonSavee.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonSavee.UseVisualStyleBackColor = False
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.FlatAppearance.BorderColor = System.Drawing.Color.LightBlue
        Me.ButtonClose.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonClose.Location = New System.Drawing.Point(712, 8)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(80, 32)
        Me.ButtonClose.TabIndex = 44
        Me.ButtonClose.Text = "关闭[&X]"
        Me.ButtonClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'CategoryName
        '
        Me.CategoryName.DataPropertyName = "CategoryID"
        Me.CategoryName.DataSource = Me.CategoriesBindingSource
        Me.CategoryName.DisplayMember = "CategoryName"
        Me.CategoryName.FillWeight = 106.4994!
        Me.CategoryName.HeaderText = "类别"
        Me.CategoryName.Name = "CategoryName"
        Me.CategoryName.ReadOnly = True
        Me.CategoryName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CategoryName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CategoryName.ValueMember = "CategoryID"
        '
        'CategoryID
        '
        Me.CategoryID.DataPropertyName = "CategoryID"
        Me.CategoryID.HeaderText = "CategoryID"
        Me.CategoryID.Name = "CategoryID"
        Me.CategoryID.ReadOnly = True
        Me.CategoryID.Visible = False
        '
        'SupplierID2
        '
        Me.SupplierID2.DataPropertyName = "SupplierID"
        Me.SupplierID2.HeaderText = "SupplierID"
        Me.SupplierID2.Name = "SupplierID2"
        Me.SupplierID2.ReadOnly = True
        Me.SupplierID2.Visible = False
        '
        'UserCode
        '
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.FillWeight = 96.81765!
        Me.UserCode.HeaderText = "编号"
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        Me.ProductID.HeaderText = "ProductID"
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        Me.ProductID.Visible = False
        '
        'ProductName
        '
        Me.ProductName.DataPropertyName = "ProductName"
        Me.ProductName.FillWeight = 164.59!
        Me.ProductName.HeaderText = "名称"
        Me.ProductName.Name = "ProductName"
        '
        'BarCode
        '
        Me.BarCode.DataPropertyName = "BarCode"
        Me.BarCode.FillWeight = 29.04529!
        Me.BarCode.HeaderText = "条码"
        Me.BarCode.Name = "BarCode"
        Me.BarCode.ReadOnly = True
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        Me.Discount.FillWeight = 48.40882!
        Me.Discount.HeaderText = "折扣"
        Me.Discount.Name = "Discount"
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        Me.PricePurchase.FillWeight = 58.09059!
        Me.PricePurchase.HeaderText = "成本"
        Me.PricePurchase.Name = "PricePurchase"
        Me.PricePurchase.ReadOnly = True
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        Me.UnitPrice.FillWeight = 58.09059!
        Me.UnitPrice.HeaderText = "单价"
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.ReadOnly = True
        '
        'SupplierID
        '
        Me.SupplierID.DataPropertyName = "SupplierID"
        Me.SupplierID.DataSource = Me.CustomersBindingSource
        Me.SupplierID.DisplayMember = "CompanyName"
        Me.SupplierID.FillWeight = 135.5447!
        Me.SupplierID.HeaderText = "供应商"
        Me.SupplierID.Name = "SupplierID"
        Me.SupplierID.ReadOnly = True
        Me.SupplierID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SupplierID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.SupplierID.ValueMember = "CustomerID"
        '
        'Remark
        '
        Me.Remark.DataPropertyName = "Remark"
        Me.Remark.FillWeight = 96.81765!
        Me.Remark.HeaderText = "备注"
        Me.Remark.Name = "Remark"
        Me.Remark.ReadOnly = True
        '
        'CheckBoxAll
        '
        Me.CheckBoxAll.AutoSize = True
        Me.CheckBoxAll.Location = New System.Drawing.Point(536, 16)
        Me.CheckBoxAll.Name = "CheckBoxAll"
        Me.CheckBoxAll.Size = New System.Drawing.Size(74, 17)
        Me.CheckBoxAll.TabIndex = 46
        Me.CheckBoxAll.Text = "全部商品"
        Me.CheckBoxAll.UseVisualStyleBackColor = True
        '
        'FormDto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 527)
        Me.Controls.Add(Me.CheckBoxAll)
        Me.Controls.Add(Me.ButtonSavee)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ComboBoxSQL)
        Me.Controls.Add(Me.RadioButtonName)
        Me.Controls.Add(Me.RadioButtonNO)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxFind)
        Me.Controls.Add(Me.ProductsDataGridView)
        Me.Name = "FormDto"
        Me.Text = "折扣/促销管理"
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents CategoriesTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.CategoriesTableAdapter
    Friend WithEvents CategoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents ProductsTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ProductsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBoxSQL As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonName As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNO As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFind As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonSavee As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents CategoryName As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CategoryID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierID2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Remark As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxAll As System.Windows.Forms.CheckBox
End Class
