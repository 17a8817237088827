' Builds a combined accounts summary for every ledger head listed on the form and writes the
' results into the LedgerAllMain grid. For each head, in grid order, it sums the debits and
' credits dated before the start date to get an opening balance. It then filters that ledger's
' entries to the chosen date range and writes a running balance into each entry. Finally it
' appends a separator row, an opening row and a copy of each entry to the summary. AllCheck
' chooses whether the queries and the filter are limited to the branch in BranchCombo, and the
' loops depend on each grid's CurrentRow following its binding source's position.
Imports System.ComponentModel
Imports System.IO
Imports System.Data.SqlClient

Partial Public Class AccountsSummaryFrm
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' With no ledger heads there is nothing to summarise, so the message form is shown on top
        ' and the handler returns before the button is disabled or the cursor changes.
        If LedgerHeadTblDataGridView.RowCount = 0 Then
            MsgForm.MsgLabel.Text = "Please select an account."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        Panel12.Visible = True

        ' The first line of AccountsSummary.dll, read as plain text from the application folder,
        ' supplies a ComboBox2 value; an empty line leaves the combo unchanged, and any error,
        ' such as a missing file, jumps to L0 and skips the read.
        On Error GoTo L0
        Dim AppPath As String = My.Application.Info.DirectoryPath
        Dim FL As String = AppPath + "\AccountsSummary.dll"
        Dim SR As StreamReader = My.Computer.FileSystem.OpenTextFileReader(FL)
        Dim ln As String = SR.ReadLine()
        Select Case ln
            Case ""
            Case Else
                ComboBox2.Text = ln
        End Select
        SR.Close()
