Public Class EncryptFrm
    Private encyptfc As Integer = 3
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox2.Clear()
        Dim strInput As String = TextBox1.Text
        For Each chrInput As String In strInput
            TextBox2.Text += Chr(Asc(chrInput) + encyptfc)
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox4.Clear()
        Dim strInput As String = TextBox3.Text
        For Each chrInput As String In strInput
            TextBox4.Text += Chr(Asc(chrInput) - encyptfc)
        Next
    End Sub
End Class
