<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTicketHead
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
        Me.OPOSPOSPrinter1 = New AxOposPOSPrinter_1_9_Lib.AxOPOSPOSPrinter
        Me.OPOSCashDrawer1 = New AxOposCashDrawer_1_9_Lib.AxOPOSCashDrawer
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        CType(Me.OPOSPOSPrinter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OPOSCashDrawer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OPOSPOSPrinter1
        '
        Me.OPOSPOSPrinter1.Location = New System.Drawing.Point(16, 16)
        Me.OPOSPOSPrinter1.Name = "OPOSPOSPrinter1"
        Me.OPOSPOSPrinter1.Size = New System.Drawing.Size(32, 32)
        '
        'OPOSCashDrawer1
        '
        Me.OPOSCashDrawer1.Location = New System.Drawing.Point(64, 16)
        Me.OPOSCashDrawer1.Name = "OPOSCashDrawer1"
        Me.OPOSCashDrawer1.Size = New System.Drawing.Size(32, 32)
        '
        'PrintDocument1
        '
        Me.PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
        '
        'FormTicketHead
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(112, 64)
        Me.Controls.Add(Me.OPOSPOSPrinter1)
        Me.Controls.Add(Me.OPOSCashDrawer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormTicketHead"
        Me.ShowInTaskbar = False
        Me.Text = "小票打印"
        CType(Me.OPOSPOSPrinter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OPOSCashDrawer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OPOSPOSPrinter1 As AxOposPOSPrinter_1_9_Lib.AxOPOSPOSPrinter
    Friend WithEvents OPOSCashDrawer1 As AxOposCashDrawer_1_9_Lib.AxOPOSCashDrawer
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
