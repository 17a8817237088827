' Lets the user move the form by dragging MoveLbl: mouse-down stores the cursor's offset from the
' form's corner, mouse-move keeps that offset while drag is set, and mouse-up clears drag.
Partial Public Class EditItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' With Left 100 and the cursor at X 130, mousex is 30, so a later cursor X of 200 puts
        ' Left at 170.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

End Class
