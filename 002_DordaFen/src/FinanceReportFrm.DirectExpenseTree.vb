' Builds rows of the PandLVerticalTBLDataGridView report from the account tree in TreeView3, and
' does so only while PLRadio is checked. Each selection turns the chosen node and its ancestors
' into up to four level names in TextBox1 to TextBox4. It then filters LedgerHeadTblBindingSource
' to that level and totals column 2 of LedgerHeadTblDataGridView. For the "EXPENSES" / "Direct
' Cost / Cost of Sales" branch it appends a heading row whose indent and colour follow the tree
' depth. Unless SummaryChk is checked, it also appends one row per ledger account at exactly that
' depth. The handler only appends rows and never clears them, so the report grows in the order
' nodes are selected.
Namespace Global.DordaFen
Partial Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every selection change in TreeView3. The text boxes act as shared state: they are
    ''' written first, and every later depth test reads them back, so the
    ''' fill-then-filter-then-total order must be kept.
    ''' </summary>
    Private Sub TreeView3_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView3.AfterSelect
        ' When PLRadio is not checked, the selection has no effect on the text boxes, the filter
        ' or the report grid.
        If PLRadio.Checked = True Then
            ' SummaryChk unchecked gives the detailed form: a heading row plus one row per
            ' matching ledger account. The Else branch further down writes only heading rows.
            If SummaryChk.Checked = False Then
                ' All four boxes are cleared before the path is written. Without this, choosing a
                ' shallower node after a deeper one would leave stale deeper names, and the depth
                ' tests below would pick the wrong level.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                ' Path is built root-first. Each ancestor is inserted at index 0, so a node
                ' "Wages" under "Direct Cost / Cost of Sales" under "EXPENSES" gives Path =
                ' {"EXPENSES", "Direct Cost / Cost of Sales", "Wages"}.
                Dim selNode As TreeNode = e.Node
                Dim Path As New List(Of String)
                While selNode IsNot Nothing
                    Path.Insert(0, selNode.Text)
                    selNode = selNode.Parent
                End While

                ' Each text box takes one tree level, top level in TextBox1. A node deeper than
                ' four levels fills all four boxes with its first four ancestors, and its own name
                ' appears only through e.Node.Text further down.
                If Path.Count > 0 Then
                    TextBox1.Text = Path(0)
                End If
                If Path.Count > 1 Then
                    TextBox2.Text = Path(1)
                End If
                If Path.Count > 2 Then
                    TextBox3.Text = Path(2)
                End If
                If Path.Count > 3 Then
                    TextBox4.Text = Path(3)
                End If

                ' Depth is inferred from which boxes are non-empty, so exactly one of the four
                ' filter branches fires. This relies on node texts never being empty: a node with
                ' blank text would read as a shallower level.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                    ' Single quotes are doubled because the filter is a DataColumn expression,
                    ' where a quote inside a literal is written as two. For example, a title
                    ' "Owner's Drawings" becomes 'Owner''s Drawings'.
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'"
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    ' At depth 2 the filter matches both the top-level title and the main group,
                    ' so ledger rows from another title that share a main-group name are excluded.
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'"


                End If

                ' At depth 3 and depth 4 the report grid's default colours are reset to white on
                ' black. The depth-1 and depth-2 branches leave the grid's default style as it
                ' was.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'" & "and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'"
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    ' At depth 4 all four level columns must match. This is the narrowest filter,
                    ' and it is also used for nodes deeper than four levels.
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'" & "and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'" & "and LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'"
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If

                ' The total is taken after the filter is set, so it covers whatever rows
                ' LedgerHeadTblDataGridView shows for that filter. Val reads the leading number of
                ' each value: cells "100", "-250.00" and DBNull give 100 + (-250) = -150, and a
                ' value such as "1,234" counts as 1 because Val stops at the comma.
                Dim totalbalance = 0.0
                For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                    If row.Cells(2).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(2).Value) Then
                        totalbalance += Val(row.Cells(2).Value)
                    End If
                Next
                ' Heading and ledger rows are produced only for this one branch of the tree, and
                ' only when both top levels match these exact strings. For any other node the
                ' handler ends after setting the filter and the total.
                If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then

                    ' With inclzerovaluechk checked, a heading row is written even when the total
                    ' is zero. The Else branch writes one only for a non-zero total.
                    If inclzerovaluechk.Checked = True Then
                        ' The format text comes from ComDesimalPlsTextBox on MdiMainFrm and is
                        ' wrapped into a composite format string. If that box held "N2", a total
                        ' of 1234.5 would format as "1,234.50", and removing the comma gives
                        ' "1234.50".
                        Dim newbalance As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                        Dim newbalance2 As String = String.Format(newbalance, CDbl(totalbalance)).Replace(",", "")
                        ' Tag is read by late binding, so the selected node's Tag must expose a
                        ' TypeCode member. Only TypeCode values 1 to 4 inclusive get a heading
                        ' row; any other value skips the heading but still lets the ledger rows
                        ' below be added.
                        If TreeView3.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView3.SelectedNode.Tag.TypeCode <= 4 Then

                            ' A new row is added through the binding source, and every write that
                            ' follows goes to CurrentRow. These writes therefore depend on the
                            ' freshly added row being the current one once SelectNewRow returns.
                            MonoGrid.SelectNewRow(Me.PandLVerticalTBLDataGridView, Me.PandLVerticalTBLBindingSource.AddNew())
                            Dim rw = PandLVerticalTBLDataGridView.CurrentRow

                            ' The heading style is keyed to depth. Depth 1 has no indent and teal
                            ' with white text; depth 2 has 5 spaces and red; depth 3 has 10 spaces
                            ' and blue; depth 4 has 15 spaces and indigo. The formatted total sits
                            ' in square brackets after the node text.
                            If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                rw.Cells(2).Value = e.Node.Text & "  " & "[" & newbalance2 & "]"
                                rw.DefaultCellStyle.BackColor = Color.Teal
                                rw.DefaultCellStyle.ForeColor = Color.White

                            End If

                            ' Only the fore colour is set from depth 2 down. The back colour comes
                            ' from the grid default, which the filter step resets to white only at
                            ' depths 3 and 4.
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                rw.Cells(2).Value = "     " & e.Node.Text & "  " & "[" & newbalance2 & "]"

                                rw.DefaultCellStyle.ForeColor = Color.Red

                            End If

                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                                rw.Cells(2).Value = "          " & e.Node.Text & "  " & "[" & newbalance2 & "]"
                                rw.DefaultCellStyle.ForeColor = Color.Blue

                            End If

                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                                rw.Cells(2).Value = "               " & e.Node.Text & "  " & "[" & newbalance2 & "]"
                                rw.DefaultCellStyle.ForeColor = Color.Indigo
                            End If

                        End If

                    Else

                        ' When zero values are excluded, a total of exactly 0 writes no heading
                        ' row. A total that merely formats to zero, such as 0.001 with two
                        ' decimals, still passes this test.
                        If totalbalance <> 0 Then

                            Dim newbalance As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                            Dim newbalance2 As String = String.Format(newbalance, CDbl(totalbalance)).Replace(",", "")
                            ' The Else branch repeats the formatting and the TypeCode 1 to 4
                            ' check, so the heading rows look the same whichever way
                            ' inclzerovaluechk is set.
                            If TreeView3.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView3.SelectedNode.Tag.TypeCode <= 4 Then

                                MonoGrid.SelectNewRow(Me.PandLVerticalTBLDataGridView, Me.PandLVerticalTBLBindingSource.AddNew())
                                Dim rw = PandLVerticalTBLDataGridView.CurrentRow

                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    rw.Cells(2).Value = e.Node.Text & "  " & "[" & newbalance2 & "]"
                                    rw.DefaultCellStyle.BackColor = Color.Teal
                                    rw.DefaultCellStyle.ForeColor = Color.White
                                End If

                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                    rw.Cells(2).Value = "     " & e.Node.Text & "  " & "[" & newbalance2 & "]"

                                    rw.DefaultCellStyle.ForeColor = Color.Red

                                End If

                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                                    rw.Cells(2).Value = "          " & e.Node.Text & "  " & "[" & newbalance2 & "]"
                                    rw.DefaultCellStyle.ForeColor = Color.Blue
                                End If

                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                                    rw.Cells(2).Value = "               " & e.Node.Text & "  " & "[" & newbalance2 & "]"
                                    rw.DefaultCellStyle.ForeColor = Color.Indigo

                                End If

                            End If

                        End If
                    End If


                    ' The detail rows for a depth-1 selection come from ledger rows whose level
                    ' cells 7 to 10 are filled exactly to that depth. Convert.ToString turns
                    ' Nothing and DBNull into "", so missing values count as empty.
                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                        For Each rw As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            ' Cell 7 must be set and cells 8 to 10 blank. Each of the four loops
                            ' uses a different mask, so each ledger account is emitted only at the
                            ' level where its hierarchy ends.
                            If Convert.ToString(rw.Cells(7).Value) <> "" And Convert.ToString(rw.Cells(8).Value) = "" And Convert.ToString(rw.Cells(9).Value) = "" And Convert.ToString(rw.Cells(10).Value) = "" Then
                                Dim abc As String
                                Dim ghj As String
                                ' abc keeps the original balance text for the sign test, while ghj
                                ' becomes the unsigned amount written to the report.
                                abc = rw.Cells(2).Value
                                ghj = rw.Cells(2).Value


                                Dim sabc As String
                                ' The sign is taken from the first character of the text. An empty
                                ' balance gives "", which takes the non-negative path.
                                sabc = Strings.Left(abc, 1)

                                If sabc = "-" Then
                                    Dim xdfg = ghj
                                    ' Replace with start position 1 removes every hyphen from the
                                    ' text. For example, "-250.00" becomes "250.00" while sabc
                                    ' stays "-".
                                    Dim ssdf = Replace(xdfg, "-", "", 1)
                                    ghj = ssdf
                                End If

                                ' This is the same zero-inclusion switch as for the heading row:
                                ' when checked, every matching ledger row is emitted whatever its
                                ' balance.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    ' Detail rows are indented 21 spaces, further than any heading
                                    ' indent (at most 15). Cell 8 keeps the bare account name from
                                    ' cell 0 and cell 9 keeps the top-level title, so later code
                                    ' can read the account without the padding.
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + rw.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = rw.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text


                                    If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then
                                        ' Cell 1 of the ledger row is copied to cell 3 of the
                                        ' report row. The balance is then split by sign: "-250.00"
                                        ' gives cell 6 = "0" and cell 7 = "250.00", while "250.00"
                                        ' gives cell 6 = "250.00" and cell 7 = "0".
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = rw.Cells(1).Value
                                        If sabc = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = ghj
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = ghj
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If

                                    End If
                                Else
                                    ' With zero values excluded, the account is skipped only when
                                    ' cell 2 compares equal to "0". The comparison is late-bound
                                    ' on the cell's object value.
                                    If rw.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + rw.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = rw.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text


                                        If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = rw.Cells(1).Value
                                            If sabc = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = ghj
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = ghj
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If

                                        End If
                                    End If

                                End If
                            End If
                        Next

                    End If


                    ' The depth-2 loop requires cells 7 and 8 to be set and cells 9 and 10 blank.
                    ' Its body matches the depth-1 loop.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                        For Each rw As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(rw.Cells(7).Value) <> "" And Convert.ToString(rw.Cells(8).Value) <> "" And Convert.ToString(rw.Cells(9).Value) = "" And Convert.ToString(rw.Cells(10).Value) = "" Then

                                Dim abc As String
                                Dim ghj As String

                                abc = rw.Cells(2).Value
                                ghj = rw.Cells(2).Value


                                Dim sabc As String
                                sabc = Strings.Left(abc, 1)

                                If sabc = "-" Then
                                    Dim xdfg = ghj
                                    Dim ssdf = Replace(xdfg, "-", "", 1)
                                    ghj = ssdf
                                End If

                                ' The same row layout is used as at depth 1: 21-space indent in
                                ' cell 2, name in cell 8, title in cell 9, and the balance split
                                ' into cells 6 and 7.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + rw.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = rw.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text


                                    If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = rw.Cells(1).Value
                                        If sabc = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = ghj
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = ghj
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If

                                    End If
                                Else
                                    ' A row whose balance is "0" is dropped only in this
                                    ' non-inclusive path.
                                    If rw.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + rw.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = rw.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                        If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = rw.Cells(1).Value
                                            If sabc = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = ghj
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = ghj
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If

                                        End If
                                    End If

                                End If
                            End If
                        Next

                    End If

                    ' The depth-3 loop requires cells 7 to 9 to be set and only cell 10 blank.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                        For Each rw As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(rw.Cells(7).Value) <> "" And Convert.ToString(rw.Cells(8).Value) <> "" And Convert.ToString(rw.Cells(9).Value) <> "" And Convert.ToString(rw.Cells(10).Value) = "" Then

                                Dim abc As String
                                Dim ghj As String

                                abc = rw.Cells(2).Value
                                ghj = rw.Cells(2).Value


                                Dim sabc As String
                                sabc = Strings.Left(abc, 1)

                                If sabc = "-" Then
                                    Dim xdfg = ghj
                                    Dim ssdf = Replace(xdfg, "-", "", 1)
                                    ghj = ssdf
                                End If

                                ' The detail rows keep the same 21-space indent at every depth.
                                ' Only the heading rows step their indent with depth.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + rw.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = rw.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text


                                    If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = rw.Cells(1).Value
                                        If sabc = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = ghj
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = ghj
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If

                                    End If
                                Else
                                    ' This is the same zero filter as the other depths, applied
                                    ' per ledger row rather than to the total.
                                    If rw.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + rw.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = rw.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = rw.Cells(1).Value
                                            If sabc = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = ghj
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = ghj
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If

                                        End If
                                    End If


                                End If
                            End If

                        Next

                    End If
                    ' The depth-4 loop requires all four level cells to be set. For a node deeper
                    ' than four levels, these are the ledger rows listed, because the filter stops
                    ' at four levels.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                        For Each rw As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(rw.Cells(7).Value) <> "" And Convert.ToString(rw.Cells(8).Value) <> "" And Convert.ToString(rw.Cells(9).Value) <> "" And Convert.ToString(rw.Cells(10).Value) <> "" Then

                                Dim abc As String
                                Dim ghj As String

                                abc = rw.Cells(2).Value
                                ghj = rw.Cells(2).Value


                                Dim sabc As String
                                sabc = Strings.Left(abc, 1)

                                If sabc = "-" Then
                                    Dim xdfg = ghj
                                    Dim ssdf = Replace(xdfg, "-", "", 1)
                                    ghj = ssdf
                                End If

                                ' The zero-inclusion switch is checked separately for each ledger
                                ' row, so switching inclzerovaluechk between selections changes
                                ' only the rows added from then on.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + rw.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = rw.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = rw.Cells(1).Value
                                        If sabc = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = ghj
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = ghj
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If

                                    End If
                                Else
                                    ' Excluded zero rows create no report row at all, so no empty
                                    ' entry is left behind.
                                    If rw.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + rw.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = rw.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                        If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = rw.Cells(1).Value
                                            If sabc = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = ghj
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = ghj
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

                ' This is the summary form (SummaryChk checked). It rebuilds the path, filter and
                ' total exactly as the detailed form does, but writes only the heading row and
                ' never one row per account.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                Dim selNode As TreeNode = e.Node
                Dim Path As New List(Of String)
                While selNode IsNot Nothing
                    Path.Insert(0, selNode.Text)
                    selNode = selNode.Parent
                End While

                If Path.Count > 0 Then
                    TextBox1.Text = Path(0)
                End If
                If Path.Count > 1 Then
                    TextBox2.Text = Path(1)
                End If
                If Path.Count > 2 Then
                    TextBox3.Text = Path(2)
                End If
                If Path.Count > 3 Then
                    TextBox4.Text = Path(3)
                End If

                ' The filter is still applied in summary mode, because the total below is read
                ' from the filtered ledger grid.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'"
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'"


                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'" & "and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'"
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'" & "and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'" & "and LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'"
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If

                ' The total is taken the same way as in the detailed form: Val of cell 2 over the
                ' visible ledger rows, skipping Nothing and DBNull.
                Dim totalbalance = 0.0
                For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                    If row.Cells(2).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(2).Value) Then
                        totalbalance += Val(row.Cells(2).Value)
                    End If
                Next
                ' Only the "EXPENSES" / "Direct Cost / Cost of Sales" branch produces summary
                ' rows. Any other selection leaves the report unchanged.
                If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then
                    If inclzerovaluechk.Checked = True Then


                        ' The formatted total uses the same decimal format from MdiMainFrm with
                        ' commas removed, so the sign test below sees a plain string such as
                        ' "-1234.50".
                        Dim newbalance As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                        Dim newbalance2 As String = String.Format(newbalance, CDbl(totalbalance)).Replace(",", "")
                        ' The same late-bound TypeCode 1 to 4 check controls whether a summary row
                        ' is added.
                        If TreeView3.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView3.SelectedNode.Tag.TypeCode <= 4 Then

                            MonoGrid.SelectNewRow(Me.PandLVerticalTBLDataGridView, Me.PandLVerticalTBLBindingSource.AddNew())
                            Dim rw = PandLVerticalTBLDataGridView.CurrentRow

                            ' Depth 1 and depth 2 summary rows look like the detailed headings:
                            ' indented name with the total in brackets and depth-based colours.
                            If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                rw.Cells(2).Value = e.Node.Text & "  " & "[" & newbalance2 & "]"
                                rw.DefaultCellStyle.BackColor = Color.Teal
                                rw.DefaultCellStyle.ForeColor = Color.White

                            End If

                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                rw.Cells(2).Value = "     " & e.Node.Text & "  " & "[" & newbalance2 & "]"

                                rw.DefaultCellStyle.ForeColor = Color.Red

                            End If

                            ' At depth 3 the summary row moves the total out of the brackets and
                            ' into the amount columns. This lets a summary report carry figures in
                            ' cells 6 and 7, where the detailed form shows them only on account
                            ' rows.
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                Dim abc As String
                                Dim ghj As String
                                abc = newbalance2
                                ghj = newbalance2


                                Dim sabc As String
                                ' The sign comes from the formatted total. For example, "-1234.50"
                                ' sets sabc to "-" and ghj to "1234.50", so cell 6 = "0" and cell
                                ' 7 = "1234.50".
                                sabc = Strings.Left(abc, 1)

                                If sabc = "-" Then
                                    Dim xdfg = ghj
                                    Dim ssdf = Replace(xdfg, "-", "", 1)
                                    ghj = ssdf
                                End If

                                If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then
                                    ' The name keeps the depth-3 indent of 10 spaces but has no
                                    ' bracketed total, because the amount now lives in cells 6 and
                                    ' 7.
                                    rw.Cells(2).Value = "          " & e.Node.Text
                                    If sabc = "-" Then
                                        rw.Cells(6).Value = "0"
                                        rw.Cells(7).Value = ghj
                                    Else
                                        rw.Cells(6).Value = ghj
                                        rw.Cells(7).Value = "0"

                                    End If
                                    rw.DefaultCellStyle.ForeColor = Color.Blue
                                End If

                            End If

                            ' Depth 4 keeps the bracketed form. Only depth 3 splits its total into
                            ' the amount columns in summary mode.
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                                rw.Cells(2).Value = "               " & e.Node.Text & "  " & "[" & newbalance2 & "]"
                                rw.DefaultCellStyle.ForeColor = Color.Indigo
                            End If

                        End If

                    Else

                        ' With zero values excluded, a summary row is written only for a non-zero
                        ' total. The layout then matches the inclusive path above.
                        If totalbalance <> 0 Then

                            Dim newbalance As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                            Dim newbalance2 As String = String.Format(newbalance, CDbl(totalbalance)).Replace(",", "")
                            If TreeView3.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView3.SelectedNode.Tag.TypeCode <= 4 Then

                                MonoGrid.SelectNewRow(Me.PandLVerticalTBLDataGridView, Me.PandLVerticalTBLBindingSource.AddNew())
                                Dim rw = PandLVerticalTBLDataGridView.CurrentRow

                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    rw.Cells(2).Value = e.Node.Text & "  " & "[" & newbalance2 & "]"
                                    rw.DefaultCellStyle.BackColor = Color.Teal
                                    rw.DefaultCellStyle.ForeColor = Color.White

                                End If

                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                    rw.Cells(2).Value = "     " & e.Node.Text & "  " & "[" & newbalance2 & "]"

                                    rw.DefaultCellStyle.ForeColor = Color.Red

                                End If

                                ' This is the same depth-3 sign split as in the inclusive path. A
                                ' positive total such as "980.00" gives cell 6 = "980.00" and cell
                                ' 7 = "0".
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    Dim abc As String
                                    Dim ghj As String
                                    abc = newbalance2
                                    ghj = newbalance2


                                    Dim sabc As String
                                    sabc = Strings.Left(abc, 1)

                                    If sabc = "-" Then
                                        Dim xdfg = ghj
                                        Dim ssdf = Replace(xdfg, "-", "", 1)
                                        ghj = ssdf
                                    End If

                                    ' The name is written without the bracketed total, and the
                                    ' blue fore colour marks the row as depth 3.
                                    If TextBox1.Text = "EXPENSES" And TextBox2.Text = "Direct Cost / Cost of Sales" Then
                                        rw.Cells(2).Value = "          " & e.Node.Text
                                        If sabc = "-" Then
                                            rw.Cells(6).Value = "0"
                                            rw.Cells(7).Value = ghj
                                        Else
                                            rw.Cells(6).Value = ghj
                                            rw.Cells(7).Value = "0"

                                        End If
                                        rw.DefaultCellStyle.ForeColor = Color.Blue
                                    End If

                                End If

                                ' The depth-4 summary row is indented 15 spaces in indigo with the
                                ' total in brackets, the same as in the detailed form.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                                    rw.Cells(2).Value = "               " & e.Node.Text & "  " & "[" & newbalance2 & "]"
                                    rw.DefaultCellStyle.ForeColor = Color.Indigo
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
