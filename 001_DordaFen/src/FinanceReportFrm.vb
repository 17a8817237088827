' Builds a balance statement from the ledger tables. The Show button recomputes each ledger's
' figure as its debit total minus its credit total from LedgerMainTBL, over a date window chosen
' by the ledger's group, and writes it into column 2 of the ledger grid. It then starts a chain of
' handlers: Capital, Assets, Liabilities, Direct Expenses, Indirect Expenses, Direct Income,
' Indirect Income and Opening. Each handler calls the next one, and after them the total steps
' run. Each handler re-filters the shared LedgerHeadTbl and AccountGroupHead binding sources and
' appends heading, group and ledger rows to the AccTBtbl grid. Clicking any one button in the
' chain runs that section and every section after it.
Imports System.Data.SqlClient


Public Class FinanceReportFrm
    ''' <summary>
    ''' Shared connection for the Show loop. It is reconfigured, reopened and closed twice for every
    ''' ledger row, and closed again in the Finally block.
    ''' </summary>
    Dim con As New SqlConnection
    ''' <summary>
    ''' Replaced by con.CreateCommand() before each query, so parameters and CommandText never carry
    ''' over from the previous ledger or the previous query.
    ''' </summary>
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' The connection string in Form1.DTConText must be assigned to each adapter before its Fill,
    ''' because Fill opens that adapter's own connection with whatever string it holds at the time.
    ''' </summary>
    Private Sub FinanceReportFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AccTBtblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AccTBtblTableAdapter.Fill(Me.DordaFenDBDataSet.AccTBtbl)

        Me.AccountGroupHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AccountGroupHeadTableAdapter.Fill(Me.DordaFenDBDataSet.AccountGroupHead)

        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)

        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

    End Sub

    ''' <summary>
    ''' Saves edits made in the ledger grid through the binding navigator's save button.
    ''' </summary>
    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' Validate commits the cell that is still being edited, and EndEdit commits the binding
        ' source's current row. Without both, the last change would not reach the dataset before
        ' UpdateAll runs.
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        ' UpdateAll sends every pending change in DordaFenDBDataSet, across all of its tables, not
        ' only the ledger table.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' Recomputes every ledger's figure and then rebuilds the statement by calling
    ''' CapitalBTN_Click, which runs the rest of the chain in turn.
    ''' </summary>
    Private Sub ShowBttnn_Click(sender As Object, e As EventArgs) Handles ShowBttnn.Click

        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        ' Reloading discards any figures written into column 2 by an earlier run, so each run
        ' starts from the stored ledger rows.
        LedgerHeadTblTableAdapter.Fill(DordaFenDBDataSet.LedgerHeadTbl)
        LedgerHeadTblBindingSource.RemoveFilter()

        ' The Inventory ledger's window ends the day before StartDate, so movements inside the
        ' reporting period do not count toward its figure.
        InventoryLegerDate.Value = StartDate.Value.AddDays(-1)

        Dim rcount As Integer
        ' The loop below runs while i < rcount and starts at i = 1, so it makes RowCount passes.
        ' For example, with 5 grid rows, rcount is 6 and i takes the values 1 to 5.
        rcount = LedgerHeadTblDataGridView.RowCount() + 1
        ' The grid's CurrentRow follows the binding source position, so this MoveFirst and the
        ' MoveNext at the bottom step the loop through the ledgers. Only rows visible through
        ' LedgerHeadTblBindingSource are walked, so the Filter left by a previous run is removed
        ' above.
        LedgerHeadTblBindingSource.MoveFirst()


        ' The counter is used only to limit the number of passes. The row being read is always the
        ' grid's CurrentRow.
        Dim i As Integer = 1

        ' The Finally block closes the connection if a query throws partway through. The exception
        ' still leaves the handler, so the statement chain after the loop does not run.
        Try
        While (i < Val(rcount))

            Dim total_sale_today As String

            ' The connection string is set again on every pass. This works because the connection
            ' is closed at this point; the state check below covers the case where it was left
            ' open.
            con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

            If (con.State = ConnectionState.Open) Then
                con.Close()
            End If
            con.Open()

            ' A fresh command for the debit query. Its CommandText is set by exactly one of the
            ' group branches below.
            cmd = con.CreateCommand()

            cmd.CommandType = CommandType.Text

            ' When AllCheck is ticked, the queries cover all branches. Otherwise each query also
            ' filters on LedBranch = @Branch, which is taken from BranchCombo.
            If AllCheck.Checked = True Then

                ' Capital, Assets, Liabilities and Opening ledgers, other than Inventory, total
                ' from OldDate through EndDate, so their figure includes everything before the
                ' period as well.
                If (LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Capital" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Assets" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Liabilities" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Opening") And LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value <> "Inventory" Then

                    cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(OldDate.Value, "yyyy-MM-dd") & "' AND '" & Format(EndDate.Value, "yyyy-MM-dd") & "'"
                End If

                ' The Assets ledger named Inventory totals from OldDate up to InventoryLegerDate,
                ' which is StartDate minus one day.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Assets" And LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Inventory" Then

                    cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(OldDate.Value, "yyyy-MM-dd") & "' AND '" & Format(InventoryLegerDate.Value, "yyyy-MM-dd") & "'"

                End If

                ' Income and expense ledgers total only inside the period, from StartDate through
                ' EndDate. If a ledger's column-3 value matches none of the three lists,
                ' CommandText stays empty and the execute calls below throw.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Income" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Expenses" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Expenses" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Income" Then

                    cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(StartDate.Value, "yyyy-MM-dd") & "' AND '" & Format(EndDate.Value, "yyyy-MM-dd") & "'"

                End If

            Else

                ' The same three date windows as the all-branches case, with a branch condition
                ' added.
                If (LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Capital" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Assets" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Liabilities" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Opening") And LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value <> "Inventory" Then

                    cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @Branch AND LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(OldDate.Value, "yyyy-MM-dd") & "' AND '" & Format(EndDate.Value, "yyyy-MM-dd") & "'"
                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Assets" And LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Inventory" Then

                    cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @Branch AND LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(OldDate.Value, "yyyy-MM-dd") & "' AND '" & Format(InventoryLegerDate.Value, "yyyy-MM-dd") & "'"

                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Income" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Expenses" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Expenses" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Income" Then

                    cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @Branch AND LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(StartDate.Value, "yyyy-MM-dd") & "' AND '" & Format(EndDate.Value, "yyyy-MM-dd") & "'"

                End If

            End If
            ' Prefixing "" turns a null or DBNull ledger name into text before it is bound.
            ' @Branch is added in both modes and is simply not referenced by the all-branches
            ' queries.
            cmd.Parameters.AddWithValue("@LedName", "" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value)
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
            ' Runs the statement once without using the result. The reader on the next line runs
            ' it again to fetch the sum.
            cmd.ExecuteNonQuery()
            Dim reader3 As SqlDataReader = cmd.ExecuteReader()
            ' SUM returns one row. When the ledger has no matching entries, the value is DBNull,
            ' ToString gives "", and Val("") later turns it into 0.
            If reader3.Read Then
                total_sale_today = reader3.Item(0).ToString()
            End If

            ' Closing here lets the credit query below reopen the same connection cleanly.
            con.Close()

            Dim total_sale_tedy2 As String


            ' The credit pass repeats the debit pass exactly, but sums LedCr with the same group,
            ' branch and date rules, so the two totals can be subtracted.
            con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

            If (con.State = ConnectionState.Open) Then
                con.Close()
            End If
            con.Open()

            cmd = con.CreateCommand()

            cmd.CommandType = CommandType.Text


            ' The branch and date choices here must stay in step with the debit branches above.
            ' Otherwise the debit and credit totals would cover different rows.
            If AllCheck.Checked = True Then

                If (LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Capital" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Assets" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Liabilities" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Opening") And LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value <> "Inventory" Then

                    cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(OldDate.Value, "yyyy-MM-dd") & "' AND '" & Format(EndDate.Value, "yyyy-MM-dd") & "'"
                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Assets" And LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Inventory" Then

                    cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(OldDate.Value, "yyyy-MM-dd") & "' AND '" & Format(InventoryLegerDate.Value, "yyyy-MM-dd") & "'"

                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Income" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Expenses" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Expenses" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Income" Then

                    cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(StartDate.Value, "yyyy-MM-dd") & "' AND '" & Format(EndDate.Value, "yyyy-MM-dd") & "'"

                End If

            Else

                If (LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Capital" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Assets" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Liabilities" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Opening") And LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value <> "Inventory" Then

                    cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @Branch AND LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(OldDate.Value, "yyyy-MM-dd") & "' AND '" & Format(EndDate.Value, "yyyy-MM-dd") & "'"
                End If


                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Assets" And LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Inventory" Then

                    cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @Branch AND LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(OldDate.Value, "yyyy-MM-dd") & "' AND '" & Format(InventoryLegerDate.Value, "yyyy-MM-dd") & "'"

                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Income" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Expenses" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Expenses" Or LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Income" Then

                    cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @Branch AND LedLedgerName = @LedName AND LedDate BETWEEN '" & Format(StartDate.Value, "yyyy-MM-dd") & "' AND '" & Format(EndDate.Value, "yyyy-MM-dd") & "'"

                End If

            End If
            ' Both parameters are bound again because this is a new command object.
            cmd.Parameters.AddWithValue("@LedName", "" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value)
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
            cmd.ExecuteNonQuery()
            Dim reader1 As SqlDataReader = cmd.ExecuteReader()
            If reader1.Read Then
                total_sale_tedy2 = reader1.Item(0).ToString()
            End If

            con.Close()

            ' The ledger's figure is debit total minus credit total. For example, debits of 1500
            ' and credits of 400 give 1100; debits of 200 and credits of 450 give -250. A negative
            ' value is later treated as a credit balance.
            LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = Val(total_sale_today) - Val(total_sale_tedy2)


            ' Moving the binding source moves the grid's CurrentRow, so the next pass reads and
            ' writes the next ledger.
            LedgerHeadTblBindingSource.MoveNext()
            i = i + 1
        End While
        Finally
            ' The connection is already closed on a normal pass; this covers a pass that threw
            ' between Open and Close.
            con.Close()
        End Try
        ' Returns the position to the first ledger before the report handlers change the filters.
        LedgerHeadTblBindingSource.MoveFirst()

        AccTBtblBindingSource.EndEdit()
        ' The statement table is emptied and refilled from the database, so the rows appended by
        ' the previous run disappear before the chain appends new ones.
        DordaFenDBDataSet.AccTBtbl.Clear()
        AccTBtblTableAdapter.Fill(DordaFenDBDataSet.AccTBtbl)
        ' Starts the section chain. Every section reads the column-2 figures written above.
        CapitalBTN_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Appends the Capital section, which has three levels: a heading with the section total, one
    ''' line per group whose total is non-zero, and one line per ledger with a non-zero figure. The
    ''' other section handlers use the same layout.
    ''' </summary>
    Private Sub CapitalBTN_Click(sender As Object, e As EventArgs) Handles CapitalBTN.Click

        ' Limits the ledger grid to Capital ledgers whose statement balance is non-zero. The sum
        ' below covers only the rows this filter leaves visible.
        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Capital' AND LedStatementBalance <> 0"
        ' Limits the group grid to the groups under Capital. The loop further down walks these
        ' groups.
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Capital'"

        Dim TotalBal As Double = 0
        ' Val reads each column-2 value as a number, so a blank or non-numeric cell adds 0.
        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            TotalBal = TotalBal + Val(row.Cells(2).Value)
        Next
        ' Builds a composite format from the decimal-places setting on MdiMainFrm. For example, a
        ' setting of "N2" gives "{0:N2}", which turns 12345.6 into "12,345.60"; the Replace on the
        ' next line then removes the comma and leaves "12345.60".
        Dim r_x3 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' The section total is written into AssetsBTN's caption, then read back from that caption
        ' for the heading text. Every section handler does the same with this button.
        AssetsBTN.Text = String.Format(r_x3, TotalBal).Replace(",", "")
        ' AddNew appends a row and makes it the grid's current row, so the With block below fills
        ' the newly added row.
        AccTBtblBindingSource.AddNew()
        With AccTBtblDataGridView.CurrentRow

            .Cells(2).Value = "CAPITAL" & "  " & "[" & AssetsBTN.Text & "]"
            ' Teal with white text marks section headings and the total rows.
            .DefaultCellStyle.BackColor = Color.Teal
            .DefaultCellStyle.ForeColor = Color.White

        End With

        ' Puts the group binding source back at its first row before the loop reads group rows by
        ' index.
        AccountGroupHeadBindingSource.MoveFirst()

        ' The upper bound is evaluated once, from the group grid as filtered for Capital.
        For i As Integer = 0 To AccountGroupHeadDataGridView.RowCount() - 1

            Dim gname As String = AccountGroupHeadDataGridView.Rows(i).Cells(0).Value.ToString()
            ' Re-filters the ledgers by group type. From this point the grid shows only that
            ' group's non-zero ledgers, and this filter is still in place when the next handler in
            ' the chain starts.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & gname & "' AND LedStatementBalance <> 0"
            Dim TotalBalGrp As Double = 0
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                TotalBalGrp = TotalBalGrp + Val(row.Cells(2).Value)
            Next
            ' A group whose ledgers net to zero gets no group line. Its ledger lines are still
            ' added by the loop below if any ledger figure is non-zero.
            If TotalBalGrp = 0 Then
            Else
                Dim r_xx = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Dim TotalBalGrepoDlsn As String = String.Format(r_xx, TotalBalGrp).Replace(",", "")
                AccTBtblBindingSource.AddNew()
                ' Six leading spaces indent group lines under the section heading; ledger lines
                ' use twelve.
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "      " & gname & "  " & "[" & TotalBalGrepoDlsn & "]"
            End If

            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                ' The figure is handled as text here, so only the exact text "0" is skipped. Any
                ' other value, including a negative one, produces a line.
                Dim less As String = row.Cells(2).Value.ToString()
                If less = "0" Then
                Else
                    ' The sign decides the side. For example, "-250" gives rsresult "250" and
                    ' result True, so the amount goes to the credit column 7 and column 6 gets
                    ' "0". "1100" goes to column 6, and column 7 gets "0".
                    Dim rsresult As String = less.TrimStart("-"c)
                    Dim result As Boolean = less.StartsWith("-")
                    ' Column 6 of the ledger row must read "Dr" or "Cr" for amounts to be written;
                    ' any other value leaves the line with a name but no amounts.
                    Dim LedAct As String = row.Cells(6).Value.ToString()
                    AccTBtblBindingSource.AddNew()


                    With AccTBtblDataGridView.CurrentRow

                        ' Column 8 keeps the unindented ledger name alongside the indented display
                        ' text in column 2.
                        .Cells(2).Value = "            " & row.Cells(0).Value
                        .Cells(3).Value = row.Cells(1).Value
                        .Cells(8).Value = row.Cells(0).Value
                        If LedAct = "Dr" Or LedAct = "Cr" Then
                            If result = True Then
                                .Cells(6).Value = "0"
                                .Cells(7).Value = rsresult
                            Else

                                .Cells(6).Value = rsresult
                                .Cells(7).Value = "0"

                            End If
                        End If

                    End With
                End If
            Next


        Next

        ' An empty row separates this section from the next one.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        ' Passes control to the Assets section. This call is what makes one Show click produce the
        ' whole statement.
        AssetsBTN_Click(sender, e)


    End Sub

    ''' <summary>
    ''' The same three-level layout as Capital, filtered to the groups and ledgers under Assets.
    ''' </summary>
    Private Sub AssetsBTN_Click(sender As Object, e As EventArgs) Handles AssetsBTN.Click

        ' This replaces the last group filter set by the Capital handler, so the total below
        ' covers all non-zero Assets ledgers.
        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Assets' AND LedStatementBalance <> 0"
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Assets'"

        Dim TotalBal As Double = 0
        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            TotalBal = TotalBal + Val(row.Cells(2).Value)
        Next
        Dim r_x3 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' Writes the Assets total into AssetsBTN's caption, which is then shown in the heading.
        AssetsBTN.Text = String.Format(r_x3, TotalBal).Replace(",", "")
        AccTBtblBindingSource.AddNew()
        With AccTBtblDataGridView.CurrentRow

            .Cells(2).Value = "ASSETS" & "  " & "[" & AssetsBTN.Text & "]"
            .DefaultCellStyle.BackColor = Color.Teal
            .DefaultCellStyle.ForeColor = Color.White

        End With

        AccountGroupHeadBindingSource.MoveFirst()

        For i As Integer = 0 To AccountGroupHeadDataGridView.RowCount() - 1

            Dim gname As String = AccountGroupHeadDataGridView.Rows(i).Cells(0).Value.ToString()
            ' Ledgers are matched by group name, so a ledger appears under every Assets group
            ' whose name equals its LedLedgerType.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & gname & "' AND LedStatementBalance <> 0"
            Dim TotalBalGrp As Double = 0
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                TotalBalGrp = TotalBalGrp + Val(row.Cells(2).Value)
            Next
            If TotalBalGrp = 0 Then
            Else
                Dim r_xx = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Dim TotalBalGrepoDlsn As String = String.Format(r_xx, TotalBalGrp).Replace(",", "")
                AccTBtblBindingSource.AddNew()
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "      " & gname & "  " & "[" & TotalBalGrepoDlsn & "]"
            End If

            ' Walks the ledgers left visible by the group filter, splitting each figure into the
            ' debit or credit column by its sign.
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                Dim less As String = row.Cells(2).Value.ToString()
                If less = "0" Then
                Else
                    Dim rsresult As String = less.TrimStart("-"c)
                    Dim result As Boolean = less.StartsWith("-")
                    Dim LedAct As String = row.Cells(6).Value.ToString()
                    AccTBtblBindingSource.AddNew()


                    With AccTBtblDataGridView.CurrentRow

                        .Cells(2).Value = "            " & row.Cells(0).Value
                        .Cells(3).Value = row.Cells(1).Value
                        .Cells(8).Value = row.Cells(0).Value
                        If LedAct = "Dr" Or LedAct = "Cr" Then
                            If result = True Then
                                .Cells(6).Value = "0"
                                .Cells(7).Value = rsresult
                            Else

                                .Cells(6).Value = rsresult
                                .Cells(7).Value = "0"

                            End If
                        End If

                    End With
                End If

            Next


        Next

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        ' Continues the chain with the Liabilities section.
        LiabilitiesBTN_Click(sender, e)

    End Sub
    ''' <summary>
    ''' The same layout as Capital, for the groups and ledgers under Liabilities.
    ''' </summary>
    Private Sub LiabilitiesBTN_Click(sender As Object, e As EventArgs) Handles LiabilitiesBTN.Click

        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Liabilities' AND LedStatementBalance <> 0"
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Liabilities'"

        Dim TotalBal As Double = 0
        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            TotalBal = TotalBal + Val(row.Cells(2).Value)
        Next
        Dim r_x3 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' The Liabilities total is stored in AssetsBTN's caption as well, overwriting the Assets
        ' figure shown there.
        AssetsBTN.Text = String.Format(r_x3, TotalBal).Replace(",", "")
        AccTBtblBindingSource.AddNew()
        With AccTBtblDataGridView.CurrentRow

            .Cells(2).Value = "LIABILITIES" & "  " & "[" & AssetsBTN.Text & "]"
            .DefaultCellStyle.BackColor = Color.Teal
            .DefaultCellStyle.ForeColor = Color.White

        End With

        AccountGroupHeadBindingSource.MoveFirst()

        For i As Integer = 0 To AccountGroupHeadDataGridView.RowCount() - 1

            Dim gname As String = AccountGroupHeadDataGridView.Rows(i).Cells(0).Value.ToString()
            ' Narrows the visible ledgers to one Liabilities group at a time.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & gname & "' AND LedStatementBalance <> 0"
            Dim TotalBalGrp As Double = 0
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                TotalBalGrp = TotalBalGrp + Val(row.Cells(2).Value)
            Next
            If TotalBalGrp = 0 Then
            Else
                Dim r_xx = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Dim TotalBalGrepoDlsn As String = String.Format(r_xx, TotalBalGrp).Replace(",", "")
                AccTBtblBindingSource.AddNew()
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "      " & gname & "  " & "[" & TotalBalGrepoDlsn & "]"
            End If

            ' Appends one indented line for each non-zero ledger in the current group.
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                Dim less As String = row.Cells(2).Value.ToString()
                If less = "0" Then
                Else
                    Dim rsresult As String = less.TrimStart("-"c)
                    Dim result As Boolean = less.StartsWith("-")
                    Dim LedAct As String = row.Cells(6).Value.ToString()
                    AccTBtblBindingSource.AddNew()


                    With AccTBtblDataGridView.CurrentRow

                        .Cells(2).Value = "            " & row.Cells(0).Value
                        .Cells(3).Value = row.Cells(1).Value
                        .Cells(8).Value = row.Cells(0).Value
                        If LedAct = "Dr" Or LedAct = "Cr" Then
                            If result = True Then
                                .Cells(6).Value = "0"
                                .Cells(7).Value = rsresult
                            Else

                                .Cells(6).Value = rsresult
                                .Cells(7).Value = "0"

                            End If
                        End If

                    End With
                End If

            Next


        Next

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        ' Continues the chain with the Direct Expenses section.
        DirectExpensesBTN_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The same layout as Capital, for the groups and ledgers under Direct Expenses.
    ''' </summary>
    Private Sub DirectExpensesBTN_Click(sender As Object, e As EventArgs) Handles DirectExpensesBTN.Click

        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Direct Expenses' AND LedStatementBalance <> 0"
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Direct Expenses'"

        Dim TotalBal As Double = 0
        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            TotalBal = TotalBal + Val(row.Cells(2).Value)
        Next
        Dim r_x3 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' Stores the section total in AssetsBTN's caption for use in the heading text.
        AssetsBTN.Text = String.Format(r_x3, TotalBal).Replace(",", "")
        AccTBtblBindingSource.AddNew()
        With AccTBtblDataGridView.CurrentRow

            .Cells(2).Value = "DIRECT EXPENSES" & "  " & "[" & AssetsBTN.Text & "]"
            .DefaultCellStyle.BackColor = Color.Teal
            .DefaultCellStyle.ForeColor = Color.White

        End With

        AccountGroupHeadBindingSource.MoveFirst()

        For i As Integer = 0 To AccountGroupHeadDataGridView.RowCount() - 1

            Dim gname As String = AccountGroupHeadDataGridView.Rows(i).Cells(0).Value.ToString()
            ' Narrows the visible ledgers to one Direct Expenses group at a time.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & gname & "' AND LedStatementBalance <> 0"
            Dim TotalBalGrp As Double = 0
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                TotalBalGrp = TotalBalGrp + Val(row.Cells(2).Value)
            Next
            If TotalBalGrp = 0 Then
            Else
                Dim r_xx = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Dim TotalBalGrepoDlsn As String = String.Format(r_xx, TotalBalGrp).Replace(",", "")
                AccTBtblBindingSource.AddNew()
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "      " & gname & "  " & "[" & TotalBalGrepoDlsn & "]"

            End If

            ' Appends one indented line for each non-zero ledger in the current group.
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                Dim less As String = row.Cells(2).Value.ToString()
                If less = "0" Then
                Else

                    Dim rsresult As String = less.TrimStart("-"c)
                    Dim result As Boolean = less.StartsWith("-")
                    Dim LedAct As String = row.Cells(6).Value.ToString()
                    AccTBtblBindingSource.AddNew()


                    With AccTBtblDataGridView.CurrentRow

                        .Cells(2).Value = "            " & row.Cells(0).Value
                        .Cells(3).Value = row.Cells(1).Value
                        .Cells(8).Value = row.Cells(0).Value
                        If LedAct = "Dr" Or LedAct = "Cr" Then
                            If result = True Then
                                .Cells(6).Value = "0"
                                .Cells(7).Value = rsresult
                            Else

                                .Cells(6).Value = rsresult
                                .Cells(7).Value = "0"

                            End If
                        End If

                    End With
                End If

            Next


        Next

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        ' Continues the chain with the Indirect Expenses section.
        InDirectExpensesBTN_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The same layout as Capital, for the groups and ledgers under Indirect Expenses.
    ''' </summary>
    Private Sub InDirectExpensesBTN_Click(sender As Object, e As EventArgs) Handles InDirectExpensesBTN.Click

        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Indirect Expenses' AND LedStatementBalance <> 0"
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Indirect Expenses'"

        Dim TotalBal As Double = 0
        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            TotalBal = TotalBal + Val(row.Cells(2).Value)
        Next
        Dim r_x3 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        AssetsBTN.Text = String.Format(r_x3, TotalBal).Replace(",", "")
        AccTBtblBindingSource.AddNew()
        With AccTBtblDataGridView.CurrentRow

            .Cells(2).Value = "INDIRECT EXPENSES" & "  " & "[" & AssetsBTN.Text & "]"
            .DefaultCellStyle.BackColor = Color.Teal
            .DefaultCellStyle.ForeColor = Color.White

        End With

        AccountGroupHeadBindingSource.MoveFirst()

        For i As Integer = 0 To AccountGroupHeadDataGridView.RowCount() - 1

            Dim gname As String = AccountGroupHeadDataGridView.Rows(i).Cells(0).Value.ToString()
            ' Narrows the visible ledgers to one Indirect Expenses group at a time.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & gname & "' AND LedStatementBalance <> 0"
            Dim TotalBalGrp As Double = 0
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                TotalBalGrp = TotalBalGrp + Val(row.Cells(2).Value)
            Next
            If TotalBalGrp = 0 Then
            Else
                Dim r_xx = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Dim TotalBalGrepoDlsn As String = String.Format(r_xx, TotalBalGrp).Replace(",", "")
                AccTBtblBindingSource.AddNew()
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "      " & gname & "  " & "[" & TotalBalGrepoDlsn & "]"
            End If

            ' Appends one indented line for each non-zero ledger in the current group.
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                Dim less As String = row.Cells(2).Value.ToString()
                If less = "0" Then
                Else
                    Dim rsresult As String = less.TrimStart("-"c)
                    Dim result As Boolean = less.StartsWith("-")
                    Dim LedAct As String = row.Cells(6).Value.ToString()
                    AccTBtblBindingSource.AddNew()


                    With AccTBtblDataGridView.CurrentRow

                        .Cells(2).Value = "            " & row.Cells(0).Value
                        .Cells(3).Value = row.Cells(1).Value
                        .Cells(8).Value = row.Cells(0).Value
                        If LedAct = "Dr" Or LedAct = "Cr" Then
                            If result = True Then
                                .Cells(6).Value = "0"
                                .Cells(7).Value = rsresult
                            Else

                                .Cells(6).Value = rsresult
                                .Cells(7).Value = "0"

                            End If
                        End If

                    End With
                End If

            Next


        Next

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        ' Continues the chain with the Direct Income section.
        DirectIncomeBTN_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The same layout as Capital, for the groups and ledgers under Direct Income.
    ''' </summary>
    Private Sub DirectIncomeBTN_Click(sender As Object, e As EventArgs) Handles DirectIncomeBTN.Click

        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Direct Income' AND LedStatementBalance <> 0"
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Direct Income'"

        Dim TotalBal As Double = 0
        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            TotalBal = TotalBal + Val(row.Cells(2).Value)
        Next
        Dim r_x3 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        AssetsBTN.Text = String.Format(r_x3, TotalBal).Replace(",", "")
        AccTBtblBindingSource.AddNew()
        With AccTBtblDataGridView.CurrentRow

            ' This heading uses a single space before the bracket, while the Capital, Assets,
            ' Liabilities and expense headings use two.
            .Cells(2).Value = "DIRECT INCOME" & " [" & AssetsBTN.Text & "]"
            .DefaultCellStyle.BackColor = Color.Teal
            .DefaultCellStyle.ForeColor = Color.White

        End With

        AccountGroupHeadBindingSource.MoveFirst()

        For i As Integer = 0 To AccountGroupHeadDataGridView.RowCount() - 1

            Dim gname As String = AccountGroupHeadDataGridView.Rows(i).Cells(0).Value.ToString()
            ' Narrows the visible ledgers to one Direct Income group at a time.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & gname & "' AND LedStatementBalance <> 0"
            Dim TotalBalGrp As Double = 0
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                TotalBalGrp = TotalBalGrp + Val(row.Cells(2).Value)
            Next
            If TotalBalGrp = 0 Then
            Else
                Dim r_xx = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Dim TotalBalGrepoDlsn As String = String.Format(r_xx, TotalBalGrp).Replace(",", "")
                AccTBtblBindingSource.AddNew()
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "      " & gname & "  " & "[" & TotalBalGrepoDlsn & "]"
            End If

            ' Appends one indented line for each non-zero ledger in the current group.
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                Dim less As String = row.Cells(2).Value.ToString()
                If less = "0" Then
                Else
                    Dim rsresult As String = less.TrimStart("-"c)
                    Dim result As Boolean = less.StartsWith("-")
                    Dim LedAct As String = row.Cells(6).Value.ToString()
                    AccTBtblBindingSource.AddNew()


                    With AccTBtblDataGridView.CurrentRow

                        .Cells(2).Value = "            " & row.Cells(0).Value
                        .Cells(3).Value = row.Cells(1).Value
                        .Cells(8).Value = row.Cells(0).Value
                        If LedAct = "Dr" Or LedAct = "Cr" Then
                            If result = True Then
                                .Cells(6).Value = "0"
                                .Cells(7).Value = rsresult
                            Else

                                .Cells(6).Value = rsresult
                                .Cells(7).Value = "0"

                            End If
                        End If

                    End With
                End If

            Next


        Next

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        ' Continues the chain with the Indirect Income section.
        IndireceInvomeBTN_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The same layout as Capital, for the groups and ledgers under Indirect Income.
    ''' </summary>
    Private Sub IndireceInvomeBTN_Click(sender As Object, e As EventArgs) Handles IndireceInvomeBTN.Click

        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Indirect Income' AND LedStatementBalance <> 0"
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Indirect Income'"

        Dim TotalBal As Double = 0
        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            TotalBal = TotalBal + Val(row.Cells(2).Value)
        Next
        Dim r_x3 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        AssetsBTN.Text = String.Format(r_x3, TotalBal).Replace(",", "")
        AccTBtblBindingSource.AddNew()
        With AccTBtblDataGridView.CurrentRow

            .Cells(2).Value = "INDIRECT INCOME" & " [" & AssetsBTN.Text & "]"
            .DefaultCellStyle.BackColor = Color.Teal
            .DefaultCellStyle.ForeColor = Color.White

        End With

        AccountGroupHeadBindingSource.MoveFirst()

        For i As Integer = 0 To AccountGroupHeadDataGridView.RowCount() - 1

            Dim gname As String = AccountGroupHeadDataGridView.Rows(i).Cells(0).Value.ToString()
            ' Narrows the visible ledgers to one Indirect Income group at a time.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & gname & "' AND LedStatementBalance <> 0"
            Dim TotalBalGrp As Double = 0
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                TotalBalGrp = TotalBalGrp + Val(row.Cells(2).Value)
            Next
            If TotalBalGrp = 0 Then
            Else
                Dim r_xx = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Dim TotalBalGrepoDlsn As String = String.Format(r_xx, TotalBalGrp).Replace(",", "")
                AccTBtblBindingSource.AddNew()
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "      " & gname & "  " & "[" & TotalBalGrepoDlsn & "]"
            End If

            ' Appends one indented line for each non-zero ledger in the current group.
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                Dim less As String = row.Cells(2).Value.ToString()
                If less = "0" Then
                Else
                    Dim rsresult As String = less.TrimStart("-"c)
                    Dim result As Boolean = less.StartsWith("-")
                    Dim LedAct As String = row.Cells(6).Value.ToString()
                    AccTBtblBindingSource.AddNew()


                    With AccTBtblDataGridView.CurrentRow

                        .Cells(2).Value = "            " & row.Cells(0).Value
                        .Cells(3).Value = row.Cells(1).Value
                        .Cells(8).Value = row.Cells(0).Value
                        If LedAct = "Dr" Or LedAct = "Cr" Then
                            If result = True Then
                                .Cells(6).Value = "0"
                                .Cells(7).Value = rsresult
                            Else

                                .Cells(6).Value = rsresult
                                .Cells(7).Value = "0"

                            End If
                        End If

                    End With
                End If

            Next


        Next
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        ' Continues the chain with the Opening section, the last group section.
        OpeningBtn_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The same layout as Capital, for the groups and ledgers under Opening. It is the last section
    ''' before the balancing and total rows.
    ''' </summary>
    Private Sub OpeningBtn_Click(sender As Object, e As EventArgs) Handles OpeningBtn.Click

        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Opening' AND LedStatementBalance <> 0"
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Opening'"

        Dim TotalBal As Double = 0
        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            TotalBal = TotalBal + Val(row.Cells(2).Value)
        Next
        Dim r_x3 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        AssetsBTN.Text = String.Format(r_x3, TotalBal).Replace(",", "")
        AccTBtblBindingSource.AddNew()
        With AccTBtblDataGridView.CurrentRow

            .Cells(2).Value = "OPENING BALANCE" & " [" & AssetsBTN.Text & "]"
            .DefaultCellStyle.BackColor = Color.Teal
            .DefaultCellStyle.ForeColor = Color.White

        End With

        AccountGroupHeadBindingSource.MoveFirst()

        For i As Integer = 0 To AccountGroupHeadDataGridView.RowCount() - 1

            Dim gname As String = AccountGroupHeadDataGridView.Rows(i).Cells(0).Value.ToString()
            ' Narrows the visible ledgers to one Opening group at a time.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & gname & "' AND LedStatementBalance <> 0"
            Dim TotalBalGrp As Double = 0
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                TotalBalGrp = TotalBalGrp + Val(row.Cells(2).Value)
            Next
            If TotalBalGrp = 0 Then
            Else
                Dim r_xx = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Dim TotalBalGrepoDlsn As String = String.Format(r_xx, TotalBalGrp).Replace(",", "")
                AccTBtblBindingSource.AddNew()
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "      " & gname & "  " & "[" & TotalBalGrepoDlsn & "]"
            End If

            ' Appends one indented line for each non-zero ledger in the current group.
            For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                Dim less As String = row.Cells(2).Value.ToString()
                If less = "0" Then
                Else
                    Dim rsresult As String = less.TrimStart("-"c)
                    Dim result As Boolean = less.StartsWith("-")
                    Dim LedAct As String = row.Cells(6).Value.ToString()
                    AccTBtblBindingSource.AddNew()


                    With AccTBtblDataGridView.CurrentRow

                        .Cells(2).Value = "            " & row.Cells(0).Value
                        .Cells(3).Value = row.Cells(1).Value
                        .Cells(8).Value = row.Cells(0).Value
                        If LedAct = "Dr" Or LedAct = "Cr" Then
                            If result = True Then
                                .Cells(6).Value = "0"
                                .Cells(7).Value = rsresult
                            Else

                                .Cells(6).Value = rsresult
                                .Cells(7).Value = "0"

                            End If
                        End If

                    End With
                End If

            Next


        Next
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        ' Moves on to the balancing row, which must run after all sections have been appended so
        ' it sees every amount.
        TotalBtn_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Works out the gap between the debit and credit columns of the rows appended so far. When
    ''' there is a gap, it appends a balancing line on the smaller side.
    ''' </summary>
    Private Sub TotalBtn_Click(sender As Object, e As EventArgs) Handles TotalBtn.Click

        ' Reads column 6, the debit column, from every row currently in the statement grid,
        ' including headings and blank separators.
        Dim Dbtotal As String = 0
        Dim Dbtotalres As String
        For row = 0 To AccTBtblDataGridView.RowCount - 1
            Dbtotal = Dbtotal + AccTBtblDataGridView.Rows(row).Cells(6).Value
        Next
        Dbtotalres = Dbtotal
        Dim Crtotal As String = 0
        Dim Crtotalres As String
        For row = 0 To AccTBtblDataGridView.RowCount - 1
            Crtotal = Crtotal + AccTBtblDataGridView.Rows(row).Cells(7).Value
        Next
        Crtotalres = Crtotal

        ' The difference is debits minus credits. For example, debits of 1000 and credits of 1200
        ' give -200.
        diffbaltxt.Text = Val(Dbtotalres) - Val(Crtotalres)

        ' Uses the same decimal-places format as the section headings, and the next step strips
        ' thousands separators in the same way.
        Dim r_x = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        diffbaltxt.Text = String.Format(r_x, CDbl(diffbaltxt.Text))

        diffbaltxt.Text = (diffbaltxt.Text.Replace(",", String.Empty))

        ' This heading shows the signed difference even when it is zero.
        AccTBtblBindingSource.AddNew()
        With AccTBtblDataGridView.CurrentRow

            .Cells(2).Value = "DIFFERENCE IN OPENING BALANCE" & " [" & diffbaltxt.Text & "]"
            .DefaultCellStyle.BackColor = Color.Teal
            .DefaultCellStyle.ForeColor = Color.White
        End With

        ' Val turns the formatted text back into a number before the sign is checked on its first
        ' character.
        Dim diff As String = Val(diffbaltxt.Text)
        Dim diffminusremove As String = Val(diffbaltxt.Text)
        Dim sLeftStr As String = Strings.Left(diff, 1)
        ' A negative difference means credits exceed debits, so the minus sign is removed to get
        ' the amount to add on the debit side.
        If sLeftStr = "-" Then
            Dim item As String = diffminusremove
            Dim result As String = Replace(item, "-", "")
            diffminusremove = result
        End If

        ' The balancing line is added only when the difference is non-zero.
        If Val(diffbaltxt.Text) <> 0 Then

            AccTBtblBindingSource.AddNew()
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "            Difference In Opening Balance"


            ' With the example above, -200 puts "200" in column 6 and "0" in column 7, which
            ' raises debits to 1200 to match the credits. A positive difference goes to column 7
            ' instead.
            If sLeftStr = "-" Then
                AccTBtblDataGridView.CurrentRow.Cells(6).Value = diffminusremove
                AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"
            Else
                AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                AccTBtblDataGridView.CurrentRow.Cells(7).Value = diffminusremove
            End If

        End If

        ' A blank row before the final total line.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        ' The total row must come last, so that it includes the balancing line added above.
        NetTotalBTN_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Appends the final TOTAL row, holding the column-6 and column-7 sums over every row above it,
    ''' including the balancing line.
    ''' </summary>
    Private Sub NetTotalBTN_Click(sender As Object, e As EventArgs) Handles NetTotalBTN.Click

        ' Accumulates column 6 over all current grid rows, in the same way as in TotalBtn_Click.
        Dim dbtotal As String = 0
        Dim dbtotalres As String
        For row = 0 To AccTBtblDataGridView.RowCount - 1
            dbtotal = dbtotal + AccTBtblDataGridView.Rows(row).Cells(6).Value
        Next
        dbtotalres = dbtotal
        Dim crtotal As String = 0
        Dim crtotalres As String
        For row = 0 To AccTBtblDataGridView.RowCount - 1
            crtotal = crtotal + AccTBtblDataGridView.Rows(row).Cells(7).Value
        Next
        crtotalres = crtotal

        ' The totals row is added after both sums are taken, so its own amounts are not counted.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "                   TOTAL"
        AccTBtblDataGridView.CurrentRow.Cells(6).Value = dbtotalres
        AccTBtblDataGridView.CurrentRow.Cells(7).Value = crtotalres
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

    End Sub
    ''' <summary>
    ''' Reloads the ledger table with only the ledgers whose group matches the toolbar text box,
    ''' using the adapter's FillByLedgerUnder query.
    ''' </summary>
    Private Sub FillByLedgerUnderToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedgerUnderToolStripButton.Click
        Try
            ' Any error from the query, such as a failed connection, is shown in a message box
            ' instead of leaving the handler.
            Me.LedgerHeadTblTableAdapter.FillByLedgerUnder(Me.DordaFenDBDataSet.LedgerHeadTbl, LedgerUnderToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
