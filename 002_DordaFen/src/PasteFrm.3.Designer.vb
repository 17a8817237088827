Namespace Global.DordaFen
    Partial Class PasteFrm
        Inherits System.Windows.Forms.Form

    End Class
End Namespace
