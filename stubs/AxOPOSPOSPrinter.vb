' Stand-in for the OPOS POS printer ActiveX control (AxImp wrapper AxOposPOSPrinter_1_9_Lib.AxOPOSPOSPrinter
' of the OPOS 1.9 POSPrinter CCO), which these machines don't have. A plain control: the text it is
' given to print is appended to OPOSPrinter.txt in the program's folder. Results are OPOS_SUCCESS (0).
Imports System.ComponentModel
Imports System.IO

Namespace AxOposPOSPrinter_1_9_Lib

    Public Class _IOPOSPOSPrinterEvents_OutputCompleteEventEvent
        Public outputID As Integer
        Public Sub New(ByVal outputID As Integer)
            Me.outputID = outputID
        End Sub
    End Class

    Public Class AxOPOSPOSPrinter
        Inherits Control
        Implements ISupportInitialize

        Public Event OutputCompleteEvent(ByVal sender As Object, ByVal e As _IOPOSPOSPrinterEvents_OutputCompleteEventEvent)

        Public Property OcxState As AxHost.State
        Public Property DeviceEnabled As Boolean

        Private Shared ReadOnly Property FileName As String
            Get
                Return Path.Combine(Application.StartupPath, "OPOSPrinter.txt")
            End Get
        End Property

        Public Function Open(ByVal DeviceName As String) As Integer
            Return 0
        End Function

        Public Function ClaimDevice(ByVal Timeout As Integer) As Integer
            Return 0
        End Function

        Public Function PrintNormal(ByVal Station As Integer, ByVal Data As String) As Integer
            File.AppendAllText(FileName, Data)
            Return 0
        End Function

        Public Function CutPaper(ByVal Percentage As Integer) As Integer
            File.AppendAllText(FileName, "[CutPaper " & Percentage & "]" & vbCrLf)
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
