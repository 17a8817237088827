' Builds rows of a vertical balance-sheet grid from a four-level ledger tree each time a node of
' TreeView7 is selected while BSRadio is checked. The handler turns the selected node's path into
' up to four level names in TextBox1 to TextBox4 and filters LedgerHeadTblBindingSource on
' LED_TITTLE, LED_MAINGROUP, LED_GROUP and LED_SUBGROUP to match that path. It then totals column
' 2 of LedgerHeadTblDataGridView. Only when the path's root is "EQUITY / CAPITAL" does it append
' an indented, coloured heading row carrying that total, plus, when SummaryChk is clear, one row
' per ledger sitting directly at the selected level. inclzerovaluechk decides whether zero totals
' and zero-amount ledgers still get rows, and rows are only ever appended here, so successive
' selections add to the same report.
Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits Form

    ''' <summary>
    ''' Runs on every selection change in TreeView7. The TextBoxes act as the shared state between
    ''' steps: they are filled from the node path first, and every later filter, depth test and
    ''' label reads them back, so their order of assignment matters. The two halves of the body,
    ''' detailed (SummaryChk clear) and summary (SummaryChk checked), repeat the same
    ''' path-and-filter steps and differ only in what rows they append.
    ''' </summary>
    Private Sub TreeView7_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView7.AfterSelect
        ' When BSRadio is not checked the whole handler does nothing: no filter changes and no
        ' rows are added.
        If BSRadio.Checked Then
            ' Detailed mode: a heading row for the selected level is followed by one row for each
            ' ledger directly under it.
            If SummaryChk.Checked = False Then

                ' Clearing first is required because a shallower selection must not inherit deeper
                ' level names from the previous one; the depth tests below treat an empty TextBox
                ' as "this level is absent".
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                Dim node As TreeNode = e.Node
                Dim nodeNames As New List(Of String)
                ' Walks from the selected node up to the root, inserting each text at the front.
                ' For a node three levels deep, root "EQUITY / CAPITAL" > "A" > "B", the list ends
                ' as ("EQUITY / CAPITAL", "A", "B"), so index 0 is always the root.
                While node IsNot Nothing
                    nodeNames.Insert(0, node.Text)
                    node = node.Parent
                End While
                ' Only the first four path entries are used; a node deeper than four levels is
                ' handled exactly as its fourth-level ancestor would be, except that e.Node.Text
                ' in labels is still the deeper node's own text.
                If nodeNames.Count > 0 Then
                    TextBox1.Text = nodeNames(0)
                End If
                If nodeNames.Count > 1 Then
                    TextBox2.Text = nodeNames(1)
                End If
                If nodeNames.Count > 2 Then
                    TextBox3.Text = nodeNames(2)
                End If
                If nodeNames.Count > 3 Then
                    TextBox4.Text = nodeNames(3)
                End If

                ' Depth is read from which TextBoxes are filled, and exactly one of the four
                ' patterns can match. Single quotes are doubled so a name such as O'Brien stays a
                ' valid string literal in the filter expression. If some level's text is empty, no
                ' pattern matches and the previous filter stays in force for the sum below.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'"
                End If

                ' Second level adds the main-group column to the root-title condition.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'"
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    ' From the third level on, the report grid's default cell colours are reset to
                    ' white on black, so that earlier styling does not carry over to rows that set
                    ' no colour of their own.
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'"
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black

                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    ' Fourth level narrows the match by all four level columns.
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'and LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'"
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                ' Totals the amount column of every row currently in LedgerHeadTblDataGridView,
                ' which matches the filter just set only if that grid displays
                ' LedgerHeadTblBindingSource.
                Dim ledgerheadsum6 As Double = 0

                For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                    ' Empty and DBNull cells are skipped. Val reads the leading numeric part of
                    ' the text, so "-250.75" adds -250.75 and "12abc" adds 12.
                    If row.Cells(2).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(2).Value) Then
                        ledgerheadsum6 += Val(row.Cells(2).Value)
                    End If

                Next

                ' Every row appended in detailed mode, headings and ledger lines alike, depends on
                ' this test; for any other root, only the TextBoxes and the filter change.
                If TextBox1.Text = "EQUITY / CAPITAL" Then
                    ' With inclzerovaluechk checked, a heading is written even when the total is
                    ' zero.
                    If inclzerovaluechk.Checked = True Then
                        ' The format specifier comes from the main form's decimal setting, and
                        ' thousands separators are then stripped. If the setting were "N2", a
                        ' total of -1234.5 would become "-1,234.50" and then "-1234.50".
                        Dim formattedNumber As String = (String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", ledgerheadsum6)).Replace(",", "")
                        ' Tag is read late-bound, so each selected node's Tag must expose a
                        ' TypeCode member. Codes outside 1 to 4 produce no heading row, but the
                        ' ledger rows below are still added.
                        If TreeView7.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView7.SelectedNode.Tag.TypeCode <= 4 Then
                            With Me
                                ' A blank row is added through the binding source, and the lines
                                ' that follow write into whatever
                                ' BalanceSheetVerticalTBLDataGridView.CurrentRow is afterwards, so
                                ' they depend on the new row having become current.
                                MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())

                                Dim row As DataGridViewRow = BalanceSheetVerticalTBLDataGridView.CurrentRow
                                ' Heading text is indented by 0, 5, 10 or 15 spaces for levels one
                                ' to four, followed by the total in brackets. The root heading
                                ' alone also gets a teal background.
                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    row.Cells(2).Value = e.Node.Text & "  " & "[" & formattedNumber & "]"
                                    row.DefaultCellStyle.BackColor = Color.Teal
                                    row.DefaultCellStyle.ForeColor = Color.White
                                End If
                                ' Second-level heading: five spaces of indent and red text.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                    row.Cells(2).Value = "     " & e.Node.Text & "  " & "[" & formattedNumber & "]"

                                    row.DefaultCellStyle.ForeColor = Color.Red
                                End If
                                ' Third-level heading: ten spaces of indent and blue text.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    row.Cells(2).Value = "          " & e.Node.Text & "  " & "[" & formattedNumber & "]"
                                    row.DefaultCellStyle.ForeColor = Color.Blue
                                End If
                                ' Fourth-level heading: fifteen spaces of indent and indigo text.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    row.Cells(2).Value = "               " & e.Node.Text & "  " & "[" & formattedNumber & "]"
                                    row.DefaultCellStyle.ForeColor = Color.Indigo
                                End If
                            End With
                        End If
                    Else
                        ' With zero values excluded, a zero total suppresses only the heading row;
                        ' the ledger loops below still run and apply their own zero test per row.
                        If ledgerheadsum6 <> 0 Then
                            Dim formattedNumber As String = (String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", ledgerheadsum6)).Replace(",", "")
                            If TreeView7.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView7.SelectedNode.Tag.TypeCode <= 4 Then
                                With Me
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())

                                    Dim row As DataGridViewRow = BalanceSheetVerticalTBLDataGridView.CurrentRow
                                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                        ' In this mode the root heading is the fixed title with no
                                        ' bracketed total, unlike the include-zero path above.
                                        row.Cells(2).Value = "EQUITY / CAPITAL"

                                        row.DefaultCellStyle.BackColor = Color.Teal
                                        row.DefaultCellStyle.ForeColor = Color.White
                                    End If
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        ' Same second-level layout and colour as in the
                                        ' include-zero path.
                                        row.Cells(2).Value = "     " & e.Node.Text & "  " & "[" & formattedNumber & "]"

                                        row.DefaultCellStyle.ForeColor = Color.Red
                                    End If

                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                                        ' Same third-level layout and colour as in the
                                        ' include-zero path.
                                        row.Cells(2).Value = "          " & e.Node.Text & "  " & "[" & formattedNumber & "]"
                                        row.DefaultCellStyle.ForeColor = Color.Blue
                                    End If


                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                                        ' Same fourth-level layout and colour as in the
                                        ' include-zero path.
                                        row.Cells(2).Value = "               " & e.Node.Text & "  " & "[" & formattedNumber & "]"
                                        row.DefaultCellStyle.ForeColor = Color.Indigo
                                    End If
                                End With
                            End If

                        End If
                    End If

                    ' Ledger rows for a root selection. Columns 7 to 10 of the ledger grid hold
                    ' the level names. A row is listed only when exactly the first N of them are
                    ' filled, so a ledger filed under a main group does not appear again when the
                    ' bare root is selected.
                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) = "" And Convert.ToString(row.Cells(9).Value) = "" And Convert.ToString(row.Cells(10).Value) = "" Then
                                ' The cell value is converted implicitly to text; only its first
                                ' character is used, to tell a negative amount apart.
                                Dim amountText As String = row.Cells(2).Value
                                Dim val2 As String = row.Cells(2).Value
                                Dim MyCharacter As String = Strings.Left(amountText, 1)

                                ' If a "-" is found in the string, remove it
                                If MyCharacter = "-" Then
                                    Dim str1 As String = val2
                                    ' Removes every minus sign, so "-1500.00" becomes "1500.00".
                                    ' The magnitude is kept in val2 while MyCharacter still
                                    ' records the sign.
                                    val2 = Replace(str1, "-", "")
                                End If
                                ' With zeros included, every qualifying ledger gets a row
                                ' regardless of its amount.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                    ' Ledger names are indented 21 spaces, deeper than any
                                    ' heading, so they read as children of the heading above.
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    ' Column 8 keeps the bare ledger name and column 9 the root
                                    ' title, alongside the indented display text in column 2.
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    ' Always true here, since this code sits inside the "EQUITY /
                                    ' CAPITAL" test above.
                                    If TextBox1.Text = "EQUITY / CAPITAL" Then

                                        ' Column 3 is copied straight from column 1 of the ledger
                                        ' row.
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        ' The sign is flipped into column 7, and column 6 is
                                        ' always "0". A ledger amount of "-500" puts "500" in
                                        ' column 7; an amount of "300" puts "-300".
                                        If MyCharacter = "-" Then
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = val2
                                        Else
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" & val2
                                        End If

                                    End If
                                Else
                                    ' Zero exclusion compares the amount cell with the text "0",
                                    ' so a ledger is skipped only when its value equals "0" in
                                    ' that comparison.
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                        ' Same row layout as the include-zero path above.
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                        If TextBox1.Text = "EQUITY / CAPITAL" Then

                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            ' Same sign flip into column 7 as above.
                                            If MyCharacter = "-" Then
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = val2
                                            Else
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" & val2
                                            End If

                                        End If
                                    End If
                                End If

                            End If
                        Next
                    End If
                    ' Ledger rows for a main-group selection: only ledgers with levels one and two
                    ' filled and levels three and four empty.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            ' The required pattern of filled level columns matches the depth of
                            ' the selection.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) = "" And Convert.ToString(row.Cells(10).Value) = "" Then
                                Dim amountText As String = row.Cells(2).Value
                                Dim val2 As String = row.Cells(2).Value
                                Dim MyCharacter As String = Strings.Left(amountText, 1)

                                ' If a "-" is found in the string, remove it
                                If MyCharacter = "-" Then
                                    Dim str1 As String = val2
                                    ' As in the root case, the sign is stripped and remembered
                                    ' separately.
                                    val2 = Replace(str1, "-", "")
                                End If
                                ' The include-zero and exclude-zero paths differ only in the "0"
                                ' test; the rows they write are identical.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "EQUITY / CAPITAL" Then

                                        ' Column 3 is copied from the ledger and the amount is
                                        ' sign-flipped into column 7, with column 6 set to "0".
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        If MyCharacter = "-" Then
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = val2
                                        Else
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" & val2
                                        End If

                                    End If

                                Else
                                    ' The zero-amount test uses the same "0" comparison as in the
                                    ' root case.
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "EQUITY / CAPITAL" Then

                                            ' The same column 3 and sign-flip assignments as the
                                            ' include-zero path.
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            If MyCharacter = "-" Then
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = val2
                                            Else
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" & val2
                                            End If

                                        End If
                                    End If

                                End If

                            End If
                        Next

                    End If

                    ' Ledger rows for a group selection: the first three level columns filled, the
                    ' fourth empty.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            ' Same depth pattern test, now with three filled levels.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) <> "" And Convert.ToString(row.Cells(10).Value) = "" Then
                                Dim amountText As String = row.Cells(2).Value
                                Dim val2 As String = row.Cells(2).Value
                                Dim MyCharacter As String = Strings.Left(amountText, 1)

                                ' If a "-" is found in the string, remove it
                                If MyCharacter = "-" Then
                                    Dim str1 As String = val2
                                    ' The sign is stripped here as well.
                                    val2 = Replace(str1, "-", "")
                                End If
                                ' The row is written whatever the amount when zeros are included.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "EQUITY / CAPITAL" Then

                                        ' Column 3 copy and column 7 sign flip, as in the
                                        ' shallower levels.
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        If MyCharacter = "-" Then
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = val2
                                        Else
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" & val2
                                        End If

                                    End If
                                Else
                                    ' Skips a ledger whose amount equals "0".
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "EQUITY / CAPITAL" Then

                                            ' The same assignments as the include-zero path.
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            If MyCharacter = "-" Then
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = val2
                                            Else
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" & val2
                                            End If

                                        End If
                                    End If

                                End If

                            End If
                        Next

                    End If

                    ' Ledger rows for a sub-group selection: all four level columns must be
                    ' filled.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            ' A ledger with an empty level column never appears at this depth.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) <> "" And Convert.ToString(row.Cells(10).Value) <> "" Then
                                Dim amountText As String = row.Cells(2).Value
                                Dim val2 As String = row.Cells(2).Value
                                Dim MyCharacter As String = Strings.Left(amountText, 1)

                                ' If a "-" is found in the string, remove it
                                If MyCharacter = "-" Then
                                    Dim str1 As String = val2
                                    ' Sign stripped and remembered, as above.
                                    val2 = Replace(str1, "-", "")
                                End If
                                ' Zeros included: every qualifying ledger is written.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "EQUITY / CAPITAL" Then

                                        ' Column 3 copy and column 7 sign flip, unchanged from the
                                        ' other levels.
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        If MyCharacter = "-" Then
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = val2
                                        Else
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" & val2
                                        End If

                                    End If

                                Else
                                    ' Zeros excluded: ledgers whose amount equals "0" are skipped.
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "EQUITY / CAPITAL" Then

                                            ' The same assignments as the include-zero path.
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            If MyCharacter = "-" Then
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = val2
                                            Else
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" & val2
                                            End If

                                        End If
                                    End If

                                End If

                            End If
                        Next

                    End If
                End If

            Else

                ' Summary mode: the same path, filter and total steps as detailed mode, but only
                ' one heading row is appended and no per-ledger rows.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                ' The path walk is identical to detailed mode: index 0 is the root.
                Dim node As TreeNode = e.Node
                Dim nodeNames As New List(Of String)
                While node IsNot Nothing
                    nodeNames.Insert(0, node.Text)
                    node = node.Parent
                End While
                ' Levels beyond the fourth are ignored here too.
                If nodeNames.Count > 0 Then
                    TextBox1.Text = nodeNames(0)
                End If
                If nodeNames.Count > 1 Then
                    TextBox2.Text = nodeNames(1)
                End If
                If nodeNames.Count > 2 Then
                    TextBox3.Text = nodeNames(2)
                End If
                If nodeNames.Count > 3 Then
                    TextBox4.Text = nodeNames(3)
                End If
                ' The same depth-matched filters as detailed mode, with quotes doubled in the same
                ' way.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'"
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'"
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    ' Resets the grid's default colours for third- and fourth-level selections, as
                    ' in detailed mode.
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'"
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black

                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    ' Fourth-level filter on all four level columns.
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'and LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'"
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If


                ' The total is computed the same way as in detailed mode, with null cells skipped
                ' and Val parsing each amount.
                Dim ledgerheadsum6 As Double = 0

                For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                    ' Empty and DBNull amounts contribute nothing.
                    If row.Cells(2).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(2).Value) Then
                        ledgerheadsum6 += Val(row.Cells(2).Value)
                    End If

                Next

                ' Only an "EQUITY / CAPITAL" root produces a row in summary mode.
                If TextBox1.Text = "EQUITY / CAPITAL" Then
                    If inclzerovaluechk.Checked = True Then
                        ' Same format-then-strip-commas step as in detailed mode.
                        Dim formattedNumber As String = (String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", ledgerheadsum6)).Replace(",", "")
                        ' Same late-bound TypeCode requirement; codes outside 1 to 4 add nothing
                        ' in summary mode, because no ledger loops follow.
                        If TreeView7.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView7.SelectedNode.Tag.TypeCode <= 4 Then
                            With Me
                                ' The lines below again write into CurrentRow after the new row is
                                ' added.
                                MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())

                                Dim row As DataGridViewRow = BalanceSheetVerticalTBLDataGridView.CurrentRow
                                ' Root heading with the bracketed total and teal styling, as in
                                ' detailed mode.
                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    row.Cells(2).Value = e.Node.Text & "  " & "[" & formattedNumber & "]"
                                    row.DefaultCellStyle.BackColor = Color.Teal
                                    row.DefaultCellStyle.ForeColor = Color.White
                                End If
                                ' Second-level heading, red and indented five spaces.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                    row.Cells(2).Value = "     " & e.Node.Text & "  " & "[" & formattedNumber & "]"

                                    row.DefaultCellStyle.ForeColor = Color.Red
                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    ' Third-level summary rows differ from detailed mode: the
                                    ' label has no bracketed total, and the total itself is split
                                    ' into columns 6 and 7 by sign.
                                    Dim amountText As String = formattedNumber
                                    Dim val2 As String = formattedNumber
                                    Dim MyCharacter As String = Strings.Left(amountText, 1)

                                    ' If a "-" is found in the string, remove it
                                    If MyCharacter = "-" Then
                                        Dim str1 As String = val2
                                        ' Strips the minus sign from the formatted total, keeping
                                        ' the sign in MyCharacter.
                                        val2 = Replace(str1, "-", "")
                                    End If
                                    ' Already true here; the label gets ten spaces of indent.
                                    If TextBox1.Text = "EQUITY / CAPITAL" Then
                                        row.Cells(2).Value = "          " & e.Node.Text
                                        ' A negative total goes to column 7 as a magnitude with
                                        ' column 6 set to "0". With "N2", -1234.5 gives column 6
                                        ' "0" and column 7 "1234.50".
                                        If MyCharacter = "-" Then
                                            row.Cells(6).Value = "0"
                                            row.Cells(7).Value = val2
                                        Else
                                            ' A zero or positive total goes to column 6 unchanged
                                            ' and column 7 becomes "0". Unlike detailed-mode
                                            ' ledger rows, no sign flip is applied.
                                            row.Cells(6).Value = val2
                                            row.Cells(7).Value = "0"
                                        End If
                                        row.DefaultCellStyle.ForeColor = Color.Blue
                                    End If
                                End If
                                ' Fourth-level heading, indigo and indented fifteen spaces with
                                ' the bracketed total.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    row.Cells(2).Value = "               " & e.Node.Text & "  " & "[" & formattedNumber & "]"
                                    row.DefaultCellStyle.ForeColor = Color.Indigo
                                End If
                            End With
                        End If
                    Else
                        ' With zeros excluded, a zero total means summary mode appends nothing at
                        ' all for this selection.
                        If ledgerheadsum6 <> 0 Then
                            ' Same formatting of the total as the include-zero path.
                            Dim formattedNumber As String = (String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", ledgerheadsum6)).Replace(",", "")
                            ' Same TypeCode range check as the include-zero path.
                            If TreeView7.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView7.SelectedNode.Tag.TypeCode <= 4 Then
                                With Me
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())

                                    Dim row As DataGridViewRow = BalanceSheetVerticalTBLDataGridView.CurrentRow
                                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                        ' Fixed title without a total at root level, matching
                                        ' detailed mode's exclude-zero path.
                                        row.Cells(2).Value = "EQUITY / CAPITAL"

                                        row.DefaultCellStyle.BackColor = Color.Teal
                                        row.DefaultCellStyle.ForeColor = Color.White
                                    End If
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        ' Second-level heading with the bracketed total, in red.
                                        row.Cells(2).Value = "     " & e.Node.Text & "  " & "[" & formattedNumber & "]"

                                        row.DefaultCellStyle.ForeColor = Color.Red
                                    End If

                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                        ' The third-level split of the total into columns 6 and 7
                                        ' repeats the include-zero path.
                                        Dim amountText As String = formattedNumber
                                        Dim val2 As String = formattedNumber
                                        Dim MyCharacter As String = Strings.Left(amountText, 1)

                                        ' If a "-" is found in the string, remove it
                                        If MyCharacter = "-" Then
                                            Dim str1 As String = val2
                                            ' Removes the minus sign, as above.
                                            val2 = Replace(str1, "-", "")
                                        End If
                                        If TextBox1.Text = "EQUITY / CAPITAL" Then
                                            row.Cells(2).Value = "          " & e.Node.Text
                                            ' Negative total: column 6 "0", column 7 the
                                            ' magnitude.
                                            If MyCharacter = "-" Then
                                                row.Cells(6).Value = "0"
                                                row.Cells(7).Value = val2
                                            Else
                                                ' Positive total: column 6 the amount, column 7 "0".
                                                row.Cells(6).Value = val2
                                                row.Cells(7).Value = "0"
                                            End If
                                            row.DefaultCellStyle.ForeColor = Color.Blue
                                        End If
                                    End If


                                    ' Fourth-level heading, indigo with the bracketed total.
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                                        row.Cells(2).Value = "               " & e.Node.Text & "  " & "[" & formattedNumber & "]"
                                        row.DefaultCellStyle.ForeColor = Color.Indigo
                                    End If
                                End With
                            End If
                        End If
                    End If
                End If

            End If

        End If

    End Sub

End Class
End Namespace
