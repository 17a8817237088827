' Builds a trial-balance listing in the AccTBtbl grid when the button is clicked. The output grid
' is emptied, then for each of eight fixed groups a teal heading row is added and every ledger
' head is walked, keeping only heads whose column 4 names that group. For each kept head, the
' ledger binding source is filtered by date range, head name and branch, and the filtered rows'
' column 12 total minus column 13 total is written back into the head's column 2. A non-zero
' result becomes an output row, and a final TOTAL row adds up output columns 4 and 5.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Public Class TrialBalanceFrm
    Inherits Form

    ''' <summary>
    ''' Inputs are the texts of StartDate, EndDate and BranchCombo, plus the rows already held by
    ''' the head and ledger binding sources. Besides filling the output grid, each matched head row
    ''' has its column 2 overwritten with the balance computed here. The head binding source's
    ''' position is shared state across the eight passes: MoveFirst and MoveNext decide which head
    ''' row CurrentRow reads.
    ''' </summary>
    Private Sub TBBtn_Click(sender As Object, e As EventArgs) Handles TBBtn.Click
        ' Any runtime error in the row-clearing loop transfers control to label 1, just after
        ' that loop.
        On Error GoTo 1
        Dim i, ii, iii, iiii As Integer
        ' The running sums (tot, cr), the saved totals (db, dbe) and the balance texts (crs, drs,
        ' drw) are all Strings. Each addition of a cell value is late bound, and CDbl later turns
        ' the text back into numbers before subtracting.
        Dim j, tot, dr, cr, drs, crs, db, dbe, drw As String
        ' RemoveAt(0) always takes the top row, so the loop runs Count - 1 times. A grid of 5 rows
        ' gives id 0 to 3: four removals of the top row, leaving one row.
        For id = 0 To AccTBtblDataGridView.Rows.Count - 2
            AccTBtblDataGridView.Rows.RemoveAt(0)
        Next
1:
        ' Handling is switched off here, so an error from this point on is raised to the caller
        ' instead of jumping back to label 1.
        On Error GoTo 0
        ' Column 6 is hidden again on every click, before any row is added.
        AccTBtblDataGridView.Columns(6).Visible = False
        ' AddNew moves the binding source's position to the new item, so CurrentRow in the
        ' following lines is the row just added. Every output row in this method is created this
        ' way.
        AccTBtblBindingSource.AddNew()
        ' Heading rows carry text only in column 2; their columns 4 and 5 are not set, even though
        ' the total loops at the end still visit them.
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "OPENING"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White
        ' The loop count is the number of heads in the head binding source.
        i = LedgerHeadTblBindingSource.Count
        ' Position is rewound because every group pass walks the whole head list. The head grid's
        ' CurrentRow, read inside the loop, follows this position.
        LedgerHeadTblBindingSource.MoveFirst()
        ' i is already an Integer, so Val(i) yields the same count. With 40 heads, the body runs
        ' 40 times whether or not any head belongs to this group.
        For ii = 1 To Val(i)
            ' Only an exact match on column 4 selects a head. A head whose group text equals none
            ' of the eight labels appears in no section.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Opening" Then
                ' Single quotes in the head name and branch text are doubled so the filter
                ' expression stays well formed; a branch typed as North's becomes 'North''s'. The
                ' two date texts go in exactly as typed, each inside its own quotes.
                LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName ='" & Replace(Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value), "'", "''") & "'and LedBranch ='" & Replace(BranchCombo.Text, "'", "''") & "'"
                ' Reset for every head, so one head's sum never carries into the next.
                tot = 0
                ' The sum loops read the ledger grid, so they total whatever rows it shows after
                ' the filter above. If no entry matches, both loops run zero times and both sums
                ' stay 0.
                For iv = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    tot += LedgerMainTBLDataGridView.Rows(iv).Cells(12).Value
                Next
                ' db keeps the column 12 total and dbe keeps the column 13 total; their difference
                ' is the head's balance.
                db = tot
                cr = 0
                For ivi = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    cr += LedgerMainTBLDataGridView.Rows(ivi).Cells(13).Value
                Next
                dbe = cr

                ' Worked example: column 12 entries of 700 and 500 against a column 13 entry of
                ' 450 give 1200 - 450 = 750. Entries of 300 against 1000 would give -700. The
                ' result is stored in the head row, and the next lines read it back from there.
                LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = CDbl(db) - CDbl(dbe)
                crs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                ' The sign is taken from the text form of the balance: a first character of "-"
                ' marks a negative balance. drw is tested again later, when the amount is placed.
                drw = Microsoft.VisualBasic.Left(crs, 1)

                If drw = "-" Then
                    Dim findString As String = drs
                    Dim replaceString As String = ""
                    Dim newString As String
                    ' Start 1 and count 1 remove only the leading minus, so "-700" becomes "700".
                    ' drs now holds the magnitude, while drw still records the sign.
                    newString = Replace(findString, "-", replaceString, 1, 1, CompareMethod.Binary)
                    drs = newString
                End If

                ' A balance of exactly zero adds no row. This also drops every head with no
                ' matching entries in the range, since both sums are then 0.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    ' The output row takes its name from head column 0, placed in output column 2.
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    ' The Dr and Cr branches place amounts the same way. A positive balance goes
                    ' into column 4 with "0" in column 5; a negative one goes into column 5 as its
                    ' magnitude, with "0" in column 4. A head whose column 3 is neither value gets
                    ' a row holding only its name.
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Dr" Then
                        ' Output column 3 copies head column 1 only inside the Dr and Cr branches.
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If


                End If
            End If
            ' MoveNext runs for every head, matched or not, so the loop counter and the position
            ' advance together.
            LedgerHeadTblBindingSource.MoveNext()
        Next

        ' A row with an empty column 2 separates the groups. Like the headings it has no amounts,
        ' yet it is still visited by the final sum loops.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        AccTBtblBindingSource.AddNew()
        ' ASSETS section: it repeats the per-head steps of the opening pass, selecting heads whose
        ' column 4 is "Assets".
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "ASSETS"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        ' Count is read again for each group; it counts all heads, not only those in the group.
        i = LedgerHeadTblBindingSource.Count
        ' Rewinds the position that the previous pass advanced through the whole list.
        LedgerHeadTblBindingSource.MoveFirst()
        For ii = 1 To Val(i)
            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Assets" Then
                ' Because BranchCombo.Text is part of the filter, a head whose entries all belong
                ' to other branches sums to 0 and gets no row.
                LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName ='" & Replace(Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value), "'", "''") & "'and LedBranch ='" & Replace(BranchCombo.Text, "'", "''") & "'"


                ' Cleared per head, as in the opening pass; the same tot and cr variables are
                ' reused by every group.
                tot = 0
                For iv = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    tot += LedgerMainTBLDataGridView.Rows(iv).Cells(12).Value
                Next
                db = tot
                cr = 0
                For ivi = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    cr += LedgerMainTBLDataGridView.Rows(ivi).Cells(13).Value
                Next
                dbe = cr

                ' Asset example: a column 12 total of 5000 and a column 13 total of 1800 store
                ' 3200, which later lands in output column 4.
                LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = CDbl(db) - CDbl(dbe)
                crs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drw = Microsoft.VisualBasic.Left(crs, 1)

                If drw = "-" Then
                    Dim findString As String = drs
                    Dim replaceString As String = ""
                    Dim newString As String
                    newString = Replace(findString, "-", replaceString, 1, 1, CompareMethod.Binary)
                    drs = newString
                End If

                ' Only a stored value of exactly zero is skipped. For example, equal column 12 and
                ' 13 totals of 250 leave this head out of the ASSETS section.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        ' For a Cr-typed asset head with totals 100 and 400, the balance of -300
                        ' reaches this branch: column 4 gets "0" and column 5 gets "300".
                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If


                End If
            End If

            LedgerHeadTblBindingSource.MoveNext()
        Next

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        AccTBtblBindingSource.AddNew()
        ' LIABILITIES heading: it follows a spacer row, the same way the assets section did.
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "LIABILITIES"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        i = LedgerHeadTblBindingSource.Count
        LedgerHeadTblBindingSource.MoveFirst()
        For ii = 1 To Val(i)
            ' Heads are picked by column 4 equal to "Liabilities"; the filtering and summing that
            ' follow are unchanged.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Liabilities" Then
                LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName ='" & Replace(Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value), "'", "''") & "'and LedBranch ='" & Replace(BranchCombo.Text, "'", "''") & "'"


                tot = 0
                For iv = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    tot += LedgerMainTBLDataGridView.Rows(iv).Cells(12).Value
                Next
                db = tot
                cr = 0
                For ivi = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    cr += LedgerMainTBLDataGridView.Rows(ivi).Cells(13).Value
                Next
                dbe = cr

                ' Liability example: a column 13 total of 9000 against a column 12 total of 2500
                ' stores -6500, so output column 5 receives 6500.
                LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = CDbl(db) - CDbl(dbe)
                crs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drw = Microsoft.VisualBasic.Left(crs, 1)

                If drw = "-" Then
                    Dim findString As String = drs
                    Dim replaceString As String = ""
                    Dim newString As String
                    newString = Replace(findString, "-", replaceString, 1, 1, CompareMethod.Binary)
                    drs = newString
                End If

                ' A liability head with a non-zero balance gets exactly one row here, whatever the
                ' sign.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If


                End If
            End If

            LedgerHeadTblBindingSource.MoveNext()
        Next

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        AccTBtblBindingSource.AddNew()
        ' CAPITAL heading: its section is built by the same loop shape as the three before it.
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "CAPITAL"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        i = LedgerHeadTblBindingSource.Count
        LedgerHeadTblBindingSource.MoveFirst()
        For ii = 1 To Val(i)
            ' Heads are picked by column 4 equal to "Capital".
            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Capital" Then
                LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName ='" & Replace(Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value), "'", "''") & "'and LedBranch ='" & Replace(BranchCombo.Text, "'", "''") & "'"


                tot = 0
                For iv = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    tot += LedgerMainTBLDataGridView.Rows(iv).Cells(12).Value
                Next
                db = tot
                cr = 0
                For ivi = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    cr += LedgerMainTBLDataGridView.Rows(ivi).Cells(13).Value
                Next
                dbe = cr

                ' Capital example: totals of 0 and 20000 store -20000; the minus is stripped, so
                ' column 5 shows 20000.
                LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = CDbl(db) - CDbl(dbe)
                crs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drw = Microsoft.VisualBasic.Left(crs, 1)

                If drw = "-" Then
                    Dim findString As String = drs
                    Dim replaceString As String = ""
                    Dim newString As String
                    newString = Replace(findString, "-", replaceString, 1, 1, CompareMethod.Binary)
                    drs = newString
                End If

                ' A capital head is skipped here only when its two totals are equal.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If


                End If
            End If
            LedgerHeadTblBindingSource.MoveNext()
        Next
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        AccTBtblBindingSource.AddNew()
        ' DIRECT EXPENSES heading: this group and the three after it use the same per-head steps.
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "DIRECT EXPENSES"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        i = LedgerHeadTblBindingSource.Count
        LedgerHeadTblBindingSource.MoveFirst()
        For ii = 1 To Val(i)
            ' Heads are picked by column 4 equal to "Direct Expenses".
            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Direct Expenses" Then
                LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName ='" & Replace(Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value), "'", "''") & "'and LedBranch ='" & Replace(BranchCombo.Text, "'", "''") & "'"


                tot = 0
                For iv = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    tot += LedgerMainTBLDataGridView.Rows(iv).Cells(12).Value
                Next
                db = tot
                cr = 0
                For ivi = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    cr += LedgerMainTBLDataGridView.Rows(ivi).Cells(13).Value
                Next
                dbe = cr

                ' Expense example: totals of 1500 and 0 store 1500, which goes into output column
                ' 4 with "0" in column 5.
                LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = CDbl(db) - CDbl(dbe)
                crs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drw = Microsoft.VisualBasic.Left(crs, 1)

                If drw = "-" Then
                    Dim findString As String = drs
                    Dim replaceString As String = ""
                    Dim newString As String
                    newString = Replace(findString, "-", replaceString, 1, 1, CompareMethod.Binary)
                    drs = newString
                End If

                ' The zero test reads head column 2, which now holds this head's balance for the
                ' current date range and branch.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If


                End If
            End If
            LedgerHeadTblBindingSource.MoveNext()
        Next



        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        AccTBtblBindingSource.AddNew()
        ' INDIRECT EXPENSES heading, added after its spacer row.
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "INDIRECT EXPENSES"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        i = LedgerHeadTblBindingSource.Count
        LedgerHeadTblBindingSource.MoveFirst()
        For ii = 1 To Val(i)
            ' Heads are picked by column 4 equal to "Indirect Expenses".
            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Indirect Expenses" Then
                LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName ='" & Replace(Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value), "'", "''") & "'and LedBranch ='" & Replace(BranchCombo.Text, "'", "''") & "'"


                tot = 0
                For iv = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    tot += LedgerMainTBLDataGridView.Rows(iv).Cells(12).Value
                Next
                db = tot
                cr = 0
                For ivi = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    cr += LedgerMainTBLDataGridView.Rows(ivi).Cells(13).Value
                Next
                dbe = cr

                ' Indirect expense example: totals of 820 and 20 store 800, placed in output
                ' column 4.
                LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = CDbl(db) - CDbl(dbe)
                crs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drw = Microsoft.VisualBasic.Left(crs, 1)

                If drw = "-" Then
                    Dim findString As String = drs
                    Dim replaceString As String = ""
                    Dim newString As String
                    newString = Replace(findString, "-", replaceString, 1, 1, CompareMethod.Binary)
                    drs = newString
                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If


                End If
            End If
            LedgerHeadTblBindingSource.MoveNext()
        Next

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""


        AccTBtblBindingSource.AddNew()
        ' DIRECT INCOME heading, added after the spacer above.
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "DIRECT INCOME"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        i = LedgerHeadTblBindingSource.Count
        LedgerHeadTblBindingSource.MoveFirst()
        For ii = 1 To Val(i)
            ' Heads are picked by column 4 equal to "Direct Income".
            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Direct Income" Then
                LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName ='" & Replace(Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value), "'", "''") & "'and LedBranch ='" & Replace(BranchCombo.Text, "'", "''") & "'"


                tot = 0
                For iv = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    tot += LedgerMainTBLDataGridView.Rows(iv).Cells(12).Value
                Next
                db = tot
                cr = 0
                For ivi = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    cr += LedgerMainTBLDataGridView.Rows(ivi).Cells(13).Value
                Next
                dbe = cr

                ' Income example: totals of 100 and 12100 store -12000, so output column 5 shows
                ' 12000.
                LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = CDbl(db) - CDbl(dbe)
                crs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drw = Microsoft.VisualBasic.Left(crs, 1)

                If drw = "-" Then
                    Dim findString As String = drs
                    Dim replaceString As String = ""
                    Dim newString As String
                    newString = Replace(findString, "-", replaceString, 1, 1, CompareMethod.Binary)
                    drs = newString
                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If


                End If
            End If
            LedgerHeadTblBindingSource.MoveNext()
        Next

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        AccTBtblBindingSource.AddNew()
        ' INDIRECT INCOME heading: the last of the eight group passes.
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "INDIRECT INCOME"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        i = LedgerHeadTblBindingSource.Count
        LedgerHeadTblBindingSource.MoveFirst()
        For ii = 1 To Val(i)
            ' Heads are picked by column 4 equal to "Indirect Income".
            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Indirect Income" Then
                LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName ='" & Replace(Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value), "'", "''") & "'and LedBranch ='" & Replace(BranchCombo.Text, "'", "''") & "'"


                tot = 0
                For iv = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    tot += LedgerMainTBLDataGridView.Rows(iv).Cells(12).Value
                Next
                db = tot
                cr = 0
                For ivi = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    cr += LedgerMainTBLDataGridView.Rows(ivi).Cells(13).Value
                Next
                dbe = cr

                ' Example: totals of 0 and 350 store -350, which becomes 350 in output column 5.
                LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = CDbl(db) - CDbl(dbe)
                crs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drs = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                drw = Microsoft.VisualBasic.Left(crs, 1)

                If drw = "-" Then
                    Dim findString As String = drs
                    Dim replaceString As String = ""
                    Dim newString As String
                    newString = Replace(findString, "-", replaceString, 1, 1, CompareMethod.Binary)
                    drs = newString
                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                        If drw = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = drs
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = drs
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If


                End If
            End If
            LedgerHeadTblBindingSource.MoveNext()
        Next
        ' Spacer after the last group. Every row above this point, headings included, is visited
        ' by the totals below.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        ' Like the per-head sums, these totals are Strings and start from 0 before their column is
        ' added up.
        Dim db11, db11s, db11p, db11e As String
        db11s = 0
        ' Every row of the output grid is visited, headings and spacers included, but only balance
        ' rows carry numbers in columns 4 and 5. Example: balance rows with 750, 3200 and 1500 in
        ' column 4 total 5450.
        For db11r = 0 To AccTBtblDataGridView.RowCount - 1
            db11s = db11s + AccTBtblDataGridView.Rows(db11r).Cells(4).Value
        Next
        db11 = db11s
        db11e = 0
        ' The same walk over column 5: entries of 6500, 20000 and 12000 total 38500.
        For db11o = 0 To AccTBtblDataGridView.RowCount - 1
            db11e = db11e + AccTBtblDataGridView.Rows(db11o).Cells(5).Value
        Next
        db11p = db11e

        ' One more spacer is added, then the TOTAL row. Both are created after the sums finish, so
        ' the TOTAL row itself never enters them.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "TOTAL"
        ' CDbl turns the text sums back into numbers for the TOTAL row.
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = CDbl(db11s)
        ' Equal figures in columns 4 and 5 of this row mean the positive and negative balances
        ' across all groups cancel out.
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = CDbl(db11e)
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        ' Leaves the head binding source on its first item after the eight passes. The ledger
        ' binding source keeps the filter set for the last matched head.
        LedgerHeadTblBindingSource.MoveFirst()

        ' The default cursor is restored as the last step, once the TOTAL row is complete.
        Cursor = Cursors.Default
    End Sub

End Class
