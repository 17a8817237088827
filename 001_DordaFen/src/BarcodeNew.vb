''' <summary>
''' Handles its base Load event and Button1 clicks with empty handlers that take no action.
''' </summary>
Public Class BarcodeNew

    Private Sub BarcodeNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub
End Class
