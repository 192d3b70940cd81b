<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPay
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxTTOTAL = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxPay = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxVISA = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxOthers = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxChange = New System.Windows.Forms.TextBox
        Me.CheckBoxFac = New System.Windows.Forms.CheckBox
        Me.ButtonPayOk = New System.Windows.Forms.Button
        Me.ButtonPayCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 24)
        Me.Label1.Text = "总计"
        '
        'TextBoxTTOTAL
        '
        Me.TextBoxTTOTAL.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxTTOTAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxTTOTAL.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxTTOTAL.Name = "TextBoxTTOTAL"
        Me.TextBoxTTOTAL.ReadOnly = True
        Me.TextBoxTTOTAL.Size = New System.Drawing.Size(144, 29)
        Me.TextBoxTTOTAL.TabStop = False
        Me.TextBoxTTOTAL.Text = "0"
        Me.TextBoxTTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.Label2.Location = New System.Drawing.Point(16, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 24)
        Me.Label2.Text = "现金"
        '
        'TextBoxPay
        '
        Me.TextBoxPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxPay.Location = New System.Drawing.Point(112, 56)
        Me.TextBoxPay.Name = "TextBoxPay"
        Me.TextBoxPay.Size = New System.Drawing.Size(144, 29)
        Me.TextBoxPay.TabIndex = 0
        Me.TextBoxPay.Text = "0"
        Me.TextBoxPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.Label3.Location = New System.Drawing.Point(16, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 24)
        Me.Label3.Text = "ＶＩＳＡ"
        '
        'TextBoxVISA
        '
        Me.TextBoxVISA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxVISA.Location = New System.Drawing.Point(112, 96)
        Me.TextBoxVISA.Name = "TextBoxVISA"
        Me.TextBoxVISA.Size = New System.Drawing.Size(144, 29)
        Me.TextBoxVISA.TabIndex = 1
        Me.TextBoxVISA.Text = "0"
        Me.TextBoxVISA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.Label4.Location = New System.Drawing.Point(16, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 24)
        Me.Label4.Text = "其他"
        '
        'TextBoxOthers
        '
        Me.TextBoxOthers.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxOthers.Location = New System.Drawing.Point(112, 136)
        Me.TextBoxOthers.Name = "TextBoxOthers"
        Me.TextBoxOthers.Size = New System.Drawing.Size(144, 29)
        Me.TextBoxOthers.TabIndex = 2
        Me.TextBoxOthers.Text = "0"
        Me.TextBoxOthers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.Label5.Location = New System.Drawing.Point(16, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 24)
        Me.Label5.Text = "找零"
        '
        'TextBoxChange
        '
        Me.TextBoxChange.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.TextBoxChange.Location = New System.Drawing.Point(112, 176)
        Me.TextBoxChange.Name = "TextBoxChange"
        Me.TextBoxChange.ReadOnly = True
        Me.TextBoxChange.Size = New System.Drawing.Size(144, 29)
        Me.TextBoxChange.TabStop = False
        Me.TextBoxChange.Text = "0"
        Me.TextBoxChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBoxFac
        '
        Me.CheckBoxFac.AutoSize = True
        Me.CheckBoxFac.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.CheckBoxFac.Location = New System.Drawing.Point(112, 216)
        Me.CheckBoxFac.Name = "CheckBoxFac"
        Me.CheckBoxFac.Size = New System.Drawing.Size(120, 28)
        Me.CheckBoxFac.TabIndex = 3
        Me.CheckBoxFac.Text = "发票"
        Me.CheckBoxFac.UseVisualStyleBackColor = True
        '
        'ButtonPayOk
        '
        Me.ButtonPayOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ButtonPayOk.Location = New System.Drawing.Point(16, 256)
        Me.ButtonPayOk.Name = "ButtonPayOk"
        Me.ButtonPayOk.Size = New System.Drawing.Size(112, 40)
        Me.ButtonPayOk.TabIndex = 4
        Me.ButtonPayOk.Text = "确定"
        Me.ButtonPayOk.UseVisualStyleBackColor = True
        '
        'ButtonPayCancel
        '
        Me.ButtonPayCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonPayCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ButtonPayCancel.Location = New System.Drawing.Point(144, 256)
        Me.ButtonPayCancel.Name = "ButtonPayCancel"
        Me.ButtonPayCancel.Size = New System.Drawing.Size(112, 40)
        Me.ButtonPayCancel.TabIndex = 5
        Me.ButtonPayCancel.Text = "取消"
        Me.ButtonPayCancel.UseVisualStyleBackColor = True
        '
        'FormPay
        '
        Me.AcceptButton = Me.ButtonPayOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonPayCancel
        Me.ClientSize = New System.Drawing.Size(272, 312)
        Me.Controls.Add(Me.CheckBoxFac)
        Me.Controls.Add(Me.ButtonPayOk)
        Me.Controls.Add(Me.ButtonPayCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxTTOTAL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxPay)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxVISA)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxOthers)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxChange)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPay"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "结账"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTTOTAL As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPay As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxVISA As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxOthers As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxChange As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxFac As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonPayOk As System.Windows.Forms.Button
    Friend WithEvents ButtonPayCancel As System.Windows.Forms.Button
End Class
