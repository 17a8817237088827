' Turns a node chosen in TreeView4 into rows of the PandLVerticalTBL grid. The node's path from
' the root is copied into TextBox1 to TextBox4, and the number of filled boxes (the depth, one to
' four) drives every later step: the filter on LedgerHeadTblBindingSource, the total of column 2
' of LedgerHeadTblDataGridView, and the heading and ledger rows added through
' PandLVerticalTBLBindingSource.AddNew. The textboxes are the state these steps share, so they
' must be filled before any filter or row check reads them. Rows are built only when TextBox1 is
' "INCOME / REVENUE" and TextBox2 is not "Operating Revenue". Summary mode adds one heading row,
' while detailed mode also adds a row for each matching ledger head.
Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every selection in TreeView4. Each selection only appends rows to
    ''' PandLVerticalTBLDataGridView and nothing in this handler removes earlier ones, so choosing
    ''' several nodes builds up the report one block at a time.
    ''' </summary>
    Private Sub TreeView4_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView4.AfterSelect
        ' When PLRadio is not checked the handler does nothing at all, and the textboxes, the
        ' filter and the grid keep whatever the last selection left.
        If PLRadio.Checked = True Then
            ' Detailed mode: a heading row for the chosen node, followed by one row per ledger
            ' head that sits exactly at that depth. The Else branch further down is the summary
            ' mode, which adds the heading row only.
            If SummaryChk.Checked = False Then
                ' The boxes are cleared first because every later test reads depth from which
                ' boxes are blank. Stale text left by a deeper earlier selection would make a
                ' shallow node look deeper than it is.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                Dim node As TreeNode = e.Node

                ' Create a list to store the levels
                Dim treeLevels As New List(Of String)

                ' Traverse up the tree hierarchy and add the level text to the list
                While node IsNot Nothing
                    ' Inserting at index 0 while climbing through the parents leaves the list
                    ' ordered from root to leaf. For example, selecting "Interest" under "Other
                    ' Income" under "INCOME / REVENUE" gives [INCOME / REVENUE, Other Income,
                    ' Interest].
                    treeLevels.Insert(0, node.Text)
                    node = node.Parent
                End While

                ' Only the first four levels are copied. For a node five deep, TextBox1 to
                ' TextBox4 hold its top four ancestors, so the filter and depth tests treat it as
                ' depth four, while the heading text below still uses e.Node.Text.
                If treeLevels.Count > 0 Then
                    TextBox1.Text = treeLevels(0) ' For the root level
                    If treeLevels.Count > 1 Then
                        TextBox2.Text = treeLevels(1) ' For the second level
                    End If
                    If treeLevels.Count > 2 Then
                        TextBox3.Text = treeLevels(2) ' For the third level
                    End If
                    If treeLevels.Count > 3 Then
                        TextBox4.Text = treeLevels(3) ' For the fourth level
                    End If
                End If


                ' Exactly one of these four depth tests matches, so the filter always names one
                ' column per filled level: LED_TITTLE, then LED_MAINGROUP, LED_GROUP and
                ' LED_SUBGROUP. Single quotes are doubled so that a name such as Owner's Fund
                ' becomes 'Owner''s Fund' and does not close the string literal early.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'"
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'"
                End If
                ' At depths three and four the grid's default colours are set back to white on
                ' black. The coloured heading rows set their own per-row style, so this only
                ' changes the rows that have none.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'"
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'and LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'"
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                ' The total is read after the filter has been set, so it depends on
                ' LedgerHeadTblDataGridView already showing the rows for the new filter. Moving
                ' this loop above the filter code would sum the previous selection's rows.
                Dim headtotal As Double = 0.0
                For Each rowss As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                    ' Cells holding Nothing or DBNull are skipped. Val reads only the leading
                    ' numeric text, so "-250.5" adds -250.5, while text that does not start with a
                    ' number adds 0 and does not throw.
                    If Not rowss.Cells(2).Value Is Nothing AndAlso Not (IsDBNull(rowss.Cells(2).Value)) Then


                        Dim qty As Double = Val(rowss.Cells(2).Value)
                        headtotal = headtotal + qty


                    End If

                Next
                ' Everything up to the matching End If, including the ledger-row loops, runs only
                ' under the income heading and outside "Operating Revenue". For any other node,
                ' the filter and total are computed but no rows are added.
                If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                    ' When the include-zero box is checked the heading row is always added.
                    ' Otherwise the Else branch adds it only when the total is not zero.
                    If inclzerovaluechk.Checked = True Then

                        ' The format string is built from the text of
                        ' MdiMainFrm.ComDesimalPlsTextBox. If that box held N2, a total of 12345.6
                        ' would format as "12,345.60", and removing the commas gives "12345.60".
                        Dim com As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                        Dim formatted As String = String.Format(com, headtotal)
                        Dim result As String = formatted.Replace(",", "") ' Remove commas

                        ' Tag is read late-bound, so its TypeCode member is resolved at run time.
                        ' The heading row is added only for TypeCode values 1 to 4; any other
                        ' value skips the heading, but the ledger rows below are still added.
                        Dim ComType = TreeView4.SelectedNode.Tag
                        If ComType.TypeCode >= 1 AndAlso ComType.TypeCode <= 4 Then
                            ' The lines that follow treat CurrentRow as the row just added, so
                            ' they rely on this call leaving the new row current.
                            MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                            ' Get the currently added row (the new row)
                            Dim newRow As DataGridViewRow = PandLVerticalTBLDataGridView.CurrentRow
                            ' At depth one the heading is the fixed label in teal and white and
                            ' carries no total. Deeper levels show the node text with the total in
                            ' brackets.
                            If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                newRow.Cells(2).Value = "INDIRECT INCOME / REVENUE"
                                newRow.DefaultCellStyle.BackColor = Color.Teal
                                newRow.DefaultCellStyle.ForeColor = Color.White


                            End If
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                ' The indent grows by five spaces per level: five at depth two
                                ' (red), ten at depth three (blue) and fifteen at depth four
                                ' (indigo). This lets the single text column show the hierarchy.
                                newRow.Cells(2).Value = "     " + e.Node.Text & "  " & "[" & result & "]"
                                newRow.DefaultCellStyle.ForeColor = Color.Red


                            End If
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                newRow.Cells(2).Value = "          " + e.Node.Text & "  " & "[" & result & "]"
                                newRow.DefaultCellStyle.ForeColor = Color.Blue

                            End If
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                newRow.Cells(2).Value = "               " + e.Node.Text & "  " & "[" & result & "]"
                                newRow.DefaultCellStyle.ForeColor = Color.Indigo
                            End If
                        End If


                    Else



                        ' With include-zero off, a node whose filtered rows sum to exactly 0 gets
                        ' no heading row. Otherwise this block builds the heading exactly as
                        ' above.
                        If headtotal <> 0.0 Then

                            Dim com As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                            Dim formatted As String = String.Format(com, headtotal)
                            Dim result As String = formatted.Replace(",", "") ' Remove commas

                            Dim ComType = TreeView4.SelectedNode.Tag
                            If ComType.TypeCode >= 1 AndAlso ComType.TypeCode <= 4 Then
                                MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                                ' Get the currently added row (the new row)
                                Dim newRow As DataGridViewRow = PandLVerticalTBLDataGridView.CurrentRow
                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    newRow.Cells(2).Value = "INDIRECT INCOME / REVENUE"
                                    newRow.DefaultCellStyle.BackColor = Color.Teal
                                    newRow.DefaultCellStyle.ForeColor = Color.White


                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    newRow.Cells(2).Value = "     " + e.Node.Text & "  " & "[" & result & "]"
                                    newRow.DefaultCellStyle.ForeColor = Color.Red


                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    newRow.Cells(2).Value = "          " + e.Node.Text & "  " & "[" & result & "]"
                                    newRow.DefaultCellStyle.ForeColor = Color.Blue

                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    newRow.Cells(2).Value = "               " + e.Node.Text & "  " & "[" & result & "]"
                                    newRow.DefaultCellStyle.ForeColor = Color.Indigo
                                End If
                            End If


                        End If
                    End If


                    ' Depth one: list each ledger head from the filtered grid as its own row
                    ' beneath the heading. The four depth loops that follow differ only in which
                    ' of cells 7 to 10 must be filled.
                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                            ' A row is taken only when cells 7 up to the selected depth are filled
                            ' and the rest are empty. At depth one, a row with cell 7 filled and
                            ' cells 8 to 10 empty qualifies, while a row that also has cell 8
                            ' filled is left to the deeper loops. Convert.ToString turns Nothing
                            ' and DBNull into "", so null cells count as empty.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) = "" And Convert.ToString(row.Cells(9).Value) = "" And Convert.ToString(row.Cells(10).Value) = "" Then

                                ' Access cell values in the row


                                Dim de As String = row.Cells(2).Value
                                ' Both variables start from the same amount text. leftcharcc
                                ' records whether the amount is negative, and qt becomes the
                                ' amount without its sign.
                                Dim qt As String = row.Cells(2).Value
                                Dim leftcharcc As String = Microsoft.VisualBasic.Left(de, 1)
                                If leftcharcc = "-" Then


                                    Dim sourceString As String = qt
                                    Dim oldValue As String = "-"
                                    Dim newValue As String = ""
                                    Dim startIndex As Integer = 1
                                    Dim count As Integer = -1
                                    Dim compareMode As CompareMethod = CompareMethod.Binary

                                    ' Starting at position 1 with a count of -1, Replace removes
                                    ' every "-" in the string, so "-1500.00" becomes "1500.00".
                                    ' The sign is not lost, because leftcharcc still holds it.
                                    Dim resultString As String = Replace(sourceString, oldValue, newValue, startIndex, count, compareMode)

                                    qt = resultString


                                End If
                                ' With include-zero checked, every qualifying ledger head gets a
                                ' row. Otherwise only those whose amount cell is not "0" do.
                                If inclzerovaluechk.Checked = True Then

                                    ' Add a new row to the destination DataGridView manually
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                                    ' Set values for the new row in the destination DataGridView
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value ' Ledger head code
                                    ' Cell 8 holds the value from ledger column 0 without the
                                    ' display indent, and cell 9 holds the root heading. This
                                    ' keeps the raw values even though cell 2 is padded with 21
                                    ' spaces for layout.
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        ' The amount goes into one of two columns by its sign,
                                        ' with "0" in the other. For example, "-1500" gives cell 6
                                        ' "0" and cell 7 "1500", and "800" gives cell 6 "800" and
                                        ' cell 7 "0".
                                        If leftcharcc = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = qt
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = qt
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If

                                Else
                                    ' The same row-building as in the include-zero branch, guarded
                                    ' so that heads whose amount cell equals "0" are not listed.
                                    If row.Cells(2).Value <> "0" Then
                                        ' Add a new row to the destination DataGridView manually
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                                        ' Set values for the new row in the destination DataGridView
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value ' Ledger head code
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            If leftcharcc = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = qt
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = qt
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If
                                        End If
                                    End If

                                End If


                            End If
                        Next
                    End If
                    ' Depth two: the main-group level. A ledger head qualifies when cells 7 and 8
                    ' are filled and cells 9 and 10 are empty.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                            ' For example, a row with cells 7 and 8 filled but cell 9 blank is
                            ' listed here. A row that also fills cell 9 belongs to a group and is
                            ' skipped at this depth.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) = "" And Convert.ToString(row.Cells(10).Value) = "" Then

                                ' Access cell values in the row


                                Dim de As String = row.Cells(2).Value
                                Dim qt As String = row.Cells(2).Value
                                Dim leftcharcc As String = Microsoft.VisualBasic.Left(de, 1)
                                If leftcharcc = "-" Then


                                    Dim sourceString As String = qt
                                    Dim oldValue As String = "-"
                                    Dim newValue As String = ""
                                    Dim startIndex As Integer = 1
                                    Dim count As Integer = -1
                                    Dim compareMode As CompareMethod = CompareMethod.Binary

                                    Dim resultString As String = Replace(sourceString, oldValue, newValue, startIndex, count, compareMode)

                                    qt = resultString


                                End If
                                If inclzerovaluechk.Checked = True Then

                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                                    ' Set values for the new row in the destination DataGridView
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value ' Ledger head code
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        If leftcharcc = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = qt
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = qt
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If

                                Else
                                    If row.Cells(2).Value <> "0" Then

                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                                        ' Set values for the new row in the destination DataGridView
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value ' Ledger head code
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            If leftcharcc = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = qt
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = qt
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If
                                        End If
                                    End If


                                End If

                            End If
                        Next
                    End If
                    ' Depth three: the group level. Cells 7 to 9 must be filled and cell 10 empty.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                            ' The pattern keeps the depth-three list free of heads that also carry
                            ' a subgroup, which appear only when a depth-four node is chosen.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) <> "" And Convert.ToString(row.Cells(10).Value) = "" Then

                                ' Access cell values in the row


                                Dim de As String = row.Cells(2).Value
                                Dim qt As String = row.Cells(2).Value
                                Dim leftcharcc As String = Microsoft.VisualBasic.Left(de, 1)
                                If leftcharcc = "-" Then


                                    Dim sourceString As String = qt
                                    Dim oldValue As String = "-"
                                    Dim newValue As String = ""
                                    Dim startIndex As Integer = 1
                                    Dim count As Integer = -1
                                    Dim compareMode As CompareMethod = CompareMethod.Binary

                                    Dim resultString As String = Replace(sourceString, oldValue, newValue, startIndex, count, compareMode)

                                    qt = resultString


                                End If
                                If inclzerovaluechk.Checked = True Then

                                    ' Add a new row to the destination DataGridView manually
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                                    ' Set values for the new row in the destination DataGridView
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value ' Ledger head code
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        If leftcharcc = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = qt
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = qt
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If

                                Else
                                    If row.Cells(2).Value <> "0" Then
                                        ' Add a new row to the destination DataGridView manually
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                                        ' Set values for the new row in the destination DataGridView
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value ' Ledger head code
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            If leftcharcc = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = qt
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = qt
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If
                                        End If
                                    End If

                                End If

                            End If
                        Next
                    End If
                    ' Depth four: the subgroup level. All four of cells 7 to 10 must be filled.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                            ' Only at this depth can every hierarchy cell be non-empty. The
                            ' amount, sign split and zero handling below match the three shallower
                            ' loops.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) <> "" And Convert.ToString(row.Cells(10).Value) <> "" Then

                                ' Access cell values in the row


                                Dim de As String = row.Cells(2).Value
                                Dim qt As String = row.Cells(2).Value
                                Dim leftcharcc As String = Microsoft.VisualBasic.Left(de, 1)
                                If leftcharcc = "-" Then


                                    Dim sourceString As String = qt
                                    Dim oldValue As String = "-"
                                    Dim newValue As String = ""
                                    Dim startIndex As Integer = 1
                                    Dim count As Integer = -1
                                    Dim compareMode As CompareMethod = CompareMethod.Binary

                                    Dim resultString As String = Replace(sourceString, oldValue, newValue, startIndex, count, compareMode)

                                    qt = resultString


                                End If
                                If inclzerovaluechk.Checked = True Then

                                    ' Add a new row to the destination DataGridView manually
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                                    ' Set values for the new row in the destination DataGridView
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value ' Ledger head code
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        If leftcharcc = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = qt
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = qt
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If

                                Else
                                    If row.Cells(2).Value <> "0" Then
                                        ' Add a new row to the destination DataGridView manually
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                                        ' Set values for the new row in the destination DataGridView
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value ' Ledger head code
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            If leftcharcc = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = qt
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = qt
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If
                                        End If
                                    End If

                                End If

                            End If
                        Next
                    End If
                End If
            Else
                ' Summary mode. The path, filter and total steps repeat those of the detailed
                ' branch, but only the heading row is added. At depth three that row also carries
                ' the signed amounts in cells 6 and 7.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                Dim node As TreeNode = e.Node

                ' Create a list to store the levels
                Dim treeLevels As New List(Of String)

                ' Traverse up the tree hierarchy and add the level text to the list
                While node IsNot Nothing
                    treeLevels.Insert(0, node.Text)
                    node = node.Parent
                End While

                If treeLevels.Count > 0 Then
                    TextBox1.Text = treeLevels(0) ' For the root level
                    If treeLevels.Count > 1 Then
                        TextBox2.Text = treeLevels(1) ' For the second level
                    End If
                    If treeLevels.Count > 2 Then
                        TextBox3.Text = treeLevels(2) ' For the third level
                    End If
                    If treeLevels.Count > 3 Then
                        TextBox4.Text = treeLevels(3) ' For the fourth level
                    End If
                End If


                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'"
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'"
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'"
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'and LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'"
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                ' As in detailed mode, this sum must follow the filter change so that it covers
                ' only the selected node's ledger heads.
                Dim headtotal As Double = 0.0
                For Each rowss As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                    If Not rowss.Cells(2).Value Is Nothing AndAlso Not (IsDBNull(rowss.Cells(2).Value)) Then


                        Dim qty As Double = Val(rowss.Cells(2).Value)
                        headtotal = headtotal + qty


                    End If

                Next
                ' Under this test, summary mode adds at most one row per selection, because there
                ' are no per-ledger loops after it.
                If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                    If inclzerovaluechk.Checked = True Then

                        Dim com As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                        Dim formatted As String = String.Format(com, headtotal)
                        Dim result As String = formatted.Replace(",", "") ' Remove commas

                        Dim ComType = TreeView4.SelectedNode.Tag
                        If ComType.TypeCode >= 1 AndAlso ComType.TypeCode <= 4 Then
                            MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                            ' Get the currently added row (the new row)
                            Dim newRow As DataGridViewRow = PandLVerticalTBLDataGridView.CurrentRow
                            If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                newRow.Cells(2).Value = "INDIRECT INCOME / REVENUE"
                                newRow.DefaultCellStyle.BackColor = Color.Teal
                                newRow.DefaultCellStyle.ForeColor = Color.White


                            End If
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                newRow.Cells(2).Value = "     " + e.Node.Text & "  " & "[" & result & "]"
                                newRow.DefaultCellStyle.ForeColor = Color.Red


                            End If
                            ' Unlike detailed mode, the depth-three summary row shows the node
                            ' name without a bracketed total and places the total in the two
                            ' amount columns instead.
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                Dim com2 As String = result
                                Dim product As String
                                Dim oc As String = "-"
                                Dim oc2 As String = result
                                ' The sign is taken from the formatted total, so a total of -320
                                ' formatted as "-320.00" sets product to "-".
                                product = Microsoft.VisualBasic.Left(com2, 1)

                                If product = "-" Then
                                    Dim resultcc As String = oc2
                                    Dim sourceString As String = resultcc
                                    Dim oldValue As String = "-"
                                    Dim newValue As String = ""
                                    Dim startIndex As Integer = 1
                                    Dim count As Integer = -1
                                    Dim compareMode As CompareMethod = CompareMethod.Binary

                                    ' Every minus sign is stripped, so "-320.00" becomes "320.00"
                                    ' in oc2. product still records that the total was negative.
                                    Dim resultString As String = Replace(sourceString, oldValue, newValue, startIndex, count, compareMode)

                                    oc2 = resultString
                                End If
                                If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                                    newRow.Cells(2).Value = "          " + e.Node.Text
                                    ' This is the same sign split as for ledger rows: a negative
                                    ' total goes to cell 7 with "0" in cell 6, and a positive one
                                    ' goes to cell 6 with "0" in cell 7.
                                    If product = "-" Then
                                        newRow.Cells(6).Value = "0"
                                        newRow.Cells(7).Value = oc2
                                    Else
                                        newRow.Cells(6).Value = oc2
                                        newRow.Cells(7).Value = "0"
                                    End If
                                    newRow.DefaultCellStyle.ForeColor = Color.Blue
                                End If

                            End If
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                newRow.Cells(2).Value = "               " + e.Node.Text & "  " & "[" & result & "]"
                                newRow.DefaultCellStyle.ForeColor = Color.Indigo
                            End If
                        End If


                    Else



                        ' With include-zero off, a zero total adds nothing. Otherwise the heading
                        ' is built exactly as in the include-zero branch above it.
                        If headtotal <> 0.0 Then

                            Dim com As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                            Dim formatted As String = String.Format(com, headtotal)
                            Dim result As String = formatted.Replace(",", "") ' Remove commas

                            Dim ComType = TreeView4.SelectedNode.Tag
                            If ComType.TypeCode >= 1 AndAlso ComType.TypeCode <= 4 Then
                                MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())

                                ' Get the currently added row (the new row)
                                Dim newRow As DataGridViewRow = PandLVerticalTBLDataGridView.CurrentRow
                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    newRow.Cells(2).Value = "INDIRECT INCOME / REVENUE"
                                    newRow.DefaultCellStyle.BackColor = Color.Teal
                                    newRow.DefaultCellStyle.ForeColor = Color.White


                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    newRow.Cells(2).Value = "     " + e.Node.Text & "  " & "[" & result & "]"
                                    newRow.DefaultCellStyle.ForeColor = Color.Red


                                End If
                                ' This repeats the depth-three handling above: the total is split
                                ' by sign into cells 6 and 7 rather than shown in brackets.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    Dim com2 As String = result
                                    Dim product As String
                                    Dim oc As String = "-"
                                    Dim oc2 As String = result
                                    product = Microsoft.VisualBasic.Left(com2, 1)

                                    If product = "-" Then
                                        Dim resultcc As String = oc2
                                        Dim sourceString As String = resultcc
                                        Dim oldValue As String = "-"
                                        Dim newValue As String = ""
                                        Dim startIndex As Integer = 1
                                        Dim count As Integer = -1
                                        Dim compareMode As CompareMethod = CompareMethod.Binary

                                        Dim resultString As String = Replace(sourceString, oldValue, newValue, startIndex, count, compareMode)

                                        oc2 = resultString
                                    End If
                                    ' As above, "-75.00" would give cell 6 "0" and cell 7 "75.00",
                                    ' while "75.00" would give cell 6 "75.00" and cell 7 "0".
                                    If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text <> "Operating Revenue" Then
                                        newRow.Cells(2).Value = "          " + e.Node.Text
                                        If product = "-" Then
                                            newRow.Cells(6).Value = "0"
                                            newRow.Cells(7).Value = oc2
                                        Else
                                            newRow.Cells(6).Value = oc2
                                            newRow.Cells(7).Value = "0"
                                        End If
                                        newRow.DefaultCellStyle.ForeColor = Color.Blue
                                    End If

                                End If
                                ' At depth four the summary heading keeps the bracketed total and
                                ' the indigo colour, just as in detailed mode.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    newRow.Cells(2).Value = "               " + e.Node.Text & "  " & "[" & result & "]"
                                    newRow.DefaultCellStyle.ForeColor = Color.Indigo
                                End If
                            End If


                        End If
                    End If
                End If


            End If
        End If

    End Sub
End Class
End Namespace
