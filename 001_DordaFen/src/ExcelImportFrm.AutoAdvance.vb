' Steps through records automatically: each timer tick does what the Next button does, and the
' timer stops once the index nears the total, while choosing Auto in ComboBox1 enables Button3.
Imports System.Data.OleDb
Partial Public Class ExcelImportFrm
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        NextBtn_Click(sender, e)
        Dim TxtBox1 As Integer = CInt(Val(Index.Text) + 1)
        ' Index is read after NextBtn_Click runs, so Index 4 with TotCount 5 gives 5 = 5 and the
        ' timer stops.
        If Val(TotCount.Text) = TxtBox1 Then
            Timer1.Enabled = False
        End If

    End Sub

    Private Sub Index_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Only the exact text Auto enables Button3, and any other choice disables it.
        If ComboBox1.Text = "Auto" Then
            Button3.Enabled = True
        Else
            Button3.Enabled = False
        End If
    End Sub
End Class
