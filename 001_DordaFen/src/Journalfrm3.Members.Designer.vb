' The project (WIP) reference that SelectWIP writes while this voucher is open. No save SQL of
' this form reads it, so it is a hidden holder of the value.
Partial Class Journalfrm3
    Friend WithEvents ProjectRefLbl As New System.Windows.Forms.Label With {.Name = "ProjectRefLbl", .Visible = False}
End Class
