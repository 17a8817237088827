' Dialog that changes one field of a ProjectHead row: finished percentage, status or estimated
' amount. The mode is chosen only by the exact text of MoveLbl. Load fills the connection string,
' test-opens it and shows either the NewValue text box or the status combo. UpdateBtn runs a
' parameterised UPDATE keyed by project number and branch, copies the new value onto
' ProjectDashboard and closes. Dragging MoveLbl moves the window.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Public Class ProjectUpdate
    ''' <summary>
    ''' Shared by Load, which sets its connection string, and UpdateBtn, which reopens and closes it
    ''' around each update.
    ''' </summary>
    Dim con As New SqlConnection
    ''' <summary>
    ''' Replaced by CreateCommand on every update, so parameters from an earlier run never pile up.
    ''' </summary>
    Dim cmd As New SqlCommand
    Dim i As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        ' drag is true only between MouseDown and MouseUp. Example: Left 100 and cursor X 130 at
        ' mouse-down give mousex 30; moving the cursor to X 200 sets Left to 170, keeping the grab
        ' point under the cursor.
        If (drag) Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once it has been moved.
        Me.Refresh()
    End Sub

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub ProjectUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is read from the text of Form1.DTConText with Persist Security
        ' Info appended.
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        ' Opening and closing at once checks the connection at load; a failure throws here because
        ' the method has no handler.
        con.Open()
        con.Close()
        ' Exact string matches; any other text leaves both controls as the designer set them.
        If MoveLbl.Text = "Update Finished Percentage" Then
            NewValue.Visible = True
            ProjectStatusComboBox.Visible = False
        End If
        If MoveLbl.Text = "Update Status" Then
            NewValue.Visible = False
            ProjectStatusComboBox.Visible = True
        End If
        If MoveLbl.Text = "Update Estimate Amount" Then
            NewValue.Visible = True
            ProjectStatusComboBox.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on every activation, so RectangleShape2 always covers the whole form from its top-left
    ''' corner.
    ''' </summary>
    Private Sub ProjectUpdate_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub updtittle_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Three separate mode blocks. An empty input matches the empty branch, and the form stays open
    ''' with nothing saved.
    ''' </summary>
    Private Sub UpdateBtn_Click(sender As Object, e As EventArgs) Handles UpdateBtn.Click
        If MoveLbl.Text = "Update Finished Percentage" Then
            If NewValue.Text = "" Then
          
            Else
                Me.Cursor = Cursors.WaitCursor
                ' Closing first keeps Open from throwing on a connection that is already open.
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                ' The row is chosen by project number plus the branch shown in MdiMainFrm. The
                ' affected-row count is ignored, so a match on zero rows passes silently.
                cmd.CommandText = "Update ProjectHead SET FinishedPer = @NewValue where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
                cmd.Parameters.AddWithValue("@NewValue", NewValue.Text)
                cmd.Parameters.AddWithValue("@ProjVcNo", ProjectNo.Text)
                cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                ' The dashboard shows the typed value rather than a value read back from the
                ' database.
                ProjectDashboard.FinishedPerLabel1.Text = NewValue.Text
                Me.Close()
                Me.Cursor = Cursors.Default
            End If
        End If
        If MoveLbl.Text = "Update Status" Then
            If ProjectStatusComboBox.Text = "" Then
              
            Else
                Me.Cursor = Cursors.WaitCursor
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update ProjectHead SET ProjectStatus = @NewValue where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
                cmd.Parameters.AddWithValue("@NewValue", ProjectStatusComboBox.Text)
                cmd.Parameters.AddWithValue("@ProjVcNo", ProjectNo.Text)
                cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                ProjectDashboard.ProjectStatusLabel1.Text = ProjectStatusComboBox.Text
                ' Column 4 of the dashboard's current grid row is kept in step. This needs a
                ' selected row, because CurrentRow is Nothing without one.
                ProjectDashboard.ProjectHeadDataGridView.CurrentRow.Cells(4).Value = ProjectStatusComboBox.Text
                Me.Close()
                Me.Cursor = Cursors.Default
            End If
        End If
        If MoveLbl.Text = "Update Estimate Amount" Then
            If NewValue.Text = "" Then
       
            Else
                Me.Cursor = Cursors.WaitCursor
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update ProjectHead SET ProjectEstimatedAmount = @NewValue where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
                cmd.Parameters.AddWithValue("@NewValue", NewValue.Text)
                cmd.Parameters.AddWithValue("@ProjVcNo", ProjectNo.Text)
                cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                ProjectDashboard.ProjectEstimatedAmountLabel1.Text = NewValue.Text
                Me.Close()
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes without saving.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
