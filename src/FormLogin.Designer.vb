<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLogin
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ConfigLabel As System.Windows.Forms.Label
        Dim ReportDayLabel As System.Windows.Forms.Label
        Dim ReportMonthLabel As System.Windows.Forms.Label
        Dim ReportHideLabel As System.Windows.Forms.Label
        Dim DelDBLabel As System.Windows.Forms.Label
        Dim EditCustomerLabel As System.Windows.Forms.Label
        Dim EditProductLabel As System.Windows.Forms.Label
        Dim OrderListLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormLogin))
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.UsernameLabel = New System.Windows.Forms.Label
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.OK = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxLang = New System.Windows.Forms.ComboBox
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NorthwindDataSet = New EVLEDOR.NorthwindDataSet
        Me.StringBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBoxUserId = New System.Windows.Forms.TextBox
        Me.EditProductCheckBox = New System.Windows.Forms.CheckBox
        Me.EditCustomerCheckBox = New System.Windows.Forms.CheckBox
        Me.DelDBCheckBox = New System.Windows.Forms.CheckBox
        Me.ReportHideCheckBox = New System.Windows.Forms.CheckBox
        Me.ReportMonthCheckBox = New System.Windows.Forms.CheckBox
        Me.ReportDayCheckBox = New System.Windows.Forms.CheckBox
        Me.ConfigCheckBox = New System.Windows.Forms.CheckBox
        Me.OrderListCheckBox = New System.Windows.Forms.CheckBox
        Me.UserPWTextBox = New System.Windows.Forms.TextBox
        Me.ConfigTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.ConfigTableAdapter
        Me.UserIDComboBox = New System.Windows.Forms.ComboBox
        Me.StringTableAdapter = New EVLEDOR.NorthwindDataSetTableAdapters.StringTableAdapter
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        OrderListLabel = New System.Windows.Forms.Label
        ConfigLabel = New System.Windows.Forms.Label
        ReportDayLabel = New System.Windows.Forms.Label
        ReportMonthLabel = New System.Windows.Forms.Label
        ReportHideLabel = New System.Windows.Forms.Label
        DelDBLabel = New System.Windows.Forms.Label
        EditCustomerLabel = New System.Windows.Forms.Label
        EditProductLabel = New System.Windows.Forms.Label
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OrderListLabel
        '
        resources.ApplyResources(OrderListLabel, "OrderListLabel")
        OrderListLabel.Name = "OrderListLabel"
        '
        'ConfigLabel
        '
        resources.ApplyResources(ConfigLabel, "ConfigLabel")
        ConfigLabel.Name = "ConfigLabel"
        '
        'ReportDayLabel
        '
        resources.ApplyResources(ReportDayLabel, "ReportDayLabel")
        ReportDayLabel.Name = "ReportDayLabel"
        '
        'ReportMonthLabel
        '
        resources.ApplyResources(ReportMonthLabel, "ReportMonthLabel")
        ReportMonthLabel.Name = "ReportMonthLabel"
        '
        'ReportHideLabel
        '
        resources.ApplyResources(ReportHideLabel, "ReportHideLabel")
        ReportHideLabel.Name = "ReportHideLabel"
        '
        'DelDBLabel
        '
        resources.ApplyResources(DelDBLabel, "DelDBLabel")
        DelDBLabel.Name = "DelDBLabel"
        '
        'EditCustomerLabel
        '
        resources.ApplyResources(EditCustomerLabel, "EditCustomerLabel")
        EditCustomerLabel.Name = "EditCustomerLabel"
        '
        'EditProductLabel
        '
        resources.ApplyResources(EditProductLabel, "EditProductLabel")
        EditProductLabel.Name = "EditProductLabel"
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LogoPictureBox, "LogoPictureBox")
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.TabStop = False
        '
        'UsernameLabel
        '
        Me.UsernameLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.UsernameLabel, "UsernameLabel")
        Me.UsernameLabel.Name = "UsernameLabel"
        '
        'PasswordLabel
        '
        Me.PasswordLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PasswordLabel, "PasswordLabel")
        Me.PasswordLabel.Name = "PasswordLabel"
        '
        'PasswordTextBox
        '
        resources.ApplyResources(Me.PasswordTextBox, "PasswordTextBox")
        Me.PasswordTextBox.Name = "PasswordTextBox"
        '
        'OK
        '
        resources.ApplyResources(Me.OK, "OK")
        Me.OK.Name = "OK"
        '
        'Cancel
        '
        resources.ApplyResources(Me.Cancel, "Cancel")
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Name = "Cancel"
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'ComboBoxLang
        '
        Me.ComboBoxLang.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ConfigBindingSource, "Language", True))
        Me.ComboBoxLang.DataSource = Me.StringBindingSource
        Me.ComboBoxLang.DisplayMember = "LanguageName"
        Me.ComboBoxLang.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxLang, "ComboBoxLang")
        Me.ComboBoxLang.Name = "ComboBoxLang"
        Me.ComboBoxLang.ValueMember = "LanguageString"
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config"
        Me.ConfigBindingSource.DataSource = Me.NorthwindDataSet
        '
        'NorthwindDataSet
        '
        Me.NorthwindDataSet.DataSetName = "NorthwindDataSet"
        Me.NorthwindDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StringBindingSource
        '
        Me.StringBindingSource.DataMember = "String"
        Me.StringBindingSource.DataSource = Me.NorthwindDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxUserId)
        Me.GroupBox1.Controls.Add(EditProductLabel)
        Me.GroupBox1.Controls.Add(Me.EditProductCheckBox)
        Me.GroupBox1.Controls.Add(EditCustomerLabel)
        Me.GroupBox1.Controls.Add(Me.EditCustomerCheckBox)
        Me.GroupBox1.Controls.Add(DelDBLabel)
        Me.GroupBox1.Controls.Add(Me.DelDBCheckBox)
        Me.GroupBox1.Controls.Add(ReportHideLabel)
        Me.GroupBox1.Controls.Add(Me.ReportHideCheckBox)
        Me.GroupBox1.Controls.Add(ReportMonthLabel)
        Me.GroupBox1.Controls.Add(Me.ReportMonthCheckBox)
        Me.GroupBox1.Controls.Add(ReportDayLabel)
        Me.GroupBox1.Controls.Add(Me.ReportDayCheckBox)
        Me.GroupBox1.Controls.Add(ConfigLabel)
        Me.GroupBox1.Controls.Add(Me.ConfigCheckBox)
        Me.GroupBox1.Controls.Add(OrderListLabel)
        Me.GroupBox1.Controls.Add(Me.OrderListCheckBox)
        Me.GroupBox1.Controls.Add(Me.UserPWTextBox)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TextBoxUserId
        '
        Me.TextBoxUserId.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "UserID", True))
        resources.ApplyResources(Me.TextBoxUserId, "TextBoxUserId")
        Me.TextBoxUserId.Name = "TextBoxUserId"
        '
        'EditProductCheckBox
        '
        Me.EditProductCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "EditProduct", True))
        resources.ApplyResources(Me.EditProductCheckBox, "EditProductCheckBox")
        Me.EditProductCheckBox.Name = "EditProductCheckBox"
        '
        'EditCustomerCheckBox
        '
        Me.EditCustomerCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "EditCustomer", True))
        resources.ApplyResources(Me.EditCustomerCheckBox, "EditCustomerCheckBox")
        Me.EditCustomerCheckBox.Name = "EditCustomerCheckBox"
        '
        'DelDBCheckBox
        '
        Me.DelDBCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "DelDB", True))
        resources.ApplyResources(Me.DelDBCheckBox, "DelDBCheckBox")
        Me.DelDBCheckBox.Name = "DelDBCheckBox"
        '
        'ReportHideCheckBox
        '
        Me.ReportHideCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "ReportHide", True))
        resources.ApplyResources(Me.ReportHideCheckBox, "ReportHideCheckBox")
        Me.ReportHideCheckBox.Name = "ReportHideCheckBox"
        '
        'ReportMonthCheckBox
        '
        Me.ReportMonthCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "ReportMonth", True))
        resources.ApplyResources(Me.ReportMonthCheckBox, "ReportMonthCheckBox")
        Me.ReportMonthCheckBox.Name = "ReportMonthCheckBox"
        '
        'ReportDayCheckBox
        '
        Me.ReportDayCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "ReportDay", True))
        resources.ApplyResources(Me.ReportDayCheckBox, "ReportDayCheckBox")
        Me.ReportDayCheckBox.Name = "ReportDayCheckBox"
        '
        'ConfigCheckBox
        '
        Me.ConfigCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "Config", True))
        resources.ApplyResources(Me.ConfigCheckBox, "ConfigCheckBox")
        Me.ConfigCheckBox.Name = "ConfigCheckBox"
        '
        'OrderListCheckBox
        '
        Me.OrderListCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfigBindingSource, "OrderList", True))
        resources.ApplyResources(Me.OrderListCheckBox, "OrderListCheckBox")
        Me.OrderListCheckBox.Name = "OrderListCheckBox"
        '
        'UserPWTextBox
        '
        Me.UserPWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "UserPW", True))
        resources.ApplyResources(Me.UserPWTextBox, "UserPWTextBox")
        Me.UserPWTextBox.Name = "UserPWTextBox"
        '
        'ConfigTableAdapter
        '
        Me.ConfigTableAdapter.ClearBeforeFill = True
        '
        'UserIDComboBox
        '
        Me.UserIDComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.UserIDComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.UserIDComboBox.DataSource = Me.ConfigBindingSource
        Me.UserIDComboBox.DisplayMember = "UserID"
        Me.UserIDComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.UserIDComboBox, "UserIDComboBox")
        Me.UserIDComboBox.Name = "UserIDComboBox"
        '
        'StringTableAdapter
        '
        Me.StringTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        '
        'FormLogin
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.title2
        Me.CancelButton = Me.Cancel
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.UserIDComboBox)
        Me.Controls.Add(Me.ComboBoxLang)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormLogin"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.TopMost = True
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorthwindDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StringBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLang As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NorthwindDataSet As EVLEDOR.NorthwindDataSet
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.ConfigTableAdapter
    Friend WithEvents ReportHideCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReportMonthCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReportDayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ConfigCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OrderListCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UserPWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StringBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StringTableAdapter As EVLEDOR.NorthwindDataSetTableAdapters.StringTableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DelDBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EditCustomerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EditProductCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxUserId As System.Windows.Forms.TextBox

End Class
