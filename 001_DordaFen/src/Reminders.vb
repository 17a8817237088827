' Lists a branch's reminders from the Reminder table in a bound grid and shows how many there are
' by status and by date window. Each filter button points the typed table adapter at the
' connection string in Form1.DTConText. It then refills DordaFenDBDataSet.Reminder for the branch
' in MdiMainFrm.branchlbl, sorts the grid by its first column and names the view in SelectionLbl.
' After load, a timer tick reads the user's Reminder permission and either closes the form or runs
' the count routine and stops itself. The refresh button re-enables the timer to repeat both
' steps, and entering a grid cell looks up the reminder's party in LedgerHeadTbl.
Imports System.Data.SqlClient
Public Class Reminders
    ''' <summary>
    ''' This connection and command are shared by every count block in CndBtn_Click, which resets
    ''' the connection string and replaces the command each time.
    ''' </summary>
    Dim cndcon As New SqlClient.SqlConnection
    Dim cndcmd As New SqlClient.SqlCommand

    ''' <summary>
    ''' While dragging, the form is placed so the point grabbed on MoveLbl stays under the cursor:
    ''' with a grab offset of (40,10) and the cursor at screen (500,300), Left becomes 460 and Top
    ''' becomes 290.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub
    ''' <summary>
    ''' MouseDown sets drag and MouseUp clears it; mousex and mousey hold the cursor's offset from
    ''' the form's top-left corner in screen coordinates, taken at the moment of the press.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once the drag ends.
        Me.Refresh()
    End Sub
    Private Sub Reminders_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This sets the Upcoming window to ten days after StartDate, so a StartDate on day 5 gives
        ' an EndDate on day 15, and the upcoming count and filter use that range unless the user
        ' changes it.
        EndDate.Value = StartDate.Value.AddDays(+10)
        ' The permission check and counts run on the first timer tick, not here in Load.
        Timer1.Enabled = True
    End Sub
    Private Sub Reminders_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' This stretches RectangleShape2 over the whole form from its origin; because it runs on
        ' every activation, it follows the form's current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ReminderBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles ReminderBindingNavigatorSaveItem.Click
        ' Validate commits pending control edits, and EndEdit pushes the row being edited into the
        ' table; both must come before UpdateAll, which writes the dataset's changes back, or that
        ' row's edits would not be saved.
        Me.Validate()
        Me.ReminderBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub NewBtn_Click(sender As System.Object, e As System.EventArgs) Handles NewBtn.Click
        ' This opens the NewReminder default instance as an MDI child of MdiMainFrm.
        NewReminder.MdiParent = MdiMainFrm
        NewReminder.Show()
    End Sub

    ''' <summary>
    ''' These toolstrip filters pass raw text from their boxes; any conversion or query error
    ''' appears in a message box instead of propagating.
    ''' </summary>
    Private Sub FillByDateRageReminderBranchRemStatusToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillByDateRageReminderBranchRemStatusToolStripButton.Click
        Try
            Me.ReminderTableAdapter.FillByDateRageReminderBranchRemStatus(Me.DordaFenDBDataSet.Reminder, RemDateToolStripTextBox.Text, ReminderBranchToolStripTextBox.Text, RemStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Upcoming10DaysBTN_Click(sender As Object, e As System.EventArgs) Handles Upcoming10DaysBTN.Click
        ' The connection string is reassigned before every fill, so the adapter always uses the
        ' value currently in Form1.DTConText.
        Me.ReminderTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads only Pending reminders for the current branch, with both bounds taken from the two
        ' date pickers.
        Me.ReminderTableAdapter.FillBy2DateRangeReminderBranchRemStatus(Me.DordaFenDBDataSet.Reminder, StartDate.Value,
                                                        EndDate.Value, MdiMainFrm.branchlbl.Text, "Pending")
        ' This sorts by column 0, the column EditBtn reads as the reminder date.
        ReminderDataGridView.Sort(ReminderDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        SelectionLbl.Text = "Upcoming 10 Days"
    End Sub

    Private Sub FillBy2DateRangeReminderBranchRemStatusToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillBy2DateRangeReminderBranchRemStatusToolStripButton.Click

        Try
            Me.ReminderTableAdapter.FillBy2DateRangeReminderBranchRemStatus(Me.DordaFenDBDataSet.Reminder, RemDateToolStripTextBox1.Text, RemDate2ToolStripTextBox.Text, ReminderBranchToolStripTextBox1.Text, RemStatusToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Runs five COUNT queries for the current branch, writes each result into a label, and also
    ''' loads today's pending reminders into the grid; allcount is derived at the end from three of
    ''' the labels.
    ''' </summary>
    Private Sub CndBtn_Click(sender As System.Object, e As System.EventArgs) Handles CndBtn.Click


        'Coundown Today
        cndcon.ConnectionString = Form1.DTConText.Text
        ' Closing first means Open is never called on a connection that is already open, which
        ' would throw.
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        ' Each block creates a fresh command from CreateCommand, so the parameters added here do
        ' not collide with the ones from the previous block.
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' For the Today count, both bounds are StartDate's date part.
        cndcmd.CommandText = "SELECT COUNT(RemID) FROM Reminder WHERE RemStatus = 'Pending' and ReminderBranch = @Branch and RemDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@EndDate", StartDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim dr As SqlDataReader
        dr = cndcmd.ExecuteReader()
        Dim x As String
        ' COUNT returns a single row; its one value becomes the label text.
        If dr.Read Then
            x = dr.Item(0).ToString
            todaycount.Text = x
        End If
        cndcon.Close()
        Me.ReminderTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' After the counts, the grid is refilled with pending reminders whose range starts and
        ' ends at StartDate.
        Me.ReminderTableAdapter.FillBy2DateRangeReminderBranchRemStatus(Me.DordaFenDBDataSet.Reminder, StartDate.Value,
                                                        StartDate.Value, MdiMainFrm.branchlbl.Text, "Pending")
        SelectionLbl.Text = "Today"
        ReminderDataGridView.Sort(ReminderDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        'Coundown Upcoming
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "SELECT COUNT(RemID) FROM Reminder WHERE RemStatus = 'Pending' and ReminderBranch = @Branch and RemDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        ' The Upcoming count spans StartDate to EndDate, by default the ten-day window set in
        ' Load.
        cndcmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim dr1 As SqlDataReader
        dr1 = cndcmd.ExecuteReader()
        Dim y As String
        If dr1.Read Then
            y = dr1.Item(0).ToString
            UpcomingCount.Text = y
        End If
        cndcon.Close()


        'Coundown Pending
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' The Pending count has no date filter, so it covers every pending reminder of the branch.
        cndcmd.CommandText = "SELECT COUNT(RemID) FROM Reminder WHERE RemStatus = 'Pending' and ReminderBranch = @Branch"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim dr2 As SqlDataReader
        dr2 = cndcmd.ExecuteReader()
        Dim z As String
        If dr2.Read Then
            z = dr2.Item(0).ToString
            PendingCound.Text = z
        End If
        cndcon.Close()


        'Coundown On Hold
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' The On Hold and Finished counts also ignore dates and differ only in the status literal.
        cndcmd.CommandText = "SELECT COUNT(RemID) FROM Reminder WHERE RemStatus = 'On Hold' and ReminderBranch = @Branch"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim dr3 As SqlDataReader
        dr3 = cndcmd.ExecuteReader()
        Dim w As String
        If dr3.Read Then
            w = dr3.Item(0).ToString
            HoldCound.Text = w
        End If
        cndcon.Close()

        'Coundown Finished
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "SELECT COUNT(RemID) FROM Reminder WHERE RemStatus = 'Finished' and ReminderBranch = @Branch"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim dr4 As SqlDataReader
        dr4 = cndcmd.ExecuteReader()
        Dim v As String
        If dr4.Read Then
            v = dr4.Item(0).ToString
            CompletedCound.Text = v
        End If
        cndcon.Close()

        ' Val reads the leading number of each label, so 4 pending, 2 on hold and 7 finished give
        ' 13. The Today and Upcoming counts are left out because both are already restricted to
        ' Pending rows.
        allcount.Text = Val(PendingCound.Text) + Val(HoldCound.Text) + Val(CompletedCound.Text)
    End Sub


    ''' <summary>
    ''' This copies the selected row into UpdateReminder: column 0 is the date, 1 the status, 2 the
    ''' description and 6 the ID, and the notes come from RemDescriptionLabel3. With an empty grid
    ''' there is no current row, so the handler returns.
    ''' </summary>
    Private Sub EditBtn_Click(sender As System.Object, e As System.EventArgs) Handles EditBtn.Click
        If ReminderDataGridView.CurrentRow Is Nothing Then Exit Sub
        UpdateReminder.Remdate.Value = ReminderDataGridView.CurrentRow.Cells(0).Value
        UpdateReminder.RemDescription.Text = ReminderDataGridView.CurrentRow.Cells(2).Value
        UpdateReminder.StatusCmb.Text = ReminderDataGridView.CurrentRow.Cells(1).Value
        UpdateReminder.NotesTxt.Text = RemDescriptionLabel3.Text
        UpdateReminder.IDTxt.Text = ReminderDataGridView.CurrentRow.Cells(6).Value

        UpdateReminder.MdiParent = MdiMainFrm
        UpdateReminder.Show()
    End Sub

    Private Sub FillByReminderBranchRemStatusToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillByReminderBranchRemStatusToolStripButton.Click

        Try
            Me.ReminderTableAdapter.FillByReminderBranchRemStatus(Me.DordaFenDBDataSet.Reminder, ReminderBranchToolStripTextBox2.Text, RemStatusToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The status buttons share one pattern and differ only in the RemStatus literal passed to the
    ''' adapter.
    ''' </summary>
    Private Sub Pendingbtn_Click(sender As Object, e As System.EventArgs) Handles Pendingbtn.Click
        Me.ReminderTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReminderTableAdapter.FillByReminderBranchRemStatus(Me.DordaFenDBDataSet.Reminder, MdiMainFrm.branchlbl.Text,
                                                 "Pending")
        ReminderDataGridView.Sort(ReminderDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        SelectionLbl.Text = "Pending"
    End Sub

    Private Sub holdbtn_Click(sender As Object, e As System.EventArgs) Handles holdbtn.Click
        Me.ReminderTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReminderTableAdapter.FillByReminderBranchRemStatus(Me.DordaFenDBDataSet.Reminder, MdiMainFrm.branchlbl.Text,
                                                 "On Hold")
        ReminderDataGridView.Sort(ReminderDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        SelectionLbl.Text = "On Hold"
    End Sub

    Private Sub finishedbtn_Click(sender As Object, e As System.EventArgs) Handles finishedbtn.Click
        Me.ReminderTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReminderTableAdapter.FillByReminderBranchRemStatus(Me.DordaFenDBDataSet.Reminder, MdiMainFrm.branchlbl.Text,
                                                 "Finished")
        ReminderDataGridView.Sort(ReminderDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        SelectionLbl.Text = "Finished"
    End Sub

    Private Sub allbtn_Click(sender As Object, e As System.EventArgs) Handles allbtn.Click
        Me.ReminderTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The All view filters by branch alone, with no status condition.
        Me.ReminderTableAdapter.FillByReminderBranch(Me.DordaFenDBDataSet.Reminder, MdiMainFrm.branchlbl.Text)
        ReminderDataGridView.Sort(ReminderDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        SelectionLbl.Text = "All"
    End Sub

    Private Sub FillByReminderBranchToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillByReminderBranchToolStripButton.Click
        Try
            Me.ReminderTableAdapter.FillByReminderBranch(Me.DordaFenDBDataSet.Reminder, ReminderBranchToolStripTextBox3.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' This connection and command are used only by Timer1_Tick.
    ''' </summary>
    Dim con21 As New SqlClient.SqlConnection
    Dim cmd21 As New SqlClient.SqlCommand
    ''' <summary>
    ''' The handler checks the user's permission first and then recounts, and it disables the timer
    ''' on success, so it acts once each time the timer is enabled.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        Dim PrmV As String

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' If no UsrPrmiss row matches the user and Reminder, PrmV stays Nothing, which does not
        ' equal "Block", so the form continues to the counts.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Reminder'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr21 As SqlDataReader
        dr21 = cmd21.ExecuteReader()
        If dr21.Read Then
            PrmV = dr21.Item(0).ToString

        End If
        con21.Close()

        If PrmV = "Block" Then
            ' The form closes before the message appears, so the denied user never sees the
            ' reminder data.
            Me.Close()
            MsgBox("User Permission Denied")
        Else
            CndBtn_Click(sender, e)
            ' Assigning 0 converts to False and stops further ticks until refreshBtn re-enables
            ' the timer.
            Timer1.Enabled = 0
        End If

    End Sub
    Private Sub refreshBtn_Click(sender As System.Object, e As System.EventArgs) Handles refreshBtn.Click
        ' Assigning 1 converts to True; the next tick re-reads the permission and reruns
        ' CndBtn_Click.
        Timer1.Enabled = 1
    End Sub

    Private Sub DeleteBtn_Click(sender As System.Object, e As System.EventArgs) Handles DeleteBtn.Click
        MsgBox("Coming Soon")
    End Sub

    Private Sub SMSBtn_Click(sender As System.Object, e As System.EventArgs) Handles SMSBtn.Click
        MsgBox("Coming Soon")
    End Sub

    Private Sub todaybtn_Click(sender As Object, e As System.EventArgs) Handles todaybtn.Click
        Me.ReminderTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The grid fill matches the Today part of CndBtn_Click but leaves the count labels
        ' unchanged.
        Me.ReminderTableAdapter.FillBy2DateRangeReminderBranchRemStatus(Me.DordaFenDBDataSet.Reminder, StartDate.Value,
                                                        StartDate.Value, MdiMainFrm.branchlbl.Text, "Pending")
        ReminderDataGridView.Sort(ReminderDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        SelectionLbl.Text = "Today"
    End Sub

    Private Sub FillByEqlLedNameToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillByEqlLedNameToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, LedNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ReminderDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ReminderDataGridView.CellContentClick

    End Sub

    Private Sub ReminderDataGridView_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ReminderDataGridView.CellEnter
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Fills LedgerHeadTbl with the ledger whose name equals the current reminder's party
        ' label.
        Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, RemPartyLabel3.Text)
        ' The copy must come after the fill so the labels show the mobile number and address from
        ' this lookup, not the previous one.
        Label5.Text = LedMobNoTextBox.Text
        Label7.Text = LedAddressTextBox.Text
    End Sub
End Class
