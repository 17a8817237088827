Partial Class RecPayPartyFrm

    'Title-bar drag state used by TittleHead_MouseDown/Move/Up.
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

End Class
