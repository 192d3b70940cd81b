Partial Public Class FormMainMenu
    Inherits System.Windows.Forms.Form

    Private Sub 左ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ToolStrip1.Dock = DockStyle.Left
    End Sub

    Private Sub 右ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ToolStrip1.Dock = DockStyle.Right
    End Sub

    Private Sub 生产组装单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Checks Enabled here too, so a disabled item cannot open the assembly screen even if this
        ' handler is called directly.
        If Me.生产组装单ToolStripMenuItem.Enabled = True Then
            FormAssembly.Show()
        End If
    End Sub

    Private Sub 供应商ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The flag is shared with the customer menu item, which sets it True. Set it before Show
        ' so it already holds this choice when FormCustomer opens.
        Customers_sale = False
        FormCustomer.Show()

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Customers_sale = True
        FormCustomer.Show()
    End Sub

    Private Sub 街道ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormStreeName.Show()
    End Sub

    Private Sub FacturaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        FormOrdersFactura.Show()

    End Sub

    Private Sub FacturaToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormOrdersFactura.Show()
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormPageSetup.ShowDialog()
    End Sub

    Private Sub 网络传送ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim code As String

        ' The developer screen opens only on an exact match. Cancel or any other input does
        ' nothing.
        code = InputBox("请输入开发商代号：", "CODE")
        If code = "888888" Then
            FormUpfile.Show()
        End If

    End Sub

    Private Sub 进货记录ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormPurchaseList.Show()
    End Sub

    Private Sub 折扣促销管理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormDto.Show()
    End Sub

    Private Sub 打印条形码ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The relative name resolves against the working directory. A missing or failing
            ' program shows its error instead of ending the app.
            Process.Start("barcode.exe")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub 往来货款管理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '往来货款管理
        PayDetailsForm.Show()
    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormOrders2.Show()
    End Sub

    Private Sub TestToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormTest.Show()
    End Sub

    Private Sub 制作条形码ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormBarcodeSelect.Show()
    End Sub

    Private Sub 英文EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The flag stays True while Me.Close runs below, so anything that reads it during the
        ' close sees a language switch in progress.
        cange_leng = True
        Dim language As String = "en"
        My.Settings.Language = language
        My.Settings.Save()
        ' The culture must be set before the new menu is built, so that menu loads its text in the
        ' chosen language.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(language)
        Me.Hide()
        Dim form As New FormMainMenu
        form.Show()
        Me.Close()
        cange_leng = False
    End Sub

    Private Sub 正體中文CHTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cange_leng = True
        Dim language As String = "zh-TW"
        My.Settings.Language = language
        My.Settings.Save()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(language)
        Me.Hide()
        Dim form As New FormMainMenu
        form.Show()
        Me.Close()
        cange_leng = False
    End Sub

    Private Sub 经销商入口ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim code As String
        code = InputBox("请输入经销商代码:", "经销商入口")
        ' InputBox returns an empty string on Cancel, so this skips the lookup.
        If code.Length <> 0 Then
            Select Case code
                Case "916421113"
                    My.Settings.Ancenty_ID = "商业管理"
                    ' Saved so the dealer title persists, and shown at once in the caption.
                    My.Settings.Save()
                    Me.Text = My.Settings.Ancenty_ID
            End Select
        End If

    End Sub

    Private Sub 导出账目ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormExportOrders.Show()
    End Sub
End Class
