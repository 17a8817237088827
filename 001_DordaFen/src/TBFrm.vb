' Builds a trial balance in two stages. First, the debit, credit and balance handlers rewrite the
' running totals on every LedgerHeadTbl row with SQL batches over LedgerMainTBL for the chosen
' period and branch. OKBtn then reloads that table so the grid holds the new figures. The section
' handlers walk the account groups and their ledgers through filtered binding sources and append
' heading, group and ledger rows to the AccTBtbl grid. Each handler calls the next, so ShowBttnn
' runs the whole chain from DRBtn to Indirect Income, while a later button runs only from its own
' step onward.
Imports System.Data.SqlClient

' Trial balance. Only a decompiled C# copy existed (002_DordaFen/src/TBFrm*.cs); this is its Visual Basic port.
Public Class TBFrm

    ''' <summary>
    ''' There is one connection and command pair per batch call site, and RunBatch replaces the
    ''' command through ByRef on each call. con260 and con261 are each used by both DRBtn and CrBTN,
    ''' which works because every call opens and closes its connection before the next one starts.
    ''' </summary>
    Private con250 As New SqlConnection
    Private cmd250 As New SqlCommand
    Private con251 As New SqlConnection
    Private cmd251 As New SqlCommand
    Private con252 As New SqlConnection
    Private cmd252 As New SqlCommand
    Private con253 As New SqlConnection
    Private cmd253 As New SqlCommand
    Private con254 As New SqlConnection
    Private cmd254 As New SqlCommand
    Private con260 As New SqlConnection
    Private cmd260 As New SqlCommand
    Private con261 As New SqlConnection
    Private cmd261 As New SqlCommand
    Private con262 As New SqlConnection
    Private cmd262 As New SqlCommand

    Private Sub TBFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter is pointed at the connection string held in Form1 before it fills, rather
        ' than at the one set in the designer.
        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle)
        AccountGroupHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        AccountGroupHeadTableAdapter.Fill(DordaFenDBDataSet.AccountGroupHead)
        AccTBtblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        AccTBtblTableAdapter.Fill(DordaFenDBDataSet.AccTBtbl)
        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)
        ' The period defaults to the financial year set on the main form, and the branch to the
        ' one that form shows. Branch choice and the all-branches option are unlocked only while
        ' that main-form label is enabled.
        StartDate.Value = MdiMainFrm.ComFinancialYearStartDateTimePicker.Value
        EndDate.Value = MdiMainFrm.ComFinancialYearEndDateTimePicker.Value
        BranchCombo.Text = MdiMainFrm.branchlbl.Text
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCombo.Enabled = True
            AllCheck.Enabled = True
        Else
            BranchCombo.Enabled = False
            AllCheck.Enabled = False
        End If
    End Sub

    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push any pending grid edit into the dataset before UpdateAll writes
        ' its changed tables back.
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    ' Builds the "repeat 50 times" batch the totals are updated with.
    Private Shared Function LoopBatch(update As String) As String
        ' The given statement is placed inside a T-SQL WHILE loop that runs it 50 times in one
        ' batch. The statements passed in do not read @Counter, so every pass writes the same
        ' values. Callers start their statement with a space because BEGIN is joined without one.
        Return "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & " BEGIN" & update & " SET @Counter = @Counter +1" & " END"
    End Function

    Private Sub RunBatch(con As SqlConnection, ByRef cmd As SqlCommand, text As String, branch As String)
        ' Persist Security Info is appended on every call, and the connection is closed before
        ' Open if it is still open.
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = text
        ' @Branch is added only when a branch is given. The all-branches statements embed their
        ' condition as a literal and pass Nothing.
        If branch IsNot Nothing Then cmd.Parameters.AddWithValue("@Branch", branch)
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

    Private Sub DRBtn_Click(sender As Object, e As EventArgs) Handles DRBtn.Click
        If AllCheck.Checked = False Then
            ' For one branch, TotalDebit becomes the sum of LedDr over the LedgerMainTBL rows
            ' whose LedLedgerName equals LedName, at that branch, dated from StartDate to EndDate
            ' inclusive. The dates are embedded as yyyyMMdd literals in the invariant culture, a
            ' form SQL Server reads the same way under any language setting.
            RunBatch(con250, cmd250, LoopBatch(" UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" & StartDate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & EndDate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "');"), BranchCombo.Text)
            ' PreviousPeriodDR uses the same sum, but over the range from veryolddate to
            ' openingdate.
            RunBatch(con261, cmd261, LoopBatch(" UPDATE LedgerHeadTbl SET PreviousPeriodDR = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" & veryolddate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & openingdate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "');"), BranchCombo.Text)
        Else
            ' With AllCheck, rows of every branch except those marked 'All Branches' are counted,
            ' so no parameter is passed.
            RunBatch(con250, cmd250, LoopBatch(" UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & "All Branches" & "' and LedDate between '" & StartDate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & EndDate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "');"), Nothing)
            RunBatch(con261, cmd261, LoopBatch(" UPDATE LedgerHeadTbl SET PreviousPeriodDR = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & "All Branches" & "' and LedDate between '" & veryolddate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & openingdate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "');"), Nothing)
        End If
        ' SUM over no matching rows yields NULL. These two steps turn such totals into 0 so that
        ' the subtraction in BalBtn does not produce NULL balances.
        RunBatch(con251, cmd251, "Update LedgerHeadTbl SET TotalDebit = '0' Where TotalDebit Is NULL;", Nothing)
        RunBatch(con260, cmd260, "Update LedgerHeadTbl SET PreviousPeriodDR = '0' Where PreviousPeriodDR Is NULL;", Nothing)
        ' This chains into the credit totals, and the chain continues through BalBtn and OKBtn
        ' into the report sections.
        CrBTN_Click(sender, e)
    End Sub

    Private Sub CrBTN_Click(sender As Object, e As EventArgs) Handles CrBTN.Click
        If AllCheck.Checked = False Then
            ' This mirrors the debit step on LedCr, filling TotalCredit and PreviousPeriodCR with
            ' the same branch and date conditions.
            RunBatch(con252, cmd252, LoopBatch(" UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" & StartDate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & EndDate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "');"), BranchCombo.Text)
            RunBatch(con261, cmd261, LoopBatch(" UPDATE LedgerHeadTbl SET PreviousPeriodCR = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" & veryolddate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & openingdate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "');"), BranchCombo.Text)
        Else
            RunBatch(con252, cmd252, LoopBatch(" UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & "All Branches" & "' and LedDate between '" & StartDate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & EndDate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "');"), Nothing)
            RunBatch(con261, cmd261, LoopBatch(" UPDATE LedgerHeadTbl SET PreviousPeriodCR = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & "All Branches" & "' and LedDate between '" & veryolddate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & openingdate.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "');"), Nothing)
        End If
        RunBatch(con253, cmd253, "Update LedgerHeadTbl SET TotalCredit = '0' Where TotalCredit Is NULL;", Nothing)
        RunBatch(con260, cmd260, "Update LedgerHeadTbl SET PreviousPeriodCR = '0' Where PreviousPeriodCR Is NULL;", Nothing)
        BalBtn_Click(sender, e)
    End Sub

    Private Sub BalBtn_Click(sender As Object, e As EventArgs) Handles BalBtn.Click
        ' Balance is debit minus credit. For example, TotalDebit 500 and TotalCredit 200 give 300,
        ' while 200 against 500 gives -200, whose sign later puts the amount in the Cr column.
        RunBatch(con254, cmd254, LoopBatch(" UPDATE LedgerHeadTbl SET LedStatementBalance = (TotalDebit - TotalCredit);"), Nothing)
        RunBatch(con262, cmd262, LoopBatch(" UPDATE LedgerHeadTbl SET PreviousPeriodTotal = (PreviousPeriodDR - PreviousPeriodCR);"), Nothing)
        OKBtn_Click(sender, e)
    End Sub

    Private Sub OKBtn_Click(sender As Object, e As EventArgs) Handles OKBtn.Click
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The refill brings the totals written by the SQL batches into the dataset. AddSection
        ' reads every figure from this grid, not from the database.
        LedgerHeadTblTableAdapter.Fill(DordaFenDBDataSet.LedgerHeadTbl)
        openingCalc_Click(sender, e)
    End Sub

    Private Sub openingCalc_Click(sender As Object, e As EventArgs) Handles openingCalc.Click
        AssetCalc_Click(sender, e)
    End Sub

    ' Sum of one column of the filtered ledgers.
    Private Function LedgerSum(column As Integer) As String
        ' The total is carried in a String that starts as "0". It covers only the rows the grid
        ' currently shows, which are whatever the binding source filter lets through, and it stays
        ' "0" when none do.
        Dim want As String = 0
        For I = 0 To LedgerHeadTblDataGridView.RowCount - 1
            want = want + LedgerHeadTblDataGridView.Rows(I).Cells(column).Value
        Next
        Return want
    End Function

    Private Function Decimals(value As String) As String
        ' The format comes from the decimal-places text box on the main form. For example, N2
        ' turns 1234.5 into "1,234.50", and the commas are then stripped to "1234.50" because the
        ' later Val calls stop at a comma and would read 1.
        Return String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", CDbl(value)).Replace(",", "")
    End Function

    Private Sub AddHeading(caption As String)
        ' The caption goes into cell 2 of the grid's current row, so the added row must be current
        ' at that point. The teal and white colours mark section headings.
        SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = caption
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White
    End Sub

    Private Sub AddGroupLine(amount As String)
        ' A group is listed when CheckBox1 is checked or its amount is non-zero. Val reads "0.00"
        ' as 0, so groups with nothing in them are dropped by default.
        If CheckBox1.Checked = True Or Val(amount) <> 0 Then
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "      " + AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value + "  [" + amount + "]"
        End If
    End Sub

    ' One ledger line: sign of the balance decides the Dr / Cr column.
    Private Sub AddLedgerLine(amount As String, withPeriods As Boolean)
        ' A leading minus is stripped to give the magnitude; for example, "-250.00" becomes
        ' "250.00" and H holds "-".
        Dim H As String = Strings.Left(amount, 1)
        Dim LEDN As String = amount
        If H = "-" Then LEDN = Replace(LEDN, "-", "")
        SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "            " + LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
        AccTBtblDataGridView.CurrentRow.Cells(8).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
        ' withPeriods is true only on the carry path. Cell 4 then takes the previous-period total
        ' from ledger cell 10, and cell 5 takes the current balance from ledger cell 2.
        If withPeriods Then
            AccTBtblDataGridView.CurrentRow.Cells(4).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(10).Value
            AccTBtblDataGridView.CurrentRow.Cells(5).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
        End If
        ' Amounts are placed only for ledgers whose cell 6 reads Dr or Cr; any other value leaves
        ' cells 3, 6 and 7 empty. For example, -250 gives 0 and 250, and 400 gives 400 and 0.
        If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Dr" Or LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Cr" Then
            AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
            If H = "-" Then
                AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                AccTBtblDataGridView.CurrentRow.Cells(7).Value = LEDN
            Else
                AccTBtblDataGridView.CurrentRow.Cells(6).Value = LEDN
                AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"
            End If
        End If
    End Sub

    ' One section of the trial balance (Assets, Liabilities, Capital, Expenses, Incomes): heading with
    ' the section total, then each account group with its total and its ledgers. With CarryChk the
    ' previous period (column 10) is added to the current balance (column 2).
    Private Sub AddSection(under As String, caption As String, total As Button, previousTotal As Button, skipInventory As Boolean)
        ' Only the balance-sheet sections pass a previousTotal button, so the income and expense
        ' sections never carry the previous period.
        Dim carry As Boolean = CarryChk.Checked = True AndAlso previousTotal IsNot Nothing
        ' The section filter serves only the heading total. The group loop below replaces the
        ' ledger filter with one on LedLedgerType, so ledger lines are picked by group name alone.
        LedgerHeadTblBindingSource.Filter = "LedgerUnder = '" & under & "'"
        AccountGroupHeadBindingSource.Filter = "GrupUnder = '" & under & "'"
        total.Text = Decimals(LedgerSum(2))
        Dim sectionTotal As String = total.Text
        If carry Then
            previousTotal.Text = Decimals(LedgerSum(10))
            ' With carry, 1200.00 current and 300.00 previous give a heading of 1500, an
            ' unformatted Val sum.
            sectionTotal = Val(total.Text) + Val(previousTotal.Text)
        End If
        AddHeading(caption & "  [" & sectionTotal & "]")
        ' The loop runs once per visible account group, stepping the binding source by position.
        ' The grid's current row is read as the group, so the loop relies on the grid following
        ' the binding source.
        Dim xx As Integer = AccountGroupHeadDataGridView.RowCount + 1
        AccountGroupHeadBindingSource.MoveFirst()
        For X = 1 To xx - 1
            ' Single quotes in the group name are doubled so that the filter expression stays
            ' valid.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" + Replace(AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value, "'", "''") + "'"
            tempanswer.Text = Decimals(LedgerSum(2))
            Dim groupTotal As String = tempanswer.Text
            If carry Then
                Tempanswer2.Text = Decimals(LedgerSum(10))
                groupTotal = Val(tempanswer.Text) + Val(Tempanswer2.Text)
            End If
            AddGroupLine(groupTotal)
            Dim yy As Integer = LedgerHeadTblDataGridView.RowCount + 1
            LedgerHeadTblBindingSource.MoveFirst()
            For Y = 1 To yy - 1
                If carry Then
                    ' This is the carry value per ledger. For example, a balance of -100 and a
                    ' previous total of 40 give "-60", which lands as 60 in the Cr column. A sum
                    ' of exactly 0 is skipped.
                    Dim LE As String = Val(LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value) + Val(LedgerHeadTblDataGridView.CurrentRow.Cells(10).Value)
                    ' The Inventory ledger is left out only in the Assets section, the one call
                    ' that passes skipInventory.
                    If LE <> "0" AndAlso Not (skipInventory AndAlso LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Inventory") Then
                        AddLedgerLine(LE, True)
                    End If
                ElseIf LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" AndAlso Not (skipInventory AndAlso LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Inventory") Then
                    AddLedgerLine(LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value.ToString, False)
                End If
                LedgerHeadTblBindingSource.MoveNext()
            Next
            AccountGroupHeadBindingSource.MoveNext()
        Next
        ' The group position is reset, and a blank row is appended as the gap before the next
        ' section.
        AccountGroupHeadBindingSource.MoveFirst()
        SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
    End Sub

    Private Sub AssetCalc_Click(sender As Object, e As EventArgs) Handles AssetCalc.Click
        ' Each section appends below the rows already in the AccTBtbl grid, so the order of this
        ' chain is the order in which the sections appear.
        AddSection("Assets", "ASSETS", TotalAsset, totalassetpreviousbal, True)
        liabiliticalc_Click(sender, e)
    End Sub

    ' Not in the C# copy (AssetCalc calls it): the Liabilities section, built like Capital.
    Private Sub liabiliticalc_Click(sender As Object, e As EventArgs) Handles liabiliticalc.Click
        AddSection("Liabilities", "LIABILITIES", totalliabilities, liabilitiestot2, False)
        capitalcalc_Click(sender, e)
    End Sub

    Private Sub capitalcalc_Click(sender As Object, e As EventArgs) Handles capitalcalc.Click
        AddSection("Capital", "CAPITAL", capitaltotal, totalcapital2, False)
        directexpcalc_Click(sender, e)
    End Sub

    Private Sub directexpcalc_Click(sender As Object, e As EventArgs) Handles directexpcalc.Click
        AddSection("Direct Expenses", "DIRECT EXPENSES", Direxptotal, Nothing, False)
        IndirectExpCalc_Click(sender, e)
    End Sub

    ' Not in the C# copy (directexpcalc calls it): the remaining profit and loss sections, built like
    ' Direct Expenses.
    Private Sub IndirectExpCalc_Click(sender As Object, e As EventArgs) Handles IndirectExpCalc.Click
        AddSection("Indirect Expenses", "INDIRECT EXPENSES", IndirectExpTotal, Nothing, False)
        DirIncCalc_Click(sender, e)
    End Sub

    Private Sub DirIncCalc_Click(sender As Object, e As EventArgs) Handles DirIncCalc.Click
        AddSection("Direct Income", "DIRECT INCOME", DirincTotal, Nothing, False)
        IndirectIncCalc_Click(sender, e)
    End Sub

    Private Sub IndirectIncCalc_Click(sender As Object, e As EventArgs) Handles IndirectIncCalc.Click
        ' This is the last section, and the chain ends here without calling any further handler.
        AddSection("Indirect Income", "INDIRECT INCOME", IndirectIncTotal, Nothing, False)
    End Sub

    ' Not in the C# copy: the Show button starts the chain at DRBtn.
    Private Sub ShowBttnn_Click(sender As Object, e As EventArgs) Handles ShowBttnn.Click
        ' This recomputes every total in LedgerHeadTbl for the current dates and branch before any
        ' section is built.
        DRBtn_Click(sender, e)
    End Sub

End Class
