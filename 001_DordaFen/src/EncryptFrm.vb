''' <summary>
''' Shifts each UTF-16 character of TextBox1 forward by a fixed amount into TextBox2, and shifts
''' TextBox3 back by the same amount into TextBox4, wrapping within 0 to 65535.
''' </summary>
Public Class EncryptFrm
    ''' <summary>
    ''' Both handlers use this shift, so decryption only restores the text if the value is the same
    ''' for both.
    ''' </summary>
    Private encyptfc As Integer = 3
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox2.Clear()
        Dim strInput As String = TextBox1.Text
        For Each chrInput As String In strInput
            ' For example, 'A' (65) becomes 'D' (68), and 65534 wraps to 1.
            TextBox2.Text += ChrW((AscW(chrInput) + encyptfc) Mod 65536)
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox4.Clear()
        Dim strInput As String = TextBox3.Text
        For Each chrInput As String In strInput
            ' Adding 65536 before Mod keeps the result non-negative, so 1 becomes 65534.
            TextBox4.Text += ChrW((AscW(chrInput) - encyptfc + 65536) Mod 65536)
        Next
    End Sub
End Class
