' Builds a ledger statement for one account in one branch on the reconciliation form, using a date
' range and a reconciliation status. For the chosen status, it totals debits and credits dated
' before the start date into an opening balance, and those dated after the end date into a
' separate figure. These totals come from parameterised scalar queries over con and con2. It then
' fills the bound table with the period's rows, narrows the binding source by the same status,
' sorts the grid and writes a running balance into each row. Totals and the closing balance are
' formatted with the main form's decimal-places setting before CalcStatement runs. The three
' status branches repeat the same steps and differ only in the LedReconStatus condition.
Imports System.ComponentModel
Imports System.Data.SqlClient

Namespace Global.DordaFen
Partial Public Class StatementReconciliation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads BranchCombo, AccountNameLBL, StatusCombo, StartDate, EndDate and CheckBox3, and writes
    ''' OpBal, pdcLBL, Label2, openingg, totaldr, totalcr, bal and the grid's balance column.
    ''' </summary>
    Private Sub SelectedBranch()
        Try
            ''getting dates and importatnt info
            StartDateMin1.Value = StartDate.Value.AddDays(-1)
            ' The after-end range starts the day after EndDate and ends 10000 days later, so it
            ' takes in practically every later-dated entry.
            pdcpicker.Value = EndDate.Value.AddDays(10000)
            pdcpickerstart.Value = EndDate.Value.AddDays(1)
            ' Both raw connections get the connection text plus Persist Security Info=True, while
            ' the table adapter below gets the text without it.
            Dim ConText As String = Form1.DTConText.Text + ";Persist Security Info=True"
            con.ConnectionString = ConText
            con2.ConnectionString = ConText
            ' Runs one SUM query with the branch and ledger name bound as parameters. Only the two
            ' dates are written into the SQL text.
            Dim executeScalar = Function(connection As SqlConnection, sql As String) As String
                                    Using command As New SqlCommand(sql, connection)
                                        command.Parameters.AddWithValue("@Branch", BranchCombo.Text)
                                        command.Parameters.AddWithValue("@LedgerName", AccountNameLBL.Text)
                                        ' Closing a connection left open first keeps Open from
                                        ' throwing, and closing again after the query leaves the
                                        ' connection free for the next call.
                                        If connection.State = ConnectionState.Open Then connection.Close()
                                        connection.Open()
                                        Dim result = command.ExecuteScalar()
                                        connection.Close()
                                        ' SUM over no matching rows returns NULL, which becomes
                                        ' "0" so Val yields 0. Invariant culture keeps "." as the
                                        ' decimal point, which Val reads: 1234.5 becomes "1234.5".
                                        Return If(IsDBNull(result), "0", Convert.ToString(result, System.Globalization.CultureInfo.InvariantCulture))
                                    End Using
                                End Function

            ' Produces month-first date text that is placed inside the quoted BETWEEN bounds.
            Dim getDate = Function(d As Date) d.ToString("MM/dd/yyyy")
            ' Only the texts "All", "Reconciled" and "Not Reconciled" lead to work. Any other
            ' status changes nothing after the date and connection setup above.
            If StatusCombo.Text = "All" Then


                Dim WhereClauseDatesFilled As String = "FROM LedgerMainTBL WHERE LedBranch = @Branch AND LedLedgerName = @LedgerName AND LedDate BETWEEN '{0}' AND '{1}'"

                ' The opening range runs from VeryOldDate to the day before StartDate.
                Dim openingdrsum As String = executeScalar(con, "SELECT SUM(LedDr) " & String.Format(WhereClauseDatesFilled, getDate(VeryOldDate.Value), getDate(StartDateMin1.Value)))
                Dim opencrsum As String = executeScalar(con, "SELECT SUM(LedCr) " & String.Format(WhereClauseDatesFilled, getDate(VeryOldDate.Value), getDate(StartDateMin1.Value)))
                ' Example: debits 500 and credits 200 before the start give an OpBal of "300".
                OpBal.Text = (Val(openingdrsum) - Val(opencrsum)).ToString()

                ' con2 serves the after-end sums, and con serves the opening sums.
                Dim pdcDrSumPickerTimes As String = executeScalar(con2, "SELECT SUM(LedDr) " & String.Format(WhereClauseDatesFilled, getDate(pdcpickerstart.Value), getDate(pdcpicker.Value)))

                Dim pdcCrSumPickerTimes As String = executeScalar(con2, "SELECT SUM(LedCr) " & String.Format(WhereClauseDatesFilled, getDate(pdcpickerstart.Value), getDate(pdcpicker.Value)))

                ' Example: later debits 150 and credits 50 give ccb = 100, shown as "100.00" with
                ' N2.
                Dim ccb As Double = Val(pdcDrSumPickerTimes) - Val(pdcCrSumPickerTimes)
                ' The decimal-places box supplies the format specifier. With "N2", 1234.5 formats
                ' as "1,234.50", and removing the group separators leaves "1234.50".
                Dim formatString As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                pdcLBL.Text = String.Format(formatString, ccb).Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

                LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' The fill loads the period's rows for this ledger and branch, and the
                ' binding-source filter then limits which of them the grid shows.
                LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, BranchCombo.Text, StartDate.Value, EndDate.Value)
                ' Apostrophes in the names are doubled so the filter expression still parses for
                ' names such as O'Neil.
                LedgerMainTBLBindingSource.Filter = String.Format("LedDate >= '{0}' and LedDate <= '{1}' and LedLedgerName = '{2}' and LedBranch = '{3}'", StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"), BranchCombo.Text.Replace("'", "''"))

                ' Sorting has to come before the balance loop, because the running balance follows
                ' the grid's row order.
                Dim sortColumnIndex As Integer = If(CheckBox3.Checked, 1, 3)
                LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(sortColumnIndex), ListSortDirection.Ascending)

                ' The running balance starts from the opening balance computed above.
                Dim balan = CDbl(OpBal.Text)

                ' Cell 12 holds the debit, cell 13 the credit and cell 14 receives the running
                ' balance. Example: an opening of 300, then a row with debit 100 gives 400, then a
                ' row with credit 50 gives 350.
                For Each dr As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    dr.Cells(14).Value = "0"
                    balan += Val(dr.Cells(12).Value) - Val(dr.Cells(13).Value)
                    dr.Cells(14).Value = balan
                Next dr


                Dim drr As Double = 0
                Dim crr As Double = 0

                ' Debit and credit totals cover the same rows the grid shows after filtering.
                For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    drr = drr + Val((row.Cells(12).Value))
                    crr = crr + Val((row.Cells(13).Value))
                Next row

                ' Label2 receives the unformatted balance, while bal below gets the formatted one.
                Label2.Text = balan
                openingg.Text = OpBal.Text
                totaldr.Text = String.Format(formatString, drr).Replace(",", String.Empty)
                totalcr.Text = String.Format(formatString, crr).Replace(",", String.Empty)
                ' Re-parses the opening text written above and formats it to the configured
                ' decimal places.
                openingg.Text = String.Format(formatString, CDbl(openingg.Text)).Replace(",", String.Empty)
                bal.Text = String.Format(formatString, balan).Replace(",", String.Empty)
                ' Runs only after every total and balance label has been set.
                CalcStatement()

            End If
            ' Same steps as "All", restricted to rows marked Reconciled in the queries, the filter
            ' and therefore the running balance.
            If StatusCombo.Text = "Reconciled" Then
                Dim WhereClauseDatesFilled As String = "FROM LedgerMainTBL WHERE LedBranch = @Branch AND LedLedgerName = @LedgerName AND LedReconStatus = 'Reconciled' AND LedDate BETWEEN '{0}' AND '{1}'"

                Dim openingdrsum As String = executeScalar(con, "SELECT SUM(LedDr) " & String.Format(WhereClauseDatesFilled, getDate(VeryOldDate.Value), getDate(StartDateMin1.Value)))
                Dim opencrsum As String = executeScalar(con, "SELECT SUM(LedCr) " & String.Format(WhereClauseDatesFilled, getDate(VeryOldDate.Value), getDate(StartDateMin1.Value)))
                OpBal.Text = (Val(openingdrsum) - Val(opencrsum)).ToString

                Dim pdcDrSumPickerTimes As String = executeScalar(con2, "SELECT SUM(LedDr) " & String.Format(WhereClauseDatesFilled, getDate(pdcpickerstart.Value), getDate(pdcpicker.Value)))
                Dim pdcCrSumPickerTimes As String = executeScalar(con2, "SELECT SUM(LedCr) " & String.Format(WhereClauseDatesFilled, getDate(pdcpickerstart.Value), getDate(pdcpicker.Value)))



                Dim ccb As Double = Val(pdcDrSumPickerTimes) - Val(pdcCrSumPickerTimes)
                Dim formatString As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                pdcLBL.Text = String.Format(formatString, ccb).Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

                LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, BranchCombo.Text, StartDate.Value, EndDate.Value)
                LedgerMainTBLBindingSource.Filter = String.Format("LedDate >= '{0}' and LedDate <= '{1}' and LedLedgerName = '{2}' and LedBranch = '{3}' and LedReconStatus = 'Reconciled'", StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"), BranchCombo.Text.Replace("'", "''"))
                LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(If(CheckBox3.Checked = True, 1, 3)), System.ComponentModel.ListSortDirection.Ascending)



                ' The opening balance here covers only reconciled entries before the start date.
                Dim balan = CDbl(OpBal.Text)


                For Each dr As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    dr.Cells(14).Value = "0"
                    balan += Val(dr.Cells(12).Value) - Val(dr.Cells(13).Value)
                    dr.Cells(14).Value = balan
                Next dr


                Dim drr As Double = 0
                Dim crr As Double = 0

                For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    drr = drr + Val((row.Cells(12).Value))
                    crr = crr + Val((row.Cells(13).Value))
                Next row

                Label2.Text = balan
                openingg.Text = OpBal.Text
                totaldr.Text = String.Format(formatString, drr).Replace(",", String.Empty)
                totalcr.Text = String.Format(formatString, crr).Replace(",", String.Empty)
                openingg.Text = String.Format(formatString, CDbl(openingg.Text)).Replace(",", String.Empty)
                bal.Text = String.Format(formatString, balan).Replace(",", String.Empty)

                CalcStatement()

            End If
            If StatusCombo.Text = "Not Reconciled" Then

                ' IS NULL is needed because a NULL status makes "<> 'Reconciled'" unknown in SQL,
                ' which would drop never-marked rows.
                Dim WhereClauseDatesFilled As String = "FROM LedgerMainTBL WHERE LedBranch = @Branch AND LedLedgerName = @LedgerName AND (LedReconStatus IS NULL OR LedReconStatus <> 'Reconciled') AND LedDate BETWEEN '{0}' AND '{1}'"

                ' Calculate opening debit and credit sums
                Dim openingdrsum As String = executeScalar(con, "SELECT SUM(LedDr) " & String.Format(WhereClauseDatesFilled, getDate(VeryOldDate.Value), getDate(StartDateMin1.Value)))
                Dim opencrsum As String = executeScalar(con, "SELECT SUM(LedCr) " & String.Format(WhereClauseDatesFilled, getDate(VeryOldDate.Value), getDate(StartDateMin1.Value)))
                OpBal.Text = (Val(openingdrsum) - Val(opencrsum)).ToString

                ' Calculate PDC debit and credit sums for the picker date range
                Dim pdcDrSumPickerTimes As String = executeScalar(con2, "SELECT SUM(LedDr) " & String.Format(WhereClauseDatesFilled, getDate(pdcpickerstart.Value), getDate(pdcpicker.Value)))
                Dim pdcCrSumPickerTimes As String = executeScalar(con2, "SELECT SUM(LedCr) " & String.Format(WhereClauseDatesFilled, getDate(pdcpickerstart.Value), getDate(pdcpicker.Value)))

                ' Now 'openingdrsum' and 'opencrsum' will contain the sums of LedDr and LedCr within the specified date range

                Dim ccb As Double = Val(pdcDrSumPickerTimes) - Val(pdcCrSumPickerTimes)

                Dim formatString As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                pdcLBL.Text = String.Format(formatString, ccb).Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

                LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, BranchCombo.Text, StartDate.Value, EndDate.Value)
                ' The filter repeats the NULL-or-other status condition so the grid matches the
                ' queried sums.
                LedgerMainTBLBindingSource.Filter = String.Format("LedDate >= '{0}' AND LedDate <= '{1}' AND LedLedgerName = '{2}' AND LedBranch = '{3}' AND (LedReconStatus IS NULL OR LedReconStatus <> 'Reconciled')", StartDate.Text, EndDate.Text, AccountNameLBL.Text.Replace("'", "''"), BranchCombo.Text.Replace("'", "''"))
                Dim sortColumnIndex As Integer = If(CheckBox3.Checked = True, 1, 3)
                LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(sortColumnIndex), System.ComponentModel.ListSortDirection.Ascending)


                ' The opening balance here covers only unreconciled entries before the start date.
                Dim balan = CDbl(OpBal.Text)


                For Each dr As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    dr.Cells(14).Value = "0"
                    balan += Val((dr.Cells(12).Value)) - Val((dr.Cells(13).Value))
                    dr.Cells(14).Value = (balan)
                Next dr


                Dim drr As Double = 0
                Dim crr As Double = 0

                For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                    drr = drr + Val((row.Cells(12).Value))
                    crr = crr + Val((row.Cells(13).Value))
                Next row

                Label2.Text = balan
                openingg.Text = OpBal.Text
                totaldr.Text = String.Format(formatString, drr).Replace(",", String.Empty)
                totalcr.Text = String.Format(formatString, crr).Replace(",", String.Empty)
                openingg.Text = String.Format(formatString, CDbl(openingg.Text)).Replace(",", String.Empty)
                bal.Text = String.Format(formatString, balan).Replace(",", String.Empty)
                CalcStatement()
            End If
        Catch ex As Exception
            ' Any failure ends the refresh with a message. Labels set before the failure keep
            ' their new values.
            MsgBox("Error: " + ex.Message)
        End Try
    End Sub

End Class
End Namespace
