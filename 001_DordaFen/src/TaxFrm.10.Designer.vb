Partial Class TaxFrm
    Inherits System.Windows.Forms.Form

End Class
