Partial Class VoucherDefault
    Inherits System.Windows.Forms.Form

End Class
