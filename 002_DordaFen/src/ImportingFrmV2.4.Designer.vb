Namespace Global.DordaFen
Partial Class ImportingFrmV2
    Inherits System.Windows.Forms.Form

End Class
End Namespace
