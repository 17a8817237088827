' Shows a branch's sales work still waiting to be processed, for the branch named on the main
' window. CalcBtn_Click runs a series of COUNT queries over one shared connection and writes each
' number into its own label. These cover pending and partially pending documents of each voucher
' type, settled and unsettled sales ledger entries, and unsettled sales split into age bands. The
' view buttons read those labels first and only fill the typed dataset when a count is above zero.
' They then show the transaction panel with a colour and title for the chosen list and total the
' grid's sixth column into TotalLBL2. The form's colours are copied from MenueFrm when it loads.
Imports System.Data.SqlClient
Namespace Global.DordaFen
Partial Public Class SalesProcessDashboard
    Inherits Form

    ''' <summary>
    ''' Runs twelve counts in a fixed pattern: eight on TransactionSingleTBL (four voucher types,
    ''' each with status 'Non Imported' and 'Partially Imported'), two on LedgerMainTBL for settled
    ''' and unsettled sales, then four age bands of unsettled sales. Every block reuses the
    ''' form-level cndcon and cndcmd, opens the connection, reads one value and closes the
    ''' connection again before the next block starts.
    ''' </summary>
    Private Sub CalcBtn_Click(sender As Object, e As EventArgs) Handles CalcBtn.Click
        ' SqlConnection accepts a new ConnectionString only while closed. This works because the
        ' previous click, and each earlier block, ends with cndcon.Close().
        cndcon.ConnectionString = Form1.DTConText.Text
        ' Whatever state the connection starts in, these steps leave it open. The second check
        ' always finds it open, so it is opened, closed and opened once more.
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        ' CreateCommand returns a new command with an empty Parameters collection. Adding
        ' @MSBranch again to the previous block's command would put two parameters of that name on
        ' it.
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Each query differs only in the MSProcessStatus and MSVoucherType literals and in the
        ' label it fills.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @MSBranch And MSVoucherType = 'Quotation';"
        ' The branch filter comes from the main window's branch label. A branch with no rows
        ' yields 0, not an error.
        cndcmd.Parameters.AddWithValue("@MSBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        ' The value shown comes from this reader, whose single column holds the count.
        Dim DR As SqlDataReader = cndcmd.ExecuteReader
        ' COUNT without GROUP BY always returns exactly one row, so Read succeeds even when no
        ' rows match, and the label then shows "0".
        If DR.Read Then
            Dim count = DR.Item(0).ToString
            qotcount.Text = count
        End If
        ' Closing here lets the next block reassign ConnectionString and open a new reader on the
        ' same connection.
        cndcon.Close()
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Same branch and voucher type as the block above, with status 'Partially Imported'.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @MSBranch And MSVoucherType = 'Quotation';"
        cndcmd.Parameters.AddWithValue("@MSBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim DR1 As SqlDataReader = cndcmd.ExecuteReader
        If DR1.Read Then
            Dim count = DR1.Item(0).ToString
            qotpartial.Text = count
        End If
        cndcon.Close()
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Proforma Invoice counts fill PICount and PIPartialCount.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @MSBranch And MSVoucherType = 'Proforma Invoice';"
        cndcmd.Parameters.AddWithValue("@MSBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim DR2 As SqlDataReader = cndcmd.ExecuteReader
        If DR2.Read Then
            Dim count = DR2.Item(0).ToString
            PICount.Text = count
        End If
        cndcon.Close()
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @MSBranch And MSVoucherType = 'Proforma Invoice';"
        cndcmd.Parameters.AddWithValue("@MSBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim DR3 As SqlDataReader = cndcmd.ExecuteReader
        If DR3.Read Then
            Dim count = DR3.Item(0).ToString
            PIPartialCount.Text = count
        End If
        cndcon.Close()
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Sales Order counts fill salesordercount and partialso.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @MSBranch And MSVoucherType = 'Sales Order';"
        cndcmd.Parameters.AddWithValue("@MSBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim DR4 As SqlDataReader = cndcmd.ExecuteReader
        If DR4.Read Then
            Dim count = DR4.Item(0).ToString
            salesordercount.Text = count
        End If
        cndcon.Close()
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @MSBranch And MSVoucherType = 'Sales Order';"
        cndcmd.Parameters.AddWithValue("@MSBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim DR5 As SqlDataReader = cndcmd.ExecuteReader
        If DR5.Read Then
            Dim count = DR5.Item(0).ToString
            partialso.Text = count
        End If
        cndcon.Close()
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Delivery Note counts fill dncount and partialdn.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @MSBranch And MSVoucherType = 'Delivery Note';"
        cndcmd.Parameters.AddWithValue("@MSBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim DR6 As SqlDataReader = cndcmd.ExecuteReader
        If DR6.Read Then
            Dim count = DR6.Item(0).ToString
            dncount.Text = count
        End If
        cndcon.Close()
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @MSBranch And MSVoucherType = 'Delivery Note';"
        cndcmd.Parameters.AddWithValue("@MSBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim DR7 As SqlDataReader = cndcmd.ExecuteReader
        If DR7.Read Then
            Dim count = DR7.Item(0).ToString
            partialdn.Text = count
        End If
        cndcon.Close()
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Job Card counts fill JobCardCountPending and JobCardCountPartialPending.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @MSBranch And MSVoucherType = 'Job Card';"
        cndcmd.Parameters.AddWithValue("@MSBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim DR8 As SqlDataReader = cndcmd.ExecuteReader
        If DR8.Read Then
            Dim count = DR8.Item(0).ToString
            JobCardCountPending.Text = count
        End If
        cndcon.Close()
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @MSBranch And MSVoucherType = 'Job Card';"
        cndcmd.Parameters.AddWithValue("@MSBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim DR9 As SqlDataReader = cndcmd.ExecuteReader
        If DR9.Read Then
            Dim count = DR9.Item(0).ToString
            JobCardCountPartialPending.Text = count
        End If
        cndcon.Close()
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Switches to LedgerMainTBL, filtered by @LedBranch and LedVoucherType 'Sales'. This block
        ' counts LedStatus 'Settled' and the next counts 'Non Settled'.
        cndcmd.CommandText = "Select COUNT(LedID) From LedgerMainTBL Where LedStatus = 'Settled' And LedBranch = @LedBranch And LedVoucherType = 'Sales';"
        cndcmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim DR10 As SqlDataReader = cndcmd.ExecuteReader
        If DR10.Read Then
            Dim count = DR10.Item(0).ToString
            settledcount.Text = count
        End If
        cndcon.Close()
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(LedID) From LedgerMainTBL Where LedStatus = 'Non Settled' And LedBranch = @LedBranch And LedVoucherType = 'Sales';"
        cndcmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()
        Dim DR11 As SqlDataReader = cndcmd.ExecuteReader
        If DR11.Read Then
            Dim count = DR11.Item(0).ToString
            nonsettlecount.Text = count
        End If
        cndcon.Close()
        ' From here, DateTimePicker1 and DateTimePicker2 hold the lower and upper bounds of each
        ' age band, measured back from todaypic. Each band resets both pickers to todaypic before
        ' offsetting them, because AddDays works from the picker's current value. Without the
        ' reset, the offsets of one band would pile onto the previous band's.
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value
        ' Going back 50000 days (about 137 years) leaves the lower bound open in practice, so this
        ' band holds everything at least 91 days old.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000)
        ' With BETWEEN inclusive at both ends, this band is ages 91 days and over. The next band
        ' starts at 90, so an entry dated 91 days before todaypic is counted here and one dated 90
        ' days before is counted in the next band.
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-91)
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Same unsettled-sales filter as the count above, narrowed to LedDate within the current
        ' picker range.
        cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedVoucherType = 'Sales' and LedStatus = 'Non Settled' and LedDate between @FromDate And @ToDate"
        cndcmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        ' Both bounds are sent as month/day/year text. The format drops the pickers' time of day,
        ' so each band covers whole calendar days.
        cndcmd.Parameters.AddWithValue("@FromDate", DateTimePicker1.Value.ToString("MM/dd/yyyy"))
        cndcmd.Parameters.AddWithValue("@ToDate", DateTimePicker2.Value.ToString("MM/dd/yyyy"))
        cndcmd.ExecuteNonQuery()
        Dim DR12 As SqlDataReader = cndcmd.ExecuteReader
        If DR12.Read Then
            Dim count = DR12.Item(0).ToString
            ninetyoneabove.Text = count
        End If
        cndcon.Close()
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value
        ' Band of 61 to 90 days old, written to sixtyonetoninety.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-90)
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-61)
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedVoucherType = 'Sales' and LedStatus = 'Non Settled' and LedDate between @FromDate And @ToDate"
        cndcmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@FromDate", DateTimePicker1.Value.ToString("MM/dd/yyyy"))
        cndcmd.Parameters.AddWithValue("@ToDate", DateTimePicker2.Value.ToString("MM/dd/yyyy"))
        cndcmd.ExecuteNonQuery()
        Dim DR13 As SqlDataReader = cndcmd.ExecuteReader
        If DR13.Read Then
            Dim count = DR13.Item(0).ToString
            sixtyonetoninety.Text = count
        End If
        cndcon.Close()
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value
        ' Band of 31 to 60 days old, written to thirtyonetosixty.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-60)
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-31)
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedVoucherType = 'Sales' and LedStatus = 'Non Settled' and LedDate between @FromDate And @ToDate"
        cndcmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@FromDate", DateTimePicker1.Value.ToString("MM/dd/yyyy"))
        cndcmd.Parameters.AddWithValue("@ToDate", DateTimePicker2.Value.ToString("MM/dd/yyyy"))
        cndcmd.ExecuteNonQuery()
        Dim DR14 As SqlDataReader = cndcmd.ExecuteReader
        If DR14.Read Then
            Dim count = DR14.Item(0).ToString
            thirtyonetosixty.Text = count
        End If
        cndcon.Close()
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value
        ' Last band, 0 to 30 days old, written to zerotothirty.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-30)
        ' An offset of zero keeps the upper bound at todaypic, so entries dated on that day fall
        ' in this band.
        DateTimePicker2.Value = DateTimePicker2.Value.AddDays(0)
        cndcon.ConnectionString = Form1.DTConText.Text
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedVoucherType = 'Sales' and LedStatus = 'Non Settled' and LedDate between @FromDate And @ToDate"
        cndcmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@FromDate", DateTimePicker1.Value.ToString("MM/dd/yyyy"))
        cndcmd.Parameters.AddWithValue("@ToDate", DateTimePicker2.Value.ToString("MM/dd/yyyy"))
        cndcmd.ExecuteNonQuery()
        Dim DR15 As SqlDataReader = cndcmd.ExecuteReader
        If DR15.Read Then
            Dim count = DR15.Item(0).ToString
            zerotothirty.Text = count
        End If
        ' After the click, the two pickers are left holding the 0 to 30 day range.
        cndcon.Close()
    End Sub
    ''' <summary>
    ''' Gives the form, its three grids and its panels the background colour of MenueFrm, so the
    ''' form matches that window's theme each time it loads.
    ''' </summary>
    Private Sub SalesProcessDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = MenueFrm.BackColor
        Me.TransactionSingleTBLDataGridView.BackgroundColor = MenueFrm.BackColor
        Me.TransactionSingleTBLDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor
        Me.TransactionsTBLDataGridView.BackgroundColor = MenueFrm.BackColor
        Me.TransactionsTBLDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor
        Me.LedgerMainTBLDataGridView.BackgroundColor = MenueFrm.BackColor
        Me.LedgerMainTBLDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor
        Me.LedgerMainTBLDataGridView.BackgroundColor = MenueFrm.BackColor
        Me.LedgerMainTBLDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor
        Me.transactionpnl.BackColor = MenueFrm.BackColor
        Me.journalpnl.BackColor = MenueFrm.BackColor
        Me.Panel2.BackColor = MenueFrm.BackColor
    End Sub
    ''' <summary>
    ''' Validate first runs validation on the focused control, and EndEdit pushes the binding
    ''' source's pending row edit into the dataset. Only then does UpdateAll see the edit and write
    ''' the dataset's changes back.
    ''' </summary>
    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
    ''' <summary>
    ''' Fills TransactionSingleTBL from three free-text tool strip boxes. A failing fill, such as a
    ''' database error, is shown in a message box instead of propagating.
    ''' </summary>
    Private Sub FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, MSProcessStatusToolStripTextBox.Text, MSBranchToolStripTextBox.Text, MSVoucherTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Lists pending quotations. The grid is loaded only when the count label from CalcBtn_Click is
    ''' above zero, and the other view handlers below follow the same steps with a different status,
    ''' voucher type, colour and title.
    ''' </summary>
    Private Sub qotview_Click(sender As Object, e As EventArgs) Handles qotview.Click
        ' Val returns 0 for empty or non-numeric text. Until CalcBtn_Click has filled the labels,
        ' or when the count is 0, only the "There is no data" message appears.
        If Val(qotcount.Text) > 0 Then
            ' Points the table adapter at the same connection string the counts used, so the
            ' listed rows come from the same database as the number on the label.
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Non Imported", MdiMainFrm.branchlbl.Text, "Quotation")
            ' Shows the transaction grid panel filling the form and hides the journal panel, so
            ' only one list is visible.
            transactionpnl.Visible = True
            journalpnl.Visible = False
            transactionpnl.Dock = DockStyle.Fill
            ' The title, total and blank labels and Button7 share one colour per list. Quotations
            ' use dark green.
            TittleLBL.BackColor = Color.DarkGreen
            TotalLBL2.BackColor = Color.DarkGreen
            BlankLBL.BackColor = Color.DarkGreen
            Button7.BackColor = Color.DarkGreen
            ' The running total is held as text starting at "0". The + with a cell value is late
            ' bound: when the cells hold numbers, the text is converted and added, for example 100
            ' and 250.5 give "350.5".
            Dim counttot As String = 0
            ' Walks every grid row and sums column index 5, the sixth column.
            For r As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                counttot = counttot + TransactionSingleTBLDataGridView.Rows(r).Cells(5).Value
            Next
            TotalLBL2.Text = counttot
            ' Builds a composite format from the decimal-places setting on the main window. For
            ' example, "N2" gives "{0:N2}", which formats 350.5 as "350.50".
            Dim ComDesimal1 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ' CDbl parses the summed text back to a number using the current culture before it is
            ' formatted.
            TotalLBL2.Text = String.Format(ComDesimal1, CDbl(TotalLBL2.Text))
            ' Every group separator is removed. For example, 1234.5 formatted as N2 is "1,234.50"
            ' and is shown as "1234.50".
            TotalLBL2.Text = TotalLBL2.Text.Replace(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            ' The title tells this list apart from the others that share the same panel.
            TittleLBL.Text = "Pending Quotations"
        Else
            MsgBox("There is no data")
        End If
    End Sub
    ''' <summary>
    ''' Same steps as qotview_Click, for quotations whose status is 'Partially Imported', gated by
    ''' the qotpartial count.
    ''' </summary>
    Private Sub partionqotbtn_Click(sender As Object, e As EventArgs) Handles partionqotbtn.Click
        If Val(qotpartial.Text) > 0 Then
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Partially Imported", MdiMainFrm.branchlbl.Text, "Quotation")
            transactionpnl.Visible = True
            journalpnl.Visible = False
            transactionpnl.Dock = DockStyle.Fill
            TittleLBL.BackColor = Color.DarkGreen
            TotalLBL2.BackColor = Color.DarkGreen
            BlankLBL.BackColor = Color.DarkGreen
            Button7.BackColor = Color.DarkGreen
            ' Sums the sixth column the same way as for pending quotations. A grid with no rows
            ' leaves the total at "0".
            Dim counttot As String = 0
            For r As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                counttot = counttot + TransactionSingleTBLDataGridView.Rows(r).Cells(5).Value
            Next
            TotalLBL2.Text = counttot
            Dim ComDesimal1 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            TotalLBL2.Text = String.Format(ComDesimal1, CDbl(TotalLBL2.Text))
            ' This list strips a literal comma rather than the culture's group separator, so
            ' "1,234.50" becomes "1234.50".
            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)
            ' The title distinguishes partial quotations from the pending list, which uses the
            ' same colour.
            TittleLBL.Text = "Partially Pending Quotations"
        Else
            MsgBox("There is no data")
        End If
    End Sub
    ''' <summary>
    ''' Lists pending Sales Orders, gated by salesordercount and coloured chocolate.
    ''' </summary>
    Private Sub salesorderview_Click(sender As Object, e As EventArgs) Handles salesorderview.Click
        If Val(salesordercount.Text) > 0 Then
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Non Imported", MdiMainFrm.branchlbl.Text, "Sales Order")
            transactionpnl.Visible = True
            journalpnl.Visible = False
            transactionpnl.Dock = DockStyle.Fill
            TittleLBL.BackColor = Color.Chocolate
            TotalLBL2.BackColor = Color.Chocolate
            BlankLBL.BackColor = Color.Chocolate
            Button7.BackColor = Color.Chocolate
            ' Total of the sixth column, built the same way as in qotview_Click.
            Dim counttot As String = 0
            For r As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                counttot = counttot + TransactionSingleTBLDataGridView.Rows(r).Cells(5).Value
            Next
            TotalLBL2.Text = counttot
            Dim ComDesimal1 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            TotalLBL2.Text = String.Format(ComDesimal1, CDbl(TotalLBL2.Text))
            ' Removes commas from the formatted total, for example "12,000.00" becomes "12000.00".
            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)
            TittleLBL.Text = "Pending Sales Orders"
        Else
            MsgBox("There is no data")
        End If
    End Sub
    ''' <summary>
    ''' Lists Sales Orders whose status is 'Partially Imported', gated by partialso. Colour and
    ''' total steps match the pending Sales Order list.
    ''' </summary>
    Private Sub partialsorderbtn_Click(sender As Object, e As EventArgs) Handles partialsorderbtn.Click
        If Val(partialso.Text) > 0 Then
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Partially Imported", MdiMainFrm.branchlbl.Text, "Sales Order")
            transactionpnl.Visible = True
            journalpnl.Visible = False
            transactionpnl.Dock = DockStyle.Fill
            TittleLBL.BackColor = Color.Chocolate
            TotalLBL2.BackColor = Color.Chocolate
            BlankLBL.BackColor = Color.Chocolate
            Button7.BackColor = Color.Chocolate
            Dim counttot As String = 0
            For r As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                counttot = counttot + TransactionSingleTBLDataGridView.Rows(r).Cells(5).Value
            Next
            TotalLBL2.Text = counttot
            Dim ComDesimal1 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ' Formats the summed text with the main window's decimal setting before the commas are
            ' stripped.
            TotalLBL2.Text = String.Format(ComDesimal1, CDbl(TotalLBL2.Text))
            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)
            TittleLBL.Text = "Partially Pending Sales Orders"
        Else
            MsgBox("There is no data")
        End If
    End Sub
    ''' <summary>
    ''' Lists pending Delivery Notes, gated by dncount and coloured dark red. The grid fill, panel
    ''' switch and total follow the same steps as the other view handlers.
    ''' </summary>
    Private Sub dnview_Click(sender As Object, e As EventArgs) Handles dnview.Click
        If Val(dncount.Text) > 0 Then
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Non Imported", MdiMainFrm.branchlbl.Text, "Delivery Note")
            transactionpnl.Visible = True
            journalpnl.Visible = False
            transactionpnl.Dock = DockStyle.Fill
            TittleLBL.BackColor = Color.DarkRed
            TotalLBL2.BackColor = Color.DarkRed
            BlankLBL.BackColor = Color.DarkRed
            Button7.BackColor = Color.DarkRed
            ' Sums the sixth column of every listed Delivery Note.
            Dim counttot As String = 0
            For r As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                counttot = counttot + TransactionSingleTBLDataGridView.Rows(r).Cells(5).Value
            Next
            TotalLBL2.Text = counttot
            Dim ComDesimal1 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            TotalLBL2.Text = String.Format(ComDesimal1, CDbl(TotalLBL2.Text))
            ' Strips commas so the total shows without grouping, as in the other lists.
            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)
            ' Title for the Delivery Note list, shown on the dark red band.
            TittleLBL.Text = "Pending Delivery Notes"
        Else
            MsgBox("There is no data")
        End If
    End Sub

End Class
End Namespace
