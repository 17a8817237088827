' Lets the user drag a borderless reminder window, then writes the edited date, note, status and
' description back to one Reminder row. The row is matched on the ID box and the main MDI form's
' branch label. Each column is saved by its own UPDATE over a shared connection that is opened and
' closed again for every statement. Closing the window, by saving or cancelling, re-enables the
' timer on the Reminders form.
Imports System.Data.SqlClient
Public Class UpdateReminder
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' Set while the mouse is held on the move label; the two offsets record where the cursor
    ''' grabbed the form, so the window keeps that offset while following the cursor.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        ' Example: with Left at 100 and the press at screen X 130, mousex is 30, so moving the
        ' cursor to X 200 puts Left at 170.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If


    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub UpdateReminder_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub UpdateReminder_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Sizes the rectangle shape to the whole form at its top-left corner each time the form is
        ' activated, so it frames the window.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub


    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        Try
        ' Each of the four updates sets the connection string from the text box on Form1 at click
        ' time and closes any open connection before opening.
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update Reminder SET RemDate = @RemDate where RemID = @RemID and ReminderBranch = @Branch"
        ' The date is sent as a month/day/year string, not as a date value.
        cmd.Parameters.AddWithValue("@RemDate", Remdate.Value.ToString("MM/dd/yyyy"))
        cmd.Parameters.AddWithValue("@RemID", IDTxt.Text)
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        ' No transaction wraps the four statements, so if a later one throws, the earlier ones
        ' stay saved; the exception propagates after Finally closes the connection, and the form
        ' stays open.
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update Reminder SET RemNote = @RemNote where RemID = @RemID and ReminderBranch = @Branch"
        cmd.Parameters.AddWithValue("@RemNote", RemDescription.Text)
        cmd.Parameters.AddWithValue("@RemID", IDTxt.Text)
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update Reminder SET RemStatus = @RemStatus where RemID = @RemID and ReminderBranch = @Branch"
        cmd.Parameters.AddWithValue("@RemStatus", StatusCmb.Text)
        cmd.Parameters.AddWithValue("@RemID", IDTxt.Text)
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update Reminder SET RemDescription = @RemDescription where RemID = @RemID and ReminderBranch = @Branch"
        cmd.Parameters.AddWithValue("@RemDescription", NotesTxt.Text)
        cmd.Parameters.AddWithValue("@RemID", IDTxt.Text)
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        con.Close()
        ' Reached only after all four updates succeed.
        Me.Close()
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub UpdateReminder_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Runs on every close, whether from saving or from the close button.
        Reminders.Timer1.Enabled = True
    End Sub
End Class
