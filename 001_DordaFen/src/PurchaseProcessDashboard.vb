' Shows a purchase-process dashboard for the branch named in MdiMainFrm.branchlbl. CalcBtn_Click
' runs a series of COUNT queries over TransactionSingleTBL and LedgerMainTBL and writes each
' result into a label. The view buttons read those labels and, when a count is positive, fill the
' shared TransactionSingleTBL grid with the matching rows, total one column and restyle the
' header. Every query reads its connection string from Form1.DTConText and shares the
' cndcon/cndcmd pair, so CalcBtn must run first or the view buttons see empty counts and report no
' data.
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports QRCoder
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Public Class PurchaseProcessDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills ten dashboard counts in order: purchase-order and receipt-note counts by import
    ''' status, purchase ledger counts by settlement status, then unsettled purchase entries split
    ''' into four age buckets. Each block repeats the same steps on the shared connection and writes
    ''' its COUNT into its own label.
    ''' </summary>
    Private Sub CalcBtn_Click(sender As Object, e As EventArgs) Handles CalcBtn.Click
        '--------------------------------- Pending PO
        '------- Pending Purchase Order

        cndcon.ConnectionString = Form1.DTConText.Text

        ' Open throws on a connection that is already open, so it is closed first.
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If

        cndcon.Open()

        ' The connection is closed and opened a second time, so it is open when the command below
        ' is created.
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If

        cndcon.Open()

        ' CreateCommand returns a new command with an empty parameter collection, so @branch can
        ' be added again in each block without clashing with an earlier one.
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' 'Non Imported' with 'Purchase Order' selects the orders counted as pending; the branch
        ' is passed as a parameter, not pasted into the SQL.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @branch And MSVoucherType = 'Purchase Order';"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)

        ' ExecuteNonQuery runs the SELECT and discards the result; ExecuteReader below runs it
        ' again, and only the reader's value reaches the label.
        cndcmd.ExecuteNonQuery()
        Dim rt As SqlClient.SqlDataReader = cndcmd.ExecuteReader

        Dim sorder As String

        ' An aggregate COUNT always returns one row, so Read succeeds and the label shows "0" when
        ' nothing matches rather than keeping its old text.
        If rt.Read Then
            sorder = rt.Item(0).ToString

            salesordercount.Text = sorder
        End If

        ' Closing the connection also ends the open reader, which lets the next block reset the
        ' connection string and open it again.
        cndcon.Close()


        '------- Partially Pending Purchase Order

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
        ' Same query as the pending count, but for orders whose status is 'Partially Imported'.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @branch And MSVoucherType = 'Purchase Order';"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)

        cndcmd.ExecuteNonQuery()
        Dim rt1 As SqlClient.SqlDataReader = cndcmd.ExecuteReader

        Dim spartialorder As String

        If rt1.Read Then
            spartialorder = rt1.Item(0).ToString

            partialso.Text = spartialorder
        End If

        cndcon.Close()


        '------- Pending Receipt Note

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
        ' Receipt notes use the same table and statuses as purchase orders and differ only in
        ' MSVoucherType.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Non Imported' And MSBranch = @branch And MSVoucherType = 'Receipt Note';"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)

        cndcmd.ExecuteNonQuery()
        Dim rtdn As SqlClient.SqlDataReader = cndcmd.ExecuteReader

        Dim dnnumber As String

        If rtdn.Read Then
            dnnumber = rtdn.Item(0).ToString

            dncount.Text = dnnumber
        End If

        cndcon.Close()


        '------- Partially Pending Receipt Note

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
        ' Counts receipt notes that are only partly imported; the result goes to partialdn.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSProcessStatus = 'Partially Imported' And MSBranch = @branch And MSVoucherType = 'Receipt Note';"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)

        cndcmd.ExecuteNonQuery()
        Dim rtdnp As SqlClient.SqlDataReader = cndcmd.ExecuteReader

        Dim dnpnumber As String

        If rtdnp.Read Then
            dnpnumber = rtdnp.Item(0).ToString

            partialdn.Text = dnpnumber
        End If

        cndcon.Close()


        '------- Settled Payment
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
        ' The payment counts switch to LedgerMainTBL and count 'Purchase' ledger entries by
        ' LedStatus instead of import status.
        cndcmd.CommandText = "Select COUNT(LedID) From LedgerMainTBL Where LedStatus = 'Settled' And LedBranch = @branch And LedVoucherType = 'Purchase';"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)

        cndcmd.ExecuteNonQuery()
        Dim rtsettle As SqlClient.SqlDataReader = cndcmd.ExecuteReader

        Dim sts As String

        If rtsettle.Read Then
            sts = rtsettle.Item(0).ToString

            settledcount.Text = sts
        End If

        cndcon.Close()

        '------- Unsettled Payment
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
        ' 'Non Settled' purchase entries; the four age buckets below split this same set by
        ' LedDate.
        cndcmd.CommandText = "Select COUNT(LedID) From LedgerMainTBL Where LedStatus = 'Non Settled' And LedBranch = @branch And LedVoucherType = 'Purchase';"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)

        cndcmd.ExecuteNonQuery()
        Dim rtunsettle As SqlClient.SqlDataReader = cndcmd.ExecuteReader

        Dim uns As String

        If rtunsettle.Read Then
            uns = rtunsettle.Item(0).ToString

            nonsettlecount.Text = uns
        End If

        cndcon.Close()


        '--------- Over 91 Days
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value

        ' The oldest bucket runs from 50000 days back, far enough to catch any past entry, up to
        ' 91 days before todaypic. So with today as day 200, it covers every date up to day 109.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000)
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
        ' BETWEEN includes both ends. The picker values are turned into MM/dd/yyyy text, so only
        ' the calendar day takes part in the comparison.
        cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @branch and LedVoucherType = 'Purchase' and LedStatus = 'Non Settled' and LedDate between '" & DateTimePicker1.Value.ToString("MM/dd/yyyy") & "' And '" & DateTimePicker2.Value.ToString("MM/dd/yyyy") & "'"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()

        Dim rt91 As SqlClient.SqlDataReader = cndcmd.ExecuteReader

        Dim ovr91 As String

        If rt91.Read Then
            ovr91 = rt91.Item(0).ToString

            ninetyoneabove.Text = ovr91
        End If

        cndcon.Close()


        '--------- 61 to 90 Days
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value

        ' With today as day 200, this bucket covers days 110 through 139. Day 109 belongs to the
        ' 91+ bucket and day 140 to the 31-60 bucket, so adjacent buckets never share a day.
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
        cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @branch and LedVoucherType = 'Purchase' and LedStatus = 'Non Settled' and LedDate between '" & DateTimePicker1.Value.ToString("MM/dd/yyyy") & "' And '" & DateTimePicker2.Value.ToString("MM/dd/yyyy") & "'"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()

        Dim rt61 As SqlClient.SqlDataReader = cndcmd.ExecuteReader

        Dim ovr61 As String

        If rt61.Read Then
            ovr61 = rt61.Item(0).ToString

            sixtyonetoninety.Text = ovr61
        End If

        cndcon.Close()


        '--------- 31 to 60 Days
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value

        ' 60 to 31 days back: with today as day 200, days 140 through 169.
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
        cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @branch and LedVoucherType = 'Purchase' and LedStatus = 'Non Settled' and LedDate between '" & DateTimePicker1.Value.ToString("MM/dd/yyyy") & "' And '" & DateTimePicker2.Value.ToString("MM/dd/yyyy") & "'"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()

        Dim rt31 As SqlClient.SqlDataReader = cndcmd.ExecuteReader

        Dim ovr31 As String

        If rt31.Read Then
            ovr31 = rt31.Item(0).ToString

            thirtyonetosixty.Text = ovr31
        End If

        cndcon.Close()


        '--------- 0 to 30 Days
        DateTimePicker1.Value = todaypic.Value
        DateTimePicker2.Value = todaypic.Value

        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-30)
        ' Adding zero days leaves the upper bound at today, so entries dated today fall in the
        ' 0-30 bucket, which with today as day 200 covers days 170 through 200.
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
        cndcmd.CommandText = "SELECT COUNT(LedID) FROM LedgerMainTBL WHERE LedBranch = @branch and LedVoucherType = 'Purchase' and LedStatus = 'Non Settled' and LedDate between '" & DateTimePicker1.Value.ToString("MM/dd/yyyy") & "' And '" & DateTimePicker2.Value.ToString("MM/dd/yyyy") & "'"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.ExecuteNonQuery()

        Dim rt030 As SqlClient.SqlDataReader = cndcmd.ExecuteReader

        Dim ovr030 As String

        If rt030.Read Then
            ovr030 = rt030.Item(0).ToString

            zerotothirty.Text = ovr030
        End If

        cndcon.Close()


    End Sub
    ''' <summary>
    ''' Copies MenueFrm's background colour onto this form, its three grids and its panels so the
    ''' dashboard matches the menu form.
    ''' </summary>
    Private Sub SalesProcessDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = MenueFrm.BackColor

        TransactionSingleTBLDataGridView.BackgroundColor = MenueFrm.BackColor
        TransactionSingleTBLDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor

        TransactionsTBLDataGridView.BackgroundColor = MenueFrm.BackColor
        TransactionsTBLDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor

        LedgerMainTBLDataGridView.BackgroundColor = MenueFrm.BackColor
        LedgerMainTBLDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor


        LedgerMainTBLDataGridView.BackgroundColor = MenueFrm.BackColor
        LedgerMainTBLDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor

        transactionpnl.BackColor = MenueFrm.BackColor
        journalpnl.BackColor = MenueFrm.BackColor

        Panel2.BackColor = MenueFrm.BackColor


    End Sub

    ''' <summary>
    ''' Validate and EndEdit push any pending grid edit into the DataSet, and UpdateAll then writes
    ''' every changed table in DordaFenDBDataSet back to the database.
    ''' </summary>
    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' Fills TransactionSingleTBL using the status, branch and voucher type typed into the toolbar
    ''' boxes. Any failure, such as a bad connection, is shown in a message box instead of being
    ''' raised.
    ''' </summary>
    Private Sub FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, MSProcessStatusToolStripTextBox.Text, MSBranchToolStripTextBox.Text, MSVoucherTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Shows the pending purchase orders counted by CalcBtn in the transaction panel, together with
    ''' a formatted total of the grid's sixth column.
    ''' </summary>
    Private Sub salesorderview_Click(sender As Object, e As EventArgs) Handles salesorderview.Click
        ' Val returns 0 for empty or non-numeric text, so before CalcBtn has run this branch shows
        ' "There is no data".
        If Val(salesordercount.Text) > 0.0 Then

            ' The adapter's connection is repointed at the current connection string before each
            ' fill, so the grid uses the same database as the counts.
            Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Non Imported", MdiMainFrm.branchlbl.Text, "Purchase Order")

            transactionpnl.Visible = True
            journalpnl.Visible = False
            ' Docking to Fill lets the transaction panel take the form's whole client area while
            ' the journal panel is hidden.
            transactionpnl.Dock = DockStyle.Fill

            ' Chocolate marks purchase-order views; the receipt-note view below uses DarkRed on
            ' the same four controls.
            TittleLBL.BackColor = Color.Chocolate
            TotalLBL2.BackColor = Color.Chocolate
            BlankLBL.BackColor = Color.Chocolate
            Button7.BackColor = Color.Chocolate

            Dim toAverage As String = 0
            Dim ToAverageFor As Integer
            ' Adds the value in cell index 5 of every grid row into toAverage. Despite the name,
            ' this gives a total, not an average.
            For ToAverageFor = 0 To (Me.TransactionSingleTBLDataGridView.RowCount - 1) Step +1
                toAverage = toAverage + Me.TransactionSingleTBLDataGridView.Rows(ToAverageFor).Cells(5).Value
            Next

            TotalLBL2.Text = toAverage

            ' The format string is built from the decimal-places setting on MdiMainFrm. For
            ' example, "N2" gives "{0:N2}", so a total of 1234.5 becomes "1,234.50" where comma is
            ' the group separator.
            Dim format As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            TotalLBL2.Text = String.Format(format, CDbl(TotalLBL2.Text))

            ' Stripping commas turns "1,234.50" into "1234.50", so the label holds a plain number
            ' with no group separators.
            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)

            TittleLBL.Text = "Pending Purchase Orders"
        Else

            MsgBox("There is no data")

        End If

    End Sub


    ''' <summary>
    ''' Same flow as the pending-order view, but for 'Partially Imported' purchase orders, using the
    ''' count held in partialso.
    ''' </summary>
    Private Sub partialsorderbtn_Click(sender As Object, e As EventArgs) Handles partialsorderbtn.Click
        If Val(partialso.Text) > 0.0 Then

            Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Partially Imported", MdiMainFrm.branchlbl.Text, "Purchase Order")

            transactionpnl.Visible = True
            journalpnl.Visible = False
            transactionpnl.Dock = DockStyle.Fill

            TittleLBL.BackColor = Color.Chocolate
            TotalLBL2.BackColor = Color.Chocolate
            BlankLBL.BackColor = Color.Chocolate
            Button7.BackColor = Color.Chocolate

            Dim toAverage As String = 0
            Dim ToAverageFor As Integer
            For ToAverageFor = 0 To (Me.TransactionSingleTBLDataGridView.RowCount - 1) Step +1
                toAverage = toAverage + Me.TransactionSingleTBLDataGridView.Rows(ToAverageFor).Cells(5).Value
            Next

            TotalLBL2.Text = toAverage

            Dim format As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            TotalLBL2.Text = String.Format(format, CDbl(TotalLBL2.Text))

            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)

            ' The title and colour are the only things that tell the user which of the
            ' purchase-order lists is on screen.
            TittleLBL.Text = "Partially Pending Purchase Orders"


        Else

            MsgBox("There is no data")

        End If
    End Sub

    ''' <summary>
    ''' Lists receipt notes that are still 'Non Imported', guarded by the dncount label filled by
    ''' CalcBtn, and totals column index 5 the same way as the order views.
    ''' </summary>
    Private Sub dnview_Click(sender As Object, e As EventArgs) Handles dnview.Click
        If Val(dncount.Text) > 0.0 Then

            Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(Me.DordaFenDBDataSet.TransactionSingleTBL, "Non Imported", MdiMainFrm.branchlbl.Text, "Receipt Note")

            transactionpnl.Visible = True
            journalpnl.Visible = False
            transactionpnl.Dock = DockStyle.Fill

            ' DarkRed tells the receipt-note list apart from the Chocolate purchase-order lists.
            TittleLBL.BackColor = Color.DarkRed
            TotalLBL2.BackColor = Color.DarkRed
            BlankLBL.BackColor = Color.DarkRed
            Button7.BackColor = Color.DarkRed

            Dim toAverage As String = 0
            Dim ToAverageFor As Integer
            For ToAverageFor = 0 To (Me.TransactionSingleTBLDataGridView.RowCount - 1) Step +1
                toAverage = toAverage + Me.TransactionSingleTBLDataGridView.Rows(ToAverageFor).Cells(5).Value
            Next

            TotalLBL2.Text = toAverage

            Dim format As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            TotalLBL2.Text = String.Format(format, CDbl(TotalLBL2.Text))

            TotalLBL2.Text = TotalLBL2.Text.Replace(",", String.Empty)

            ' The grid is filtered on the 'Receipt Note' voucher type; only the title calls these
            ' goods received notes.
            TittleLBL.Text = "Pending Goods Received Notes"


        Else

            MsgBox("There is no data")

        End If
    End Sub
End Class
