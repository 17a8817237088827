Partial Public Class CounterClossingFrm

    ' Prefix of the daily summary template file names: none, as the other template paths use.
    Dim keycode2 As String = ""
End Class
