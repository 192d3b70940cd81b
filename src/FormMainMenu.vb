' Declares the controls and public state of a Windows Forms main menu window as one part of a
' partial class. Each control field is WithEvents, so methods with a Handles clause for it receive
' its events, and assigning a new object to the field moves those handlers across. The public
' fields after the controls hold values such as customer identifiers, culture, rights and login
' flags, which any code holding the form instance can read or set. Every field starts at its type
' default, so readers must cope with Nothing strings and False flags until something assigns them.
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Management
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMainMenu
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls directly; each stays Nothing
    ''' until an object is assigned, so using one before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents TxtBoxInput As TextBox
    Friend WithEvents ButtonFind As Button
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents LinkLabel1 As LinkLabel
    ''' <summary>
    ''' These four fields are grid columns, and a column only appears once it is added to a
    ''' DataGridView's Columns collection.
    ''' </summary>
    Friend WithEvents Phone_Ordering As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents OrderID As DataGridViewTextBoxColumn
    Friend WithEvents Status As DataGridViewTextBoxColumn
    Friend WithEvents Label1 As Label
    ''' <summary>
    ''' Visual Basic accepts Unicode letters in identifiers, so these menu item names are valid as
    ''' they stand and must be spelled exactly the same in any Handles clause.
    ''' </summary>
    Friend WithEvents 打印设置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 客户信息ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 网络数据库ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents ButtonCloseB2 As Button
    Friend WithEvents 主界面ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 快捷菜单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 挂单列表ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    ''' <summary>
    ''' The tray icon and the context menu are separate objects; the menu only opens from the icon
    ''' once it is assigned to the icon's ContextMenuStrip property.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 日报表ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 登录系统ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 商品列表ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 显示ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents 退出系统ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 背景ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Both timers use the full namespace because the Imports of System.Threading above also bring
    ''' in a Timer type. This Forms timer raises Tick on the UI thread, so its handlers can touch
    ''' controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents 万能查询ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents 采购进货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 采购退货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 调拨单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 零售单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 批发发货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 批发退货单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 损益单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 付款单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 收款单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 账户ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 货品账户ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 应付账户ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 应收账户ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' These four edge panels and the content panel are the pieces a ToolStripContainer lays out,
    ''' letting tool strips dock on any side of a centre area.
    ''' </summary>
    Friend WithEvents BottomToolStripPanel As ToolStripPanel
    Friend WithEvents TopToolStripPanel As ToolStripPanel
    Friend WithEvents RightToolStripPanel As ToolStripPanel
    Friend WithEvents LeftToolStripPanel As ToolStripPanel
    Friend WithEvents ContentPanel As ToolStripContentPanel
    Friend WithEvents FormPurchaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FormPurchasingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents FormProductToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 快捷菜单方位ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 上ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 下ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 左ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 右ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 生产组装单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 街道ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As ToolStripSeparator
    Friend WithEvents 城市名称ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 地区名称ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 供应商ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FacturaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PageSetupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 网络传送ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 进货记录ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator21 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator22 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator23 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As ToolStripSeparator
    Friend WithEvents 折扣促销管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打印条形码ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 往来货款管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents TestToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 制作条形码ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 英文EnglishToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 正體中文CHTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 经销商入口ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 导出账目ToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' These fields have no property wrapper, so any caller can change them with no check.
    ''' INVOICE_PERCENT is a String, so it must be converted before arithmetic, and that conversion
    ''' fails on non-numeric text.
    ''' </summary>
    Public customer_id As String
    Public Ordering_customer_id As String
    Public INVOICE_PERCENT As String
    Public gstrAppCulture As String
    ''' <summary>
    ''' These Boolean flags are False from construction, so anything gated on them stays off until a
    ''' caller sets them.
    ''' </summary>
    Public SysRight As Boolean
    Public Login As Boolean
    Public DelDB As Boolean
    Public Employe As String

    ''' <summary>
    ''' Dim at class level makes Title Private to this class, unlike the Public fields above it.
    ''' </summary>
    Dim Title As String

End Class
