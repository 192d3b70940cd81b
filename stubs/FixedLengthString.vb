' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString (the VB6 compatibility
' library, not to be had under Mono): a string of fixed length; a shorter value is padded with
' spaces, a longer one is cut.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class FixedLengthString
        Private ReadOnly maxChars As Integer
        Private text As String

        Public Sub New(ByVal MaxChars As Integer)
            Me.New(MaxChars, "")
        End Sub

        Public Sub New(ByVal MaxChars As Integer, ByVal initialValue As String)
            Me.maxChars = MaxChars
            Value = initialValue
        End Sub

        Public Property Value As String
            Get
                Return text
            End Get
            Set(ByVal value As String)
                text = Left(value & Space(maxChars), maxChars)
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return text
        End Function
    End Class

End Namespace
