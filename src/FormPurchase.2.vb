Partial Public Class FormPurchase
    Inherits System.Windows.Forms.Form

End Class
