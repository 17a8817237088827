Namespace Global.DordaFen
Partial Class PartyHead
    Inherits System.Windows.Forms.Form

End Class
End Namespace
