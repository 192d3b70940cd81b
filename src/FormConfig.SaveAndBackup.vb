' Moves the application's user settings between My.Settings, a config.ini text file and the
' controls of this form, and copies the database file to and from a backup folder. load_configN
' fills the controls from settings, and falls back to config.ini when no registration key is
' stored. ButtonSave_Click writes the controls back, saves, and rewrites config.ini, while
' ButtonCancel_Click reloads the controls to drop edits. Company and footer fields are only moved
' while woshitianshi is True. Backups live under AppPath\Bakup and are listed by their path
' relative to that folder, which is the text ButtonRestore_Click joins back to the folder to pick
' the file it copies over the path in DBnameTextBox.
Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the form from settings. Registration and company fields come first and the rest
    ''' follow. The FacturaNoStock check runs after the invoice percent is loaded, so it can
    ''' override that value.
    ''' </summary>
    Private Sub load_configN()

        ' The file is only read when no key is stored, so once a key is saved config.ini is
        ' ignored on later loads.
        If My.Settings.REG = "" And My.Computer.FileSystem.FileExists("config.ini") Then
            Dim SearchText As String
            Dim FileName As String = "config.ini"
            SearchText = My.Computer.FileSystem.ReadAllText(FileName)
            ' config.ini is expected to hold one value per line in the order ButtonSave_Click
            ' writes them: name, key, then nine company fields. The footer lines after those are
            ' not read here.
            Dim ss() As String = SearchText.Split(CRLF)
            Try
                ' Trimming with the CRLF characters removes any CR or LF left at either end of
                ' each piece after the split.
                TextBoxREG_Name.Text = ss(0).Trim(CRLF.ToCharArray)
                TextBoxREG_Key.Text = ss(1).Trim(CRLF.ToCharArray)
                REG(TextBoxREG_Name.Text, TextBoxREG_ID.Text, TextBoxREG_Key.Text)
                ' The settings are copied from the file only when woshitianshi is True right after
                ' the REG call above.
                If woshitianshi Then
                    My.Settings.NAME = ss(0).Trim(CRLF.ToCharArray)
                    My.Settings.REG = ss(1).Trim(CRLF.ToCharArray)
                    My.Settings.CompanyName = ss(2).Trim(CRLF.ToCharArray)
                    My.Settings.CompanyName2 = ss(3).Trim(CRLF.ToCharArray)
                    My.Settings.TaxNo = ss(4).Trim(CRLF.ToCharArray)
                    My.Settings.Adress = ss(5).Trim(CRLF.ToCharArray)
                    My.Settings.City = ss(6).Trim(CRLF.ToCharArray)
                    My.Settings.Region = ss(7).Trim(CRLF.ToCharArray)
                    My.Settings.PostalCode = ss(8).Trim(CRLF.ToCharArray)
                    My.Settings.Phone = ss(9).Trim(CRLF.ToCharArray)
                    My.Settings.Fax = ss(10).Trim(CRLF.ToCharArray)
                    My.Settings.Save()

                End If

            Catch ex As Exception
                ' A file with fewer lines raises an index error part way through, and the values
                ' assigned before the missing line are still saved here. Example: with only six
                ' lines, ss(6) throws, so NAME through Adress are saved and City onward keep their
                ' old values.
                My.Settings.Save()
            End Try
        Else
            TextBoxREG_Name.Text = My.Settings.NAME
            TextBoxREG_Key.Text = My.Settings.REG
        End If

        ' REG is called again on both paths, this time with the stored name and key rather than
        ' the text box contents.
        REG(My.Settings.NAME, TextBoxREG_ID.Text, My.Settings.REG)
        If woshitianshi Then
            TextBoxCompanyName.Text = My.Settings.CompanyName
            TextBoxCompanyName2.Text = My.Settings.CompanyName2
            TextBoxTaxNo.Text = My.Settings.TaxNo
            TextBoxAdress.Text = My.Settings.Adress
            TextBoxCity.Text = My.Settings.City
            TextBoxRegion.Text = My.Settings.Region
            TextBoxPostalCode.Text = My.Settings.PostalCode
            TextBoxPhone.Text = My.Settings.Phone
            TextBoxFax.Text = My.Settings.Fax
            TextBoxFoot1.Text = My.Settings.foot_txt
            TextBoxFoot2.Text = My.Settings.foot_txt2
            TextBoxFoot3.Text = My.Settings.foot_txt3
        End If
        TextBoxINVOICE_PERCENTN.Value = My.Settings.INVOICE_PERCENT

        ' Only these three language codes are recognised, and any other stored value leaves the
        ' combo box selection as it was. ButtonSave_Click maps the indexes back to the same codes.
        Select Case My.Settings.Language
            Case ""
                ComboBoxLanguage.SelectedIndex = 0
            Case "es-ES"
                ComboBoxLanguage.SelectedIndex = 1
            Case "fr-FR"
                ComboBoxLanguage.SelectedIndex = 2
        End Select


        TextBoxOrderNo.Text = OrdersTableAdapter.ScalarQueryFacturaID()
        CheckBoxTodo100.Checked = My.Settings.todo100
        CheckBoxCtotal.Checked = My.Settings.CtotalVisible
        NumericUpDownEndTicket.Value = My.Settings.NumericUpDownEndTicket
        CheckBoxPayForOrthers.Checked = My.Settings.PayForOrthers
        ' The check box shows the inverse of the Restaurant setting and ButtonSave_Click inverts
        ' it back, so both lines must change together.
        CheckBoxRestaurant.Checked = Not (My.Settings.Restaurant)
        CheckBoxPRINT_PREVIEW.Checked = My.Settings.PRINT_PREVIEW
        ComboBoxCashDrawer.Text = My.Settings.CashDrawer
        ' DateFormat is stored as the combo index. Setting it raises
        ' ComboBoxDate_SelectedIndexChanged when the index differs, which refreshes the sample in
        ' LabelDate.
        ComboBoxDate.SelectedIndex = My.Settings.DateFormat
        TextBoxTable.Text = My.Settings.Table
        CheckBoxAutoShowPay.Checked = My.Settings.AutoShowPay
        CheckBoxDtoOneTicket.Checked = My.Settings.DtoOneTicket
        CheckBoxAutobak.Checked = My.Settings.AutoBak
        NumericUpDownAutobakDay.Value = My.Settings.AutobakDay
        NumericUpDownAutobakNumber.Value = My.Settings.AutobakNumber
        CheckBoxAutoFillCash.Checked = My.Settings.AutoFillCash
        CheckBoxStockEdit.Checked = My.Settings.StockEdit
        ListBoxSerialPortNames.Text = My.Settings.ListBoxSerialPortNames
        ComboBoxCashCom.Text = My.Settings.CashCom
        CheckBoxMutilPay.Checked = My.Settings.CheckBoxMutilPay
        RadioButtonLoadAll.Checked = My.Settings.RadioButtonLoadAll
        PrinterName = My.Settings.PrinterName
        PrinterCookName = My.Settings.PrinterCookName
        ' With no printers installed, setting SelectedIndex to 0 throws. The empty Catch then
        ' skips the name matching, and loading carries on below.
        Try
            PrintComboBox.Items.Clear()
            PrintCookComboBox.Items.Clear()
            For i As Integer = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
                PrintComboBox.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters(i))
                PrintCookComboBox.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters(i))
            Next i
            PrintComboBox.SelectedIndex = 0
            PrintCookComboBox.SelectedIndex = 0

            ' Matching requires the whole saved name. Without a match, such as an empty saved
            ' name, the first printer stays selected.
            For i As Integer = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
                If System.Drawing.Printing.PrinterSettings.InstalledPrinters(i) = PrinterName Then
                    PrintComboBox.SelectedIndex = i
                End If
                If System.Drawing.Printing.PrinterSettings.InstalledPrinters(i) = PrinterCookName Then
                    PrintCookComboBox.SelectedIndex = i
                End If
            Next i

        Catch ex As Exception

        End Try

        CheckBoxPrint.Checked = My.Settings.PrintTicket
        CheckBoxPrnA4.Checked = My.Settings.PrnA4
        CheckBoxMultiUser.Checked = My.Settings.MultiUser
        TextBoxPrnOneLineWordsN.Value = My.Settings.PrnOneLineWords
        ComboBoxTicketLang1.SelectedIndex = My.Settings.PrintTicketLang1
        ComboBoxTicketLang2.SelectedIndex = My.Settings.PrintTicketLang2
        ComboBoxTicketLang3.SelectedIndex = My.Settings.PrintTicketLang3
        AutoOpenSaleWindowCheckBox.Checked = My.Settings.AutoOpenSaleWindow
        AutoLoginCheckBox.Checked = My.Settings.AutoLogin
        CheckBoxSmartChkPID.Checked = My.Settings.SmartChkPID

        CheckBoxTicketChn.Checked = My.Settings.TicketChn
        CheckBoxFacturaNoStock.Checked = My.Settings.FacturaNoStock
        ' Runs after the percent was loaded, so with FacturaNoStock on the box shows 0 and is
        ' locked. Saving then stores 0 as INVOICE_PERCENT, replacing the earlier value.
        If CheckBoxFacturaNoStock.Checked Then
            TextBoxINVOICE_PERCENTN.Value = 0
            TextBoxINVOICE_PERCENTN.Enabled = False
        End If
        CheckBoxProductID.Checked = My.Settings.ProductID
        CheckBoxProductName.Checked = My.Settings.ProductName
        CheckBoxQuantity.Checked = My.Settings.Quantity
        CheckBoxTax.Checked = My.Settings.Tax
        CheckBoxDiscount.Checked = My.Settings.Discount
        CheckBoxUnitPrice.Checked = My.Settings.UnitPrice

        CheckBoxBProductName.Checked = My.Settings.BProductName
        CheckBoxBQuantity.Checked = My.Settings.BQuantity
        CheckBoxBTax.Checked = My.Settings.BTax
        CheckBoxBDiscount.Checked = My.Settings.BDiscount
        CheckBoxBUnitPrice.Checked = My.Settings.BUnitPrice
        CheckBoxBProductID.Checked = My.Settings.BProductID
        CheckBoxTaxDetails.Checked = My.Settings.PrintTaxDetails
        MinimaToSysbarCheckBox.Checked = My.Settings.MinimaToSysbar
        ' This method only enables the panel and never disables it.
        If woshitianshi = True Then
            PanelHead.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Copies each control back to My.Settings and updates the live invoice percent and UI culture,
    ''' then saves and closes.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click

        ' Any exception in this block skips the remaining assignments. Save below still runs, so
        ' values assigned before the exception are persisted and the form closes either way.
        Try

            My.Settings.MinimaToSysbar = MinimaToSysbarCheckBox.Checked

            FormMain.INVOICE_PERCENT = TextBoxINVOICE_PERCENTN.Value
            Dim Language As String = ""
            Select Case ComboBoxLanguage.SelectedIndex
                Case 0
                    Language = ""
                Case 1
                    Language = "es-ES"
                Case 2
                    Language = "fr-FR"
            End Select
            My.Settings.Language = Language
            ' CultureInfo("") is the invariant culture, used for index 0 or when nothing is
            ' selected. Changing CurrentUICulture affects resources looked up afterwards on this
            ' thread, not text already shown.
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(Language)

            My.Settings.todo100 = CheckBoxTodo100.Checked
            My.Settings.PayForOrthers = CheckBoxPayForOrthers.Checked
            My.Settings.Restaurant = Not (CheckBoxRestaurant.Checked)
            My.Settings.PRINT_PREVIEW = CheckBoxPRINT_PREVIEW.Checked

            My.Settings.CashDrawer = ComboBoxCashDrawer.Text
            ' Keeps the stored index when nothing is selected.
            If ComboBoxDate.SelectedIndex <> -1 Then
                My.Settings.DateFormat = ComboBoxDate.SelectedIndex
            End If
            Try
                My.Settings.PrinterName = PrintComboBox.Text
                My.Settings.PrinterCookName = PrintCookComboBox.Text
            Catch ex As Exception

            End Try
            My.Settings.NumericUpDownEndTicket = NumericUpDownEndTicket.Value

            My.Settings.ListBoxSerialPortNames = ListBoxSerialPortNames.Text
            My.Settings.CashCom = ComboBoxCashCom.Text
            My.Settings.CheckBoxMutilPay = CheckBoxMutilPay.Checked
            My.Settings.RadioButtonLoadAll = RadioButtonLoadAll.Checked
            My.Settings.AutoShowPay = CheckBoxAutoShowPay.Checked

            My.Settings.CtotalVisible = CheckBoxCtotal.Checked
            My.Settings.PrnA4 = CheckBoxPrnA4.Checked
            My.Settings.PrnOneLineWords = TextBoxPrnOneLineWordsN.Value
            My.Settings.PrintTicketLang1 = ComboBoxTicketLang1.SelectedIndex
            My.Settings.PrintTicketLang2 = ComboBoxTicketLang2.SelectedIndex
            My.Settings.PrintTicketLang3 = ComboBoxTicketLang3.SelectedIndex
            My.Settings.AutoOpenSaleWindow = AutoOpenSaleWindowCheckBox.Checked
            My.Settings.AutoLogin = AutoLoginCheckBox.Checked
            My.Settings.SmartChkPID = CheckBoxSmartChkPID.Checked

            My.Settings.Table = TextBoxTable.Text

            My.Settings.FacturaNoStock = CheckBoxFacturaNoStock.Checked
            My.Settings.TicketChn = CheckBoxTicketChn.Checked
            My.Settings.StockEdit = CheckBoxStockEdit.Checked
            My.Settings.DtoOneTicket = CheckBoxDtoOneTicket.Checked
            My.Settings.AutoBak = CheckBoxAutobak.Checked
            My.Settings.AutobakDay = NumericUpDownAutobakDay.Value
            My.Settings.AutobakNumber = NumericUpDownAutobakNumber.Value
            My.Settings.ProductID = CheckBoxProductID.Checked
            My.Settings.ProductName = CheckBoxProductName.Checked
            My.Settings.Quantity = CheckBoxQuantity.Checked
            My.Settings.Tax = CheckBoxTax.Checked
            My.Settings.Discount = CheckBoxDiscount.Checked
            My.Settings.UnitPrice = CheckBoxUnitPrice.Checked

            My.Settings.BProductID = CheckBoxBProductID.Checked
            My.Settings.BProductName = CheckBoxBProductName.Checked
            My.Settings.BQuantity = CheckBoxBQuantity.Checked
            My.Settings.BTax = CheckBoxBTax.Checked
            My.Settings.BDiscount = CheckBoxBDiscount.Checked
            My.Settings.BUnitPrice = CheckBoxBUnitPrice.Checked

            My.Settings.PrintTaxDetails = CheckBoxTaxDetails.Checked

            ' Registration fields are stored on every save, whether or not woshitianshi is True.
            My.Settings.NAME = TextBoxREG_Name.Text
            My.Settings.ID = TextBoxREG_ID.Text
            My.Settings.REG = TextBoxREG_Key.Text

            My.Settings.AutoFillCash = CheckBoxAutoFillCash.Checked
            My.Settings.INVOICE_PERCENT = TextBoxINVOICE_PERCENTN.Value

            If woshitianshi Then
                My.Settings.CompanyName = TextBoxCompanyName.Text
                My.Settings.CompanyName2 = TextBoxCompanyName2.Text
                My.Settings.TaxNo = TextBoxTaxNo.Text
                My.Settings.Adress = TextBoxAdress.Text
                My.Settings.City = TextBoxCity.Text
                My.Settings.Region = TextBoxRegion.Text
                My.Settings.PostalCode = TextBoxPostalCode.Text
                My.Settings.Phone = TextBoxPhone.Text
                My.Settings.Fax = TextBoxFax.Text
                My.Settings.foot_txt = TextBoxFoot1.Text
                My.Settings.foot_txt2 = TextBoxFoot2.Text
                My.Settings.foot_txt3 = TextBoxFoot3.Text

                Try
                    ' The file gets fourteen CRLF-ended lines in this order. load_configN reads
                    ' back the first eleven by position, so reordering here breaks that mapping.
                    Dim txt As String = My.Settings.NAME & CRLF
                    txt &= My.Settings.REG & CRLF
                    txt &= My.Settings.CompanyName & CRLF
                    txt &= My.Settings.CompanyName2 & CRLF
                    txt &= My.Settings.TaxNo & CRLF
                    txt &= My.Settings.Adress & CRLF
                    txt &= My.Settings.City & CRLF
                    txt &= My.Settings.Region & CRLF
                    txt &= My.Settings.PostalCode & CRLF
                    txt &= My.Settings.Phone & CRLF
                    txt &= My.Settings.Fax & CRLF
                    txt &= My.Settings.foot_txt & CRLF
                    txt &= My.Settings.foot_txt2 & CRLF
                    txt &= My.Settings.foot_txt3 & CRLF

                    ' False overwrites the file rather than appending. Because the Catch is empty,
                    ' a write error leaves the settings updated but the file unchanged.
                    My.Computer.FileSystem.WriteAllText("config.ini", txt, False)
                Catch ex As Exception

                End Try
            End If

            My.Settings.PrintTicket = CheckBoxPrint.Checked
            My.Settings.MultiUser = CheckBoxMultiUser.Checked
        Catch ex As Exception
        End Try
        My.Settings.Save()
        Me.Close()


    End Sub

    ''' <summary>
    ''' Index 2 uses the culture's full date with short time pattern, and 1 its general short date
    ''' and time pattern. Index 0 uses a fixed day/month/year pattern with no leading zeros on day,
    ''' month or hour, so a time shows as 9:05 rather than 09:05.
    ''' </summary>
    Private Sub ComboBoxDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDate.SelectedIndexChanged
        Select Case ComboBoxDate.SelectedIndex
            Case 2
                LabelDate.Text = Format(Now, "f")
            Case 1
                LabelDate.Text = Format(Now, "g")
            Case 0
                LabelDate.Text = Format(Now, "d/M/yyyy H:mm")
        End Select
    End Sub

    ''' <summary>
    ''' Discards edits by reloading every control from the stored settings before closing. Load
    ''' errors are ignored.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Try
            load_configN()
        Catch ex As Exception

        End Try
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stores ConnectionString, then derives the database path from the saved
    ''' NorthwindConnectionString. It ends the whole process right after a message box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        My.Settings.ConnectionString = ConnectionString
        My.Settings.Save()


        My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        OpenFileDialogNet.InitialDirectory = AppPath
        Dim sn As Integer
        Dim ConnStr As Object = My.Settings.NorthwindConnectionString.ToString
        ' The path is everything after the first Len(ConnectionStringFront) characters, and Remove
        ' requires the string to be at least that long. Example: a 10-character prefix drops
        ' characters 0 to 9 and keeps the rest.
        sn = Len(ConnectionStringFront)

        Dim DbNAME As String = ConnStr.Remove(0, sn)
        DBnameTextBox.Text = DbNAME

        ' When the remainder equals ConnectionStringFrontPath, the path shown is replaced with
        ' Data\data.mdb under AppPath.
        If ConnectionStringFrontPath = DBnameTextBox.Text Then
            DBnameTextBox.Text = AppPath & "\Data\data.mdb"
        End If

        MsgBox("请重新启动程序")
        End
    End Sub

    ''' <summary>
    ''' A file drop yields a string array, and only its first file is used. A drop that is not an
    ''' array falls back to its ToString text, and a plain text drop is taken as the path unchanged.
    ''' </summary>
    Private Sub DBnameTextBox_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DBnameTextBox.DragDrop

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim files() As String = TryCast(e.Data.GetData(DataFormats.FileDrop), String())
            If files IsNot Nothing AndAlso files.Length > 0 Then
                DBnameTextBox.Text = files(0)
            Else
                DBnameTextBox.Text = e.Data.GetData(DataFormats.FileDrop).ToString
            End If

        ElseIf e.Data.GetDataPresent(DataFormats.Text) Then
            DBnameTextBox.Text = e.Data.GetData(DataFormats.Text).ToString

        End If
    End Sub

    ''' <summary>
    ''' DragDrop is only raised when DragEnter sets an effect other than None, so the formats
    ''' accepted here must match those handled in DBnameTextBox_DragDrop.
    ''' </summary>
    Private Sub DBnameTextBox_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DBnameTextBox.DragEnter

        If e.Data.GetDataPresent(DataFormats.Text) Or e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub ButtonBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBack.Click
        backup()
    End Sub
    ''' <summary>
    ''' Copies the file named in DBnameTextBox into AppPath\Bakup under a time-stamped name,
    ''' replacing any file with the same name, and then refreshes the backup list. It is Public, so
    ''' callers outside the form can use it as well as ButtonBack_Click.
    ''' </summary>
    Public Sub backup()

        Try
            ' The name follows [day-month-year]hour-minute-millisecond.bak with no zero padding
            ' and no seconds. Two backups in the same minute that land on the same millisecond
            ' value therefore share one name, and the later copy replaces the earlier. Today and
            ' Now are read separately.
            Dim Databackupname As String = "[" & Today.Day & "-" & Today.Month & "-" & Today.Year & "]" & Now.Hour & "-" & Now.Minute & "-" & Now.Millisecond & ".bak"
            My.Computer.FileSystem.CopyFile(DBnameTextBox.Text, AppPath & "\Bakup\" & Databackupname, True)

        Catch ex As Exception
            MsgBox("ERROR  " & ex.Message)
        Finally
            ' Runs even when the copy threw, so the list always mirrors the folder's contents.
            ' Subfolders are searched too.
            ComboBoxDBbakList.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(AppPath & "\Bakup\", FileIO.SearchOption.SearchAllSubDirectories, "*.bak")

                ' Stripping the folder prefix leaves a path relative to Bakup, which
                ' ButtonRestore_Click joins back to the same folder.
                Dim foundFilefile = foundFile.Remove(0, Len(AppPath & "\Bakup\"))
                ComboBoxDBbakList.Items.Add(foundFilefile)

            Next
            ComboBoxDBbakList.Text = ""

        End Try


        ' Set after the Try even when the copy threw, and not saved here. It persists only when
        ' My.Settings.Save is called, as ButtonSave_Click does.
        My.Settings.BakDate = Today
    End Sub


    ''' <summary>
    ''' Copies the selected backup over the database file at the path in DBnameTextBox. An empty
    ''' selection or a missing file ends in the error message box instead.
    ''' </summary>
    Private Sub ButtonRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRestore.Click
        Try
            FormOrders.Close()
            ' FormOrders is closed first inside the same Try, so it stays closed even when this
            ' copy throws.
            My.Computer.FileSystem.CopyFile(AppPath & "\Bakup\" & ComboBoxDBbakList.Text, DBnameTextBox.Text, True)
            MsgBox("恢复到" & ComboBoxDBbakList.Text & "已经完成，请检查数据确认操作是否成功.")
        Catch ex As Exception
            MsgBox("ERROR  " & ex.Message)
        End Try

    End Sub

End Class
