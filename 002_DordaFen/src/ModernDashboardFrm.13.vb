Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form

End Class
End Namespace
