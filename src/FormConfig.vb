' Defines the designer half of a configuration form: it releases the form's component container on
' disposal, declares the controls for the settings, and holds the default printer names,
' data-source connection strings and line-break fields. The constructor runs InitializeComponent,
' which builds the controls that the WithEvents fields refer to.
Imports System.Drawing.Printing
Imports DatagridViewAlexChow.DataGridViewDemo
Imports System.Management
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports Microsoft.Win32.RegistryKey
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose (disposing is True), never from
        ' the finalizer path. A form whose designer created no components leaves the field
        ' Nothing, so the check skips it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs in every case, after the container, so the form's own
        ' handles are released whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Each field is Nothing until
    ''' InitializeComponent assigns it, so nothing may touch them before the constructor's call
    ''' returns.
    ''' </summary>
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxQuantity As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxProductID As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxProductName As System.Windows.Forms.CheckBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' NumericUpDown restricts input to numbers within the control's Minimum and Maximum, so values
    ''' read from it need no text parsing.
    ''' </summary>
    Friend WithEvents TextBoxINVOICE_PERCENTN As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPrnOneLineWordsN As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPrnA4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFacturaNoStock As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoShowPay As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxStockEdit As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDtoOneTicket As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoFillCash As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCtotal As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownEndTicket As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Despite the ListBox prefix, this field is typed as a ComboBox.
    ''' </summary>
    Friend WithEvents ListBoxSerialPortNames As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTestDisp As System.Windows.Forms.TextBox
    Friend WithEvents ButtonTestDisp As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownSerialPortNames As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxTodo100 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonTestCashCom As System.Windows.Forms.Button
    Friend WithEvents ComboBoxCashCom As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMutilPay As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonLoadAll As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLoadtop100 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBoxOrderNo As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button

    ''' <summary>
    ''' Both printer-name fields start with the same default string until something assigns them.
    ''' </summary>
    Dim PrinterName As String = "SRP-350"
    Dim PrinterCookName As String = "SRP-350"
    Dim woshitianshi As Boolean = False
    ' 导入方法

    Private Declare Ansi Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Long, ByVal lpMaximumComponentLength As Integer, ByVal lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer
    ''' <summary>
    ''' Jet substitutes the |DataDirectory| token at run time with the application domain's
    ''' DataDirectory value. ConnectionStringFront plus ConnectionStringFrontPath joins back to
    ''' exactly this full string.
    ''' </summary>
    Dim ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Data\data.mdb"
    Dim ConnectionStringFront As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
    Dim ConnectionStringFrontPath As String = "|DataDirectory|\Data\data.mdb"
    ''' <summary>
    ''' Evaluated during field initialization, when each instance is constructed, so it already
    ''' holds the startup folder before InitializeComponent runs.
    ''' </summary>
    Dim AppPath As String = Application.StartupPath

    ''' <summary>
    ''' Uses the SQL Server OLE DB provider with Integrated Security=SSPI, so it signs in with the
    ''' current Windows account rather than a user name and password.
    ''' </summary>
    Dim ConnectionStringSQL As String = "Provider=SQLOLEDB;Data Source=dbserver.example;Integrated Security=SSPI;Initial Catalog=Date"

    ''' <summary>
    ''' Both fields hold vbCrLf, a carriage return followed by a line feed.
    ''' </summary>
    Dim ENTERWW As String = vbCrLf
    Dim CRLF As String = vbCrLf

    ''' <summary>
    ''' InitializeComponent must be the first call, since it creates every control field declared
    ''' above.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
