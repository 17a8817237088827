' Builds four payment summaries on the day-summary form (cash, bank, credit and employee) by
' pooling rows from the sales, repair, quote and multi grids. Each handler empties its summary
' grid through its binding source and adds one row per source row, carrying a key and an amount.
' It then drops repeated keys and walks the remaining rows, writing each source's total into
' columns 1 to 4. The handlers run as a chain: cash calls bank, bank calls credit, credit calls
' employee, and employee calls UserBtn_Click, so one cash click refreshes all four summaries.
' Every sum reads its amounts through AmountOf, which turns empty cells into zero.
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Partial Public Class DaySummary
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cash summary: the key comes from column 18 and the amount from column 19 of each source
    ''' grid. Totals land per source in column 1 (sales), 2 (repair), 3 (quote) and 4 (multi) of the
    ''' summary grid. The sender and event args are only passed on to the next handler in the chain.
    ''' </summary>
    Private Sub MOPCashSummary_Click(sender As Object, e As EventArgs) Handles MOPCashSummary.Click
        Dim count As Integer
        Dim cnt2 As Integer
        Dim cnt3 As Integer
        Dim cnt4 As Integer
        Dim cnt5 As Integer
        Dim cnt6 As Integer
        Dim rc As Integer
        Dim rn As Integer
        ' RowCount is compared with the string "0", which VB converts to a number. The clearing
        ' block is entered only when the summary grid shows at least one row.
        If Not MOPSummaryDataGridView.RowCount = "0" Then
            ' rc is one past the row count and rn starts at 1, so the loop runs once per row
            ' counted before any removal. Each pass removes the binding source's current item and
            ' then moves the position on.
            rc = MOPSummaryDataGridView.RowCount + 1
            MOPSummaryBindingSource.MoveFirst()
            rn = 1
            Do While (rn < Val(rc))
                MOPSummaryBindingSource.RemoveCurrent()
                MOPSummaryBindingSource.MoveNext()
                rn = rn + 1
            Loop
        End If
        ''sales
        count = 0
        ' Each sales row yields its own summary row, duplicates included. Grouping by key happens
        ' only after all four sources have been added.
        For count = 0 To (SalesGrid.RowCount - 1)
            ' AddNew's row is made the grid's current row, so the CurrentRow writes below
            ' land on that row. The writes must follow AddNew.
            SelectNewRow(MOPSummaryDataGridView, MOPSummaryBindingSource.AddNew())
            MOPSummaryDataGridView.CurrentRow.Cells(0).Value = SalesGrid.Rows(count).Cells(18).Value
            ' This copied amount only seeds the row. The totals pass overwrites column 1 with the
            ' summed sales figure.
            ' Mono reads an empty amount from a bound cell as Nothing, which the summary row refuses.
            MOPSummaryDataGridView.CurrentRow.Cells(1).Value = If(SalesGrid.Rows(count).Cells(19).Value, DBNull.Value)
        Next
        'repair
        cnt2 = 0
        ' Repair rows are appended after the sales rows in the same summary, keyed and valued from
        ' the same columns 18 and 19.
        For cnt2 = 0 To (DataGridView1.RowCount - 1)
            SelectNewRow(MOPSummaryDataGridView, MOPSummaryBindingSource.AddNew())
            MOPSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(cnt2).Cells(18).Value
            MOPSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView1.Rows(cnt2).Cells(19).Value, DBNull.Value)
        Next
        'Quote
        cnt3 = 0
        ' Quote rows are appended next, with the same key and amount columns as the other sources.
        For cnt3 = 0 To (DataGridView2.RowCount - 1)
            SelectNewRow(MOPSummaryDataGridView, MOPSummaryBindingSource.AddNew())
            MOPSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView2.Rows(cnt3).Cells(18).Value
            MOPSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView2.Rows(cnt3).Cells(19).Value, DBNull.Value)
        Next
        'Multi
        cnt4 = 0
        ' Multi rows are added last. For a key that appears in several sources, the row kept after
        ' the duplicate pass is the one from the earliest source in the order sales, repair,
        ' quote, multi.
        For cnt4 = 0 To (DataGridView3.RowCount - 1)
            SelectNewRow(MOPSummaryDataGridView, MOPSummaryBindingSource.AddNew())
            MOPSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView3.Rows(cnt4).Cells(18).Value
            MOPSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView3.Rows(cnt4).Cells(19).Value, DBNull.Value)
        Next
        ' Duplicate keys are removed so each key keeps only its first row. Example: keys Cash,
        ' Card, Cash leave Cash and Card, and the Cash at index 0 survives. The walk goes from the
        ' bottom so RemoveAt never shifts a row that has not been checked yet.
        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        MOPSummaryBindingSource.EndEdit()
        MOPSummaryBindingSource.ResetBindings(False)
        ' RemoveAt takes the grid's row index as a position in the binding source. That only lines
        ' up once the grid again mirrors the source, so the ResetBindings call has to come before
        ' this walk.
        For cnt5 = (MOPSummaryDataGridView.Rows.Count - 1) To 0 Step -1
            ' The inner walk looks only at rows above cnt5, so a row is removed only when an
            ' earlier row carries the same key. Exit For stops after the first match because the
            ' row being tested is already gone.
            For cnt6 = cnt5 - 1 To 0 Step -1
                ' Equals lets an empty key (a bill with no such account) match another empty key; '=' fails on it.
                If Equals(MOPSummaryDataGridView.Rows(cnt5).Cells(0).Value, MOPSummaryDataGridView.Rows(cnt6).Cells(0).Value) Then
                    MOPSummaryBindingSource.RemoveAt(cnt5)
                    Exit For
                End If
            Next
        Next
        'grand total
        Dim cnt7, cnt8, cnt9, cnt10 As Integer
        Dim totsal, totrep, totqo, totmult As Decimal
        ' cnt7 is one past the deduplicated row count, so the loop makes one pass per summary row.
        ' MoveFirst and MoveNext on the binding source move the bound grid's CurrentRow, and every
        ' read and write in the loop depends on that.
        cnt7 = (MOPSummaryDataGridView.RowCount + 1)
        MOPSummaryBindingSource.MoveFirst()
        cnt8 = 1
        Do While (cnt8 < Val(cnt7))
            ' Worked example: sales rows Cash 10, Cash 5 and Card 7, plus one repair row Cash 3.
            ' The Cash summary row gets 15, 3, 0, 0 in columns 1 to 4, and the Card row gets 7, 0,
            ' 0, 0.
            totsal = 0
            For cnt9 = 0 To (SalesGrid.RowCount - 1)
                ' Object.Equals compares the boxed key values, so string keys match only on exact,
                ' case-sensitive text. Cash and cash are summed into separate rows, and a key
                ' stored as a different type does not match.
                If Equals(SalesGrid.Rows(cnt9).Cells(18).Value, MOPSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totsal += AmountOf(SalesGrid.Rows(cnt9).Cells(19).Value)
                End If
            Next
            MOPSummaryDataGridView.CurrentRow.Cells(1).Value = totsal
            ' Each source's total is reset to 0 before its scan. A key that never appears in a
            ' source still gets an explicit 0 written into that source's column.
            totrep = 0
            For cnt9 = 0 To (DataGridView1.RowCount - 1)
                If Equals(DataGridView1.Rows(cnt9).Cells(18).Value, MOPSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totrep += AmountOf(DataGridView1.Rows(cnt9).Cells(19).Value)
                End If
            Next
            MOPSummaryDataGridView.CurrentRow.Cells(2).Value = totrep

            totqo = 0
            For cnt9 = 0 To (DataGridView2.RowCount - 1)
                If Equals(DataGridView2.Rows(cnt9).Cells(18).Value, MOPSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totqo += AmountOf(DataGridView2.Rows(cnt9).Cells(19).Value)
                End If
            Next
            MOPSummaryDataGridView.CurrentRow.Cells(3).Value = totqo

            totmult = 0
            For cnt10 = 0 To (DataGridView3.RowCount - 1)
                If Equals(DataGridView3.Rows(cnt10).Cells(18).Value, MOPSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totmult += AmountOf(DataGridView3.Rows(cnt10).Cells(19).Value)
                End If
            Next
            MOPSummaryDataGridView.CurrentRow.Cells(4).Value = totmult

            MOPSummaryBindingSource.MoveNext()
            cnt8 = cnt8 + 1
        Loop
        ' The sender and event args are passed on unchanged. Every run of the cash summary is
        ' followed by the bank, credit and employee rebuilds.
        MOPBankBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Bank summary: same steps as the cash summary, but keyed on column 20 with amounts from
    ''' column 21 of every source grid. Results go into the same five-column layout.
    ''' </summary>
    Private Sub MOPBankBtn_Click(sender As Object, e As EventArgs) Handles MOPBankBtn.Click
        Dim count As Integer
        Dim cnt2 As Integer
        Dim cnt3 As Integer
        Dim cnt4 As Integer
        Dim cnt5 As Integer
        Dim cnt6 As Integer
        Dim rc As Integer
        Dim rn As Integer
        If Not MOPBankSummaryDataGridView.RowCount = "0" Then
            rc = MOPBankSummaryDataGridView.RowCount + 1
            MOPBankSummaryBindingSource.MoveFirst()
            rn = 1
            Do While (rn < Val(rc))
                MOPBankSummaryBindingSource.RemoveCurrent()
                MOPBankSummaryBindingSource.MoveNext()
                rn = rn + 1
            Loop
        End If
        ''sales
        count = 0
        For count = 0 To (SalesGrid.RowCount - 1)
            ' Bank rows are added one per source row, in source order. An amount that reads as
            ' Nothing is stored as DBNull, the same as in the cash summary.
            SelectNewRow(MOPBankSummaryDataGridView, MOPBankSummaryBindingSource.AddNew())
            MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value = SalesGrid.Rows(count).Cells(20).Value
            MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value = If(SalesGrid.Rows(count).Cells(21).Value, DBNull.Value)
        Next
        'repair
        cnt2 = 0
        For cnt2 = 0 To (DataGridView1.RowCount - 1)
            SelectNewRow(MOPBankSummaryDataGridView, MOPBankSummaryBindingSource.AddNew())
            MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(cnt2).Cells(20).Value
            MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView1.Rows(cnt2).Cells(21).Value, DBNull.Value)
        Next
        'Quote
        cnt3 = 0
        For cnt3 = 0 To (DataGridView2.RowCount - 1)
            SelectNewRow(MOPBankSummaryDataGridView, MOPBankSummaryBindingSource.AddNew())
            MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView2.Rows(cnt3).Cells(20).Value
            MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView2.Rows(cnt3).Cells(21).Value, DBNull.Value)
        Next
        'Multi
        cnt4 = 0
        For cnt4 = 0 To (DataGridView3.RowCount - 1)
            SelectNewRow(MOPBankSummaryDataGridView, MOPBankSummaryBindingSource.AddNew())
            MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView3.Rows(cnt4).Cells(20).Value
            MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView3.Rows(cnt4).Cells(21).Value, DBNull.Value)
        Next
        ' Keeps the first row for each bank key and walks bottom-up so removals do not shift
        ' unchecked rows.
        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        MOPBankSummaryBindingSource.EndEdit()
        MOPBankSummaryBindingSource.ResetBindings(False)
        ' Same bottom-up duplicate walk as the cash summary. Positions in the binding source must
        ' match the grid rows that were just reset.
        For cnt5 = (MOPBankSummaryDataGridView.Rows.Count - 1) To 0 Step -1
            For cnt6 = cnt5 - 1 To 0 Step -1
                If Equals(MOPBankSummaryDataGridView.Rows(cnt5).Cells(0).Value, MOPBankSummaryDataGridView.Rows(cnt6).Cells(0).Value) Then
                    MOPBankSummaryBindingSource.RemoveAt(cnt5)
                    Exit For
                End If
            Next
        Next
        'grand total
        Dim cnt7, cnt8, cnt9, cnt10 As Integer
        Dim totsal, totrep, totqo, totmult As Decimal
        cnt7 = (MOPBankSummaryDataGridView.RowCount + 1)
        MOPBankSummaryBindingSource.MoveFirst()
        cnt8 = 1
        ' One pass per deduplicated bank row, with totals for sales, repair, quote and multi
        ' written to columns 1 to 4 in that order.
        Do While (cnt8 < Val(cnt7))
            totsal = 0
            For cnt9 = 0 To (SalesGrid.RowCount - 1)
                ' An empty key matches another empty key of the same kind (both Nothing or both
                ' DBNull) through Equals. Source rows without a bank key are pooled into one
                ' summary row with their own totals.
                If Equals(SalesGrid.Rows(cnt9).Cells(20).Value, MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totsal += AmountOf(SalesGrid.Rows(cnt9).Cells(21).Value)
                End If
            Next
            MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value = totsal

            totrep = 0
            For cnt9 = 0 To (DataGridView1.RowCount - 1)
                If Equals(DataGridView1.Rows(cnt9).Cells(20).Value, MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totrep += AmountOf(DataGridView1.Rows(cnt9).Cells(21).Value)
                End If
            Next
            MOPBankSummaryDataGridView.CurrentRow.Cells(2).Value = totrep

            totqo = 0
            For cnt9 = 0 To (DataGridView2.RowCount - 1)
                If Equals(DataGridView2.Rows(cnt9).Cells(20).Value, MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totqo += AmountOf(DataGridView2.Rows(cnt9).Cells(21).Value)
                End If
            Next
            MOPBankSummaryDataGridView.CurrentRow.Cells(3).Value = totqo

            totmult = 0
            For cnt10 = 0 To (DataGridView3.RowCount - 1)
                If Equals(DataGridView3.Rows(cnt10).Cells(20).Value, MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totmult += AmountOf(DataGridView3.Rows(cnt10).Cells(21).Value)
                End If
            Next
            MOPBankSummaryDataGridView.CurrentRow.Cells(4).Value = totmult

            MOPBankSummaryBindingSource.MoveNext()
            cnt8 = cnt8 + 1
        Loop
        ' Starts the credit rebuild. It is reached both from the bank button and from the cash
        ' chain.
        CreditBtn_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Credit summary: the pattern is repeated with column 22 as the key and column 23 as the
    ''' amount. It ends by handing over to the employee summary.
    ''' </summary>
    Private Sub CreditBtn_Click(sender As Object, e As EventArgs) Handles CreditBtn.Click
        Dim count As Integer
        Dim cnt2 As Integer
        Dim cnt3 As Integer
        Dim cnt4 As Integer
        Dim cnt5 As Integer
        Dim cnt6 As Integer
        Dim rc As Integer
        Dim rn As Integer
        If Not MOPCreditSummaryDataGridView.RowCount = "0" Then
            rc = MOPCreditSummaryDataGridView.RowCount + 1
            MOPCreditSummaryBindingSource.MoveFirst()
            rn = 1
            Do While (rn < Val(rc))
                MOPCreditSummaryBindingSource.RemoveCurrent()
                MOPCreditSummaryBindingSource.MoveNext()
                rn = rn + 1
            Loop
        End If
        ''sales
        count = 0
        For count = 0 To (SalesGrid.RowCount - 1)
            ' Each sales row adds one credit row. The writes after SelectNewRow go to the row that
            ' was just added.
            SelectNewRow(MOPCreditSummaryDataGridView, MOPCreditSummaryBindingSource.AddNew())
            MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value = SalesGrid.Rows(count).Cells(22).Value
            MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value = If(SalesGrid.Rows(count).Cells(23).Value, DBNull.Value)
        Next
        'repair
        cnt2 = 0
        For cnt2 = 0 To (DataGridView1.RowCount - 1)
            SelectNewRow(MOPCreditSummaryDataGridView, MOPCreditSummaryBindingSource.AddNew())
            MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(cnt2).Cells(22).Value
            MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView1.Rows(cnt2).Cells(23).Value, DBNull.Value)
        Next
        'Quote
        cnt3 = 0
        For cnt3 = 0 To (DataGridView2.RowCount - 1)
            SelectNewRow(MOPCreditSummaryDataGridView, MOPCreditSummaryBindingSource.AddNew())
            MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView2.Rows(cnt3).Cells(22).Value
            MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView2.Rows(cnt3).Cells(23).Value, DBNull.Value)
        Next
        'Multi
        cnt4 = 0
        For cnt4 = 0 To (DataGridView3.RowCount - 1)
            SelectNewRow(MOPCreditSummaryDataGridView, MOPCreditSummaryBindingSource.AddNew())
            MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView3.Rows(cnt4).Cells(22).Value
            MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView3.Rows(cnt4).Cells(23).Value, DBNull.Value)
        Next
        ' Keeps the first row for each credit key and walks bottom-up so removals do not shift
        ' unchecked rows.
        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        MOPCreditSummaryBindingSource.EndEdit()
        MOPCreditSummaryBindingSource.ResetBindings(False)
        ' Only duplicates are removed and the first row of each key is kept. The credit rows
        ' therefore stay in the order in which their keys first appear across the sources.
        For cnt5 = (MOPCreditSummaryDataGridView.Rows.Count - 1) To 0 Step -1
            For cnt6 = cnt5 - 1 To 0 Step -1
                If Equals(MOPCreditSummaryDataGridView.Rows(cnt5).Cells(0).Value, MOPCreditSummaryDataGridView.Rows(cnt6).Cells(0).Value) Then
                    MOPCreditSummaryBindingSource.RemoveAt(cnt5)
                    Exit For
                End If
            Next
        Next
        'grand total
        Dim cnt7, cnt8, cnt9, cnt10 As Integer
        Dim totsal, totrep, totqo, totmult As Decimal
        cnt7 = (MOPCreditSummaryDataGridView.RowCount + 1)
        MOPCreditSummaryBindingSource.MoveFirst()
        cnt8 = 1
        ' Runs once per remaining credit row and overwrites the seeded amount in column 1 with the
        ' summed sales figure.
        Do While (cnt8 < Val(cnt7))
            totsal = 0
            For cnt9 = 0 To (SalesGrid.RowCount - 1)
                If Equals(SalesGrid.Rows(cnt9).Cells(22).Value, MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    ' Amounts go through AmountOf, so a source row with an empty credit amount
                    ' adds 0 instead of stopping the sum.
                    totsal += AmountOf(SalesGrid.Rows(cnt9).Cells(23).Value)
                End If
            Next
            MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value = totsal

            totrep = 0
            For cnt9 = 0 To (DataGridView1.RowCount - 1)
                If Equals(DataGridView1.Rows(cnt9).Cells(22).Value, MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totrep += AmountOf(DataGridView1.Rows(cnt9).Cells(23).Value)
                End If
            Next
            MOPCreditSummaryDataGridView.CurrentRow.Cells(2).Value = totrep

            totqo = 0
            For cnt9 = 0 To (DataGridView2.RowCount - 1)
                If Equals(DataGridView2.Rows(cnt9).Cells(22).Value, MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totqo += AmountOf(DataGridView2.Rows(cnt9).Cells(23).Value)
                End If
            Next
            MOPCreditSummaryDataGridView.CurrentRow.Cells(3).Value = totqo

            totmult = 0
            For cnt10 = 0 To (DataGridView3.RowCount - 1)
                If Equals(DataGridView3.Rows(cnt10).Cells(22).Value, MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totmult += AmountOf(DataGridView3.Rows(cnt10).Cells(23).Value)
                End If
            Next
            MOPCreditSummaryDataGridView.CurrentRow.Cells(4).Value = totmult

            MOPCreditSummaryBindingSource.MoveNext()
            cnt8 = cnt8 + 1
        Loop
        ' Continues the chain into the employee summary with the same arguments.
        EmployeeBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Employee summary: groups by column 6 and sums column 16 of each source grid. The other three
    ''' summaries each take their key and amount from a pair of columns between 18 and 23.
    ''' </summary>
    Private Sub EmployeeBtn_Click(sender As Object, e As EventArgs) Handles EmployeeBtn.Click
        Dim count As Integer
        Dim cnt2 As Integer
        Dim cnt3 As Integer
        Dim cnt4 As Integer
        Dim cnt5 As Integer
        Dim cnt6 As Integer
        Dim rc As Integer
        Dim rn As Integer
        If Not MOPEmployeeSummaryDataGridView.RowCount = "0" Then
            rc = MOPEmployeeSummaryDataGridView.RowCount + 1
            MOPEmployeeSummaryBindingSource.MoveFirst()
            rn = 1
            Do While (rn < Val(rc))
                MOPEmployeeSummaryBindingSource.RemoveCurrent()
                MOPEmployeeSummaryBindingSource.MoveNext()
                rn = rn + 1
            Loop
        End If
        ''sales
        count = 0
        For count = 0 To (SalesGrid.RowCount - 1)
            SelectNewRow(MOPEmployeeSummaryDataGridView, MOPEmployeeSummaryBindingSource.AddNew())
            ' The employee key from column 6 is copied as is. Two rows name the same employee only
            ' if their cell values are equal under Object.Equals.
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value = SalesGrid.Rows(count).Cells(6).Value
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(1).Value = If(SalesGrid.Rows(count).Cells(16).Value, DBNull.Value)
        Next
        'repair
        cnt2 = 0
        For cnt2 = 0 To (DataGridView1.RowCount - 1)
            SelectNewRow(MOPEmployeeSummaryDataGridView, MOPEmployeeSummaryBindingSource.AddNew())
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(cnt2).Cells(6).Value
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView1.Rows(cnt2).Cells(16).Value, DBNull.Value)
        Next
        'Quote
        cnt3 = 0
        For cnt3 = 0 To (DataGridView2.RowCount - 1)
            SelectNewRow(MOPEmployeeSummaryDataGridView, MOPEmployeeSummaryBindingSource.AddNew())
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView2.Rows(cnt3).Cells(6).Value
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView2.Rows(cnt3).Cells(16).Value, DBNull.Value)
        Next
        'Multi
        cnt4 = 0
        For cnt4 = 0 To (DataGridView3.RowCount - 1)
            SelectNewRow(MOPEmployeeSummaryDataGridView, MOPEmployeeSummaryBindingSource.AddNew())
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView3.Rows(cnt4).Cells(6).Value
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView3.Rows(cnt4).Cells(16).Value, DBNull.Value)
        Next
        ' Keeps the first row for each employee key and walks bottom-up so removals do not shift
        ' unchecked rows.
        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        MOPEmployeeSummaryBindingSource.EndEdit()
        MOPEmployeeSummaryBindingSource.ResetBindings(False)
        ' Same bottom-up duplicate walk, leaving one summary row per distinct employee key.
        For cnt5 = (MOPEmployeeSummaryDataGridView.Rows.Count - 1) To 0 Step -1
            For cnt6 = cnt5 - 1 To 0 Step -1
                If Equals(MOPEmployeeSummaryDataGridView.Rows(cnt5).Cells(0).Value, MOPEmployeeSummaryDataGridView.Rows(cnt6).Cells(0).Value) Then
                    MOPEmployeeSummaryBindingSource.RemoveAt(cnt5)
                    Exit For
                End If
            Next
        Next
        ''''''''''''''''''''grand total
        Dim cnt7, cnt8, cnt9, cnt10 As Integer
        Dim totsal, totrep, totqo, totmult As Decimal
        cnt7 = (MOPEmployeeSummaryDataGridView.RowCount + 1)
        MOPEmployeeSummaryBindingSource.MoveFirst()
        cnt8 = 1
        ' One pass per employee row: column 1 gets the sales total, 2 repair, 3 quote and 4 multi,
        ' all from column 16 of the matching source rows.
        Do While (cnt8 < Val(cnt7))
            totsal = 0
            For cnt9 = 0 To (SalesGrid.RowCount - 1)
                If Equals(SalesGrid.Rows(cnt9).Cells(6).Value, MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totsal += AmountOf(SalesGrid.Rows(cnt9).Cells(16).Value)
                End If
            Next
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(1).Value = totsal

            totrep = 0
            For cnt9 = 0 To (DataGridView1.RowCount - 1)
                If Equals(DataGridView1.Rows(cnt9).Cells(6).Value, MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totrep += AmountOf(DataGridView1.Rows(cnt9).Cells(16).Value)
                End If
            Next
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(2).Value = totrep

            totqo = 0
            For cnt9 = 0 To (DataGridView2.RowCount - 1)
                If Equals(DataGridView2.Rows(cnt9).Cells(6).Value, MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totqo += AmountOf(DataGridView2.Rows(cnt9).Cells(16).Value)
                End If
            Next
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(3).Value = totqo

            totmult = 0
            For cnt10 = 0 To (DataGridView3.RowCount - 1)
                If Equals(DataGridView3.Rows(cnt10).Cells(6).Value, MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value) Then
                    totmult += AmountOf(DataGridView3.Rows(cnt10).Cells(16).Value)
                End If
            Next
            MOPEmployeeSummaryDataGridView.CurrentRow.Cells(4).Value = totmult

            MOPEmployeeSummaryBindingSource.MoveNext()
            cnt8 = cnt8 + 1
        Loop
        ' Hands over to UserBtn_Click with the same arguments. This happens whether the employee
        ' handler was started by its own button or by the chain from the cash summary.
        UserBtn_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Turns a grid cell into a Decimal for the running totals. Using Decimal keeps currency sums
    ''' free of binary floating-point rounding.
    ''' </summary>
    Private Function AmountOf(value As Object) As Decimal
        ' Nothing and DBNull both count as 0, so blank amount cells add nothing to a total instead
        ' of throwing.
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        ' Any other value goes through CDec, which accepts numbers and numeric text and throws
        ' InvalidCastException for text that is not a number. For example, the text "12.50" sums
        ' as 12.50 under a culture that uses a dot as the decimal separator.
        Return CDec(value)
    End Function

End Class
