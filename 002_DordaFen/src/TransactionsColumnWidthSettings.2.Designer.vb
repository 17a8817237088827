Namespace Global.DordaFen
Partial Public Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

End Class
End Namespace
