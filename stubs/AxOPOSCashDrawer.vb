' Stand-in for the OPOS cash drawer ActiveX control (AxImp wrapper AxOposCashDrawer_1_9_Lib.AxOPOSCashDrawer
' of the OPOS 1.9 CashDrawer CCO), which these machines don't have. A plain control: OpenDrawer sets
' DrawerOpened and appends a line to OPOSDrawer.txt in the program's folder. Results are OPOS_SUCCESS (0).
Imports System.ComponentModel
Imports System.IO

Namespace AxOposCashDrawer_1_9_Lib

    Public Class AxOPOSCashDrawer
        Inherits Control
        Implements ISupportInitialize

        Private opened As Boolean

        Public Property OcxState As AxHost.State
        Public Property DeviceEnabled As Boolean

        Public ReadOnly Property DrawerOpened As Boolean
            Get
                Return opened
            End Get
        End Property

        Private Shared ReadOnly Property FileName As String
            Get
                Return Path.Combine(Application.StartupPath, "OPOSDrawer.txt")
            End Get
        End Property

        Public Function Open(ByVal DeviceName As String) As Integer
            Return 0
        End Function

        Public Function ClaimDevice(ByVal Timeout As Integer) As Integer
            Return 0
        End Function

        Public Function OpenDrawer() As Integer
            opened = True
            File.AppendAllText(FileName, "OpenDrawer " & Now.ToString("yyyy-MM-dd HH:mm:ss") & vbCrLf)
            Return 0
        End Function

        Public Function ReleaseDevice() As Integer
            Return 0
        End Function

        Public Function Close() As Integer
            Return 0
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
