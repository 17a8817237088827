'Switch user: opened by MdiMainFrm (Switch User) and MainTransaction2 (Logout) after the logout
'row is written. The main window stays open; the user, password and role labels it reads
'are replaced by the new user's, and a new "Login" activity row is written.
Public Class ReLoginFrm
    ''' <summary>
    ''' MouseDown, MouseMove and MouseUp share these fields so the window can be dragged by MoveLbl.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Keeping the cursor's offset from the form's corner stops the form from jumping. For
        ' example, cursor X 300 with Left 250 stores 50, so moving the cursor to 400 sets Left to
        ' 350.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub ReLoginFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox2.Text = ""
    End Sub

    Private Sub LoginBTN_Click(sender As Object, e As EventArgs) Handles LoginBTN.Click
        Dim usertbl As New DataTable()
        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            Using cmd As New SqlClient.SqlCommand("SELECT UserName, Password, UserRoll, AllowedPC, UserGroup FROM UserAcc2 WHERE UserName = @UserName", con)
                cmd.Parameters.AddWithValue("@UserName", TextBox1.Text)
                Dim adp As New SqlClient.SqlDataAdapter(cmd)
                adp.Fill(usertbl)
            End Using
        End Using

        ' A missing user and a wrong password give the same message. The password is compared as
        ' exact, case-sensitive text.
        If usertbl.Rows.Count = 0 OrElse usertbl.Rows(0)("Password").ToString <> TextBox2.Text Then
            MsgBox("Username Or Password Incorrect")
        ElseIf usertbl.Rows(0)("AllowedPC").ToString <> "Allow to login any computer" And usertbl.Rows(0)("AllowedPC").ToString <> My.Computer.Name Then
            MsgBox("User permission denied to loging this computer")
        Else
            MdiMainFrm.UserLBL.Text = TextBox1.Text
            ' Appending "" turns a null group into an empty string, so a missing group falls back
            ' to the user name.
            MdiMainFrm.UsergroupLBL.Text = If(usertbl.Rows(0)("UserGroup") & "" = "", TextBox1.Text, usertbl.Rows(0)("UserGroup"))
            MdiMainFrm.PassLBL.Text = TextBox2.Text
            MdiMainFrm.UserRollLbl.Text = usertbl.Rows(0)("UserRoll").ToString
            ' The labels are set first, so they already hold the new user when the timer ticks.
            MdiMainFrm.LoginAcivitySaveTimer.Enabled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        End
    End Sub
End Class
