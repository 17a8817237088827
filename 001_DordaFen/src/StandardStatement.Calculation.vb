' Produces an account statement for the ledger named in AccountNameLBL, limited by the
' reconciliation choice in StatusCombo. AllBranch sums debits and credits before the start date
' into OpBal and after the end date into pdcLBL. It then loads and filters the ledger rows into
' the grid, sorts them and writes a running balance into cell 14, keeping the running total in
' Label2. CalcStatement runs last: it colours rows, totals the debit and credit columns, and
' formats the opening, totals and closing figures. It depends on OpBal and Label2 already being
' set, so it must follow the balance loop.
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class StandardStatement
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Three status blocks repeat the same steps and differ only in the reconciliation condition.
    ''' If StatusCombo holds any other text, nothing is queried and no display changes.
    ''' </summary>
    Private Sub AllBranch()

        ' "All" applies no reconciliation condition in the SQL or in the grid filter.
        If StatusCombo.Text = "All" Then
            Try
                ' BETWEEN includes both ends, so the opening range stops one day before StartDate.
                ' The start day's entries then appear only in the grid. For example, StartDate on
                ' the 10th makes the opening range run from VeryOldDate to the 9th.
                StartDateMin1.Value = StartDate.Value.AddDays(-1)

                ' --- Opening Balance (All) ---
                Dim totalDrOp As Decimal = 0
                Dim totalCrOp As Decimal = 0

                ' Each aggregate query opens its own connection from the text in Form1.DTConText.
                ' The Using blocks close it even when an exception jumps to the Catch.
                Using conOp As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    conOp.Open()
                    Using cmdOp As New SqlCommand(
                                "SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedDate BETWEEN @from AND @to", conOp)
                        cmdOp.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmdOp.Parameters.AddWithValue("@from", VeryOldDate.Value)
                        cmdOp.Parameters.AddWithValue("@to", StartDateMin1.Value)

                        Using rdrOp As SqlDataReader = cmdOp.ExecuteReader()
                            ' SUM over no matching rows still returns one row of NULLs, so Read
                            ' succeeds and the IsDBNull checks turn them into 0.
                            If rdrOp.Read() Then
                                totalDrOp = If(IsDBNull(rdrOp(0)), 0D, CDec(rdrOp.GetDecimal(0)))
                                totalCrOp = If(IsDBNull(rdrOp(1)), 0D, CDec(rdrOp.GetDecimal(1)))
                            End If
                        End Using
                    End Using
                End Using

                ' The opening balance is debits minus credits. Debits of 500 and credits of 200
                ' give 300, and a credit-heavy history gives a negative value.
                Dim openingBalance As Decimal = totalDrOp - totalCrOp
                OpBal.Text = openingBalance.ToString()

                ' --- Cheque Balance (All) ---
                pdcpicker.Value = EndDate.Value.AddDays(10000)
                ' The post-dated window starts the day after EndDate and ends 10000 days later.
                ' Entries dated after the statement are counted in pdcLBL and never enter the grid
                ' range.
                pdcpickerstart.Value = EndDate.Value.AddDays(1)

                Dim TotalDRpdc As Decimal = 0
                Dim TotalCRpdc As Decimal = 0

                Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    con.Open()
                    Using cmd As New SqlCommand(
                        "SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedDate BETWEEN @from AND @to", con)
                        cmd.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmd.Parameters.AddWithValue("@from", pdcpickerstart.Value)
                        cmd.Parameters.AddWithValue("@to", pdcpicker.Value)

                        Using rdr As SqlDataReader = cmd.ExecuteReader()
                            If rdr.Read() Then
                                TotalDRpdc = If(IsDBNull(rdr(0)), 0D, CDec(rdr.GetDecimal(0)))
                                TotalCRpdc = If(IsDBNull(rdr(1)), 0D, CDec(rdr.GetDecimal(1)))
                            End If
                        End Using
                    End Using
                End Using

                Dim pdc As Decimal = TotalDRpdc - TotalCRpdc
                ' Builds a composite format from the decimal-places text. "N2" becomes "{0:N2}",
                ' so 1234.5 formats as "1,234.50", and removing commas leaves "1234.50". Val stops
                ' at the first comma it meets, so the separators must not reach it.
                Dim pdcTagg As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                pdcLBL.Text = String.Format(pdcTagg, pdc).Replace(",", "")

                ' --- Main Data (All) ---
                LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' The adapter's connection string is set to the same database as the aggregate
                ' queries before it fills the dataset table for this ledger and date range.
                Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL,
                    AccountNameLBL.Text, StartDate.Value, EndDate.Value)

                ' The view is narrowed again by date, name and status. Apostrophes in the account
                ' name are doubled so the filter expression stays valid. The dates come from the
                ' pickers' display text, so that text must be a date form the filter expression
                ' can parse.
                LedgerMainTBLBindingSource.Filter = String.Format(
                    "LedDate >= '{0}' AND LedDate <= '{1}' AND LedLedgerName = '{2}'",
                    StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"))

                ' CheckBox3 chooses which of the first two grid columns orders the rows. The
                ' running balance below follows that order.
                Dim col As Integer = If(CheckBox3.Checked, 1, 0)
                Me.LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(col), ListSortDirection.Ascending)

                ' The running total starts from the opening balance and is carried as text in
                ' Label2.
                Label2.Text = Val(OpBal.Text)

                ' Each real row adds its debit (cell 12), subtracts its credit (cell 13) and
                ' stores the result in cell 14. With an opening of 300, a row with debit 100 shows
                ' 400, and a following row with credit 50 shows 350. The placeholder new row is
                ' skipped.
                For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    If Not row.IsNewRow Then
                        row.Cells(14).Value = "0"
                        Label2.Text = Val(Label2.Text) + Val(row.Cells(12).Value) - Val(row.Cells(13).Value)
                        row.Cells(14).Value = Label2.Text
                    End If
                Next

                ' Runs after the loop so Label2 holds the balance after the last row.
                CalcStatement()

            Catch ex As Exception
                ' Any failure in this block is reported in a message box, and the displays updated
                ' before the failure keep their new values.
                MessageBox.Show("Error: " & ex.Message)
            End Try
        End If


        ' Only rows whose LedReconStatus equals "Reconciled" count toward the opening balance, the
        ' post-dated balance and the visible rows.
        If StatusCombo.Text = "Reconciled" Then
            Try
                StartDateMin1.Value = StartDate.Value.AddDays(-1)

                ' --- Opening Balance (Reconciled) ---
                Dim totalDrOp As Decimal = 0
                Dim totalCrOp As Decimal = 0

                Using conOp As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    conOp.Open()
                    Using cmdOp As New SqlCommand(
                                "SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedReconStatus = @status AND LedDate BETWEEN @from AND @to", conOp)
                        cmdOp.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmdOp.Parameters.AddWithValue("@status", "Reconciled")
                        cmdOp.Parameters.AddWithValue("@from", VeryOldDate.Value)
                        cmdOp.Parameters.AddWithValue("@to", StartDateMin1.Value)

                        Using rdrOp As SqlDataReader = cmdOp.ExecuteReader()
                            If rdrOp.Read() Then
                                totalDrOp = If(IsDBNull(rdrOp(0)), 0D, CDec(rdrOp.GetDecimal(0)))
                                totalCrOp = If(IsDBNull(rdrOp(1)), 0D, CDec(rdrOp.GetDecimal(1)))
                            End If
                        End Using
                    End Using
                End Using

                Dim openingBalance As Decimal = totalDrOp - totalCrOp
                OpBal.Text = openingBalance.ToString()

                ' --- Cheque Balance (Reconciled) ---
                pdcpicker.Value = EndDate.Value.AddDays(10000)
                pdcpickerstart.Value = EndDate.Value.AddDays(1)

                Dim TotalDRpdc As Decimal = 0
                Dim TotalCRpdc As Decimal = 0

                Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    con.Open()
                    Using cmd As New SqlCommand(
                                "SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedReconStatus = @status AND LedDate BETWEEN @from AND @to", con)
                        cmd.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmd.Parameters.AddWithValue("@status", "Reconciled")
                        cmd.Parameters.AddWithValue("@from", pdcpickerstart.Value)
                        cmd.Parameters.AddWithValue("@to", pdcpicker.Value)

                        Using rdr As SqlDataReader = cmd.ExecuteReader()
                            If rdr.Read() Then
                                TotalDRpdc = If(IsDBNull(rdr(0)), 0D, CDec(rdr.GetDecimal(0)))
                                TotalCRpdc = If(IsDBNull(rdr(1)), 0D, CDec(rdr.GetDecimal(1)))
                            End If
                        End Using
                    End Using
                End Using

                Dim pdc As Decimal = TotalDRpdc - TotalCRpdc
                Dim pdcTagg As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                pdcLBL.Text = String.Format(pdcTagg, pdc).Replace(",", "")

                ' --- Main Data (Reconciled) ---
                LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL,
                    AccountNameLBL.Text, StartDate.Value, EndDate.Value)

                LedgerMainTBLBindingSource.Filter = String.Format(
                    "LedDate >= '{0}' AND LedDate <= '{1}' AND LedLedgerName = '{2}' and LedReconStatus = 'Reconciled'",
                    StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"))

                Dim col As Integer = If(CheckBox3.Checked, 1, 0)
                Me.LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(col), ListSortDirection.Ascending)

                Label2.Text = Val(OpBal.Text)

                For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    If Not row.IsNewRow Then
                        row.Cells(14).Value = "0"
                        Label2.Text = Val(Label2.Text) + Val(row.Cells(12).Value) - Val(row.Cells(13).Value)
                        row.Cells(14).Value = Label2.Text
                    End If
                Next

                CalcStatement()

            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message)
            End Try
        End If

        ' Rows with a NULL status are included by the IS NULL test, because the <> comparison
        ' alone would exclude them in SQL.
        If StatusCombo.Text = "Not Reconciled" Then
            Try
                ' --- Opening Balance (Not Reconciled) ---
                StartDateMin1.Value = StartDate.Value.AddDays(-1)

                Dim totalDrOp As Decimal = 0
                Dim totalCrOp As Decimal = 0

                Using conOp As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    conOp.Open()
                    Using cmdOp As New SqlCommand(
                                "SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND (LedReconStatus IS NULL OR LedReconStatus <> @status) AND LedDate BETWEEN @from AND @to", conOp)
                        cmdOp.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmdOp.Parameters.AddWithValue("@status", "Reconciled")
                        cmdOp.Parameters.AddWithValue("@from", VeryOldDate.Value)
                        cmdOp.Parameters.AddWithValue("@to", StartDateMin1.Value)

                        Using rdrOp As SqlDataReader = cmdOp.ExecuteReader()
                            If rdrOp.Read() Then
                                totalDrOp = If(IsDBNull(rdrOp(0)), 0D, CDec(rdrOp.GetDecimal(0)))
                                totalCrOp = If(IsDBNull(rdrOp(1)), 0D, CDec(rdrOp.GetDecimal(1)))
                            End If
                        End Using
                    End Using
                End Using

                Dim openingBalance As Decimal = totalDrOp - totalCrOp
                OpBal.Text = openingBalance.ToString()

                ' --- Cheque Balance (Not Reconciled) ---
                pdcpicker.Value = EndDate.Value.AddDays(10000)
                pdcpickerstart.Value = EndDate.Value.AddDays(1)

                Dim TotalDRpdc As Decimal = 0
                Dim TotalCRpdc As Decimal = 0

                Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    con.Open()
                    Using cmd As New SqlCommand(
                                "SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND (LedReconStatus IS NULL OR LedReconStatus <> @status) AND LedDate BETWEEN @from AND @to", con)
                        cmd.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmd.Parameters.AddWithValue("@status", "Reconciled")
                        cmd.Parameters.AddWithValue("@from", pdcpickerstart.Value)
                        cmd.Parameters.AddWithValue("@to", pdcpicker.Value)

                        Using rdr As SqlDataReader = cmd.ExecuteReader()
                            If rdr.Read() Then
                                TotalDRpdc = If(IsDBNull(rdr(0)), 0D, CDec(rdr.GetDecimal(0)))
                                TotalCRpdc = If(IsDBNull(rdr(1)), 0D, CDec(rdr.GetDecimal(1)))
                            End If
                        End Using
                    End Using
                End Using

                Dim pdc As Decimal = TotalDRpdc - TotalCRpdc
                Dim pdcTagg As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                pdcLBL.Text = String.Format(pdcTagg, pdc).Replace(",", "")

                ' --- Main Data (Not Reconciled) ---
                LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL,
                    AccountNameLBL.Text, StartDate.Value, EndDate.Value)

                ' The grid filter uses the same NULL-or-different condition, so the visible rows
                ' match the rows summed in SQL.
                LedgerMainTBLBindingSource.Filter = String.Format(
                    "LedDate >= '{0}' AND LedDate <= '{1}' AND LedLedgerName = '{2}' AND (LedReconStatus IS NULL OR LedReconStatus <> 'Reconciled')",
                    StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"))

                Dim col As Integer = If(CheckBox3.Checked, 1, 0)
                Me.LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(col), ListSortDirection.Ascending)

                Label2.Text = Val(OpBal.Text)

                For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    If Not row.IsNewRow Then
                        row.Cells(14).Value = "0"
                        Label2.Text = Val(Label2.Text) + Val(row.Cells(12).Value) - Val(row.Cells(13).Value)
                        row.Cells(14).Value = Label2.Text
                    End If
                Next

                CalcStatement()

            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Shows the grid instead of the report viewer, colours each row and writes the formatted
    ''' summary figures. The opening and closing values come from OpBal and Label2 as AllBranch left
    ''' them.
    ''' </summary>
    Private Sub CalcStatement()
        LedgerMainTBLDataGridView.Visible = True
        ReportViewer1.Visible = False
        LedgerMainTBLDataGridView.Dock = DockStyle.Fill
        Button4.Enabled = True
        ' An error while colouring jumps straight to the totals, leaving the remaining rows
        ' uncoloured.
        On Error GoTo L0
        Dim x As Integer = 0
        For x = 0 To LedgerMainTBLDataGridView.RowCount - 1 Step 1
            ' "Customer" matches this test and the next one, so the second block decides its
            ' colours. A zero debit gives LightCyan and a nonzero debit gives LavenderBlush, the
            ' reverse of Cash and Bank.
            If cashorbanktxt.Text = "Cash" Or cashorbanktxt.Text = "Bank" Or cashorbanktxt.Text = "Customer" Then
                If Val(LedgerMainTBLDataGridView.Rows(x).Cells(12).Value) = 0 Then
                    LedgerMainTBLDataGridView.Rows(x).DefaultCellStyle.BackColor = Color.LavenderBlush
                Else
                    LedgerMainTBLDataGridView.Rows(x).DefaultCellStyle.BackColor = Color.LightCyan
                End If
            End If
            If cashorbanktxt.Text = "Supplier" Or cashorbanktxt.Text = "Customer" Then
                If Val(LedgerMainTBLDataGridView.Rows(x).Cells(12).Value) = 0 Then
                    LedgerMainTBLDataGridView.Rows(x).DefaultCellStyle.BackColor = Color.LightCyan
                Else
                    LedgerMainTBLDataGridView.Rows(x).DefaultCellStyle.BackColor = Color.LavenderBlush
                End If
            End If

        Next

L0:
        ' The opening figure is copied from OpBal before formatting, so OpBal keeps its
        ' unformatted value.
        openingg.Text = OpBal.Text

        Dim tot1 As String = 0
        Dim t As Integer = 0
        ' Adds the debit cell of every grid row, in grid order, to give the debit total.
        For t = 0 To LedgerMainTBLDataGridView.RowCount - 1 Step 1
            tot1 = tot1 + LedgerMainTBLDataGridView.Rows(t).Cells(12).Value
        Next
        totaldr.Text = tot1

        Dim tot2 As String = 0
        ' Adds the credit column (cell 13) the same way to give the credit total.
        For t1 = 0 To LedgerMainTBLDataGridView.RowCount - 1 Step 1
            tot2 = tot2 + LedgerMainTBLDataGridView.Rows(t1).Cells(13).Value
        Next
        totalcr.Text = tot2

        ' The closing balance is the running total left by the last grid row. With no rows it
        ' equals the opening balance.
        bal.Text = Val(Label2.Text)
        ' Uses the same decimal-places format as the post-dated figure, so all summary labels
        ' match.
        Dim yyy228 As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"

        ' Each label is parsed with CDbl, reformatted and stripped of thousands separators. A
        ' total of 2500 with "N2" becomes "2500.00".
        totaldr.Text = String.Format(yyy228, CDbl(totaldr.Text))
        totaldr.Text = totaldr.Text.Replace(",", String.Empty)

        totalcr.Text = String.Format(yyy228, CDbl(totalcr.Text))
        totalcr.Text = totalcr.Text.Replace(",", String.Empty)

        openingg.Text = String.Format(yyy228, CDbl(openingg.Text))
        openingg.Text = openingg.Text.Replace(",", String.Empty)

        bal.Text = String.Format(yyy228, CDbl(bal.Text))
        bal.Text = bal.Text.Replace(",", String.Empty)
        ' Restores the default cursor once all labels are written.
        Cursor = Cursors.Default

    End Sub

    Private Sub DashBordCalcTimer_Tick(sender As Object, e As EventArgs) Handles DashBordCalcTimer.Tick
        ' Disabling the timer on its first tick makes it fire at most once per enable, and this
        ' handler does no other work.
        DashBordCalcTimer.Enabled = False

    End Sub

    Private Sub LedgerMainTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellContentClick

    End Sub
End Class
