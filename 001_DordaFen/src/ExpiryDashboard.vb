' Lists batch stock rows in a grid and narrows them to expiry windows counted from TodayPicker's
' date. Each window button sets the two date pickers, shows only its own marker picture, filters
' the BindingSource on BatchExpiry and sorts the grid. Every window except the all-batch view also
' drops rows whose BatchAvailableQty is 0. Generate2Btn rebuilds stock-in and stock-out totals in
' the database for the chosen branch, reloads BatchHead, recomputes available quantity in the grid
' and ends on the expired view. Load reads its colours, connection string and branch from
' MenueFrm, Form1 and MdiMainFrm, so those forms must already hold values.
Imports System.Data.SqlClient
Public Class ExpiryDashboard
    Dim con250 As New SqlConnection
    Dim cmd250 As New SqlCommand
    Dim con251 As New SqlConnection
    Dim cmd251 As New SqlCommand

    Private Sub BatchHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BatchHeadBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push any pending cell edit into the dataset first; without them the
        ' row being edited would be left out of what UpdateAll writes back.
        Me.Validate()
        Me.BatchHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub
    ''' <summary>
    ''' The connection string is set before Fill so that the branch list loads from the database
    ''' chosen in Form1.
    ''' </summary>
    Private Sub ExpiryDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BackColor = MenueFrm.BackColor
        BatchHeadDataGridView.BackgroundColor = MenueFrm.BackColor
        BatchHeadDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)

        BranchCmb.Text = MdiMainFrm.branchlbl.Text
        ' The branch can be changed here only when the main form's branch label is enabled;
        ' otherwise the user is held to that label's branch.
        If MdiMainFrm.branchlbl.Enabled = True Then BranchCmb.Enabled = True Else BranchCmb.Enabled = False
        ' Panel2 covers the whole form until RefreshBatchGrid hides it or the link shows it again.
        Panel2.Dock = DockStyle.Fill

    End Sub

    Private Sub FillByExpiryToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByExpiryToolStripButton.Click
        Try
            ' The text of the two toolstrip boxes is passed as the query's two expiry arguments.
            ' Any exception, such as text that cannot be converted, is shown as a message box
            ' instead of being thrown.
            Me.BatchHeadTableAdapter.FillByExpiry(Me.DordaFenDBDataSet.BatchHead, Me.BatchExpiryToolStripTextBox.Text, Me.BatchExpiry2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Both bounds are today's date, so only batches expiring on that day pass the filter.
    ''' </summary>
    Private Sub TodayBtn_Click(sender As Object, e As EventArgs) Handles TodayBtn.Click
        DateTimePicker1.Value = TodayPicker.Value
        DateTimePicker2.Value = TodayPicker.Value
        PictureBox1.Visible = False
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False

        ' The bounds are inclusive and are taken from the pickers' displayed Text, so the match
        ' depends on the picker format. The (0) joins in as '0', giving "BatchAvailableQty <>
        ' '0'and BatchExpiry >= '...'".
        BatchHeadBindingSource.Filter = "BatchAvailableQty <> '" & (0) & "'and BatchExpiry >= '" & DateTimePicker1.Text & "'and BatchExpiry <='" & DateTimePicker2.Text & "'"
        ' Sorting uses column index 3, so it follows the grid's column order and not a column
        ' name.
        BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        BatchHeadDataGridView.Visible = True
    End Sub

    ''' <summary>
    ''' The window runs from today to today plus 7 days, both included. For example, 10th to 17th.
    ''' </summary>
    Private Sub Btn7D_Click(sender As Object, e As EventArgs) Handles Btn7D.Click
        DateTimePicker1.Value = TodayPicker.Value
        DateTimePicker2.Value = TodayPicker.Value
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(7)
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = True
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False

        BatchHeadBindingSource.Filter = "BatchAvailableQty <> '" & (0) & "'and BatchExpiry >= '" & DateTimePicker1.Text & "'and BatchExpiry <='" & DateTimePicker2.Text & "'"
        BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        BatchHeadDataGridView.Visible = True
    End Sub

    ''' <summary>
    ''' Same as the 7-day view, but the upper bound is today plus 15 days.
    ''' </summary>
    Private Sub Btn15D_Click(sender As Object, e As EventArgs) Handles Btn15D.Click
        DateTimePicker1.Value = TodayPicker.Value
        DateTimePicker2.Value = TodayPicker.Value
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(15)
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = True
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False

        BatchHeadBindingSource.Filter = "BatchAvailableQty <> '" & (0) & "'and BatchExpiry >= '" & DateTimePicker1.Text & "'and BatchExpiry <='" & DateTimePicker2.Text & "'"
        BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        BatchHeadDataGridView.Visible = True
    End Sub

    ''' <summary>
    ''' Same pattern with an upper bound of today plus 30 days.
    ''' </summary>
    Private Sub Btn30D_Click(sender As Object, e As EventArgs) Handles Btn30D.Click
        DateTimePicker1.Value = TodayPicker.Value
        DateTimePicker2.Value = TodayPicker.Value
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(30)
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = True
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False

        BatchHeadBindingSource.Filter = "BatchAvailableQty <> '" & (0) & "'and BatchExpiry >= '" & DateTimePicker1.Text & "'and BatchExpiry <='" & DateTimePicker2.Text & "'"
        BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        BatchHeadDataGridView.Visible = True
    End Sub

    ''' <summary>
    ''' Same pattern with an upper bound of today plus 90 days.
    ''' </summary>
    Private Sub Btn90D_Click(sender As Object, e As EventArgs) Handles Btn90D.Click
        DateTimePicker1.Value = TodayPicker.Value
        DateTimePicker2.Value = TodayPicker.Value
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(90)
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = True
        PictureBox7.Visible = False
        PictureBox8.Visible = False

        BatchHeadBindingSource.Filter = "BatchAvailableQty <> '" & (0) & "'and BatchExpiry >= '" & DateTimePicker1.Text & "'and BatchExpiry <='" & DateTimePicker2.Text & "'"
        BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        BatchHeadDataGridView.Visible = True
    End Sub

    Private Sub Btng90D_Click(sender As Object, e As EventArgs) Handles Btng90D.Click
        DateTimePicker1.Value = TodayPicker.Value
        DateTimePicker2.Value = TodayPicker.Value
        ' The lower bound starts 90 days ahead, so this view begins where the 90-day view ends and
        ' both views include that day.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(90)
        ' Adding 50000 days (about 137 years) acts as an open upper limit.
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(50000)
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = True
        PictureBox8.Visible = False

        BatchHeadBindingSource.Filter = "BatchAvailableQty <> '" & (0) & "'and BatchExpiry >= '" & DateTimePicker1.Text & "'and BatchExpiry <='" & DateTimePicker2.Text & "'"
        BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        BatchHeadDataGridView.Visible = True
    End Sub

    Private Sub ExpiredBtn_Click(sender As Object, e As EventArgs) Handles ExpiredBtn.Click
        DateTimePicker1.Value = TodayPicker.Value
        DateTimePicker2.Value = TodayPicker.Value
        ' Going back 50000 days acts as an open lower limit.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000)
        ' The upper bound is yesterday, so batches expiring today appear in the Today view and not
        ' here.
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-1)
        PictureBox1.Visible = True
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False

        BatchHeadBindingSource.Filter = "BatchAvailableQty <> '" & (0) & "'and BatchExpiry >= '" & DateTimePicker1.Text & "'and BatchExpiry <='" & DateTimePicker2.Text & "'"
        BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        BatchHeadDataGridView.Visible = True

    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hides the grid and reveals Panel2. RefreshBatchGrid hides the panel again after a rebuild.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        BatchHeadDataGridView.Visible = False
        Panel2.Visible = True
    End Sub

    Private Sub ccllBtn_Click(sender As Object, e As EventArgs) Handles ccllBtn.Click
        Me.Close()
    End Sub

    Private Sub Generate2Btn_Click(sender As Object, e As EventArgs) Handles Generate2Btn.Click
        Me.Cursor = Cursors.WaitCursor

        Dim selectedBranch As String = BranchCmb.Text
        ' Builds the connection string from Form1's text plus "Persist Security Info=True",
        ' separately from the table adapters' connection.
        Dim connectionString As String = Form1.DTConText.Text & ";Persist Security Info=True"

        ' The UPDATE has no WHERE clause, so every BatchHead row is rewritten. Each row gets the
        ' sum of MQtyIN over transactions with its batch code and the selected branch. ISNULL
        ' turns "no such transactions" into 0. For example, IN rows of 10 and 5 give 15.
        Dim updateInQuery As String = "
        UPDATE BatchHead 
        SET BatchStkIN = ISNULL((
            SELECT SUM(MQtyIN) 
            FROM TransactionsTBL 
            WHERE MBatchCode = BatchCode AND MBranch = @branch
        ), 0)
    "

        ' Mirrors the IN query for MQtyOUT into BatchStkOUT. Both queries must run to keep the
        ' pair consistent for the available quantity computed later.
        Dim updateOutQuery As String = "
        UPDATE BatchHead 
        SET BatchStkOUT = ISNULL((
            SELECT SUM(MQtyOUT) 
            FROM TransactionsTBL 
            WHERE MBatchCode = BatchCode AND MBranch = @branch
        ), 0)
    "

        ' Both updates run in order on one open connection, and Using closes it even if a command
        ' throws.
        Using conn As New SqlConnection(connectionString)
            conn.Open()

            ' Update BatchStkIN
            Using cmdIn As New SqlCommand(updateInQuery, conn)
                cmdIn.Parameters.AddWithValue("@branch", selectedBranch)
                cmdIn.ExecuteNonQuery()
            End Using

            ' Update BatchStkOUT
            Using cmdOut As New SqlCommand(updateOutQuery, conn)
                cmdOut.Parameters.AddWithValue("@branch", selectedBranch)
                cmdOut.ExecuteNonQuery()
            End Using

            conn.Close()
        End Using
        ' Refresh bound table so grid reflects updated values
        RefreshBatchGrid()
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Reloads BatchHead from the database, works out available quantity for each row in the grid,
    ''' then switches to the expired view.
    ''' </summary>
    Private Sub RefreshBatchGrid()
        BatchHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BatchHeadTableAdapter.Fill(DordaFenDBDataSet.BatchHead)
        ' The filter is removed first so that the loop reaches every loaded row, not just those
        ' left visible by the previous view.
        BatchHeadBindingSource.RemoveFilter()
        ' Loop through grid rows and calculate AvailableQty
        For Each row As DataGridViewRow In BatchHeadDataGridView.Rows
            ' The grid's placeholder new row holds no data and is skipped.
            If Not row.IsNewRow Then
                ' DBNull in cells 4 or 5 counts as 0. For example, in 15 and out 4 give 11 in cell
                ' 6; in null and out 3 give -3.
                Dim stockIn As Integer = CInt(If(IsDBNull(row.Cells(4).Value), 0, row.Cells(4).Value))
                Dim stockOut As Integer = CInt(If(IsDBNull(row.Cells(5).Value), 0, row.Cells(5).Value))
                row.Cells(6).Value = stockIn - stockOut ' column index 6: BatchAvailableQty
            End If
        Next
        ' Mono's grid keeps its current row in edit after the write, and the filtered views below
        ' leave a row in edit out; it is committed here.
        BatchHeadBindingSource.EndEdit()
        ' Passing Nothing is acceptable because the handler does not use sender or e. This applies
        ' the expired filter and sort to the freshly computed rows.
        ExpiredBtn_Click(Nothing, Nothing)
        Panel2.Visible = False
    End Sub


    Private Sub PictureBox3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The window is ±90000 days around today, so effectively every batch is shown.
    ''' </summary>
    Private Sub AllBatchBtn_Click(sender As Object, e As EventArgs) Handles AllBatchBtn.Click
        DateTimePicker1.Value = TodayPicker.Value
        DateTimePicker2.Value = TodayPicker.Value
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-90000)
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(90000)
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = True

        ' Unlike the other views, this filter has no quantity test, so batches with zero available
        ' stock are shown too.
        BatchHeadBindingSource.Filter = "BatchExpiry >= '" & DateTimePicker1.Text & "'and BatchExpiry <='" & DateTimePicker2.Text & "'"
        ' Sorts on column index 0 instead of the expiry column used by the other views.
        BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        BatchHeadDataGridView.Visible = True

    End Sub
End Class
