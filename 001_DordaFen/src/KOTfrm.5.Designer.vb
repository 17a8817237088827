Partial Class KOTfrm
    Inherits System.Windows.Forms.Form

End Class
