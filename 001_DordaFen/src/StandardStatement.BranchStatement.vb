' Builds a ledger statement for the chosen branch and account name and shows it on this form. It
' computes an opening balance from everything dated before the start date. It also computes a
' post-dated amount from everything dated after the end date. It then fills and filters the grid
' for the period, sorts it and writes a running balance into each row. Finally it totals the debit
' and credit columns, formats the summary labels and calls CalcStatement. The three status cases
' run the same pipeline and differ only in the reconciliation condition added to the SQL and to
' the grid filter.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class StandardStatement
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must run after StartDate, EndDate, VeryOldDate, BranchCombo, AccountNameLBL and StatusCombo
    ''' are set, because every query and filter reads them directly from the controls.
    ''' </summary>
    Private Sub SelectedBranch()
        Try
            ' BETWEEN includes both ends, so the opening-balance window has to stop on the day
            ' before StartDate; otherwise entries on the first day of the period would be counted
            ' twice, once in the opening balance and once in the grid.
            Me.StartDateMin1.Value = Me.StartDate.Value.AddDays(-1)
            ' Sets the upper bound of the post-dated window to 10000 days past EndDate, so that
            ' window covers everything from the day after EndDate up to that point.
            Me.pdcpicker.Value = Me.EndDate.Value.AddDays(10000)
            Me.pdcpickerstart.Value = Me.EndDate.Value.AddDays(1)
            ' con and con2 get the same connection string, built from Form1.DTConText.Text with
            ' Persist Security Info appended.
            Dim constext As String = Form1.DTConText.Text + ";Persist Security Info=True"
            con.ConnectionString = constext
            con2.ConnectionString = constext

            ' Helper for every SUM query. It binds the branch and ledger name as parameters, opens
            ' the connection and reads a single value. It closes the connection in Finally, so
            ' each query leaves the connection closed even when ExecuteScalar throws.
            Dim getScalarValueFromSQLCmd As Func(Of SqlConnection, String, String) = Function(connection As SqlConnection, sql As String) As String
                                                                                        Using com As New SqlCommand(sql, connection)
                                                                                            com.Parameters.AddWithValue("@LedBranch", BranchCombo.Text)
                                                                                            com.Parameters.AddWithValue("@LedLedgerName", AccountNameLBL.Text)
                                                                                            ' Closing first means Open cannot fail on a
                                                                                            ' connection left open by an earlier call.
                                                                                            If connection.State = Data.ConnectionState.Open Then connection.Close()
                                                                                            connection.Open()
                                                                                            Dim val As Object
                                                                                            Try
                                                                                                val = com.ExecuteScalar()
                                                                                            Finally
                                                                                                connection.Close()
                                                                                            End Try
                                                                                            ' SUM over no matching rows returns NULL, which
                                                                                            ' becomes "0" so the later Val calls yield 0 instead
                                                                                            ' of failing.
                                                                                            Return If(IsDBNull(val), "0", val.ToString())
                                                                                        End Using
                                                                                    End Function

            ' Formats dates as month/day/four-digit year with the invariant culture, so the SQL
            ' date literals do not change with the user's regional settings; the fifth of March
            ' becomes 03/05 followed by the year.
            Dim GetDateStringInMDYY = Function(d As Date) d.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture)

            ' The three status checks are separate If blocks, but the values are distinct, so at
            ' most one runs; any other StatusCombo text leaves the grid and labels untouched.
            If StatusCombo.Text = "All" Then
                ' {0} and {1} take the formatted date bounds; branch and ledger name go in through
                ' the helper's parameters.
                Dim fromSQL As String = "FROM LedgerMainTBL WHERE LedBranch = @LedBranch AND LedLedgerName = @LedLedgerName AND LedDate BETWEEN '{0}' AND '{1}'"
                ' The opening-balance window runs from VeryOldDate to the day before StartDate.
                Dim debitOpbal As String = getScalarValueFromSQLCmd(con, "SELECT SUM(LedDr) " & String.Format(fromSQL, GetDateStringInMDYY(VeryOldDate.Value), GetDateStringInMDYY(StartDateMin1.Value)))
                Dim creditOpbal As String = getScalarValueFromSQLCmd(con, "SELECT SUM(LedCr) " & String.Format(fromSQL, GetDateStringInMDYY(VeryOldDate.Value), GetDateStringInMDYY(StartDateMin1.Value)))
                ' Opening balance is debits minus credits; for example debit 500 and credit 200
                ' give 300.
                OpBal.Text = (Val(debitOpbal) - Val(creditOpbal)).ToString

                ' The post-dated sums use con2 and the window that starts on the day after
                ' EndDate.
                Dim debitPDC As String = getScalarValueFromSQLCmd(con2, "SELECT SUM(LedDr) " & String.Format(fromSQL, GetDateStringInMDYY(pdcpickerstart.Value), GetDateStringInMDYY(pdcpicker.Value)))
                Dim creditPDC As String = getScalarValueFromSQLCmd(con2, "SELECT SUM(LedCr) " & String.Format(fromSQL, GetDateStringInMDYY(pdcpickerstart.Value), GetDateStringInMDYY(pdcpicker.Value)))

                Dim PDCAmount As Double = Val(debitPDC) - Val(creditPDC)
                ' Builds a composite format from the decimal setting on MdiMainFrm; if that text
                ' were N2, 1234.5 would format as 1,234.50 and, once commas are removed, show as
                ' 1234.50.
                Dim format As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Me.pdcLBL.Text = String.Format(format, PDCAmount).Replace(",", String.Empty)

                ' The table adapter uses the bare connection string, without the suffix added for
                ' con and con2.
                Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, BranchCombo.Text, Me.StartDate.Value, Me.EndDate.Value)
                ' The binding-source filter repeats the server-side conditions in DataView
                ' expression syntax, so doubling single quotes keeps names containing an
                ' apostrophe from breaking the expression.
                Me.LedgerMainTBLBindingSource.Filter = String.Format("LedDate >= '{0}' and LedDate <= '{1}' and LedLedgerName = '{2}' and LedBranch = '{3}'", StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"), BranchCombo.Text.Replace("'", "''"))

                ' Sorts on column 1 when CheckBox3 is checked, otherwise column 0. Sorting has to
                ' happen before the running balance, because the balance follows the grid's
                ' display order.
                Dim SortingColoumnNoForGrid As Integer = If(CheckBox3.Checked, 1, 0)
                Me.LedgerMainTBLDataGridView.Sort(Me.LedgerMainTBLDataGridView.Columns(SortingColoumnNoForGrid), ListSortDirection.Ascending)

                ' Running balance starts at the opening balance and adds debit (cell 12) minus
                ' credit (cell 13) row by row into cell 14. For example, opening 300, then Dr 100
                ' gives 400, then Cr 50 gives 350.
                Dim dblSubTotal As Double = Val(OpBal.Text)
                For Each Row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    Row.Cells(14).Value = "0"
                    dblSubTotal += Val(Row.Cells(12).Value) - Val(Row.Cells(13).Value)
                    Row.Cells(14).Value = dblSubTotal
                Next

                ' A second pass totals the debit and credit columns over the rows the grid
                ' currently shows.
                Dim dblSubTotalCr As Double = 0.0
                Dim dblSubTotalDr As Double = 0.0
                For Each Row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    dblSubTotalDr = dblSubTotalDr + Val(Row.Cells(12).Value)
                    dblSubTotalCr = dblSubTotalCr + Val(Row.Cells(13).Value)
                Next

                ' Label2 receives the unformatted closing balance, while bal below receives the
                ' formatted one.
                Label2.Text = dblSubTotal

                Me.openingg.Text = OpBal.Text

                Me.totaldr.Text = String.Format(format, dblSubTotalDr).Replace(",", String.Empty)
                Me.totalcr.Text = String.Format(format, dblSubTotalCr).Replace(",", String.Empty)

                ' openingg is first copied from OpBal, then parsed with CDbl and reformatted with
                ' the decimal format.
                openingg.Text = String.Format(format, CDbl(openingg.Text)).Replace(",", String.Empty)
                Me.bal.Text = String.Format(format, dblSubTotal).Replace(",", String.Empty)
                ' CalcStatement runs only after all summary labels hold their final values.
                Call CalcStatement()
            End If

            ' Same pipeline as the All case, but the SQL and grid filter also require
            ' LedReconStatus = 'Reconciled'. The opening balance and post-dated amount therefore
            ' count only reconciled entries.
            If StatusCombo.Text = "Reconciled" Then
                Dim fromSQL As String = "FROM LedgerMainTBL WHERE LedBranch = @LedBranch AND LedLedgerName = @LedLedgerName AND LedReconStatus = 'Reconciled' AND LedDate BETWEEN '{0}' AND '{1}'"
                Dim debitOpbal As String = getScalarValueFromSQLCmd(con, "SELECT SUM(LedDr) " & String.Format(fromSQL, GetDateStringInMDYY(VeryOldDate.Value), GetDateStringInMDYY(StartDateMin1.Value)))
                Dim creditOpbal As String = getScalarValueFromSQLCmd(con, "SELECT SUM(LedCr) " & String.Format(fromSQL, GetDateStringInMDYY(VeryOldDate.Value), GetDateStringInMDYY(StartDateMin1.Value)))
                OpBal.Text = (Val(debitOpbal) - Val(creditOpbal)).ToString

                Dim debitPDC As String = getScalarValueFromSQLCmd(con2, "SELECT SUM(LedDr) " & String.Format(fromSQL, GetDateStringInMDYY(pdcpickerstart.Value), GetDateStringInMDYY(pdcpicker.Value)))
                Dim creditPDC As String = getScalarValueFromSQLCmd(con2, "SELECT SUM(LedCr) " & String.Format(fromSQL, GetDateStringInMDYY(pdcpickerstart.Value), GetDateStringInMDYY(pdcpicker.Value)))

                Dim PDCAmount As Double = Val(debitPDC) - Val(creditPDC)
                Dim format As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Me.pdcLBL.Text = String.Format(format, PDCAmount).Replace(",", String.Empty)

                Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, BranchCombo.Text, Me.StartDate.Value, Me.EndDate.Value)
                Me.LedgerMainTBLBindingSource.Filter = String.Format("LedDate >= '{0}' and LedDate <= '{1}' and LedLedgerName = '{2}' and LedBranch = '{3}' and LedReconStatus = 'Reconciled'", StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"), BranchCombo.Text.Replace("'", "''"))

                Dim SortingColoumnNoForGrid As Integer = If(CheckBox3.Checked, 1, 0)
                Me.LedgerMainTBLDataGridView.Sort(Me.LedgerMainTBLDataGridView.Columns(SortingColoumnNoForGrid), ListSortDirection.Ascending)

                Dim dblSubTotal As Double = Val(OpBal.Text)
                For Each Row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    Row.Cells(14).Value = "0"
                    dblSubTotal += Val(Row.Cells(12).Value) - Val(Row.Cells(13).Value)
                    Row.Cells(14).Value = dblSubTotal
                Next

                Dim dblSubTotalCr As Double = 0.0
                Dim dblSubTotalDr As Double = 0.0
                For Each Row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    dblSubTotalDr = dblSubTotalDr + Val(Row.Cells(12).Value)
                    dblSubTotalCr = dblSubTotalCr + Val(Row.Cells(13).Value)
                Next

                Label2.Text = dblSubTotal
                Me.openingg.Text = OpBal.Text
                Me.totaldr.Text = String.Format(format, dblSubTotalDr).Replace(",", String.Empty)
                Me.totalcr.Text = String.Format(format, dblSubTotalCr).Replace(",", String.Empty)

                openingg.Text = String.Format(format, CDbl(openingg.Text)).Replace(",", String.Empty)
                Me.bal.Text = String.Format(format, dblSubTotal).Replace(",", String.Empty)
                Call CalcStatement()
            End If

            If StatusCombo.Text = "Not Reconciled" Then
                ' NULL status is tested explicitly because in SQL a <> comparison with NULL does
                ' not match, which would drop entries that never had a status.
                Dim fromSQL = "FROM LedgerMainTBL WHERE LedBranch = @LedBranch AND LedLedgerName = @LedLedgerName AND (LedReconStatus IS NULL OR LedReconStatus <> 'Reconciled') AND LedDate BETWEEN '{0}' AND '{1}'"
                Dim debitOpbal = getScalarValueFromSQLCmd(con, "SELECT SUM(LedDr) " & String.Format(fromSQL, GetDateStringInMDYY(VeryOldDate.Value), GetDateStringInMDYY(StartDateMin1.Value)))
                Dim creditOpbal = getScalarValueFromSQLCmd(con, "SELECT SUM(LedCr) " & String.Format(fromSQL, GetDateStringInMDYY(VeryOldDate.Value), GetDateStringInMDYY(StartDateMin1.Value)))
                OpBal.Text = (Val(debitOpbal) - Val(creditOpbal)).ToString

                Dim debitPDC As String = getScalarValueFromSQLCmd(con2, "SELECT SUM(LedDr) " & String.Format(fromSQL, GetDateStringInMDYY(pdcpickerstart.Value), GetDateStringInMDYY(pdcpicker.Value)))
                Dim creditPDC As String = getScalarValueFromSQLCmd(con2, "SELECT SUM(LedCr) " & String.Format(fromSQL, GetDateStringInMDYY(pdcpickerstart.Value), GetDateStringInMDYY(pdcpicker.Value)))

                Dim PDCAmount As Double = Val(debitPDC) - Val(creditPDC)
                Dim format As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Me.pdcLBL.Text = String.Format(format, PDCAmount).Replace(",", String.Empty)

                Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, BranchCombo.Text, Me.StartDate.Value, Me.EndDate.Value)
                ' The DataView filter repeats the same NULL-or-not-Reconciled test, so the grid
                ' agrees with the summed totals.
                Me.LedgerMainTBLBindingSource.Filter = String.Format("LedDate >= '{0}' AND LedDate <= '{1}' AND LedLedgerName = '{2}' AND LedBranch = '{3}' AND (LedReconStatus IS NULL OR LedReconStatus <> 'Reconciled')", StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"), BranchCombo.Text.Replace("'", "''"))
                Dim SortingColoumnNoForGrid As Integer = If(CheckBox3.Checked, 1, 0)
                Me.LedgerMainTBLDataGridView.Sort(Me.LedgerMainTBLDataGridView.Columns(SortingColoumnNoForGrid), ListSortDirection.Ascending)

                ' Running balance is built the same way as in the other cases, starting from this
                ' case's opening balance.
                Dim dblSubTotal As Double = Val(OpBal.Text)
                For Each Row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    Row.Cells(14).Value = "0"
                    dblSubTotal += Val(Row.Cells(12).Value) - Val(Row.Cells(13).Value)
                    Row.Cells(14).Value = dblSubTotal
                Next

                Dim dblSubTotalCr As Double = 0.0
                Dim dblSubTotalDr As Double = 0.0
                For Each Row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    dblSubTotalDr += Val(Row.Cells(12).Value)
                    dblSubTotalCr += Val(Row.Cells(13).Value)
                Next

                Label2.Text = dblSubTotal
                Me.openingg.Text = OpBal.Text
                Me.totaldr.Text = String.Format(format, dblSubTotalDr).Replace(",", String.Empty)
                Me.totalcr.Text = String.Format(format, dblSubTotalCr).Replace(",", String.Empty)
                ' Formats the opening balance after the raw value is copied from OpBal, as in the
                ' other two cases.
                openingg.Text = String.Format(format, CDbl(openingg.Text)).Replace(",", String.Empty)
                Me.bal.Text = String.Format(format, dblSubTotal).Replace(",", String.Empty)
                Call CalcStatement()
            End If

        Catch ex As Exception
            ' Any exception in the routine shows MsgForm with "Error" on top and returns; labels
            ' already updated before the failure keep their new values.
            MsgForm.MsgLabel.Text = "Error"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End Try
    End Sub

End Class
