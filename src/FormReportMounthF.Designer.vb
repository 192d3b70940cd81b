<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportMounthF
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReportMounthF))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker
        Me.DataGridViewMounth = New System.Windows.Forms.DataGridView
        Me.OrderSubtotalsMonthFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet
        Me.CheckBoxAll = New System.Windows.Forms.CheckBox
        Me.ButtonPrn = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelTotal = New System.Windows.Forms.Label
        Me.Order_Subtotals_MonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order_Subtotals_MonthTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_MonthTableAdapter
        Me.Order_Subtotals_Month_FTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Month_FTableAdapter
        Me.OrderDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SubtotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridViewMounth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderSubtotalsMonthFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Subtotals_MonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.AccessibleDescription = Nothing
        Me.DateTimePickerMonthF_end.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerMonthF_end, "DateTimePickerMonthF_end")
        Me.DateTimePickerMonthF_end.BackgroundImage = Nothing
        Me.DateTimePickerMonthF_end.CalendarFont = Nothing
        Me.DateTimePickerMonthF_end.CustomFormat = Nothing
        Me.DateTimePickerMonthF_end.Font = Nothing
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        '
        'ButtonOrderMonthF
        '
        Me.ButtonOrderMonthF.AccessibleDescription = Nothing
        Me.ButtonOrderMonthF.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonOrderMonthF, "ButtonOrderMonthF")
        Me.ButtonOrderMonthF.BackgroundImage = Nothing
        Me.ButtonOrderMonthF.Font = Nothing
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.AccessibleDescription = Nothing
        Me.DateTimePickerMonthF.AccessibleName = Nothing
        resources.ApplyResources(Me.DateTimePickerMonthF, "DateTimePickerMonthF")
        Me.DateTimePickerMonthF.BackgroundImage = Nothing
        Me.DateTimePickerMonthF.CalendarFont = Nothing
        Me.DateTimePickerMonthF.CustomFormat = Nothing
        Me.DateTimePickerMonthF.Font = Nothing
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        '
        'DataGridViewMounth
        '
        Me.DataGridViewMounth.AccessibleDescription = Nothing
        Me.DataGridViewMounth.AccessibleName = Nothing
        Me.DataGridViewMounth.AllowUserToAddRows = False
        Me.DataGridViewMounth.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.DataGridViewMounth, "DataGridViewMounth")
        Me.DataGridViewMounth.AutoGenerateColumns = False
        Me.DataGridViewMounth.BackgroundImage = Nothing
        Me.DataGridViewMounth.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMounth.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderDateDataGridViewTextBoxColumn, Me.SubtotalDataGridViewTextBoxColumn})
        Me.DataGridViewMounth.DataSource = Me.OrderSubtotalsMonthFBindingSource
        Me.DataGridViewMounth.Font = Nothing
        Me.DataGridViewMounth.Name = "DataGridViewMounth"
        Me.DataGridViewMounth.ReadOnly = True
        Me.DataGridViewMounth.RowHeadersVisible = False
        Me.DataGridViewMounth.RowTemplate.Height = 23
        '
        'OrderSubtotalsMonthFBindingSource
        '
        Me.OrderSubtotalsMonthFBindingSource.DataMember = "Order Subtotals Month F"
        Me.OrderSubtotalsMonthFBindingSource.DataSource = Me.NorthwindDataSet
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckBoxAll
        '
        Me.CheckBoxAll.AccessibleDescription = Nothing
        Me.CheckBoxAll.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxAll, "CheckBoxAll")
        Me.CheckBoxAll.BackgroundImage = Nothing
        Me.CheckBoxAll.Font = Nothing
        Me.CheckBoxAll.Name = "CheckBoxAll"
        Me.CheckBoxAll.UseVisualStyleBackColor = True
        '
        'ButtonPrn
        '
        Me.ButtonPrn.AccessibleDescription = Nothing
        Me.ButtonPrn.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonPrn, "ButtonPrn")
        Me.ButtonPrn.BackgroundImage = Nothing
        Me.ButtonPrn.Font = Nothing
        Me.ButtonPrn.Name = "ButtonPrn"
        Me.ButtonPrn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'LabelTotal
        '
        Me.LabelTotal.AccessibleDescription = Nothing
        Me.LabelTotal.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelTotal, "LabelTotal")
        Me.LabelTotal.Name = "LabelTotal"
        '
        'Order_Subtotals_MonthBindingSource
        '
        Me.Order_Subtotals_MonthBindingSource.DataMember = "Order Subtotals Month"
        Me.Order_Subtotals_MonthBindingSource.DataSource = Me.NorthwindDataSet
        '
        'Order_Subtotals_MonthTableAdapter
        '
        Me.Order_Subtotals_MonthTableAdapter.ClearBeforeFill = True
        '
        'Order_Subtotals_Month_FTableAdapter
        '
        Me.Order_Subtotals_Month_FTableAdapter.ClearBeforeFill = True
        '
        'OrderDateDataGridViewTextBoxColumn
        '
        Me.OrderDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OrderDateDataGridViewTextBoxColumn.DataPropertyName = "OrderDate"
        DataGridViewCellStyle1.Format = "M"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.OrderDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.OrderDateDataGridViewTextBoxColumn.FillWeight = 150.0!
        resources.ApplyResources(Me.OrderDateDataGridViewTextBoxColumn, "OrderDateDataGridViewTextBoxColumn")
        Me.OrderDateDataGridViewTextBoxColumn.Name = "OrderDateDataGridViewTextBoxColumn"
        Me.OrderDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SubtotalDataGridViewTextBoxColumn
        '
        Me.SubtotalDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SubtotalDataGridViewTextBoxColumn.DataPropertyName = "Subtotal"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle2.Format = "N3"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.SubtotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.SubtotalDataGridViewTextBoxColumn.FillWeight = 200.0!
        resources.ApplyResources(Me.SubtotalDataGridViewTextBoxColumn, "SubtotalDataGridViewTextBoxColumn")
        Me.SubtotalDataGridViewTextBoxColumn.Name = "SubtotalDataGridViewTextBoxColumn"
        Me.SubtotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FormReportMounthF
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonPrn)
        Me.Controls.Add(Me.CheckBoxAll)
        Me.Controls.Add(Me.DataGridViewMounth)
        Me.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Controls.Add(Me.DateTimePickerMonthF)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.KeyPreview = True
        Me.Name = "FormReportMounthF"
        CType(Me.DataGridViewMounth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderSubtotalsMonthFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Subtotals_MonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Order_Subtotals_MonthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents Order_Subtotals_MonthTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_MonthTableAdapter
    Friend WithEvents DateTimePickerMonthF_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonOrderMonthF As System.Windows.Forms.Button
    Friend WithEvents DateTimePickerMonthF As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridViewMounth As System.Windows.Forms.DataGridView
    Friend WithEvents OrderSubtotalsMonthFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Order_Subtotals_Month_FTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.Order_Subtotals_Month_FTableAdapter
    Friend WithEvents CheckBoxAll As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonPrn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents OrderDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
