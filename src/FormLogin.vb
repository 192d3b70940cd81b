Imports System.Threading
Imports System.Globalization
Public Class FormLogin
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If UserPWTextBox.Text = PasswordTextBox.Text And UserIDComboBox.Text = TextBoxUserId.Text Then
            Dim Language As String = ""
            Try
                Language = CStr(ComboBoxLang.SelectedValue)
            Catch ex As Exception
            End Try
            Try
                If Language = "zh" Then Language = ""
                If Language <> "" Then Thread.CurrentThread.CurrentUICulture = New CultureInfo(Language)
            Catch ex As Exception
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("")
            End Try
            LoginOK = True
            EmployeName = UserIDComboBox.Text

            Authority_Config = ConfigCheckBox.Checked
            Authority_ReportDay = ReportDayCheckBox.Checked
            Authority_ReportMonth = ReportMonthCheckBox.Checked
            Authority_ReportHide = ReportHideCheckBox.Checked
            Authority_OrderList = OrderListCheckBox.Checked
            Authority_DelDB = DelDBCheckBox.Checked
            Authority_EditProduct = EditProductCheckBox.Checked
            Authority_EditCustomer = EditCustomerCheckBox.Checked

            FormMainMenu.Rights()   '权限判断
            FormMainMenu.Show()
            If My.Settings.AutoOpenSaleWindow = True Then
                FormMainMenu.开单ToolStripMenuItem.PerformClick()
            End If
            Timer1.Enabled = True
            Me.Hide()
        Else
            MsgBox("用户名或密码不正确，请再次输入。")
            LoginOK = False
            PasswordTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Cancel before a successful login ends the whole process, and the tray icon is hidden and
    ''' disposed first so it does not stay in the notification area after End; after a login this
    ''' only closes the form.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        If LoginOK = False Then
            FormMainMenu.NotifyIcon1.Visible = False
            FormMainMenu.NotifyIcon1.Dispose()
            End
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' No Handles clause wires this handler here. EndEdit commits the pending edit in the binding
    ''' source before Update writes the Config table, so the current row's changes are included.
    ''' </summary>
    Private Sub ConfigBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ConfigBindingSource.EndEdit()
        Me.ConfigTableAdapter.Update(Me.NorthwindDataSet.Config)

    End Sub
    Private Sub FormLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Showing and then closing FormConfig runs its Load handler once. This happens only when
        ' the REG setting is empty and config.ini exists in the working directory.
        If My.Settings.REG = "" And My.Computer.FileSystem.FileExists("config.ini") Then
            FormConfig.Show()
            FormConfig.Close()
        End If
        Me.Text = Me.Text & "  版本" & My.Application.Info.Version.ToString
        Dim appPath As String = Application.StartupPath
        Try
            ' On first run the database is created by copying the template file. BakDate is set to
            ' today so the automatic backup does not fire at once on the new database; with
            ' AutobakDay = 7, the first backup falls seven days later.
            If Not My.Computer.FileSystem.FileExists(appPath & "\Data\data.mdb") Then
                My.Computer.FileSystem.CopyFile(appPath & "\Data\reset.den", appPath & "\Data\data.mdb", True)
                My.Settings.BakDate = Today()
                My.Settings.Save()
            End If
        Catch ex As Exception
            MsgBox("创建数据库失败.")
        End Try


        Try
            If Not My.Computer.FileSystem.DirectoryExists("temp") Then
                My.Computer.FileSystem.CreateDirectory("temp")
            End If

        Catch ex As Exception
        End Try

        ' LoginOK is checked here so a Load that runs after a login does not back up again.
        If My.Settings.AutoBak = True And LoginOK = False Then
            ' A backup is due once AutobakDay days have passed since BakDate. For example, with
            ' AutobakDay = 3, a backup taken on day 1 makes the next one due on day 4 or later.
            If My.Settings.BakDate.AddDays(My.Settings.AutobakDay) <= Today() Then
                Dim strPRO As String
                Dim strSTD As String
                Dim strDEST As String
                Dim strS As String
                Dim Inum As Integer
                Dim a As Object
                Dim str As String, strDate As String
                strPRO = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Data\data.mdb"
                strSTD = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
                strDEST = "|DataDirectory|\Data\data.mdb"
                a = My.Settings.ConnectionString.ToString
                ' The length of the provider prefix is cut off the stored connection string, which
                ' leaves only the data source path. If the connection string equals strPRO, the
                ' result is the DataDirectory placeholder, which is then replaced by the absolute
                ' path under the startup folder.
                Inum = Len(strSTD)
                strS = CStr(a.Remove(0, Inum))
                str = ""
                str = strS
                If strDEST = str Then
                    str = appPath & "\Data\data.mdb"
                End If
                Try
                    ' The name is made of day, month and year, then hour, minute and millisecond,
                    ' with no zero padding and no seconds. Because the copy overwrites, a name
                    ' that repeats replaces the earlier file.
                    strDate = "Auto[" & Today.Day & "-" & Today.Month & "-" & Today.Year & "]" & Now.Hour & "-" & Now.Minute & "-" & Now.Millisecond & ".bak"
                    My.Computer.FileSystem.CopyFile(str, appPath & "\Bakup\" & strDate, True)
                    My.Settings.BakDate = Today()
                    My.Settings.Save()
                Catch ex As Exception
                    MsgBox("ERROR  " & ex.Message)
                Finally
                End Try
            End If
        End If
        Try
            If Not My.Computer.FileSystem.DirectoryExists(appPath & "\Bakup\") Then
                My.Computer.FileSystem.CreateDirectory(appPath & "\Bakup\")
            End If
            Dim bakFiles As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
            Dim bakFile As Integer

            ' Only .bak files directly inside Bakup count. With no files, both arrays have length
            ' zero and nothing is deleted.
            bakFiles = My.Computer.FileSystem.GetFiles(appPath & "\Bakup\", FileIO.SearchOption.SearchTopLevelOnly, "*.bak")
            Dim bakNames(bakFiles.Count - 1) As String
            Dim bakTimes(bakFiles.Count - 1) As Date
            For bakFile = 0 To bakFiles.Count - 1
                bakNames(bakFile) = bakFiles(bakFile)
                bakTimes(bakFile) = System.IO.File.GetCreationTime(bakFiles(bakFile))
            Next
            ' The names are sorted together with their creation times, oldest first, so the lowest
            ' indexes are the files to remove.
            System.Array.Sort(bakTimes, bakNames)
            If bakFiles.Count > My.Settings.AutobakNumber Then
                ' This keeps the newest AutobakNumber files. With 12 files and AutobakNumber = 10,
                ' it deletes indexes 0 and 1.
                For bakFile = 0 To bakFiles.Count - My.Settings.AutobakNumber - 1
                    My.Computer.FileSystem.DeleteFile(bakNames(bakFile))
                Next
            End If
        Catch ex As Exception
            MsgBox("ERROR  " & ex.Message)
        End Try


        Try

            ' The data checked at login comes from these two fills. Any failure here, including
            ' the auto-login below, goes to the catch and is treated as a broken data connection.
            StringTableAdapter.Fill(Me.NorthwindDataSet._String)
            ConfigTableAdapter.Fill(Me.NorthwindDataSet.Config)
            ' Auto-login fills the saved ID and password and clicks OK, so it passes through the
            ' same comparison as a manual login.
            If My.Settings.AutoLogin = True And LoginOK = False Then
                If My.Settings.AutoLoginID <> "" Then
                    UserIDComboBox.Text = My.Settings.AutoLoginID
                    PasswordTextBox.Text = My.Settings.AutoLoginPW
                    OK.PerformClick()
                End If
            End If

        Catch ex As Exception
            MsgBox("Please install Chs Lenguage Support!" _
                   & " 检测到数据文件存在问题，请进入设置功能修复数据库连接。" & vbLf & vbCr & vbLf & vbCr & _
                   ex.Message, _
                   MsgBoxStyle.Exclamation, My.Application.Info.ProductName & "错误报警系统")
            FormConfig.Show()
            ' The three removals at index 0 drop the first three tabs. The four removals at index
            ' 1 then drop the original tabs 4 to 7, which leaves the original tab 3 first and
            ' selected. This needs at least eight tabs.
            FormConfig.TabControl1.TabPages.RemoveAt(0)
            FormConfig.TabControl1.TabPages.RemoveAt(0)
            FormConfig.TabControl1.TabPages.RemoveAt(0)
            FormConfig.TabControl1.TabPages.RemoveAt(1)
            FormConfig.TabControl1.TabPages.RemoveAt(1)
            FormConfig.TabControl1.TabPages.RemoveAt(1)
            FormConfig.TabControl1.TabPages.RemoveAt(1)
            FormConfig.TabControl1.SelectTab(0)
            ' The login form is hidden and is closed on the next timer tick.
            Timer1.Enabled = True
            Me.Hide()
        End Try
    End Sub

    Public Sub New()
        MyBase.New()
        ' The UI culture is set before InitializeComponent so that localized resources load in the
        ' saved language. An empty setting keeps the current culture, and an invalid name falls
        ' back to the invariant culture.
        Dim Language As String = ""
        Language = My.Settings.Language
        Try
            If Language <> "" Then Thread.CurrentThread.CurrentUICulture = New CultureInfo(Language)
        Catch ex As Exception
            Thread.CurrentThread.CurrentUICulture = New CultureInfo("")
        End Try
        InitializeComponent()
        ' Every binding on the controls in GroupBox1 gets the Format handler, which covers the
        ' rights check boxes.
        For Each c As Control In GroupBox1.Controls
            For Each b As Binding In c.DataBindings
                AddHandler b.Format, AddressOf Rights_Format
            Next
        Next
    End Sub

    ' The rights boxes are bound by CheckState to the Config table's Boolean columns; Mono's Binding does not turn a
    ' Boolean into a CheckState as .NET's does, and stops filling the remaining boxes.
    Private Sub Rights_Format(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.DesiredType Is GetType(CheckState) Then
            ' A null database value shows as unchecked. Otherwise the Boolean value is mapped to
            ' Checked or Unchecked.
            If e.Value Is DBNull.Value Then e.Value = CheckState.Unchecked Else e.Value = IIf(e.Value, CheckState.Checked, CheckState.Unchecked)
        End If
    End Sub

    ''' <summary>
    ''' This closes the already hidden login form after a login, or after the repair dialog has
    ''' opened.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub

    Private Sub ComboBoxLang_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLang.SelectedIndexChanged
    End Sub

    Private Sub ComboBoxLang_TabIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLang.TabIndexChanged

    End Sub

    Private Sub UserIDComboBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UserIDComboBox.KeyUp
        ' Enter moves focus to the next control in tab order, by the same means as the password
        ' box.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")  ' 发送一个"制表位"字符按键
        End If
    End Sub

    Private Sub UserIDComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserIDComboBox.SelectedIndexChanged

    End Sub

    Private Sub PasswordTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PasswordTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")  ' 发送一个"制表位"字符按键
        End If
    End Sub

    Private Sub PasswordTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordTextBox.TextChanged

    End Sub
End Class
