'Shown by MdiMainFrm_Load (002) as an MDI child when the licence permission is "Free".
Public Class Training
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Records the cursor's offset from the form's top-left corner, e.g. cursor X 500 with Left 300
    ''' gives 200, so MouseMove keeps the form 200 pixels left of the cursor while dragging.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        ' Clearing drag stops MouseMove from moving the form until the next press.
        drag = False
        Me.Refresh()
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub
End Class
