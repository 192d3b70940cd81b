Partial Public Class FormMainMenu
    Inherits System.Windows.Forms.Form

End Class
