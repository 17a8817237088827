''' <summary>
''' Edits a long text of the open voucher (MainTransaction2). The caller puts "Narration" or
''' "Line Description" into MoveLbl and the current text into TextBox1; OK writes it back to the
''' narration box or to the description cell (56) of the current line.
''' </summary>
Public Class DescriptionsFrm

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub OkBtn_Click(sender As Object, e As EventArgs) Handles OkBtn.Click
        If MoveLbl.Text.Trim = "Narration" Then
            MainTransaction2.NarrationTxt.Text = TextBox1.Text
        ElseIf MoveLbl.Text.Trim = "Line Description" AndAlso MainTransaction2.TransactionsTBLDataGridView.CurrentRow IsNot Nothing Then
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(56).Value = TextBox1.Text
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Esc closes without writing back; Enter makes new lines in the box.
    ''' </summary>
    Private Sub DescriptionsFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
