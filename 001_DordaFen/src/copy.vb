''' <summary>
''' Both handlers, for its own Load event and ShoprintBtn clicks, have empty bodies.
''' </summary>
Public Class copy
    Private Sub copy_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ShoprintBtn_Click(sender As Object, e As EventArgs) Handles ShoprintBtn.Click

    End Sub
End Class
