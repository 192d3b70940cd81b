' Fills the configuration form when it opens. It shows a registration ID computed from the first
' disk drive's WMI signature, loads expense and income data, serial port lists and saved settings,
' and the backup file list. It shows the database path taken from the saved connection string and
' explains where the database may live. Most steps sit in their own empty Try blocks, so one
' failing step does not stop the rest. Choosing a new database rewrites the connection string,
' saves it and restarts the application.
Imports System.Management

Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form

#Region " 程序载入 "
    Private Sub FormConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Authority_ReportHide Then
            Me.TextBoxINVOICE_PERCENTN.Visible = False
            Me.Label1.Visible = False
            CheckBoxFacturaNoStock.Visible = False
        End If
        Dim oMC As ManagementObjectSearcher
        Dim oMO As ManagementObject, uiHddSerial As UInteger
        Dim ulHddSize As ULong, strHddSerial As String
        Dim SIGNATURE As Long
        Try
            oMC = New ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
            For Each oMO In oMC.Get()
                uiHddSerial = CUInt(oMO("signature"))
                ulHddSize = CULng(oMO("size"))
                Try
                    ' A UInteger's text is never empty, so the first drive whose properties
                    ' convert ends the loop.
                    If uiHddSerial.ToString <> "" Then
                        SIGNATURE = CLng(uiHddSerial.ToString)
                        Exit For
                    End If

                Catch ex As Exception
                End Try
            Next
            ' Example: signature 100 gives 100*2518+8 = 251808, then "8" is appended, giving
            ' "2518088". With no drive read, SIGNATURE stays 0 and the ID is "88".
            strHddSerial = System.Convert.ToString(SIGNATURE * 2518 + 8) & "8"
            Me.TextBoxREG_ID.Text = strHddSerial
        Catch ex As Exception

        End Try

        Try
            Me.ExpenseIncomeTableAdapter.Fill(Me.NorthwindDataSet.ExpenseIncome)
        Catch ex As Exception
        End Try
        Try
            GetSerialPortNames()
        Catch ex As Exception
        End Try
        Try
            load_configN()
        Catch ex As Exception
        End Try

        Dim COUNT_A As Integer
        Dim generClassType As Object
        Dim strClassTypeSql As String
        generClassType = My.Settings.ConnectionString.ToString()
        COUNT_A = Len(ConnectionStringFront)
        ' Strips the fixed prefix, leaving only the database path. If the setting is shorter than
        ' the prefix, Remove throws, and nothing here catches it.
        strClassTypeSql = generClassType.Remove(0, COUNT_A)
        Me.DBnameTextBox.Text = strClassTypeSql

        ' When only the prefix path remains, the form shows the default database under the
        ' application folder.
        If ConnectionStringFrontPath = Me.DBnameTextBox.Text Then
            Me.DBnameTextBox.Text = AppPath & "\Data\data.mdb"
        End If
        Me.LabelDBname.Text = "数据库可以放在任何目录，或者任何共享的网络目录。" & vbCr & "例如:" & vbCr & "c:\Rennono\data\1234.mdb" & vbCr & "d:\2007\1234.mdb" & vbCr & AppPath & "\1234.mdb" & vbCr & vbCr & "\\Server\2007\1234.mdb" & vbCr & "\\ServerDBcenter\RENNONO\data\1234.mdb"

        Try
            '我的电脑>> 显示文件 添加删除时 要手工刷新
            Me.ComboBoxDBbakList.Items.Clear()
            Try
                For Each File As String In My.Computer.FileSystem.GetFiles(AppPath & "\Bakup\", FileIO.SearchOption.SearchAllSubDirectories, "*.bak")
                    Dim filename As String = File
                    ' Keeps the path relative to the Bakup folder, so files in subfolders appear
                    ' as "sub\name.bak".
                    Dim myfilename As String = filename.Remove(0, Len(AppPath & "\Bakup\"))
                    Me.ComboBoxDBbakList.Items.Add(myfilename)
                Next
            Catch ex As Exception

            End Try
        Catch ex As Exception
        End Try

    End Sub
#End Region

    Private Sub FormConfig_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub ButtonSetNet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetNet.Click
        If Me.OpenFileDialogNet.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.DBnameTextBox.Text = Me.OpenFileDialogNet.FileName
            ' Rebuilds the full connection string from the same prefix that Load strips off. The
            ' restart makes the new database take effect.
            My.Settings.ConnectionString = ConnectionStringFront & Me.DBnameTextBox.Text
            My.Settings.Save()
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
            MsgBox("重新启动程序")
            Application.Restart()
        End If
    End Sub

    Public Sub GetSerialPortNames()
        ' Get a list of serial port names.
        ListBoxSerialPortNames.Items.Clear()
        ComboBoxCashCom.Items.Clear()
        ' "None" is added first to both lists, so the first entry always means no port.
        ComboBoxCashCom.Items.Add("None")
        ListBoxSerialPortNames.Items.Add("None")
        For Each sp As String In My.Computer.Ports.SerialPortNames

            ListBoxSerialPortNames.Items.Add(sp)
            ComboBoxCashCom.Items.Add(sp)
        Next
    End Sub

End Class
