Partial Class ProfitBillWiseTransactionReport
    Inherits System.Windows.Forms.Form

End Class
