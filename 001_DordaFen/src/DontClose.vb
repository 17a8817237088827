''' <summary>
''' Shown by UpdateDB when its close button is pressed while the database update is still running.
''' </summary>
Public Class DontClose

    ''' <summary>
    ''' Moves the window while MoveLbl is dragged, and either Button4 or OkBtn closes it.
    ''' </summary>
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
        ' MouseDown keeps the cursor's offset from the window corner, so MouseMove keeps that
        ' point under the cursor: cursor X 500 with Left 300 gives 200, and moving to 650 sets
        ' Left 450.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click, OkBtn.Click
        Me.Close()
    End Sub
End Class
