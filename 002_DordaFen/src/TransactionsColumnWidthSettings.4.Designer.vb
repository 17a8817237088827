Namespace Global.DordaFen
Partial Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

End Class
End Namespace
