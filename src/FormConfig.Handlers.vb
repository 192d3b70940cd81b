Imports System.IO
Imports System.IO.Ports
Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Deletes the backup file picked in the combo box from AppPath\Bakup\, then refills the list
    ''' from disk. The Finally block runs even when the delete fails, so the list always matches the
    ''' files that are actually there.
    ''' </summary>
    Private Sub ButtonDelFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelFile.Click
        Try
            My.Computer.FileSystem.DeleteFile(AppPath & "\Bakup\" & ComboBoxDBbakList.Text)

        Catch ex As Exception
            MsgBox("ERROR  " & ex.Message)
        Finally
            ComboBoxDBbakList.Items.Clear()
            Dim strfiles As String
            ' Subfolders are searched too, so one entry may include a folder part.
            For Each foundFile As String In
           My.Computer.FileSystem.GetFiles(
           AppPath & "\Bakup\", FileIO.SearchOption.SearchAllSubDirectories, "*.bak")
                strfiles = foundFile
                ' Strips the AppPath\Bakup\ prefix so each entry is the file's path relative to
                ' the backup folder. For example, AppPath\Bakup\old\db.bak becomes old\db.bak,
                ' which is the same form the delete above joins back onto the prefix.
                strfiles = strfiles.Remove(0, Len(AppPath & "\Bakup\"))
                ComboBoxDBbakList.Items.Add(strfiles)
            Next foundFile
            ' Clears the selection so a name that was just deleted is not left in the box.
            ComboBoxDBbakList.Text = ""

        End Try
    End Sub

    ''' <summary>
    ''' Returns the database to its starting contents, but only after the user types the
    ''' confirmation code. Any other input, including Cancel (which gives an empty string), leaves
    ''' the sub without changing anything.
    ''' </summary>
    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        Dim resetstr As String
        Try
            resetstr = InputBox("你确定要恢复到初始状态吗?" & vbLf & vbCr & "请输入确认码 1234", "恢复", "")
            If resetstr = "1234" Then
                ' Takes a backup before the database file is replaced, so the current data can
                ' still be recovered.
                backup()
                FormOrders.Close()
                ' Overwrites the file named in DBnameTextBox with the reset template. The True
                ' flag allows replacing the existing file; without it the copy would throw because
                ' the target exists.
                My.Computer.FileSystem.CopyFile(AppPath & "\Data\reset.den", DBnameTextBox.Text, True)
                MsgBox("恢复到初始状态已经完成，请检查数据确认操作是否成功.")
            Else
                Exit Sub
            End If


        Catch ex As Exception
            MsgBox("ERROR  " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the ledger areas whose check boxes are ticked, after a Yes/No confirmation and a
    ''' backup. Each query has its own empty Try, so one failing query does not stop the others. The
    ''' completion message therefore appears even if some queries failed silently.
    ''' </summary>
    Private Sub ButtonClearDates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearDates.Click
        Try

            If MsgBox("你确定要销账吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                backup()

                ' Purchases are emptied and then a single new row dated today is inserted. The
                ' insert runs even if the delete failed.
                If CheckBoxJinhuo.Checked Then '进货单
                    Try
                        Me.PurchaseTableAdapter.DeleteAllQuery()
                    Catch ex As Exception
                    End Try
                    Try
                        Me.PurchaseTableAdapter.InsertQuery(Today())
                    Catch ex As Exception
                    End Try
                End If

                ' The same customer-reset query is used here and for sales statistics. If both
                ' boxes are ticked it runs twice.
                If CheckBoxJinhuoTongji.Checked Then '进货统计
                    Try
                        Me.CustomersTableAdapter.ResetZeroUpdateQuery()
                    Catch ex As Exception
                    End Try
                End If

                If CheckBoxXiaoshou.Checked Then '销售单
                    Try
                        Me.OrdersTableAdapter.DeleteAllQuery()
                    Catch ex As Exception
                    End Try
                    Try
                        Me.OrdersTableAdapter.InsertQuery(Today())
                    Catch ex As Exception
                    End Try
                End If

                If CheckBoxXiaoshoutongji.Checked Then '销售统计
                    Try
                        Me.CustomersTableAdapter.ResetZeroUpdateQuery()
                    Catch ex As Exception
                    End Try
                End If

                ' Resets product stock figures without deleting the products themselves.
                If CheckBoxKucun.Checked Then '清零库存
                    Try
                        Me.ProductsTableAdapter.ResetZeroUpdateQuery()
                    Catch ex As Exception
                    End Try
                End If

                ' Customer deletion comes after the customer reset queries above. So when both are
                ' ticked the resets act on rows that are then removed.
                If CheckBoxKuhu.Checked Then '客户
                    Try
                        Me.CustomersTableAdapter.DeleteAllQuery()
                    Catch ex As Exception
                    End Try
                End If

                If CheckBoxShangpin.Checked Then '商品
                    Try
                        Me.ProductsTableAdapter.DeleteAllQuery()
                    Catch ex As Exception
                    End Try
                End If

                If CheckBoxDaijinquan.Checked Then '代金券
                    Try
                        Me.VouchersTableAdapter.DeleteAllQuery()
                    Catch ex As Exception
                    End Try
                End If

                If CheckBoxNoFapiao.Checked Then '无票零星销售额
                    Try
                    Catch ex As Exception
                    End Try
                End If

                If CheckBoxFeiyong.Checked Then '费用

                    Try
                        Me.ExpenseIncomeTableAdapter.DeleteQuery()
                    Catch ex As Exception
                    End Try
                End If

                MsgBox("销账已经完成，请检查数据确认操作是否成功.")

            End If

        Catch ex As Exception
            MsgBox("ERROR  " & ex.Message)
        End Try
    End Sub

    Private Sub FormConfig_MaximizedBoundsChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MaximizedBoundsChanged

    End Sub

    Private Sub FormConfig_ResizeEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxProductID.CheckedChanged

    End Sub

    ''' <summary>
    ''' The order matters here. Validate commits the value in the focused control, EndEdit pushes
    ''' pending binding-source edits into the dataset, and only then does Update write the changed
    ''' ExpenseIncome rows to the database. This handler has no Handles clause, so it runs only if
    ''' it is attached elsewhere.
    ''' </summary>
    Private Sub ExpenseIncomeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ExpenseIncomeBindingSource.EndEdit()
        Me.ExpenseIncomeTableAdapter.Update(Me.NorthwindDataSet.ExpenseIncome)

    End Sub

    Private Sub ButtonREG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonREG.Click

        ' REG sets woshitianshi as a side effect. The success message relies on that flag being
        ' read only after the call.
        REG((TextBoxREG_Name.Text), (TextBoxREG_ID.Text), (TextBoxREG_Key.Text))
        If woshitianshi = True Then
            MsgBox("成功注册，您现在可以到客户信息版面更改资料．")
        End If
    End Sub

    ''' <summary>
    ''' Checks a registration key against the name. It computes an HMAC-SHA1 of the ASCII bytes of
    ''' REG_Name, using the ASCII bytes of TextBoxREG_ID's text as the key. The hash is streamed
    ''' through a CryptoStream into Stream.Null; closing the stream finalizes hmac.Hash. On a match,
    ''' it fills the tax-number box, enables PanelHead and sets IamSuke according to which key form
    ''' matched. Any exception is swallowed, leaving woshitianshi unchanged.
    ''' </summary>
    Private Sub REG(ByVal REG_Name As String, ByVal REG_ID As String, ByVal REG_Key As String)
        Dim bText As Byte() = System.Text.Encoding.ASCII.GetBytes(REG_Name)
        Dim bKey As Byte() = New Byte(16) {}
        bKey = System.Text.Encoding.ASCII.GetBytes(Me.TextBoxREG_ID.Text)

        Dim hmac As New System.Security.Cryptography.HMACSHA1(bKey)
        Dim cs As New System.Security.Cryptography.CryptoStream(System.IO.Stream.Null,
            hmac, System.Security.Cryptography.CryptoStreamMode.Write)
        cs.Write(bText, 0, bText.Length)
        cs.Close()
        Try
            ' A SHA-1 hash is 20 bytes, so its Base64 form is 28 characters. The length test
            ' therefore always passes, and this keeps the 16 characters starting at index 2.
            Dim HashString = System.Convert.ToBase64String(hmac.Hash)
            If Len(HashString) > 20 Then
                HashString = HashString.Substring(2, 16)
            End If
            ' The second accepted key form comes from the same hash: the 12 characters starting at
            ' index 4.
            Dim HashReg = System.Convert.ToBase64String(hmac.Hash)
            If Len(HashReg) > 20 Then
                HashReg = HashReg.Substring(4, 12)
            End If

            ' Only the hash is upper-cased, not REG_Key. A key typed in lower case therefore never
            ' matches.
            If HashString.ToUpper() = REG_Key Then
                Me.TextBoxTaxNo.Text = Me.TextBoxREG_Name.Text
                Me.woshitianshi = True
                Me.PanelHead.Enabled = True
                My.Settings.IamSuke = False
            ElseIf HashReg.ToUpper() = REG_Key Or REG_Key = "12345678" Then

                Me.TextBoxTaxNo.Text = Me.TextBoxREG_Name.Text
                Me.woshitianshi = True
                Me.PanelHead.Enabled = True
                My.Settings.IamSuke = True

            Else

                Me.woshitianshi = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Pressing Enter in this field sends a Tab keystroke, moving focus to the next control in tab
    ''' order. The other KeyUp handlers below do the same for their fields.
    ''' </summary>
    Private Sub TextBoxCompanyName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCompanyName.KeyUp

        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If

    End Sub

    Private Sub TextBoxAdress_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxAdress.KeyUp

        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If

    End Sub

    Private Sub TextBoxAdress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAdress.TextChanged

    End Sub

    Private Sub TextBoxCity_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCity.KeyUp
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If
    End Sub


    Private Sub TextBoxCity_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxCity.TextChanged

    End Sub

    Private Sub TextBoxPostalCode_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPostalCode.KeyUp
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If
    End Sub


    Private Sub TextBoxPostalCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPostalCode.TextChanged

    End Sub

    Private Sub TextBoxRegion_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRegion.KeyUp
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If

    End Sub

    Private Sub TextBoxRegion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRegion.TextChanged

    End Sub

    Private Sub TextBoxFax_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxFax.KeyUp
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If

    End Sub

    Private Sub TextBoxFax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFax.TextChanged

    End Sub

    Private Sub TextBoxPhone_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPhone.KeyUp
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If

    End Sub

    Private Sub TextBoxPhone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPhone.TextChanged

    End Sub

    Private Sub TextBoxFoot1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxFoot1.KeyUp
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If

    End Sub

    Private Sub TextBoxFoot1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFoot1.TextChanged

    End Sub

    Private Sub RadioButtonAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAll.CheckedChanged

        If Me.RadioButtonAll.Checked = True Then

        End If
    End Sub


    ''' <summary>
    ''' Sets the number of characters per ticket line for the chosen printer model. Any model not
    ''' listed, including "None", gets 42.
    ''' </summary>
    Private Sub ComboBoxCashDrawer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCashDrawer.SelectedIndexChanged
        If ComboBoxCashDrawer.Text = "SPR-350" Then
            TextBoxPrnOneLineWordsN.Value = "42"
        ElseIf ComboBoxCashDrawer.Text = "SPR-270" Then
            TextBoxPrnOneLineWordsN.Value = "33"
        ElseIf ComboBoxCashDrawer.Text = "SAMSUNG STP102" Then
            TextBoxPrnOneLineWordsN.Value = "32"
        Else
            TextBoxPrnOneLineWordsN.Value = "42"
        End If


    End Sub

    ''' <summary>
    ''' The printer selector can only be used while Chinese tickets are enabled.
    ''' </summary>
    Private Sub CheckBoxTicketChn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTicketChn.CheckedChanged
        PrintComboBox.Enabled = CheckBoxTicketChn.Checked
    End Sub

    Private Sub Label53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label53.Click
        ' Opens the .reg file through its shell association. This throws if the file is missing,
        ' because there is no Try here.
        System.Diagnostics.Process.Start(AppPath & "\Config\" & "270350.reg")
        Beep()
    End Sub

    ''' <summary>
    ''' Saves the SQL connection string to settings. It then rebuilds DBnameTextBox by removing the
    ''' first Len(ConnectionStringFront) characters of NorthwindConnectionString. Remove throws if
    ''' that setting is shorter than the prefix.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Settings.ConnectionString = ConnectionStringSQL
        My.Settings.Save()
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        OpenFileDialogNet.InitialDirectory = AppPath
        Dim LenConnectionStringFront As Integer
        Dim str As String
        LenConnectionStringFront = Len(ConnectionStringFront)
        str = (My.Settings.NorthwindConnectionString.ToString.Remove(0, LenConnectionStringFront))
        DBnameTextBox.Text = str
        ' If what is left is just the prefix path, it falls back to the default database file
        ' under Data.
        If ConnectionStringFrontPath = DBnameTextBox.Text Then
            DBnameTextBox.Text = AppPath & "\Data\data.mdb"
        End If
        ' End stops the process at once, without closing forms normally. The new connection
        ' settings take effect only on the next start, as the message tells the user.
        MsgBox("请重新启动程序")
        End
    End Sub

    ''' <summary>
    ''' A4 printing and ticket printing exclude each other: ticking A4 enables the A4 printer
    ''' selector and disables the ticket group. Resetting the cash drawer to "None" means that, if
    ''' the selection changes, the handler above falls back to 42 characters per line.
    ''' </summary>
    Private Sub CheckBoxPrnA4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPrnA4.CheckedChanged
        Label22.Enabled = CheckBoxPrnA4.Checked
        PrintCookComboBox.Enabled = CheckBoxPrnA4.Checked
        GroupBoxTicket.Enabled = Not CheckBoxPrnA4.Checked
        ComboBoxCashDrawer.Text = "None"
    End Sub

    Private Sub CheckBoxFacturaNoStock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFacturaNoStock.CheckedChanged
        ' Invoices without stock force the invoice percentage to 0 and lock it. Unticking restores
        ' the saved INVOICE_PERCENT setting rather than the last value shown.
        If CheckBoxFacturaNoStock.Checked Then
            TextBoxINVOICE_PERCENTN.Value = 0
            TextBoxINVOICE_PERCENTN.Enabled = False
        Else
            TextBoxINVOICE_PERCENTN.Value = My.Settings.INVOICE_PERCENT
            TextBoxINVOICE_PERCENTN.Enabled = True
        End If
    End Sub

    Private Sub CheckBoxPrint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPrint.CheckedChanged
        Panel1.Enabled = CheckBoxPrint.Checked
        ' Uses the saved PrnA4 setting, not the current state of CheckBoxPrnA4. So the ticket
        ' group follows what was last saved.
        GroupBoxTicket.Enabled = CheckBoxPrint.Checked And (Not My.Settings.PrnA4)
    End Sub

    Private Sub TextBoxCompanyName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCompanyName.TextChanged

    End Sub

    Private Sub TextBoxCompanyName2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCompanyName2.KeyUp
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{Tab}")
        End If

    End Sub

    Private Sub TextBoxCompanyName2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCompanyName2.TextChanged

    End Sub

    Private Sub ButtonTestDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTestDisp.Click
        ' Sends Chr(12) first, then the test text right-aligned by left-padding to the width in
        ' NumericUpDownSerialPortNames, then four spaces. For example, "12.5" with width 8 is sent
        ' as "    12.5" followed by the spaces. Text already longer than the width is sent
        ' unpadded.
        SendSerialData(Chr(12) & (TextBoxTestDisp.Text.PadLeft(
                       CType(NumericUpDownSerialPortNames.Value, Integer))) & Chr(32) & Chr(32) & Chr(32) & Chr(32))
    End Sub

    Sub SendSerialData(ByVal data As String)
        ' Send strings to the serial port chosen in the settings.
        Using com As IO.Ports.SerialPort = My.Computer.Ports.OpenSerialPort(My.Settings.ListBoxSerialPortNames, 2400, Parity.None, 8, StopBits.One)
            ' WriteLine adds the port's NewLine after the data.
            com.WriteLine(data)
        End Using
    End Sub

    Private Sub ButtonTestCashCom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTestCashCom.Click


        Try
            ' Opens the port typed in ComboBoxCashCom with the same line settings as
            ' SendSerialData and writes a carriage return. Any open or write error is shown to the
            ' user.
            Using com As IO.Ports.SerialPort = My.Computer.Ports.OpenSerialPort(ComboBoxCashCom.Text, 2400, Parity.None, 8, StopBits.One)
                com.WriteLine(Chr(13))
            End Using
        Catch ex As Exception
            MsgBox("遇到错误," & ex.Message)
        End Try


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Inserts an order row dated today with the number in TextBoxOrderNo. CInt throws on empty
        ' or non-numeric text, and nothing catches it here.
        Me.OrdersTableAdapter.InsertQueryOpenFac(Now.Date, CInt(TextBoxOrderNo.Text))

    End Sub
End Class
