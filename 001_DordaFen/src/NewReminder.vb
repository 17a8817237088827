' Saves a new reminder row to the Reminder table, taking the date and note from this form's
' controls and the user and branch from labels on MdiMainFrm. A label works as a drag handle:
' mouse-down stores the cursor's offset from the form's corner, mouse-move applies it while the
' drag flag is set, and mouse-up clears it. Closing the form, by the close button or after saving,
' turns Timer1 on the Reminders form back on.
Imports System.Data.SqlClient
Public Class NewReminder
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Keeps the grab offset fixed: a cursor at X 500 with Left 300 gives an offset of 200, so
    ''' moving the cursor to 520 sets Left to 320.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Offset between the cursor and the form's top-left corner in screen coordinates, used by
        ' the following moves.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub NewReminder_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        Dim con1 As SqlConnection
        Dim cmd As SqlCommand

        con1 = New SqlConnection(MdiMainFrm.DTConText.Text & ";" & "Persist Security Info=True")
        cmd = New SqlCommand("insert into Reminder
(RemDate,
RemStatus,
RemNote,
ReminderBranch,
RemUser,
RemBranch,
RemDescription,
RemVoucher,
RemVoucherNumber,
RemParty)



values(



@RRemDate,
@RRemStatus,
@RRemNote,
@RReminderBranch,
@RRemUser,
@RRemBranch,
@RRemDescription,
@RRemVoucher,
@RRemVoucherNumber,
@RRemParty)", con1)

        With cmd
            ' Status starts as Pending, the note column holds the description box text, both
            ' branch columns get the same label, and the last four columns are stored as empty
            ' strings.
            .Parameters.Add("@RRemDate", SqlDbType.Date).Value = Remdate.Value
            .Parameters.Add("@RRemStatus", SqlDbType.VarChar).Value = "Pending"
            .Parameters.Add("@RRemNote", SqlDbType.VarChar).Value = RemDescription.Text
            .Parameters.Add("@RReminderBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            .Parameters.Add("@RRemUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
            .Parameters.Add("@RRemBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            .Parameters.Add("@RRemDescription", SqlDbType.VarChar).Value = ""
            .Parameters.Add("@RRemVoucher", SqlDbType.VarChar).Value = ""
            .Parameters.Add("@RRemVoucherNumber", SqlDbType.VarChar).Value = ""
            .Parameters.Add("@RRemParty", SqlDbType.VarChar).Value = ""

        End With

        If con1.State = ConnectionState.Open Then
            con1.Close()
        End If
        Try
            con1.Open()
            ' Exactly one inserted row counts as success; any other count shows a message, but the
            ' form still closes. If opening or executing throws, Finally closes and disposes, and
            ' the exception leaves before Me.Close runs.
            If cmd.ExecuteNonQuery = 1 Then
            Else
                MsgBox("Error")
            End If
        Finally
            con1.Close()
            cmd.Dispose()
        End Try
        Me.Close()
    End Sub

    Private Sub NewReminder_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub NewReminder_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        Reminders.Timer1.Enabled = True

    End Sub
End Class
