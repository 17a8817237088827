Partial Class BarcodeFrm4
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
End Class
