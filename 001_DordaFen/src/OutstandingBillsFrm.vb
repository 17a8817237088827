' Shows a branch's unsettled ledger bills in two grids, sales vouchers in the first and purchase
' vouchers in the second, grouped into age bands by invoice date or by due date. Each band button
' sets the two date pickers relative to todaypic, refills LedgerMainTBL from the database and then
' runs ShowBtn_Click. ShowBtn_Click filters both binding sources to the picker range, sorts the
' grids and totals column 15 into Label21 and Label22. Double-clicking a row checks the user's
' permission and package, then opens BillWisePrintForm for that party with the same date range.
Imports System.Data.SqlClient
Public Class OutstandingBillsFrm

    ''' <summary>
    ''' Shared by both double-click handlers; each handler closes it if it is still open before
    ''' reopening it with the current connection string.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' The fill here runs before the pickers are reset below, so it uses whatever values the
    ''' pickers hold at that moment. The later ShowBtn_Click call only re-filters and totals that
    ''' loaded table; it does not query again. The filters set here are replaced by ShowBtn_Click.
    ''' </summary>
    Private Sub OutstandingBillsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Me.BackColor = MenueFrm.BackColor
        LedgerMainTBLDataGridView.BackgroundColor = MenueFrm.BackColor
        LedgerMainTBLDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor

        DataGridView1.BackgroundColor = MenueFrm.BackColor
        DataGridView1.DefaultCellStyle.BackColor = MenueFrm.BackColor
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.FillByLedBranchLedStatusDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, MdiMainFrm.branchlbl.Text, "Non Settled", DateTimePicker1.Value, DateTimePicker2.Value)
        LedgerMainTBLBindingSource.Filter = "LedVoucherType = '" + "Sales" + "'and LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'"
        LedgerMainTBLBindingSource1.Filter = "LedVoucherType = '" + "Purchase" + "'and LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'"
        ' Both pickers start from todaypic so that the offsets below count from the same day, not
        ' from each picker's earlier value.
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value

        ' A 50000-day lookback (well over a century) works as an open lower bound, so this range
        ' and the labels below mean "All" bills up to today.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000)
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(0)
        ShowBtn_Click(sender, e)
        Label2.Text = "Customers Outstanding Bills" & " " + "All "
        Label3.Text = "Suppliers Outstanding Bills" & " " + "All "
    End Sub

    ''' <summary>
    ''' Only the first binding source has EndEdit called before UpdateAll writes every changed table
    ''' in the dataset through the TableAdapterManager.
    ''' </summary>
    Private Sub LedgerMainTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerMainTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.LedgerMainTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' Fills from free-text toolstrip boxes, so a value the query cannot accept, such as a bad
    ''' date, raises an exception that is shown in a message box and leaves the table as it was.
    ''' </summary>
    Private Sub FillByLedBranchLedStatusDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedBranchLedStatusDateRangeToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedBranchLedStatusDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, LedBranchToolStripTextBox.Text, LedStatusToolStripTextBox.Text, LedDateToolStripTextBox.Text, LedDate2ToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the 61 to 90 day band by invoice date. For example, if today is day 100, the range is
    ''' day 10 to day 39 inclusive.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-90)
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-61)
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.FillByLedBranchLedStatusDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, MdiMainFrm.branchlbl.Text, "Non Settled", DateTimePicker1.Value, DateTimePicker2.Value)
        ShowBtn_Click(sender, e)
        Label2.Text = "Customers Outstanding Bills" & " " + "61 To 90 Days "
        Label3.Text = "Suppliers Outstanding Bills" & " " + "61 To 90 Days "
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Re-filters and re-totals the rows already loaded without querying again, so the band buttons
    ''' must fill the table first. The two grids share one table and are told apart only by the
    ''' LedVoucherType filter on each binding source.
    ''' </summary>
    Private Sub ShowBtn_Click(sender As Object, e As EventArgs) Handles ShowBtn.Click
        ' The picker Text values are embedded as quoted literals in the DataView filter
        ' expression. The comparison therefore depends on the picker's display format being one
        ' the filter can convert to the LedDate column type.
        LedgerMainTBLBindingSource.Filter = "LedVoucherType = '" + "Sales" + "'and LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'"
        LedgerMainTBLBindingSource1.Filter = "LedVoucherType = '" + "Purchase" + "'and LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'"
        ' Sorting a bound grid sorts through its binding source, so it applies on top of the
        ' filter just set.
        LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView1.Sort(DataGridView1.Columns(3), System.ComponentModel.ListSortDirection.Ascending)

        ' total is declared as a String but starts at 0. Each += with a cell value is a numeric
        ' addition under late binding, and the running result is stored back as text.
        Dim total, pr, pr2 As String
        total = 0
        Dim i As Integer
        ' Sums column 15 over the visible (filtered) rows only. A cell whose value cannot be
        ' converted to a number raises an exception here.
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            total += LedgerMainTBLDataGridView.Rows(i).Cells(15).Value
        Next
        Label21.Text = total
        ' The format string is built from the configured decimal-place text. For example, if that
        ' text were N2, a total of 1234.5 would format as "1,234.50". The next line strips the
        ' commas, leaving "1234.50".
        pr = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        Label21.Text = String.Format(pr, CDbl(Label21.Text))
        Label21.Text = Label21.Text.Replace(",", String.Empty)
        total = 0
        Dim j As Integer
        For j = 0 To DataGridView1.RowCount - 1
            total += DataGridView1.Rows(j).Cells(15).Value
        Next
        Label22.Text = total
        pr2 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        Label22.Text = String.Format(pr2, CDbl(Label22.Text))
        Label22.Text = Label22.Text.Replace(",", String.Empty)
    End Sub

    ''' <summary>
    ''' Bills dated 91 or more days before todaypic: the range runs from the 50000-day lookback to
    ''' today minus 91.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000)
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-91)
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.FillByLedBranchLedStatusDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, MdiMainFrm.branchlbl.Text, "Non Settled", DateTimePicker1.Value, DateTimePicker2.Value)
        ShowBtn_Click(sender, e)
        Label2.Text = "Customers Outstanding Bills" & " " + "91 Days Above "
        Label3.Text = "Suppliers Outstanding Bills" & " " + "91 Days Above "
    End Sub

    ''' <summary>
    ''' 31 to 60 day band. For day 100, the range is day 40 to day 69.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-60)
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-31)
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.FillByLedBranchLedStatusDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, MdiMainFrm.branchlbl.Text, "Non Settled", DateTimePicker1.Value, DateTimePicker2.Value)
        ShowBtn_Click(sender, e)
        Label2.Text = "Customers Outstanding Bills" & " " + "31 To 60 Days "
        Label3.Text = "Suppliers Outstanding Bills" & " " + "31 To 60 Days "
    End Sub

    ''' <summary>
    ''' 0 to 30 day band, running from today minus 30 through today.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-30)
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(0)
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.FillByLedBranchLedStatusDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, MdiMainFrm.branchlbl.Text, "Non Settled", DateTimePicker1.Value, DateTimePicker2.Value)
        ShowBtn_Click(sender, e)
        Label2.Text = "Customers Outstanding Bills" & " " + "0 To 30 Days "
        Label3.Text = "Suppliers Outstanding Bills" & " " + "0 To 30 Days "
    End Sub

    Private Sub LedgerMainTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Denies access only when the UsrPrmiss row for this user and the Statement Of Accounts
    ''' voucher reads exactly "Block"; if no row is found, View21 stays Nothing and the handler
    ''' continues. For the POS package it closes this whole form instead of opening the statement.
    ''' </summary>
    Private Sub LedgerMainTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerMainTBLDataGridView.DoubleClick

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        ' CreateCommand gives a fresh command, so the @PerUserName parameter is not added twice on
        ' a later double-click.
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = ("SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'")
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim View21 As String = Nothing
        Dim dr21 As SqlDataReader = cmd21.ExecuteReader()
        If dr21.Read() Then
            View21 = dr21(0).ToString
        End If
        con21.Close()

        If View21 = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
        Else
            ' A double-click on an empty grid or the header leaves no current row, so the handler
            ' returns before reading cell 6.
            If LedgerMainTBLDataGridView.CurrentRow Is Nothing Then
                Exit Sub
            End If
            BillWisePrintForm.AllCheck.Checked = False
            BillWisePrintForm.BranchCombo.Text = MdiMainFrm.branchlbl.Text
            ' The column at index 6 supplies the party text used for the statement. PartyGroupTxt
            ' marks the party as Customer, matching the sales grid.
            BillWisePrintForm.PartyTXT.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
            BillWisePrintForm.PartyGroupTxt.Text = "Customer"
            BillWisePrintForm.ComboBox1.Text = "Non Settled Vouchers"

            BillWisePrintForm.StartDate.Value = DateTimePicker1.Value
            BillWisePrintForm.EndDate.Value = DateTimePicker2.Value
            ' If the statement form is minimized it is only maximized; otherwise Show brings it
            ' up. In both cases the fields set above are already in place.
            If BillWisePrintForm.WindowState = FormWindowState.Minimized Then
                BillWisePrintForm.WindowState = FormWindowState.Maximized
            Else
                BillWisePrintForm.Show()
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Mirrors the sales-grid handler for the purchase grid; the only difference is that
    ''' PartyGroupTxt is set to "Supplier".
    ''' </summary>
    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = ("SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'")
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim View21 As String = Nothing
        Dim dr21 As SqlDataReader = cmd21.ExecuteReader()
        If dr21.Read() Then
            View21 = dr21(0).ToString
        End If
        con21.Close()

        If View21 = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
        Else
            If DataGridView1.CurrentRow Is Nothing Then
                Exit Sub
            End If
            BillWisePrintForm.AllCheck.Checked = False
            BillWisePrintForm.BranchCombo.Text = MdiMainFrm.branchlbl.Text
            BillWisePrintForm.PartyTXT.Text = DataGridView1.CurrentRow.Cells(6).Value
            BillWisePrintForm.PartyGroupTxt.Text = "Supplier"
            BillWisePrintForm.ComboBox1.Text = "Non Settled Vouchers"

            BillWisePrintForm.StartDate.Value = DateTimePicker1.Value
            BillWisePrintForm.EndDate.Value = DateTimePicker2.Value
            If BillWisePrintForm.WindowState = FormWindowState.Minimized Then
                BillWisePrintForm.WindowState = FormWindowState.Maximized
            Else
                BillWisePrintForm.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs at most once per enable. The timer is switched off on the first tick whichever branch
    ''' runs, and for the POS package the form is closed after the message.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            Timer1.Enabled = False
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
        End If
        If Timer1.Enabled = True Then
            Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same range as the one set at load, but this fill uses the reset picker values and so loads
    ''' everything up to today.
    ''' </summary>
    Private Sub AllBtn_Click(sender As Object, e As EventArgs) Handles AllBtn.Click
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000)
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(0)
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.FillByLedBranchLedStatusDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, MdiMainFrm.branchlbl.Text, "Non Settled", DateTimePicker1.Value, DateTimePicker2.Value)
        ShowBtn_Click(sender, e)

        Label2.Text = "Customers Outstanding Bills" & " " + "All "
        Label3.Text = "Suppliers Outstanding Bills" & " " + "All "
    End Sub

    ''' <summary>
    ''' Due-date version of the toolstrip fill above, with the same exception handling.
    ''' </summary>
    Private Sub FillByLedBranchLedStatusLedDueDateToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedBranchLedStatusLedDueDateToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedBranchLedStatusLedDueDate(Me.DordaFenDBDataSet.LedgerMainTBL, LedBranchToolStripTextBox1.Text, LedStatusToolStripTextBox1.Text, LedDueDateToolStripTextBox.Text, LedDueDate2ToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads unsettled bills by due date rather than invoice date, from the 50000-day lookback
    ''' through today, so only bills already due (overdue) appear. It repeats ShowBtn_Click's work
    ''' inline because the filter and the sort must use LedDueDate and column 29 instead of LedDate
    ''' and column 3.
    ''' </summary>
    Private Sub DueBills_Click(sender As Object, e As EventArgs) Handles DueBills.Click
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000)
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(0)
        Label2.Text = "Customers Overdue Bills"
        Label3.Text = "Suppliers Overdue Bills"
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.FillByLedBranchLedStatusLedDueDate(Me.DordaFenDBDataSet.LedgerMainTBL, MdiMainFrm.branchlbl.Text, "Non Settled", DateTimePicker1.Value, DateTimePicker2.Value)
        ' Filters on LedDueDate to match the due-date fill; with LedDate the range would again
        ' follow invoice dates.
        LedgerMainTBLBindingSource.Filter = "LedVoucherType = '" + "Sales" + "'and LedDueDate >= '" & DateTimePicker1.Text & "'and LedDueDate <='" & DateTimePicker2.Text & "'"
        LedgerMainTBLBindingSource1.Filter = "LedVoucherType = '" + "Purchase" + "'and LedDueDate >= '" & DateTimePicker1.Text & "'and LedDueDate <='" & DateTimePicker2.Text & "'"
        LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(29), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView1.Sort(DataGridView1.Columns(29), System.ComponentModel.ListSortDirection.Ascending)
        Dim total, pr, pr2 As String
        total = 0
        Dim i As Integer
        ' Same late-bound string total as in ShowBtn_Click, taken over the due-date filtered rows
        ' of column 15.
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            total += LedgerMainTBLDataGridView.Rows(i).Cells(15).Value
        Next
        Label21.Text = total
        pr = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        Label21.Text = String.Format(pr, CDbl(Label21.Text))
        Label21.Text = Label21.Text.Replace(",", String.Empty)
        total = 0
        Dim j As Integer
        For j = 0 To DataGridView1.RowCount - 1
            total += DataGridView1.Rows(j).Cells(15).Value
        Next
        Label22.Text = total
        ' Both labels use the same configured decimal-place format with commas removed, so the
        ' overdue totals read the same way as the age-band totals.
        pr2 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        Label22.Text = String.Format(pr2, CDbl(Label22.Text))
        Label22.Text = Label22.Text.Replace(",", String.Empty)
    End Sub
End Class
