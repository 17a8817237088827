' Lets the user move the form by dragging MoveLbl, and closes it from Button4. MouseDown sets the
' shared drag flag and records the cursor's offset into mousex and mousey, MouseMove follows the
' cursor while drag is set, and MouseUp clears the flag.
Namespace Global.DordaFen
Partial Public Class EditBranch
    Inherits System.Windows.Forms.Form

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            ' Subtracting the stored offset keeps the grab point under the cursor, so the form
            ' does not jump.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub


    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Screen coordinates are used. For example, a cursor at X 500 over Left 420 gives mousex
        ' 80, so a later cursor X of 600 sets Left to 520.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub


    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

End Class
End Namespace
