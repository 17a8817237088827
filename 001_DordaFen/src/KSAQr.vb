''' <summary>
''' Writes the seller name and seller VAT number out as runs of their character codes when Button1
''' is clicked. Each field has its own Try block, so a failure on the name still lets the VAT number
''' run.
''' </summary>
Public Class KSAQr

    Private Sub KSAQr_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim Sept As String = Nothing
            Dim Stateofgamechar() As Char = SellerNameTXT.Text.ToCharArray
            Dim Stateofgamechar1 As Char() = Stateofgamechar
            ' An empty box makes index 0 fail; the Catch shows the message and leaves the output
            ' box unchanged.
            Dim c As Integer = AscW(Stateofgamechar1(0))
            SellerNameHex.Text = c
            Dim max As Integer = Stateofgamechar.Count - 1
            For i As Integer = 1 To max
                Dim c1 As Integer = AscW(Stateofgamechar1(i))
                ' Sept is Nothing, so the decimal codes join with no separator: "AB" gives "6566".
                SellerNameHex.Text = SellerNameHex.Text & Sept & c1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' Same conversion for the VAT number.
        Try
            Dim Sept As String = Nothing
            Dim Stateofgamechar() As Char = SellerVATNoTxt.Text.ToCharArray
            Dim Stateofgamechar1 As Char() = Stateofgamechar
            Dim c As Integer = AscW(Stateofgamechar1(0))
            SellerNameVATNoHex.Text = c
            Dim max As Integer = Stateofgamechar.Count - 1
            For i As Integer = 1 To max
                Dim c1 As Integer = AscW(Stateofgamechar1(i))
                SellerNameVATNoHex.Text = SellerNameVATNoHex.Text & Sept & c1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
