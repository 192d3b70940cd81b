''' <summary>
''' No behaviour of its own; the designer part only sets size and title.
''' </summary>
Public Class FormPageSetup

End Class
