Partial Class PurchaseProcessDashboard
    Inherits System.Windows.Forms.Form

End Class
