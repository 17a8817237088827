' Reacts to a selection in TreeView2 while PLRadio is checked by appending rows to the
' PandLVertical grid. The selected node's path from the root is copied into TextBox1 to TextBox4,
' and those boxes then act as shared state: they build the LedgerHeadTblBindingSource filter, and
' every later test reads them to decide how deep the selection is. After filtering, column 2 of
' the ledger grid is summed. For the INCOME / REVENUE › Operating Revenue branch, a heading row
' carrying that total is added, indented and coloured by depth. With SummaryChk clear, one row per
' matching ledger follows, its amount placed in column 6 or 7 by sign; with SummaryChk checked
' only heading rows are written, and at the third level the total itself is split into those two
' columns.
Imports System.Data.SqlClient

Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits Form

    ''' <summary>
    ''' Fires on every TreeView2 selection. Rows are only ever appended to
    ''' PandLVerticalTBLBindingSource here and nothing in this handler removes earlier ones, so each
    ''' new selection adds to whatever the grid already holds.
    ''' </summary>
    Private Sub TreeView2_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView2.AfterSelect
        ' With PLRadio unchecked the handler does nothing at all: no boxes cleared, no filter
        ' changed, no rows added.
        If PLRadio.Checked = True Then
            ' A clear SummaryChk takes the detail path, which writes a heading row followed by one
            ' row per ledger; the Else branch further down writes heading rows only.
            If SummaryChk.Checked = False Then
                ' All four boxes are cleared first because the depth checks below treat an empty
                ' box as a missing level. Without this, text left over from an earlier, deeper
                ' selection would make a shallower selection look deeper.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                ' Walks from the selected node up to the root, inserting each text at the front,
                ' so path ends up root-first; e.g. a third-level node yields {root, child,
                ' grandchild}.
                Dim node As TreeNode = e.Node
                Dim path As List(Of String) = New List(Of String)()
                While node IsNot Nothing
                    path.Insert(0, node.Text)
                    node = node.Parent
                End While
                ' Only the first four levels are kept, so a node deeper than four fills all four
                ' boxes and is treated as a fourth-level selection. A node whose text is empty
                ' leaves its box blank and is therefore read as a shallower level.
                If path.Count > 0 Then
                    TextBox1.Text = path(0)
                End If
                If path.Count > 1 Then
                    TextBox2.Text = path(1)
                End If
                If path.Count > 2 Then
                    TextBox3.Text = path(2)
                End If
                If path.Count > 3 Then
                    TextBox4.Text = path(3)
                End If

                ' Exactly one of these four blocks matches, chosen by how many boxes are filled.
                ' Single quotes are doubled because the filter is a quoted expression string: a
                ' title of Owner's Capital becomes 'Owner''s Capital' and stays a single literal.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & Me.TextBox1.Text.Replace("'", "''") & "'"
                End If
                ' Second level: the root text must match LED_TITTLE and the child text must match
                ' LED_MAINGROUP.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & Me.TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & Me.TextBox2.Text.Replace("'", "''") & "'"
                End If
                ' Third level adds LED_GROUP and also resets the PandLVertical grid's default
                ' colours to black on white; the first two levels leave the defaults untouched.
                ' Per-row styles set further down take precedence over these defaults.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & Me.TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & Me.TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & Me.TextBox3.Text.Replace("'", "''") & "'"
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                ' Fourth level narrows further on LED_SUBGROUP and applies the same default-colour
                ' reset.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & Me.TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & Me.TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & Me.TextBox3.Text.Replace("'", "''") & "'and LED_SUBGROUP ='" & Me.TextBox4.Text.Replace("'", "''") & "'"
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                ' The total is taken after the filter is set, so it covers whatever rows
                ' LedgerHeadTblDataGridView shows under the new filter. With no rows it stays 0.
                Dim sum As Double = 0
                For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                    ' Cells holding Nothing or DBNull are skipped before Val sees them, so they
                    ' add nothing to the total.
                    If row.Cells(2).Value IsNot Nothing Then
                        If Not IsDBNull(row.Cells(2).Value) Then
                            ' Val reads the leading numeric part of the value's text, so "-250.5"
                            ' adds -250.5 and text with no leading digits adds 0.
                            sum += Val(row.Cells(2).Value)
                        End If
                    End If
                Next
                ' Only this branch of the tree produces output rows: root text INCOME / REVENUE
                ' with Operating Revenue at the second level, so only that node and the nodes
                ' below it add rows. Selecting anything else just changes the ledger filter.
                If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                    ' With inclzerovaluechk checked, the heading row is added whatever the total
                    ' is; the Else branch adds it only for a non-zero total.
                    If inclzerovaluechk.Checked = True Then
                        ' Builds a composite format from the decimal-places box on MdiMainFrm. If
                        ' that box held N2, the pattern would be {0:N2}, and stripping the commas
                        ' turns 1,234.50 into 1234.50, so the bracketed total carries no group
                        ' separators.
                        Dim aa3 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                        Dim Formatted As String = String.Format(aa3, sum).Replace(",", "")
                        ' Tag is read late-bound, so TypeCode is resolved at run time from
                        ' whatever object the node carries. A heading row is added only when that
                        ' value lies from 1 to 4.
                        Dim levelid = TreeView2.SelectedNode.Tag
                        If levelid.TypeCode >= 1 Then
                            If levelid.TypeCode <= 4 Then

                                ' AddNew appends a blank item to the PandLVertical binding source.
                                ' The next line writes into the grid's CurrentRow, so this step
                                ' depends on SelectNewRow leaving that new row current.
                                MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                Dim row As DataGridViewRow = PandLVerticalTBLDataGridView.CurrentRow
                                ' One of these depth blocks fills the new row. The caption is
                                ' indented 0, 5, 10 or 15 spaces by depth and ends with the
                                ' bracketed total; e.g. a total of 1500 under N2 reads "
                                ' Operating Revenue  [1500.00]". Colours are white on teal at the
                                ' root, then red, blue and indigo text for the deeper levels.
                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    row.Cells(2).Value = e.Node.Text & "  [" & Formatted & "]"
                                    row.DefaultCellStyle.BackColor = Color.Teal
                                    row.DefaultCellStyle.ForeColor = Color.White
                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    row.Cells(2).Value = "     " & e.Node.Text & "  [" & Formatted & "]"
                                    row.DefaultCellStyle.ForeColor = Color.Red
                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    row.Cells(2).Value = "          " & e.Node.Text & "  [" & Formatted & "]"
                                    row.DefaultCellStyle.ForeColor = Color.Blue
                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    row.Cells(2).Value = "               " & e.Node.Text & "  [" & Formatted & "]"
                                    row.DefaultCellStyle.ForeColor = Color.Indigo
                                End If

                            End If
                        End If

                    Else

                        ' Without inclzerovaluechk, a zero total suppresses the heading row
                        ' entirely. Otherwise the depth blocks below write the same captions and
                        ' colours as the ones above.
                        If sum <> 0 Then
                            Dim aa3 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                            Dim Formatted As String = String.Format(aa3, sum).Replace(",", "")
                            Dim levelid = TreeView2.SelectedNode.Tag
                            If levelid.TypeCode >= 1 Then
                                If levelid.TypeCode <= 4 Then

                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    Dim row As DataGridViewRow = PandLVerticalTBLDataGridView.CurrentRow
                                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        ' At root level this branch writes a fixed caption with no
                                        ' total, unlike the matching block above, which shows the
                                        ' node text and the bracketed sum.
                                        row.Cells(2).Value = "DIRECT INCOME / REVENUE"
                                        row.DefaultCellStyle.BackColor = Color.Teal
                                        row.DefaultCellStyle.ForeColor = Color.White
                                    End If
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        row.Cells(2).Value = "     " & e.Node.Text & "  [" & Formatted & "]"
                                        row.DefaultCellStyle.ForeColor = Color.Red
                                    End If
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                        row.Cells(2).Value = "          " & e.Node.Text & "  [" & Formatted & "]"
                                        row.DefaultCellStyle.ForeColor = Color.Blue
                                    End If
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                        row.Cells(2).Value = "               " & e.Node.Text & "  [" & Formatted & "]"
                                        row.DefaultCellStyle.ForeColor = Color.Indigo
                                    End If

                                End If
                            End If
                        End If
                    End If

                    ' Detail rows for a first-level selection. Each ledger in the filtered grid
                    ' whose own hierarchy stops at the first level gets a row, added after the
                    ' heading row just written.
                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                            ' A ledger qualifies only if column 7 is filled and columns 8 to 10
                            ' are blank, i.e. nothing sits below this level. Convert.ToString
                            ' turns Nothing and DBNull into empty text, so those count as blank.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) = "" And Convert.ToString(row.Cells(9).Value) = "" And Convert.ToString(row.Cells(10).Value) = "" Then
                                Dim numone As String
                                Dim result As String
                                Dim mystr As String
                                ' result keeps the first character of the amount text and numone
                                ' keeps the amount without its sign; both feed the column 6/7
                                ' split below.
                                mystr = CStr(row.Cells(2).Value)
                                numone = (CStr(row.Cells(2).Value))
                                result = Microsoft.VisualBasic.Left(mystr, 1)
                                If result = "-" Then
                                    Dim lRTrim6 As String
                                    Dim mstrtrimright6 As String
                                    lRTrim6 = numone
                                    ' Replace starting at position 1 removes every hyphen, which
                                    ' for a signed number is only the leading one: "-250.00"
                                    ' becomes "250.00".
                                    mstrtrimright6 = Replace(lRTrim6, "-", "", 1)
                                    numone = mstrtrimright6
                                End If

                                ' With inclzerovaluechk checked, every qualifying ledger is
                                ' listed, including those whose amount is zero.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    ' The ledger name from column 0 is indented 21 spaces, deeper
                                    ' than any heading level, so detail lines sit visually under
                                    ' their heading.
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    ' Column 8 holds the unpadded ledger name and column 9 the
                                    ' root title, alongside the padded display text in column 2.
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                                        ' Column 3 copies the ledger's column 1 value. The sign
                                        ' then decides which of columns 6 and 7 receives the
                                        ' unsigned amount, and the other one gets "0".
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        ' Negative amounts go to column 7 and all others to column
                                        ' 6: "-250.00" gives column 6 = "0" and column 7 =
                                        ' "250.00", while "1200" gives column 6 = "1200" and
                                        ' column 7 = "0".
                                        If result = "-" Then
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = numone
                                        Else
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = numone
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If

                                Else

                                    ' With inclzerovaluechk clear, a ledger whose column 2 value
                                    ' compares equal to "0" gets no row; otherwise the columns are
                                    ' filled as in the inclusive branch above.
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            If result = "-" Then
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = numone
                                            Else
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = numone
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If
                                        End If

                                    End If

                                End If

                            End If
                        Next

                    End If
                    ' Second-level detail, with the same row layout as the first-level loop. Here
                    ' a ledger must have columns 7 and 8 filled and columns 9 and 10 blank.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) = "" And Convert.ToString(row.Cells(10).Value) = "" Then

                                Dim numone As String
                                Dim result As String
                                Dim mystr As String
                                ' Same sign handling as the first-level loop: result holds the
                                ' first character and numone the unsigned amount.
                                mystr = CStr(row.Cells(2).Value)
                                numone = (CStr(row.Cells(2).Value))
                                result = Microsoft.VisualBasic.Left(mystr, 1)
                                If result = "-" Then
                                    Dim lRTrim6 As String
                                    Dim mstrtrimright6 As String
                                    lRTrim6 = numone
                                    mstrtrimright6 = Replace(lRTrim6, "-", "", 1)
                                    numone = mstrtrimright6
                                End If

                                ' Every qualifying second-level ledger is listed, filling columns
                                ' 2, 3, 6, 7, 8 and 9 exactly as the first-level loop does.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        If result = "-" Then
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = numone
                                        Else
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = numone
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If

                                Else

                                    ' Second-level ledgers whose amount equals "0" are dropped
                                    ' here when inclzerovaluechk is clear.
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            If result = "-" Then
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = numone
                                            Else
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = numone
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If
                                        End If

                                    End If
                                End If

                            End If

                        Next
                    End If
                    ' Third-level detail: columns 7 to 9 must be filled and column 10 blank, so
                    ' ledgers that carry a subgroup are not listed under a group-level selection.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) <> "" And Convert.ToString(row.Cells(10).Value) = "" Then

                                Dim numone As String
                                Dim result As String
                                Dim mystr As String
                                ' result and numone are derived as in the earlier loops; a value
                                ' of "-75.5" gives result "-" and numone "75.5".
                                mystr = CStr(row.Cells(2).Value)
                                numone = (CStr(row.Cells(2).Value))
                                result = Microsoft.VisualBasic.Left(mystr, 1)
                                If result = "-" Then
                                    Dim lRTrim6 As String
                                    Dim mstrtrimright6 As String
                                    lRTrim6 = numone
                                    mstrtrimright6 = Replace(lRTrim6, "-", "", 1)
                                    numone = mstrtrimright6
                                End If

                                ' Inclusive listing for third-level ledgers, with the same column
                                ' layout and sign split.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        If result = "-" Then
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = numone
                                        Else
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = numone
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If

                                Else

                                    ' Zero-valued third-level ledgers are skipped when
                                    ' inclzerovaluechk is clear.
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            If result = "-" Then
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = numone
                                            Else
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = numone
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If
                                        End If

                                    End If
                                End If

                            End If

                        Next
                    End If
                    ' Fourth-level detail: all of columns 7 to 10 must be filled. Together with
                    ' the earlier loops, this lists each ledger only for a selection at its own
                    ' depth.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) <> "" And Convert.ToString(row.Cells(10).Value) <> "" Then

                                Dim numone As String
                                Dim result As String
                                Dim mystr As String
                                ' Same first-character test and sign removal as above, feeding
                                ' columns 6 and 7.
                                mystr = CStr(row.Cells(2).Value)
                                numone = (CStr(row.Cells(2).Value))
                                result = Microsoft.VisualBasic.Left(mystr, 1)
                                If result = "-" Then
                                    Dim lRTrim6 As String
                                    Dim mstrtrimright6 As String
                                    lRTrim6 = numone
                                    mstrtrimright6 = Replace(lRTrim6, "-", "", 1)
                                    numone = mstrtrimright6
                                End If

                                ' Every fourth-level ledger that matches the filter and the depth
                                ' test gets a row, zero amounts included.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        If result = "-" Then
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = numone
                                        Else
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = numone
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If

                                Else

                                    ' Without inclzerovaluechk, fourth-level ledgers equal to "0"
                                    ' produce no row.
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                                            Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            If result = "-" Then
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = numone
                                            Else
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = numone
                                                Me.PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If
                                        End If

                                    End If
                                End If

                            End If

                        Next

                    End If
                End If
            Else
                ' Summary mode. The path, filter and total are worked out exactly as in the detail
                ' branch, but no per-ledger rows follow, and at the third level the total goes
                ' into the amount columns instead of the caption.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                Dim node As TreeNode = e.Node
                Dim path As List(Of String) = New List(Of String)()
                While node IsNot Nothing
                    path.Insert(0, node.Text)
                    node = node.Parent
                End While
                If path.Count > 0 Then
                    TextBox1.Text = path(0)
                End If
                If path.Count > 1 Then
                    TextBox2.Text = path(1)
                End If
                If path.Count > 2 Then
                    TextBox3.Text = path(2)
                End If
                If path.Count > 3 Then
                    TextBox4.Text = path(3)
                End If

                ' Same depth-based filter choice and quote doubling as in the detail branch.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & Me.TextBox1.Text.Replace("'", "''") & "'"
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & Me.TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & Me.TextBox2.Text.Replace("'", "''") & "'"
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & Me.TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & Me.TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & Me.TextBox3.Text.Replace("'", "''") & "'"
                    ' As in the detail branch, the third and fourth levels reset the grid's
                    ' default colours to black on white.
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & Me.TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & Me.TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & Me.TextBox3.Text.Replace("'", "''") & "'and LED_SUBGROUP ='" & Me.TextBox4.Text.Replace("'", "''") & "'"
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                ' Same total over column 2 of the filtered ledger grid; in this mode it is the
                ' only figure the written rows carry.
                Dim sum As Double = 0
                For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                    If row.Cells(2).Value IsNot Nothing Then
                        If Not IsDBNull(row.Cells(2).Value) Then
                            sum += Val(row.Cells(2).Value)
                        End If
                    End If
                Next
                ' The same INCOME / REVENUE › Operating Revenue restriction applies, so other
                ' parts of the tree only update the filter.
                If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                    ' Checked inclzerovaluechk writes the heading even for a zero total; the Else
                    ' branch requires a non-zero sum.
                    If inclzerovaluechk.Checked = True Then
                        Dim aa3 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                        Dim Formatted As String = String.Format(aa3, sum).Replace(",", "")
                        ' The heading is again added only when the late-bound TypeCode on the
                        ' node's Tag lies from 1 to 4.
                        Dim levelid = TreeView2.SelectedNode.Tag
                        If levelid.TypeCode >= 1 Then
                            If levelid.TypeCode <= 4 Then

                                ' As above, the row filled next is the grid's CurrentRow, which
                                ' depends on SelectNewRow leaving the newly added item current.
                                MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                Dim row As DataGridViewRow = PandLVerticalTBLDataGridView.CurrentRow
                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    row.Cells(2).Value = e.Node.Text & "  [" & Formatted & "]"
                                    row.DefaultCellStyle.BackColor = Color.Teal
                                    row.DefaultCellStyle.ForeColor = Color.White
                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    row.Cells(2).Value = "     " & e.Node.Text & "  [" & Formatted & "]"
                                    row.DefaultCellStyle.ForeColor = Color.Red
                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    ' At the third level the formatted total is split by sign
                                    ' instead of being bracketed: lRTrim6 holds its first
                                    ' character and mstrItem the total without its minus.
                                    Dim lRTrim6, aFormatted, mstrItem, mstrtrimright6 As String
                                    aFormatted = Formatted
                                    mstrItem = Formatted
                                    lRTrim6 = Strings.Left(aFormatted, 1)
                                    If lRTrim6 = "-" Then
                                        Dim resultButHasMinusone = mstrItem
                                        mstrtrimright6 = Replace(resultButHasMinusone, "-", "", 1)
                                        mstrItem = mstrtrimright6
                                    End If
                                    If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                                        ' The caption keeps only the 10-space indent and the node
                                        ' text, because the amount now lives in columns 6 and 7.
                                        row.Cells(2).Value = "          " & e.Node.Text
                                        ' A total formatted as "-1500.00" puts "0" in column 6 and
                                        ' "1500.00" in column 7; a positive "1500.00" goes to
                                        ' column 6 with "0" in column 7.
                                        If lRTrim6 = "-" Then
                                            row.Cells(6).Value = "0"
                                            row.Cells(7).Value = mstrItem
                                        Else
                                            row.Cells(6).Value = mstrItem
                                            row.Cells(7).Value = "0"
                                        End If

                                        ' Blue text is set only inside this inner test, together
                                        ' with the amount columns.
                                        row.DefaultCellStyle.ForeColor = Color.Blue
                                    End If
                                End If
                                ' The fourth level still shows the total in brackets at a 15-space
                                ' indent, in indigo.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    row.Cells(2).Value = "               " & e.Node.Text & "  [" & Formatted & "]"
                                    row.DefaultCellStyle.ForeColor = Color.Indigo
                                End If

                            End If
                        End If

                    Else
                        ' With inclzerovaluechk clear, a zero total writes nothing at all in
                        ' summary mode.
                        If sum <> 0 Then
                            Dim aa3 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                            Dim Formatted As String = String.Format(aa3, sum).Replace(",", "")
                            Dim levelid = TreeView2.SelectedNode.Tag
                            If levelid.TypeCode >= 1 Then
                                If levelid.TypeCode <= 4 Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    Dim row As DataGridViewRow = PandLVerticalTBLDataGridView.CurrentRow
                                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        ' As in the detail branch, the root level here gets a
                                        ' fixed caption with no total.
                                        row.Cells(2).Value = "DIRECT INCOME / REVENUE"
                                        row.DefaultCellStyle.BackColor = Color.Teal
                                        row.DefaultCellStyle.ForeColor = Color.White
                                    End If

                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        row.Cells(2).Value = "     " & e.Node.Text & "  [" & Formatted & "]"
                                        row.DefaultCellStyle.ForeColor = Color.Red
                                    End If
                                    ' Same third-level sign split as the inclusive branch above,
                                    ' applied only when the total is non-zero.
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                        Dim lRTrim6, aFormatted, mstrItem, mstrtrimright6 As String
                                        aFormatted = Formatted
                                        mstrItem = Formatted
                                        lRTrim6 = Strings.Left(aFormatted, 1)
                                        If lRTrim6 = "-" Then
                                            Dim resultButHasMinusone = mstrItem
                                            mstrtrimright6 = Replace(resultButHasMinusone, "-", "", 1)
                                            mstrItem = mstrtrimright6
                                        End If
                                        If TextBox1.Text = "INCOME / REVENUE" And TextBox2.Text = "Operating Revenue" Then
                                            row.Cells(2).Value = "          " & e.Node.Text
                                            ' The minus decides the column: a negative total fills
                                            ' column 7, and any other total fills column 6, with
                                            ' "0" in the other column.
                                            If lRTrim6 = "-" Then
                                                row.Cells(6).Value = "0"
                                                row.Cells(7).Value = mstrItem
                                            Else
                                                row.Cells(6).Value = mstrItem
                                                row.Cells(7).Value = "0"
                                            End If

                                            row.DefaultCellStyle.ForeColor = Color.Blue
                                        End If
                                    End If
                                    ' Fourth-level summary headings keep the bracketed total and
                                    ' indigo text.
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                        row.Cells(2).Value = "               " & e.Node.Text & "  [" & Formatted & "]"
                                        row.DefaultCellStyle.ForeColor = Color.Indigo
                                    End If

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
