Partial Class UserAccount2
    Inherits System.Windows.Forms.Form

End Class
