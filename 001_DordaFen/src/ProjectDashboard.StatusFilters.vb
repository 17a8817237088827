' Shows project headers for the current branch, filtered by status, with a count for each status,
' and limits each view, the search and new-project entry through per-user permission rows. Every
' database step takes its connection string from Form1.DTConText.Text, the branch from
' MdiMainFrm.branchlbl.Text and the user from MdiMainFrm.UserLBL.Text, so those must hold values
' before this form is used. Load applies colours and copies header fields into labels. Timer1 then
' checks the view permission, runs CountBtn_Click to fill the counts and apply blocks, and opens
' the In Progress list only if that button is still enabled. The shared newpermission label
' carries each lookup's result from its query to its check.
Partial Public Class ProjectDashboard
    Inherits System.Windows.Forms.Form

    Private Sub ProjectHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ProjectHeadBindingNavigatorSaveItem.Click

    End Sub
    Private Sub ProjectDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter's connection string is set from the shared text before Fill, so the labels
        ' table is read from whatever database that text currently names.
        Me.ProjectLabelsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectLabelsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.ProjectLabelsTBL)
        ' Colours are read from MenueFrm once, at load time, so a later change to that form's
        ' colour only shows up here when the dashboard is loaded again.
        Me.BackColor = MenueFrm.BackColor
        ProjectHeadDataGridView.BackgroundColor = MenueFrm.BackColor
        ProjectHeadDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor
        ProjectDetailsLabel1.BackColor = MenueFrm.BackColor
        SearchText2.BackColor = MenueFrm.BackColor
        ItemSearchModeComboBox.BackColor = MenueFrm.BackColor
        LinkLabel1.BackColor = MenueFrm.BackColor
        SelectionLbl.BackColor = MenueFrm.BackColor

        ' Each summary label is overwritten only when its source text box is non-empty; an empty
        ' box leaves the label with the text it already had. For example, a blank PrEstAmtTextBox
        ' leaves EstimateAmountLBL unchanged.
        If PrCustomerAddressTextBox.Text <> "" Then CustomerAddTxt.Text = PrCustomerAddressTextBox.Text
        If PrJobLocationTextBox.Text <> "" Then joblocationlbl.Text = PrJobLocationTextBox.Text
        If PrStartDateTextBox.Text <> "" Then StartDtLBL.Text = PrStartDateTextBox.Text
        If PrEndDateTextBox.Text <> "" Then EstEndDt.Text = PrEndDateTextBox.Text
        If PrEstAmtTextBox.Text <> "" Then EstimateAmountLBL.Text = PrEstAmtTextBox.Text
        If PrSupervisorTextBox.Text <> "" Then Supervisorlbl.Text = PrSupervisorTextBox.Text
        If PrAssignedPersonTextBox.Text <> "" Then AssignedPersonslbl.Text = PrAssignedPersonTextBox.Text
        If PrReferanceTextBox.Text <> "" Then Referencelbl.Text = PrReferanceTextBox.Text
        If PrCustom1TextBox.Text <> "" Then Custom01lbl.Text = PrCustom1TextBox.Text
        If PrCustom2TextBox.Text <> "" Then Custom02lbl.Text = PrCustom2TextBox.Text
        If PrCustom3TextBox.Text <> "" Then Custom03lbl.Text = PrCustom3TextBox.Text

        ' Only the exact role text "User" hides LinkLabel1; any other value, including an empty
        ' label, shows it.
        If MdiMainFrm.UserRollLbl.Text = "User" Then
            LinkLabel1.Visible = False
        Else
            LinkLabel1.Visible = True
        End If

        ItemSearchModeComboBox.Text = "Project No Search"
    End Sub

    ''' <summary>
    ''' Unlike the status buttons, this handler does not set the connection string first, so the
    ''' query runs on whatever the adapter's connection already holds. Any adapter exception is
    ''' shown as a message box instead of propagating.
    ''' </summary>
    Private Sub FillByProjectStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectStatusToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjectStatus(Me.DordaFenDBDataSet.ProjectHead, ProjectStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each status button follows the same three steps: it names the selection, refreshes the
    ''' connection string, then refills ProjectHead with rows of that status in the current branch.
    ''' The literal passed must match the stored ProjectStatus text exactly, e.g. "On Hold" for
    ''' HoldBtn. These handlers have no Try block, so a database error propagates to the caller,
    ''' including Timer1_Tick.
    ''' </summary>
    Private Sub inProgressBtn_Click(sender As Object, e As EventArgs) Handles inProgressBtn.Click
        SelectionLbl.Text = "In Progress"
        Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectHeadTableAdapter.FillByStatusBranch(Me.DordaFenDBDataSet.ProjectHead, "In Progress", MdiMainFrm.branchlbl.Text)
    End Sub
    Private Sub PendingBtn_Click(sender As Object, e As EventArgs) Handles PendingBtn.Click
        SelectionLbl.Text = "Pending"
        Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectHeadTableAdapter.FillByStatusBranch(Me.DordaFenDBDataSet.ProjectHead, "Pending", MdiMainFrm.branchlbl.Text)
    End Sub
    Private Sub CompletedBtn_Click(sender As Object, e As EventArgs) Handles CompletedBtn.Click
        SelectionLbl.Text = "Completed"
        Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectHeadTableAdapter.FillByStatusBranch(Me.DordaFenDBDataSet.ProjectHead, "Completed", MdiMainFrm.branchlbl.Text)
    End Sub
    Private Sub HoldBtn_Click(sender As Object, e As EventArgs) Handles HoldBtn.Click
        SelectionLbl.Text = "On Hold"
        Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectHeadTableAdapter.FillByStatusBranch(Me.DordaFenDBDataSet.ProjectHead, "On Hold", MdiMainFrm.branchlbl.Text)
    End Sub
    Private Sub ReturnedBtn_Click(sender As Object, e As EventArgs) Handles ReturnedBtn.Click
        SelectionLbl.Text = "Returned"
        Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectHeadTableAdapter.FillByStatusBranch(Me.DordaFenDBDataSet.ProjectHead, "Returned", MdiMainFrm.branchlbl.Text)
    End Sub

    ''' <summary>
    ''' All uses FillByBranch with no status filter, matching the branch-only query that fills
    ''' allcount.
    ''' </summary>
    Private Sub allbtn_Click(sender As Object, e As EventArgs) Handles allbtn.Click
        SelectionLbl.Text = "All"
        Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectHeadTableAdapter.FillByBranch(Me.DordaFenDBDataSet.ProjectHead, MdiMainFrm.branchlbl.Text)
    End Sub

    ''' <summary>
    ''' Fills the seven count labels from COUNT queries on ProjectHead for the current branch, then
    ''' runs seven permission lookups. Because the counts come first, a blocked view's label is
    ''' overwritten with "Hidden" after its number has been written. Controls are only ever disabled
    ''' here, never re-enabled, so running this again cannot restore a view within the same form
    ''' instance.
    ''' </summary>
    Private Sub CountBtn_Click(sender As Object, e As EventArgs) Handles CountBtn.Click
        cndcon.ConnectionString = Form1.DTConText.Text
        ' Closing before Open means a connection left open by an earlier step does not make Open
        ' throw.
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        ' CreateCommand returns a new command each time, so @ProjBranch is added to an empty
        ' parameter collection rather than a second time to the same one.
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' COUNT always returns exactly one row, even when nothing matches, so Read succeeds and a
        ' branch with no pending jobs shows "0".
        cndcmd.CommandText = "Select COUNT(JobID) From ProjectHead Where ProjectStatus = 'Pending' And ProjBranch = @ProjBranch;"
        ' The branch is bound as a parameter, so its text is never spliced into the SQL.
        cndcmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()

        Dim LineTotalCount As String
        Dim LineCountBR As SqlClient.SqlDataReader
        LineCountBR = cndcmd.ExecuteReader
        ' If Read returns no row, the label keeps its previous text.
        If LineCountBR.Read Then
            LineTotalCount = LineCountBR(0).ToString

            pendingcound.Text = LineTotalCount
        End If

        ' The connection is closed before the next block reopens the same cndcon object, which
        ' also ends the use of this block's reader.
        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Same pattern as the pending count, writing to inprogresscount.
        cndcmd.CommandText = "Select COUNT(JobID) From ProjectHead Where ProjectStatus = 'In Progress' And ProjBranch = @ProjBranch;"
        cndcmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()

        Dim ProgTotCount As String
        Dim ProgLineCountBR As SqlClient.SqlDataReader
        ProgLineCountBR = cndcmd.ExecuteReader()
        If ProgLineCountBR.Read Then
            ProgTotCount = ProgLineCountBR.Item(0).ToString

            inprogresscount.Text = ProgTotCount

        End If

        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Same pattern, writing to completedcount.
        cndcmd.CommandText = "Select COUNT(JobID) From ProjectHead Where ProjectStatus = 'Completed' And ProjBranch = @ProjBranch;"
        cndcmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()

        Dim ProgTotCount3 As String
        Dim ProgLineCountBR3 As SqlClient.SqlDataReader
        ProgLineCountBR3 = cndcmd.ExecuteReader()
        If ProgLineCountBR3.Read Then
            ProgTotCount3 = ProgLineCountBR3.Item(0).ToString

            completedcount.Text = ProgTotCount3

        End If

        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' This count goes to delivercount. None of the permission lookups below touches that
        ' label, so it is never replaced with "Hidden".
        cndcmd.CommandText = "Select COUNT(JobID) From ProjectHead Where ProjectStatus = 'Delivered' And ProjBranch = @ProjBranch;"
        cndcmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()

        Dim ProgTotCount1 As String
        Dim ProgLineCountBR1 As SqlClient.SqlDataReader
        ProgLineCountBR1 = cndcmd.ExecuteReader()
        If ProgLineCountBR1.Read Then
            ProgTotCount1 = ProgLineCountBR1.Item(0).ToString

            delivercount.Text = ProgTotCount1

        End If

        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Same pattern, writing to onholdcount.
        cndcmd.CommandText = "Select COUNT(JobID) From ProjectHead Where ProjectStatus = 'On Hold' And ProjBranch = @ProjBranch;"
        cndcmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()

        Dim ProgTotCount2 As String
        Dim ProgLineCountBR2 As SqlClient.SqlDataReader
        ProgLineCountBR2 = cndcmd.ExecuteReader()
        If ProgLineCountBR2.Read Then
            ProgTotCount2 = ProgLineCountBR2.Item(0).ToString

            onholdcount.Text = ProgTotCount2

        End If

        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Same pattern, writing to returnedcount.
        cndcmd.CommandText = "Select COUNT(JobID) From ProjectHead Where ProjectStatus = 'Returned' And ProjBranch = @ProjBranch;"
        cndcmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()

        Dim ProgTotCount4 As String
        Dim ProgLineCountBR4 As SqlClient.SqlDataReader
        ProgLineCountBR4 = cndcmd.ExecuteReader()
        If ProgLineCountBR4.Read Then
            ProgTotCount4 = ProgLineCountBR4.Item(0).ToString

            returnedcount.Text = ProgTotCount4

        End If

        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' This filters by branch only. It equals the sum of the status counts only when every row
        ' holds one of the statuses counted above; rows with any other status count toward
        ' allcount alone.
        cndcmd.CommandText = "Select COUNT(JobID) From ProjectHead Where ProjBranch = @ProjBranch;"
        cndcmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()

        Dim LineTotalCount1 As String
        Dim LineCountBR1 As SqlClient.SqlDataReader
        LineCountBR1 = cndcmd.ExecuteReader()
        If LineCountBR1.Read Then
            LineTotalCount1 = LineCountBR1.Item(0).ToString

            allcount.Text = LineTotalCount1

        End If

        cndcon.Close()

        'PendingBtn
        con21.ConnectionString = Form1.DTConText.Text
        ' Permission lookups use con21 and cmd21, separate from cndcon. Each one reads PView for
        ' the current user and a fixed PVoucher name.
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()

        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' The PVoucher literal must match the stored row text exactly; a different spelling finds
        ' no row and leaves the view enabled.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Pending Projects'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oPerReader12 As SqlClient.SqlDataReader
        oPerReader12 = cmd21.ExecuteReader()
        newpermission.Text = ""
        ' Only the first row is read; if several rows share this user and voucher, the rest are
        ' ignored.
        If oPerReader12.Read Then
            newpermission.Text = oPerReader12.Item(0).ToString
        End If
        con21.Close()
        ' Only a stored value of exactly "Block" disables a view. If no row matches, newpermission
        ' is cleared first, so each check depends only on its own lookup.
        If newpermission.Text = "Block" Then
            pendingcound.Text = "Hidden"
            ' A blocked view loses both its count and its button, so the user can neither see the
            ' number nor load the list.
            PendingBtn.Enabled = False
        End If
        'Progress
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()

        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show In Progress Projects'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oPerReader13 As SqlClient.SqlDataReader
        oPerReader13 = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oPerReader13.Read Then
            newpermission.Text = oPerReader13.Item(0).ToString
        End If
        con21.Close()
        ' Disabling inProgressBtn here is what Timer1_Tick checks before loading its starting
        ' list, so a blocked In Progress view is never filled automatically.
        If newpermission.Text = "Block" Then
            inprogresscount.Text = "Hidden"
            inProgressBtn.Enabled = False
        End If
        'Completed
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()

        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Completed Projects'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oPerReader14 As SqlClient.SqlDataReader
        oPerReader14 = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oPerReader14.Read Then
            newpermission.Text = oPerReader14.Item(0).ToString
        End If
        con21.Close()
        ' Same check for the Completed view.
        If newpermission.Text = "Block" Then
            completedcount.Text = "Hidden"
            CompletedBtn.Enabled = False
        End If
        'On Hold
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()

        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show On Hold Projects'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oPerReader15 As SqlClient.SqlDataReader
        oPerReader15 = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oPerReader15.Read Then
            newpermission.Text = oPerReader15.Item(0).ToString
        End If
        con21.Close()
        ' Same check for the On Hold view.
        If newpermission.Text = "Block" Then
            onholdcount.Text = "Hidden"
            HoldBtn.Enabled = False
        End If
        'Returned
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()

        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Returned Projects'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oPerReader16 As SqlClient.SqlDataReader
        oPerReader16 = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oPerReader16.Read Then
            newpermission.Text = oPerReader16.Item(0).ToString
        End If
        con21.Close()
        ' Same check for the Returned view.
        If newpermission.Text = "Block" Then
            returnedcount.Text = "Hidden"
            ReturnedBtn.Enabled = False
        End If
        'All
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()

        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show All Projects'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oPerReader17 As SqlClient.SqlDataReader
        oPerReader17 = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oPerReader17.Read Then
            newpermission.Text = oPerReader17.Item(0).ToString
        End If
        con21.Close()
        ' Blocking All disables the unfiltered branch list and hides its total.
        If newpermission.Text = "Block" Then
            allcount.Text = "Hidden"
            allbtn.Enabled = False
        End If
        'Search Project
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()

        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Project Search'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oPerReader18 As SqlClient.SqlDataReader
        oPerReader18 = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oPerReader18.Read Then
            newpermission.Text = oPerReader18.Item(0).ToString
        End If
        con21.Close()
        ' The search block disables both the search button and the search text box, without
        ' touching any count.
        If newpermission.Text = "Block" Then
            SearchBtnn.Enabled = False
            SearchText2.Enabled = False
        End If
    End Sub

    Private Sub FillByStatusBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByStatusBranchToolStripButton.Click
        Try
            ' The status and branch are typed by hand here, not taken from MdiMainFrm.branchlbl,
            ' so this fill can show rows from any branch.
            Me.ProjectHeadTableAdapter.FillByStatusBranch(Me.DordaFenDBDataSet.ProjectHead, ProjectStatusToolStripTextBox1.Text, ProjBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBranchToolStripButton.Click
        Try
            ' Branch text comes from the toolstrip box, not from the current branch label.
            Me.ProjectHeadTableAdapter.FillByBranch(Me.DordaFenDBDataSet.ProjectHead, ProjBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub close2_Click(sender As Object, e As EventArgs) Handles close2.Click
        ' Closing only this form; nothing is saved here.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs once: the timer turns itself off at the end. A "Block" on 'View Project Management'
    ''' closes the form before any project data is loaded. Otherwise the counts are filled and the
    ''' In Progress list is shown as the starting view when that view is allowed.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Same lookup pattern as in CountBtn_Click, using the 'View Project Management' voucher.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()

        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'View Project Management'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oPerReader5 As SqlClient.SqlDataReader
        oPerReader5 = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oPerReader5.Read Then
            newpermission.Text = oPerReader5.Item(0).ToString
        End If
        con21.Close()
        ' When Me.Close runs inside the tick, execution still reaches Timer1.Enabled = False, so
        ' the timer is stopped on both paths.
        If newpermission.Text = "Block" Then
            Me.Close()
        Else
            ' The timer's sender and e are passed on; the click handlers never read either
            ' argument.
            CountBtn_Click(sender, e)
            ' This relies on CountBtn_Click having run just before, because that call is what may
            ' disable inProgressBtn.
            If inProgressBtn.Enabled Then inProgressBtn_Click(sender, e)
        End If
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Checks the 'New Project' permission with the same lookup pattern. A "Block" shows a denial
    ''' message; any other value, or no row at all, opens the new-project form.
    ''' </summary>
    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()

        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'New Project'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oPerReader6 As SqlClient.SqlDataReader
        oPerReader6 = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oPerReader6.Read Then
            newpermission.Text = oPerReader6.Item(0).ToString
        End If
        con21.Close()
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else
            ' MdiParent is set before Show, so the form opens as a child inside MdiMainFrm.
            NewProject.MdiParent = MdiMainFrm
            NewProject.Show()
        End If
    End Sub
End Class