L0:
        ' Turns off the jump-to-L0 handler so that later errors outside the balance loops are
        ' raised normally.
        On Error GoTo 0

        Button4.Enabled = False
        Cursor = Cursors.WaitCursor

        Dim i As Integer

        ' LedgerAllMain is filled from the database whose connection string is held in
        ' Form1.DTConText before the summary rows are appended to it.
        LedgerAllMainTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        LedgerAllMainTableAdapter.Fill(DordaFenDBDataSet.LedgerAllMain)

        ' Columns 11, 12 and 16 are hidden, and column 10, which receives the opening and running
        ' balances below, is shown.
        LedgerAllMainDataGridView.Columns(11).Visible = False
        LedgerAllMainDataGridView.Columns(12).Visible = False
        LedgerAllMainDataGridView.Columns(16).Visible = False
        LedgerAllMainDataGridView.Columns(10).Visible = True

        Dim Rows As Integer

        ' Rows is RowCount + 1 and the loop runs to Rows - 1, so there is exactly one pass per
        ' ledger head; MoveFirst starts at the first head, MoveNext at the end of each pass
        ' advances it, and the head's name is read from CurrentRow cell 0.
        Rows = LedgerHeadTblDataGridView.RowCount + 1

        LedgerHeadTblBindingSource.MoveFirst()

        For i = 1 To Val(Rows) - 1 Step 1

            ' This is the branch-limited path: both sums and the entry filter include
            ' BranchCombo.Text.
            If AllCheck.Checked = False Then

                ' The opening balance covers VeryOldDate through the day before StartDate. BETWEEN
                ' is inclusive, so with a start of the 10th the sums run up to and including the
                ' 9th, and the 10th falls in the filtered range instead.
                StartDateMin1.Value = StartDate.Value.AddDays(-1)

                ' Each sum runs on the shared con connection, reopened with Form1's connection
                ' text plus Persist Security Info.
                con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then con.Close()
                con.Open()

                If con.State = ConnectionState.Open Then con.Close()
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @Branch and LedLedgerName = @LedgerName and LedDate between @FromDate And @ToDate"
                cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
                cmd.Parameters.AddWithValue("@LedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("@FromDate", VeryOldDate.Value.Date)
                cmd.Parameters.AddWithValue("@ToDate", StartDateMin1.Value.Date)
                cmd.ExecuteNonQuery()
                Dim data As SqlDataReader
                Dim DrSumA As String
                data = cmd.ExecuteReader
                ' SUM over no matching rows gives NULL, whose ToString is an empty string; Val
                ' turns that into 0, so a ledger with no earlier entries opens at 0.
                If (data.Read) Then
                    DrSumA = data(0).ToString
                End If
                con.Close()
                If con.State = ConnectionState.Open Then con.Close()
                con.Open()

                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @Branch and LedLedgerName = @LedgerName and LedDate between @FromDate And @ToDate"
                cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
                cmd.Parameters.AddWithValue("@LedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("@FromDate", VeryOldDate.Value.Date)
                cmd.Parameters.AddWithValue("@ToDate", StartDateMin1.Value.Date)
                cmd.ExecuteNonQuery()

                Dim CrSumA As String
                Dim datb As SqlDataReader
                datb = cmd.ExecuteReader
                If (datb.Read) Then
                    CrSumA = datb(0).ToString
                End If
                con.Close()

                ' For example, earlier debits of 500 and credits of 200 give an opening balance of
                ' 300; with CarryChk off, every ledger starts at 0 instead.
                If CarryChk.Checked = True Then
                    OpBal.Text = Val(DrSumA) - Val(CrSumA)
                Else
                    OpBal.Text = 0
                End If

                ' The entry filter is a DataView expression built from the date pickers' display
                ' text; apostrophes in the ledger name are doubled so that the quoted literal
                ' stays valid.
                LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'" & "and LedDate <='" & EndDate.Text & "'" & "and LedLedgerName ='" & Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'" & "and LedBranch ='" & BranchCombo.Text & "'"
                ' Sorting on column 0 fixes the order in which the running balance accumulates and
                ' the order in which entries are copied below.
                LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(0), ListSortDirection.Ascending)

                ' Label2 starts at the opening balance, and for each entry adds column 12 and
                ' subtracts column 13, storing the result in column 14. Column 14 is set to "0"
                ' first so its earlier value adds nothing. From 300, a 100 debit gives 400, then a
                ' 50 credit gives 350. An error jumps to L1, leaving the rows after it unchanged.
                On Error GoTo L1
                Label2.Text = 0
                Label2.Text = Val(OpBal.Text)
                Dim x As Integer
                For x = 0 To LedgerMainTBLDataGridView.RowCount - 1 Step 1
                    LedgerMainTBLDataGridView.Rows(x).Cells(14).Value = "0"
                    Label2.Text = Val(Label2.Text) + Val(Convert.ToString(LedgerMainTBLDataGridView.Rows(x).Cells(12).Value, System.Globalization.CultureInfo.InvariantCulture)) - Val(Convert.ToString(LedgerMainTBLDataGridView.Rows(x).Cells(13).Value, System.Globalization.CultureInfo.InvariantCulture)) + LedgerMainTBLDataGridView.Rows(x).Cells(14).Value
                    LedgerMainTBLDataGridView.Rows(x).Cells(14).Value = Val(Label2.Text)
                Next
L1:
            End If


            ' The all-branches path matches the branch-limited one, except that neither the sums
            ' nor the filter use BranchCombo, so entries from every branch for this ledger are
            ' combined.
            If AllCheck.Checked = True Then

                StartDateMin1.Value = StartDate.Value.AddDays(-1)

                con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then con.Close()
                con.Open()

                If con.State = ConnectionState.Open Then con.Close()
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = @LedgerName and LedDate between @FromDate And @ToDate"
                cmd.Parameters.AddWithValue("@LedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("@FromDate", VeryOldDate.Value.Date)
                cmd.Parameters.AddWithValue("@ToDate", StartDateMin1.Value.Date)
                cmd.ExecuteNonQuery()
                Dim data As SqlDataReader
                Dim DrSum As String
                data = cmd.ExecuteReader
                If (data.Read) Then
                    DrSum = data(0).ToString
                End If
                con.Close()
                If con.State = ConnectionState.Open Then con.Close()
                con.Open()

                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @LedgerName and LedDate between @FromDate And @ToDate"
                cmd.Parameters.AddWithValue("@LedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("@FromDate", VeryOldDate.Value.Date)
                cmd.Parameters.AddWithValue("@ToDate", StartDateMin1.Value.Date)
                cmd.ExecuteNonQuery()

                Dim CrSum As String
                Dim datb As SqlDataReader
                datb = cmd.ExecuteReader
                If (datb.Read) Then
                    CrSum = datb(0).ToString
                End If
                con.Close()

                If CarryChk.Checked = True Then
                    OpBal.Text = Val(DrSum) - Val(CrSum)
                Else
                    OpBal.Text = 0
                End If

                LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'" & "and LedDate <='" & EndDate.Text & "'" & "and LedLedgerName ='" & Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'"
                LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(0), ListSortDirection.Ascending)

                ' This is the same running-balance pass as above, with errors jumping to L2.
                On Error GoTo L2
                Label2.Text = 0
                Label2.Text = Val(OpBal.Text)
                Dim x As Integer
                For x = 0 To LedgerMainTBLDataGridView.RowCount - 1 Step 1
                    LedgerMainTBLDataGridView.Rows(x).Cells(14).Value = "0"
                    Label2.Text = Val(Label2.Text) + Val(Convert.ToString(LedgerMainTBLDataGridView.Rows(x).Cells(12).Value, System.Globalization.CultureInfo.InvariantCulture)) - Val(Convert.ToString(LedgerMainTBLDataGridView.Rows(x).Cells(13).Value, System.Globalization.CultureInfo.InvariantCulture)) + LedgerMainTBLDataGridView.Rows(x).Cells(14).Value
                    LedgerMainTBLDataGridView.Rows(x).Cells(14).Value = Val(Label2.Text)
                Next
L2:
            End If

            ' Each ledger block in the summary starts with a separator row and an opening row
            ' holding the opening balance in column 10. The code relies on SelectNewRow making the
            ' added row current, because the values are then written through CurrentRow.
            SelectNewRow(LedgerAllMainDataGridView, LedgerAllMainBindingSource.AddNew())
            LedgerAllMainDataGridView.CurrentRow.Cells(1).Value = ""
            LedgerAllMainDataGridView.CurrentRow.Cells(5).Value = "_____ NEXT _____"

            SelectNewRow(LedgerAllMainDataGridView, LedgerAllMainBindingSource.AddNew())
            LedgerAllMainDataGridView.CurrentRow.Cells(5).Value = "Opening - " + LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            LedgerAllMainDataGridView.CurrentRow.Cells(10).Value = Val(OpBal.Text)

            Dim ii As Integer
            Dim Rws As Integer

            ' As in the outer loop, this makes one pass per filtered, sorted entry, advancing the
            ' binding source from the first entry onward.
            Rws = LedgerMainTBLDataGridView.RowCount + 1

            LedgerMainTBLBindingSource.MoveFirst()

            For ii = 1 To Val(Rws) - 1 Step 1

                SelectNewRow(LedgerAllMainDataGridView, LedgerAllMainBindingSource.AddNew())
                ' Columns map from the entry grid to the summary as follows: 0 from 0, 1 from 6, 2
                ' from 17, 3 to 9 from 7 to 13, 10 from the running balance in 14, and 11 to 16
                ' from 18 to 23.
                LedgerAllMainDataGridView.CurrentRow.Cells(0).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(0).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(1).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(2).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(17).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(3).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(4).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(5).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(9).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(6).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(10).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(7).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(11).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(8).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(12).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(9).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(13).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(10).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(11).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(18).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(12).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(19).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(13).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(20).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(14).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(21).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(15).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(22).Value
                LedgerAllMainDataGridView.CurrentRow.Cells(16).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(23).Value

                LedgerMainTBLBindingSource.MoveNext()

            Next ii

            ' The entries return to their first row, and the heads move on to the next ledger for
            ' the following pass.
            LedgerMainTBLBindingSource.MoveFirst()

            LedgerHeadTblBindingSource.MoveNext()

        Next i
        ' Mono's grid shows each committed summary row a second time, unbound at the end: the
        ' last row is committed too and the grid's rows are built again from the list.
        RebuildRows(LedgerAllMainDataGridView)

        ' Once the summary is built, the head list returns to its first row, the wait cursor is
        ' cleared and the button is enabled again.
        LedgerHeadTblBindingSource.MoveFirst()

        logopnl.Visible = False
        Button4.Enabled = True
        Cursor = Cursors.Default

    End Sub

End Class
