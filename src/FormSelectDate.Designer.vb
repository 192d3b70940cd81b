<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSelectDate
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
        Me.DateTimePickerMonthF_end = New System.Windows.Forms.DateTimePicker
        Me.ButtonOrderMonthF = New System.Windows.Forms.Button
        Me.DateTimePickerMonthF = New System.Windows.Forms.DateTimePicker
        Me.TextBoxFind = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.StatusComboBox = New System.Windows.Forms.ComboBox
        Dim StatusLabel As System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'DateTimePickerMonthF_end
        '
        Me.DateTimePickerMonthF_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF_end.Location = New System.Drawing.Point(163, 72)
        Me.DateTimePickerMonthF_end.Name = "DateTimePickerMonthF_end"
        Me.DateTimePickerMonthF_end.Size = New System.Drawing.Size(125, 20)
        Me.DateTimePickerMonthF_end.TabIndex = 25
        '
        'ButtonOrderMonthF
        '
        Me.ButtonOrderMonthF.Location = New System.Drawing.Point(298, 66)
        Me.ButtonOrderMonthF.Name = "ButtonOrderMonthF"
        Me.ButtonOrderMonthF.Size = New System.Drawing.Size(64, 32)
        Me.ButtonOrderMonthF.TabIndex = 24
        Me.ButtonOrderMonthF.Text = "查询"
        Me.ButtonOrderMonthF.UseVisualStyleBackColor = True
        '
        'DateTimePickerMonthF
        '
        Me.DateTimePickerMonthF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerMonthF.Location = New System.Drawing.Point(32, 72)
        Me.DateTimePickerMonthF.Name = "DateTimePickerMonthF"
        Me.DateTimePickerMonthF.Size = New System.Drawing.Size(125, 20)
        Me.DateTimePickerMonthF.TabIndex = 23
        '
        'TextBoxFind
        '
        Me.TextBoxFind.Location = New System.Drawing.Point(256, 24)
        Me.TextBoxFind.Name = "TextBoxFind"
        Me.TextBoxFind.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxFind.TabIndex = 26
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(192, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "客户编号"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StatusLabel.ForeColor = System.Drawing.SystemColors.ControlText
        StatusLabel.Location = New System.Drawing.Point(16, 24)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(34, 15)
        StatusLabel.TabIndex = 28
        StatusLabel.Text = "状态:"
        '
        'StatusComboBox
        '
        Me.StatusComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusComboBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {"所有", "服务中", "结账中", "已结账", "被注销"})
        Me.StatusComboBox.Location = New System.Drawing.Point(64, 24)
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.Size = New System.Drawing.Size(104, 23)
        Me.StatusComboBox.TabIndex = 29
        Me.StatusComboBox.TabStop = False
        Me.StatusComboBox.Text = "所有"
        '
        'FormSelectDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(412, 125)
        Me.Controls.Add(StatusLabel)
        Me.Controls.Add(Me.StatusComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxFind)
        Me.Controls.Add(Me.DateTimePickerMonthF_end)
        Me.Controls.Add(Me.ButtonOrderMonthF)
        Me.Controls.Add(Me.DateTimePickerMonthF)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormSelectDate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "选择日期"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateTimePickerMonthF_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonOrderMonthF As System.Windows.Forms.Button
    Friend WithEvents DateTimePickerMonthF As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxFind As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
End Class
