<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFamily
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFamily))
        Me.ComboBoxCustomer = New System.Windows.Forms.ComboBox
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet
        Me.ComboBoxCatalogo = New System.Windows.Forms.ComboBox
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonFindSuplier = New System.Windows.Forms.Button
        Me.CustomersTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.CustomersTableAdapter
        Me.ButtonCatalogo = New System.Windows.Forms.Button
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.CategoriesTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.CategoriesTableAdapter
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBoxCustomer
        '
        Me.ComboBoxCustomer.AccessibleDescription = Nothing
        Me.ComboBoxCustomer.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxCustomer, "ComboBoxCustomer")
        Me.ComboBoxCustomer.BackgroundImage = Nothing
        Me.ComboBoxCustomer.DataSource = Me.CustomersBindingSource
        Me.ComboBoxCustomer.DisplayMember = "CompanyName"
        Me.ComboBoxCustomer.Font = Nothing
        Me.ComboBoxCustomer.FormattingEnabled = True
        Me.ComboBoxCustomer.Name = "ComboBoxCustomer"
        Me.ComboBoxCustomer.ValueMember = "CustomerID"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.NorthwindDataSet
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBoxCatalogo
        '
        Me.ComboBoxCatalogo.AccessibleDescription = Nothing
        Me.ComboBoxCatalogo.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxCatalogo, "ComboBoxCatalogo")
        Me.ComboBoxCatalogo.BackgroundImage = Nothing
        Me.ComboBoxCatalogo.DataSource = Me.CategoriesBindingSource
        Me.ComboBoxCatalogo.DisplayMember = "CategoryName"
        Me.ComboBoxCatalogo.Font = Nothing
        Me.ComboBoxCatalogo.FormattingEnabled = True
        Me.ComboBoxCatalogo.Name = "ComboBoxCatalogo"
        Me.ComboBoxCatalogo.ValueMember = "CategoryID"
        '
        'CategoriesBindingSource
        '
        Me.CategoriesBindingSource.DataMember = "Categories"
        Me.CategoriesBindingSource.DataSource = Me.NorthwindDataSet
        '
        'ButtonFindSuplier
        '
        Me.ButtonFindSuplier.AccessibleDescription = Nothing
        Me.ButtonFindSuplier.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonFindSuplier, "ButtonFindSuplier")
        Me.ButtonFindSuplier.BackgroundImage = Nothing
        Me.ButtonFindSuplier.Font = Nothing
        Me.ButtonFindSuplier.Name = "ButtonFindSuplier"
        Me.ButtonFindSuplier.UseVisualStyleBackColor = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'ButtonCatalogo
        '
        Me.ButtonCatalogo.AccessibleDescription = Nothing
        Me.ButtonCatalogo.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonCatalogo, "ButtonCatalogo")
        Me.ButtonCatalogo.BackgroundImage = Nothing
        Me.ButtonCatalogo.Font = Nothing
        Me.ButtonCatalogo.Name = "ButtonCatalogo"
        Me.ButtonCatalogo.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AccessibleDescription = Nothing
        Me.LinkLabel2.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AccessibleDescription = Nothing
        Me.LinkLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'FormFamily
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ButtonCatalogo)
        Me.Controls.Add(Me.ButtonFindSuplier)
        Me.Controls.Add(Me.ComboBoxCatalogo)
        Me.Controls.Add(Me.ComboBoxCustomer)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Name = "FormFamily"
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBoxCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCatalogo As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonFindSuplier As System.Windows.Forms.Button
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents ButtonCatalogo As System.Windows.Forms.Button
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents CategoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoriesTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.CategoriesTableAdapter
End Class
