' Edits a project's notes. The user drags the window by MoveLbl, edits ProjectDescripTxt and saves
' it into ProjectHead.ProjectDetails for the row matched by ProjectNo and the current branch. The
' connection opens on Load and closes on FormClosed, while the update reopens it inside
' Try/Finally. After a save the form closes and ProjectDashboard's timer is re-enabled.
Imports System.Data.SqlClient

Public Class ProjectNotes
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Private i As Integer
    ''' <summary>
    ''' drag is set while the mouse button is held on MoveLbl. mousex and mousey hold the cursor's
    ''' offset from the form's top-left corner, captured at MouseDown.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Keeps the grab offset constant. With Left 100 and cursor X 130 at MouseDown, mousex
            ' is 30, so a cursor at X 200 places Left at 170.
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
        ' Repaints once dragging ends.
        Me.Refresh()
    End Sub

    Private Sub ProjectNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reuses the connection string held on Form1 and adds Persist Security Info.
        con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
    End Sub

    Private Sub ProjectNotes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        con.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub UpdateBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateBtn.Click

        ' An empty notes box does nothing: no update runs and the form stays open.
        If ProjectDescripTxt.Text <> "" Then
            Me.Cursor = Cursors.WaitCursor
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            Try
                con.Open()

                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                ' Both ProjVcNo and branch must match, so the same project number in another
                ' branch is left untouched.
                cmd.CommandText = "Update ProjectHead SET ProjectDetails = @ProjectDetails where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
                cmd.Parameters.AddWithValue("@ProjectDetails", ProjectDescripTxt.Text)
                cmd.Parameters.AddWithValue("@ProjVcNo", ProjectNo.Text)
                cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
                Me.Cursor = Cursors.Default
            End Try

            Me.Close()
            ' Restarts the dashboard timer after this form closes.
            ProjectDashboard.Timer1.Enabled = True
            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub ProjectNotes_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        ' Stretches RectangleShape2 to the form's full size on every activation.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

End Class
