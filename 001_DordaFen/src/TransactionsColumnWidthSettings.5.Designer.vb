Partial Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

End Class
