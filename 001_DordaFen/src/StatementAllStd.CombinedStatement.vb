' Builds a combined statement of accounts for every account listed in LedgerHeadTblDataGridView.
' For each account it computes an opening balance from debit and credit sums dated before the
' start date. It then filters LedgerMainTBLBindingSource to the chosen period, writes a running
' balance into column 14, and appends a separator, an "Opening" row and copies of those ledger
' rows to LedgerAllMain. Form controls carry state between the steps: OpBal holds the opening
' balance, Label2 holds the running total, and the position of LedgerHeadTblBindingSource picks
' the account that each pass reads through CurrentRow. Any untrapped error jumps to ReportFailed,
' which shows the message and restores the buttons and cursor.
Imports System.Data.SqlClient
Imports System.IO
Partial Public Class StatementAllStd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both guards leave before any control, file or table is touched. On the "POS" package the
    ''' whole form closes; with no accounts listed, only a message is shown.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Close()
            Exit Sub
        End If
        If Me.LedgerHeadTblDataGridView.RowCount = 0 Then
            MsgBox("Please select an account.")
            Exit Sub
        End If

        ' Makes every control in Panel12 visible before the statement is built.
        Dim OpenFrm As Control
        For Each OpenFrm In Me.Panel12.Controls
            OpenFrm.Visible = True
        Next
        ' If the settings file is missing or unreadable, control jumps to ReportError, so the
        ' statement is still built and ComboBox2 simply keeps its current text.
        On Error GoTo ReportError
        Dim Datee As String
        Dim Digits As String
        Dim app As String = My.Application.Info.DirectoryPath
        Dim BACKUP_FILE_PATH As String = app & "\StatementOfAccountsAll.dll"
        Dim ff As StreamReader
        ' Only the first line of this text file is used, and it goes into ComboBox2 only when it
        ' is non-empty.
        ff = My.Computer.FileSystem.OpenTextFileReader(BACKUP_FILE_PATH)
        Datee = ff.ReadLine()
        Digits = Datee
        If Digits = "" Then

        Else

            Me.ComboBox2.Text = Digits
        End If

        ff.Close()

ReportError:
        ' Clears the error state left by a jump to ReportError, so that ReportFailed can trap
        ' later errors; while that state stays active, a new error is not caught by the handler.
        On Error GoTo -1
        On Error GoTo ReportFailed

        ' Both buttons stay disabled and the wait cursor stays shown until one of the two exits at
        ' the end restores them.
        Button4.Enabled = False
        billwisebtn.Enabled = False
        Me.Cursor = Cursors.WaitCursor
        ' LedgerAllMain is filled through the same connection string as the ad hoc queries below,
        ' and the statement rows are appended to it.
        Me.LedgerAllMainTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerAllMainTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerAllMain)
        ' Column 10 must stay visible because it receives the opening balance and every copied
        ' running balance.
        Me.LedgerAllMainDataGridView.Columns(11).Visible = False
        Me.LedgerAllMainDataGridView.Columns(12).Visible = False
        Me.LedgerAllMainDataGridView.Columns(16).Visible = False
        Me.LedgerAllMainDataGridView.Columns(10).Visible = True
        ' The account count is read once; each pass handles the current account and then moves the
        ' binding source one step forward.
        Dim count11 As Integer = Me.LedgerHeadTblDataGridView.RowCount
        Dim inc11 As Integer = count11
        Me.LedgerHeadTblBindingSource.MoveFirst()
        For g = 1 To Val(inc11)
            ' The two branches are identical except that this one limits both the opening sums and
            ' the row filter to BranchCombo, while the AllCheck branch ignores the branch.
            If Me.AllCheck.Checked = False Then
                Dim Op1, Op2 As String
                ' The opening sums run from VeryOldDate through the day before the start date; for
                ' a start date of 10 March the upper bound is 9 March.
                Me.StartDateMin1.Value = Me.StartDate.Value.AddDays(-1)
                con = New SqlConnection
                con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"

                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text

                ' The dates are passed as MM/dd/yyyy strings, not date values.
                cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName and LedDate between @FromDate And @ToDate"
                cmd.Parameters.AddWithValue("@LedBranch", Me.BranchCombo.Text)
                cmd.Parameters.AddWithValue("@LedLedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("@FromDate", Format(Me.VeryOldDate.Value, "MM/dd/yyyy"))
                cmd.Parameters.AddWithValue("@ToDate", Format(Me.StartDateMin1.Value, "MM/dd/yyyy"))
                cmd.ExecuteNonQuery()
                Dim dr6 As SqlDataReader
                dr6 = cmd.ExecuteReader
                ' SUM over no matching rows yields DBNull, whose ToString is "", and Val("") is 0,
                ' so an account with no earlier entries opens at zero.
                If dr6.Read Then

                    Op1 = dr6.Item(0).ToString
                End If
                con.Close()
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text

                cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName and LedDate between @FromDate And @ToDate"
                cmd.Parameters.AddWithValue("@LedBranch", Me.BranchCombo.Text)
                cmd.Parameters.AddWithValue("@LedLedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("@FromDate", Format(Me.VeryOldDate.Value, "MM/dd/yyyy"))
                cmd.Parameters.AddWithValue("@ToDate", Format(Me.StartDateMin1.Value, "MM/dd/yyyy"))
                cmd.ExecuteNonQuery()
                Dim dr7 As SqlDataReader
                dr7 = cmd.ExecuteReader
                If dr7.Read Then

                    Op2 = dr7.Item(0).ToString
                End If
                con.Close()

                ' The opening balance is debits minus credits; with Op1 "1500" and Op2 "400",
                ' OpBal becomes 1100.
                OpBal.Text = Val(Op1) - Val(Op2)
                ' Single quotes in the ledger name and branch are doubled so they do not end the
                ' string literals of the filter expression; the dates are compared as the text the
                ' date pickers display.
                Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" + Me.StartDate.Text + "'and LedDate <='" + Me.EndDate.Text + "'and " & "LedLedgerName ='" & Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'and " & "LedBranch ='" & Me.BranchCombo.Text.Replace("'", "''") & "'"
                ' Rows are sorted on column 0 before the running balance is computed, because the
                ' balance accumulates in grid row order.
                Me.LedgerMainTBLDataGridView.Sort(Me.LedgerMainTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                ' An error inside this loop jumps to ReportError2, which abandons the remaining
                ' balances for this account but still lets its rows be copied.
                On Error GoTo ReportError2
                Label2.Text = 0
                Label2.Text = Val(OpBal.Text)
                For c As Integer = 0 To Me.LedgerMainTBLDataGridView.RowCount - 1
                    ' Cell 14 is zeroed first, so its term in the sum below adds nothing. Each
                    ' row's balance is the previous total plus column 12 minus column 13; from
                    ' 1100 with 200 and 50 the row gets 1250.
                    Me.LedgerMainTBLDataGridView.Rows(c).Cells(14).Value = "0"
                    Label2.Text = Val(Label2.Text) + Val(Convert.ToString(Me.LedgerMainTBLDataGridView.Rows(c).Cells(12).Value, System.Globalization.CultureInfo.InvariantCulture)) - Val(Convert.ToString(Me.LedgerMainTBLDataGridView.Rows(c).Cells(13).Value, System.Globalization.CultureInfo.InvariantCulture)) + Me.LedgerMainTBLDataGridView.Rows(c).Cells(14).Value


                    Me.LedgerMainTBLDataGridView.Rows(c).Cells(14).Value = Val(Label2.Text)


                Next
ReportError2:
                ' Clears the error state the same way as at ReportError, so that ReportFailed
                ' traps errors again.
                On Error GoTo -1
                On Error GoTo ReportFailed
            End If
            If Me.AllCheck.Checked = True Then
                Dim Op1, Op2 As String
                Me.StartDateMin1.Value = Me.StartDate.Value.AddDays(-1)
                con = New SqlConnection
                con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"

                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text

                cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = @LedLedgerName and LedDate between @FromDate And @ToDate"
                cmd.Parameters.AddWithValue("@LedLedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("@FromDate", Format(Me.VeryOldDate.Value, "MM/dd/yyyy"))
                cmd.Parameters.AddWithValue("@ToDate", Format(Me.StartDateMin1.Value, "MM/dd/yyyy"))
                cmd.ExecuteNonQuery()
                Dim dr6 As SqlDataReader
                dr6 = cmd.ExecuteReader
                If dr6.Read Then

                    Op1 = dr6.Item(0).ToString
                End If
                con.Close()
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text

                cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @LedLedgerName and LedDate between @FromDate And @ToDate"
                cmd.Parameters.AddWithValue("@LedLedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("@FromDate", Format(Me.VeryOldDate.Value, "MM/dd/yyyy"))
                cmd.Parameters.AddWithValue("@ToDate", Format(Me.StartDateMin1.Value, "MM/dd/yyyy"))
                cmd.ExecuteNonQuery()
                Dim dr7 As SqlDataReader
                dr7 = cmd.ExecuteReader
                If dr7.Read Then

                    Op2 = dr7.Item(0).ToString
                End If
                con.Close()

                OpBal.Text = Val(Op1) - Val(Op2)
                ' Same filter as the branch-limited case, without the LedBranch condition.
                Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" + Me.StartDate.Text + "'and LedDate <='" + Me.EndDate.Text + "'and " & "LedLedgerName ='" & Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'"
                Me.LedgerMainTBLDataGridView.Sort(Me.LedgerMainTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                ' As above, a failure in the balance loop skips to ReportError3 and leaves the
                ' remaining balances unset.
                On Error GoTo ReportError3
                Label2.Text = 0
                Label2.Text = Val(OpBal.Text)
                For c As Integer = 0 To Me.LedgerMainTBLDataGridView.RowCount - 1
                    Me.LedgerMainTBLDataGridView.Rows(c).Cells(14).Value = "0"
                    Label2.Text = Val(Label2.Text) + Val(Convert.ToString(Me.LedgerMainTBLDataGridView.Rows(c).Cells(12).Value, System.Globalization.CultureInfo.InvariantCulture)) - Val(Convert.ToString(Me.LedgerMainTBLDataGridView.Rows(c).Cells(13).Value, System.Globalization.CultureInfo.InvariantCulture)) + Me.LedgerMainTBLDataGridView.Rows(c).Cells(14).Value


                    Me.LedgerMainTBLDataGridView.Rows(c).Cells(14).Value = Val(Label2.Text)


                Next
ReportError3:
                On Error GoTo -1
                On Error GoTo ReportFailed
            End If
            ' An account with no rows in the period adds nothing to LedgerAllMain, not even its
            ' opening row.
            If Me.LedgerMainTBLDataGridView.RowCount <> 0 Then

                ' Two rows with an empty column 1 act as a separator, followed by an "Opening" row
                ' that carries OpBal in column 10.
                Me.LedgerAllMainBindingSource.AddNew()
                Me.LedgerAllMainDataGridView.CurrentRow.Cells(1).Value = ""
                Me.LedgerAllMainBindingSource.AddNew()
                Me.LedgerAllMainDataGridView.CurrentRow.Cells(1).Value = ""
                Me.LedgerAllMainBindingSource.AddNew()
                Me.LedgerAllMainDataGridView.CurrentRow.Cells(5).Value = "Opening"
                Me.LedgerAllMainDataGridView.CurrentRow.Cells(10).Value = Val(OpBal.Text)


                Dim count As Integer = Me.LedgerMainTBLDataGridView.RowCount
                Dim inc As Integer = count
                Me.LedgerMainTBLBindingSource.MoveFirst()
                ' Each AddNew makes the new LedgerAllMain row current, and MoveNext advances the
                ' source row. The column mapping is uneven: source 6 goes to target 1, 17 to 2,
                ' and the running balance in 14 goes to 10.
                For i As Integer = 1 To Val(inc)
                    Me.LedgerAllMainBindingSource.AddNew()
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(0).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(0).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(1).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(2).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(17).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(3).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(4).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(5).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(9).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(6).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(10).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(7).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(11).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(8).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(12).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(9).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(13).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(10).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(11).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(18).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(12).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(19).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(13).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(20).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(14).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(21).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(15).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(22).Value
                    Me.LedgerAllMainDataGridView.CurrentRow.Cells(16).Value = Me.LedgerMainTBLDataGridView.CurrentRow.Cells(23).Value
                    Me.LedgerMainTBLBindingSource.MoveNext()
                Next i
                ' Rewinds the ledger binding source after copying.
                Me.LedgerMainTBLBindingSource.MoveFirst()

            End If
            ' Moving to the next account changes the CurrentRow that the next pass reads its
            ' ledger name from.
            Me.LedgerHeadTblBindingSource.MoveNext()
        Next g
        ' Successful completion rewinds the account list, hides logopnl and re-enables the UI.
        Me.LedgerHeadTblBindingSource.MoveFirst()
        Me.logopnl.Visible = False
        Button4.Enabled = True
        billwisebtn.Enabled = True
        Me.Cursor = Cursors.Default

        ' Stops here so that a successful run does not fall into the ReportFailed block.
        Exit Sub
ReportFailed:
        ' The failure path shows the error text and restores the buttons and cursor, but leaves
        ' logopnl and any LedgerAllMain rows already appended as they are.
        MsgBox(Err.Description)
        Button4.Enabled = True
        billwisebtn.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub
End Class
