' Turns a click on a node of TreeView6 into rows on the vertical balance-sheet grid, but only
' while BSRadio is checked. The handler walks from the clicked node up to the root and splits that
' path into up to four level names. It filters LedgerHeadTblBindingSource on those levels and
' totals column 2 of LedgerHeadTblDataGridView. For paths whose root is "ASSETS", it then appends
' an indented, coloured heading row through BalanceSheetVerticalTBLBindingSource. With SummaryChk
' unchecked, it also appends one detail row for each ledger row at exactly that depth; with it
' checked, only the heading is added. The handler only appends rows, so each selection adds to the
' rows from earlier ones, and inclzerovaluechk decides whether zero totals and zero ledger amounts
' still produce rows.
Imports System
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO.Path
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.PowerPacks
Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Both branches below share the same path split, filter and total, and differ only in the rows
    ''' they append. Nothing happens unless BSRadio is checked, and SummaryChk picks detail mode
    ''' (unchecked) or summary mode (checked).
    ''' </summary>
    Private Sub TreeView6_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView6.AfterSelect
        If BSRadio.Checked = True Then
            ' Detail mode: a heading row for the selected level, followed by one row per ledger
            ' entry that sits exactly at that level.
            If SummaryChk.Checked = False Then
                ' The four boxes are cleared first because the node may be shallower than the
                ' previous one; a stale deeper level would otherwise widen the filter depth and
                ' the indentation chosen below.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""

                ' The loop inserts at index 0 while climbing through Parent, so pathList ends up
                ' ordered root first. For example, a node two levels under "ASSETS" gives three
                ' entries: "ASSETS", the main group and the group.
                Dim selectedNode As TreeNode = e.Node
                Dim pathList As New List(Of String)

                While selectedNode IsNot Nothing
                    pathList.Insert(0, selectedNode.Text)
                    selectedNode = selectedNode.Parent
                End While

                ' Only the first four path entries are used. A node deeper than four levels is
                ' handled as if it were at level four, with TextBox4 holding the fourth ancestor
                ' and not the node itself.
                If pathList.Count > 0 Then
                    TextBox1.Text = pathList(0)
                End If

                If pathList.Count > 1 Then
                    TextBox2.Text = pathList(1)
                End If

                If pathList.Count > 2 Then
                    TextBox3.Text = pathList(2)
                End If

                If pathList.Count > 3 Then
                    TextBox4.Text = pathList(3)
                End If

                ' Exactly one of these four patterns matches a well-formed path of depth 1 to 4.
                ' If some level's node text is empty, none of them matches, and the binding source
                ' keeps whatever filter it had before. Single quotes are doubled so names
                ' containing an apostrophe stay valid inside the quoted filter literal.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'"
                End If

                ' The filter strings have no space before "and". They still parse, because the
                ' closing quote ends the literal.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'"
                End If
                ' At group depth and below, the grid-wide default style goes back to white on
                ' black. Rows given their own colour below keep it, and the rest render plainly.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'"
                    Me.BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    Me.BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                ' Full four-level match on title, main group, group and subgroup.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'"
                    Me.BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    Me.BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If

                ' The total comes from the rows LedgerHeadTblDataGridView shows right after the
                ' filter is set, so it depends on that grid reflecting the new filter. Val reads
                ' only the leading numeric part of the text: for example "250.5" adds 250.5, while
                ' "1,200" adds just 1 because Val stops at the comma. Nothing and DBNull cells are
                ' skipped.
                Dim mTOTAL_AMOUNT As Double = 0
                For Each row As DataGridViewRow In Me.LedgerHeadTblDataGridView.Rows
                    If row.Cells(2).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(2).Value) Then
                        mTOTAL_AMOUNT += Val(row.Cells(2).Value)
                    End If

                Next
                ' Rows are produced only when the root of the path is "ASSETS". For any other
                ' root, the filter and total are still set, but nothing is appended.
                If TextBox1.Text = "ASSETS" Then
                    ' With inclzerovaluechk checked, a heading row is added even when the total is
                    ' 0. Otherwise the heading branch below requires a non-zero total.
                    If inclzerovaluechk.Checked = True Then
                        Dim formattedAmount As String
                        ' The format string is taken from MdiMainFrm.ComDesimalPlsTextBox at run
                        ' time, and commas are then removed. For example, if it held "N2", a total
                        ' of 1234.5 would format as "1,234.50" and end up as "1234.50".
                        formattedAmount = String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", mTOTAL_AMOUNT).Replace(",", "")
                        ' TypeCode is read late-bound from the selected node's Tag, so Tag must be
                        ' set to an object exposing that member. Values 1 through 4 add a heading
                        ' row, and any other value adds none.
                        Select Case TreeView6.SelectedNode.Tag.TypeCode
                            Case 1 To 4
                                ' The next line treats CurrentRow as the row AddNew just created,
                                ' so this call must leave that new row current in the grid.
                                MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())

                                Dim newRow As DataGridViewRow = Me.BalanceSheetVerticalTBLDataGridView.CurrentRow

                                ' The heading's indentation and colour follow depth. Level 1 has
                                ' no indent and is white on teal; level 2 has 5 spaces and red;
                                ' level 3 has 10 and blue; level 4 has 15 and indigo. The amount
                                ' is appended in brackets, e.g. "  [1234.50]".
                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    newRow.Cells(2).Value = e.Node.Text + "  [" + formattedAmount + "]"
                                    newRow.DefaultCellStyle.BackColor = Color.Teal
                                    newRow.DefaultCellStyle.ForeColor = Color.White
                                End If
                                ' Main-group heading, indented five spaces.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    newRow.Cells(2).Value = "     " + e.Node.Text + "  [" + formattedAmount + "]"
                                    newRow.DefaultCellStyle.ForeColor = Color.Red
                                End If
                                ' Group heading, indented ten spaces.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    newRow.Cells(2).Value = "          " + e.Node.Text + "  [" + formattedAmount + "]"
                                    newRow.DefaultCellStyle.ForeColor = Color.Blue
                                End If
                                ' Subgroup heading, indented fifteen spaces.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    newRow.Cells(2).Value = "               " + e.Node.Text + "  [" + formattedAmount + "]"
                                    newRow.DefaultCellStyle.ForeColor = Color.Indigo
                                End If

                        End Select

                    Else
                        ' Without the include-zero option, a zero total produces no heading. The
                        ' detail loops further down still run either way.
                        If mTOTAL_AMOUNT <> 0 Then

                            Dim formattedAmount As String
                            formattedAmount = String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", mTOTAL_AMOUNT).Replace(",", "")
                            ' Same TypeCode gate as the include-zero branch.
                            Select Case TreeView6.SelectedNode.Tag.TypeCode
                                Case 1 To 4
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())

                                    Dim newRow As DataGridViewRow = Me.BalanceSheetVerticalTBLDataGridView.CurrentRow

                                    ' In this branch the level-1 heading is the literal "ASSETS"
                                    ' with no bracketed total. Levels 2 to 4 still show theirs.
                                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        newRow.Cells(2).Value = "ASSETS"
                                        newRow.DefaultCellStyle.BackColor = Color.Teal
                                        newRow.DefaultCellStyle.ForeColor = Color.White
                                    End If
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        newRow.Cells(2).Value = "     " + e.Node.Text + "  [" + formattedAmount + "]"
                                        newRow.DefaultCellStyle.ForeColor = Color.Red
                                    End If
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                        newRow.Cells(2).Value = "          " + e.Node.Text + "  [" + formattedAmount + "]"
                                        newRow.DefaultCellStyle.ForeColor = Color.Blue
                                    End If
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                        newRow.Cells(2).Value = "               " + e.Node.Text + "  [" + formattedAmount + "]"
                                        newRow.DefaultCellStyle.ForeColor = Color.Indigo
                                    End If

                            End Select

                        End If
                    End If

                    ' Detail rows at level 1 come from ledger rows whose columns 7 to 10 hold only
                    ' a title, with main group, group and subgroup empty. This way entries
                    ' belonging to deeper levels are not listed again under their ancestors.
                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                        For Each row As DataGridViewRow In Me.LedgerHeadTblDataGridView.Rows
                            ' Convert.ToString turns Nothing and DBNull into an empty string, so
                            ' missing level cells count as empty in this test.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) = "" And Convert.ToString(row.Cells(9).Value) = "" And Convert.ToString(row.Cells(10).Value) = "" Then
                                ' The amount in column 2 is kept with its sign. It is copied to
                                ' column 6 of the new row below.
                                Dim textWithCharacter As String = row.Cells(2).Value
                                Dim textWithoutCharacter As String = row.Cells(2).Value
                                Dim firstLetter As String = Microsoft.VisualBasic.Left(textWithCharacter, 1)
                                ' The Replace call removes every "-", not just the leading one.
                                ' For an amount such as "-250.00", that yields "250.00".
                                If firstLetter = "-" Then
                                    Dim textWithoutCharacter1 As String = textWithoutCharacter
                                    Dim result As String = Replace(textWithoutCharacter1, "-", "", , , CompareMethod.Binary)
                                    textWithoutCharacter = result
                                End If

                                ' With include-zero on, every matching ledger row gets a detail
                                ' line regardless of its amount.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                    ' The detail name is indented 21 spaces, deeper than any
                                    ' heading. Column 8 gets the bare name from ledger column 0,
                                    ' and column 9 gets the root level name.
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "ASSETS" Then
                                        ' Column 3 receives ledger column 1, column 6 the signed
                                        ' amount text, and column 7 a literal "0". The test is
                                        ' always true here because the enclosing block already
                                        ' required "ASSETS".
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = textWithCharacter
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                    End If
                                Else
                                    ' Without include-zero, ledger rows whose amount compares
                                    ' equal to "0" are skipped; any other amount, including
                                    ' negative ones, gets a line.
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "ASSETS" Then
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = textWithCharacter
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If
                                End If

                            End If
                        Next
                    End If
                    ' Level-2 details: title and main group filled, group and subgroup empty. The
                    ' rows are written the same way as at level 1.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                        For Each row As DataGridViewRow In Me.LedgerHeadTblDataGridView.Rows
                            ' Same exact-depth test, shifted one column: columns 7 and 8 must be
                            ' filled and columns 9 and 10 empty.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) = "" And Convert.ToString(row.Cells(10).Value) = "" Then
                                Dim textWithCharacter As String = row.Cells(2).Value
                                Dim textWithoutCharacter As String = row.Cells(2).Value
                                Dim firstLetter As String = Microsoft.VisualBasic.Left(textWithCharacter, 1)
                                If firstLetter = "-" Then
                                    Dim textWithoutCharacter1 As String = textWithoutCharacter
                                    Dim result As String = Replace(textWithoutCharacter1, "-", "", , , CompareMethod.Binary)
                                    textWithoutCharacter = result
                                End If

                                ' Detail rows are laid out exactly as in the level-1 loop.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "ASSETS" Then
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = textWithCharacter
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                    End If
                                Else
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "ASSETS" Then
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = textWithCharacter
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If
                                End If

                            End If
                        Next
                    End If
                    ' Level-3 details: columns 7 to 9 must be filled and column 10 empty.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                        For Each row As DataGridViewRow In Me.LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) <> "" And Convert.ToString(row.Cells(10).Value) = "" Then
                                Dim textWithCharacter As String = row.Cells(2).Value
                                Dim textWithoutCharacter As String = row.Cells(2).Value
                                Dim firstLetter As String = Microsoft.VisualBasic.Left(textWithCharacter, 1)
                                If firstLetter = "-" Then
                                    Dim textWithoutCharacter1 As String = textWithoutCharacter
                                    Dim result As String = Replace(textWithoutCharacter1, "-", "", , , CompareMethod.Binary)
                                    textWithoutCharacter = result
                                End If

                                ' Same row layout and zero-amount rule as the earlier detail
                                ' loops.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "ASSETS" Then
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = textWithCharacter
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                    End If
                                Else
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "ASSETS" Then
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = textWithCharacter
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If
                                End If

                            End If
                        Next
                    End If
                    ' Level-4 details: all four level columns must be filled. A path deeper than
                    ' four levels also ends up here, because only four levels were captured.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                        For Each row As DataGridViewRow In Me.LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) <> "" And Convert.ToString(row.Cells(10).Value) <> "" Then
                                Dim textWithCharacter As String = row.Cells(2).Value
                                Dim textWithoutCharacter As String = row.Cells(2).Value
                                Dim firstLetter As String = Microsoft.VisualBasic.Left(textWithCharacter, 1)
                                If firstLetter = "-" Then
                                    Dim textWithoutCharacter1 As String = textWithoutCharacter
                                    Dim result As String = Replace(textWithoutCharacter1, "-", "", , , CompareMethod.Binary)
                                    textWithoutCharacter = result
                                End If

                                ' Same row layout and zero-amount rule as the earlier detail
                                ' loops.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                    If TextBox1.Text = "ASSETS" Then
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = textWithCharacter
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                    End If
                                Else
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text
                                        If TextBox1.Text = "ASSETS" Then
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = textWithCharacter
                                            Me.BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If
                                End If

                            End If
                        Next
                    End If
                End If
            Else
                ' Summary mode: the same path split, filter and total as detail mode, but only a
                ' heading row is appended and no per-ledger detail rows.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""

                ' The path is rebuilt root first, exactly as in detail mode.
                Dim selectedNode As TreeNode = e.Node
                Dim pathList As New List(Of String)

                While selectedNode IsNot Nothing
                    pathList.Insert(0, selectedNode.Text)
                    selectedNode = selectedNode.Parent
                End While

                ' Only the first four path entries fill the boxes.
                If pathList.Count > 0 Then
                    TextBox1.Text = pathList(0)
                End If

                If pathList.Count > 1 Then
                    TextBox2.Text = pathList(1)
                End If

                If pathList.Count > 2 Then
                    TextBox3.Text = pathList(2)
                End If

                If pathList.Count > 3 Then
                    TextBox4.Text = pathList(3)
                End If

                ' Filter construction is identical to detail mode, including the quote doubling.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'"
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'"
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'"
                    Me.BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    Me.BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'"
                    Me.BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    Me.BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If

                ' The total is summed with Val over the currently shown ledger rows, as in detail
                ' mode.
                Dim mTOTAL_AMOUNT As Double = 0
                For Each row As DataGridViewRow In Me.LedgerHeadTblDataGridView.Rows
                    If row.Cells(2).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(2).Value) Then
                        mTOTAL_AMOUNT += Val(row.Cells(2).Value)
                    End If

                Next
                ' As in detail mode, only an "ASSETS" root produces rows.
                If TextBox1.Text = "ASSETS" Then
                    If inclzerovaluechk.Checked = True Then
                        Dim formattedAmount As String
                        ' Commas are stripped after formatting, so the amount text can be split by
                        ' its leading sign below.
                        formattedAmount = String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", mTOTAL_AMOUNT).Replace(",", "")
                        ' TypeCode values 1 to 4 on the node's Tag add a row, and any other value
                        ' adds nothing.
                        Select Case TreeView6.SelectedNode.Tag.TypeCode
                            Case 1 To 4
                                MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())

                                Dim newRow As DataGridViewRow = Me.BalanceSheetVerticalTBLDataGridView.CurrentRow

                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    newRow.Cells(2).Value = e.Node.Text + "  [" + formattedAmount + "]"
                                    newRow.DefaultCellStyle.BackColor = Color.Teal
                                    newRow.DefaultCellStyle.ForeColor = Color.White
                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    newRow.Cells(2).Value = "     " + e.Node.Text + "  [" + formattedAmount + "]"
                                    newRow.DefaultCellStyle.ForeColor = Color.Red
                                End If
                                ' At group depth the heading row carries its amount in columns 6
                                ' and 7 rather than in brackets, split by sign.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    Dim firstLetter As String
                                    Dim textWithCharacter As String = formattedAmount
                                    Dim textWithoutCharacter As String = formattedAmount
                                    ' The sign is read from the formatted text, not from the
                                    ' number. For example, a total of -1500 formatted as
                                    ' "-1500.00" gives firstLetter "-" and textWithoutCharacter
                                    ' "1500.00".
                                    firstLetter = Microsoft.VisualBasic.Left(textWithCharacter, 1)
                                    If firstLetter = "-" Then
                                        Dim textWithoutCharacter1 As String = textWithoutCharacter
                                        Dim result As String = Replace(textWithoutCharacter1, "-", "", , , CompareMethod.Binary)
                                        textWithoutCharacter = result
                                    End If
                                    If TextBox1.Text = "ASSETS" Then
                                        ' The group name is indented ten spaces with no bracketed
                                        ' total, because the amount goes into columns 6 and 7.
                                        newRow.Cells(2).Value = "          " + e.Node.Text
                                        ' A negative total puts "0" in column 6 and the unsigned
                                        ' amount in column 7; otherwise the amount goes in column
                                        ' 6 and "0" in column 7. For example, "-1500.00" yields 0
                                        ' and 1500.00, and "1500.00" yields 1500.00 and 0.
                                        If firstLetter = "-" Then
                                            newRow.Cells(6).Value = "0"
                                            newRow.Cells(7).Value = textWithoutCharacter
                                        Else
                                            newRow.Cells(6).Value = textWithoutCharacter
                                            newRow.Cells(7).Value = "0"
                                        End If
                                        newRow.DefaultCellStyle.ForeColor = Color.Blue
                                    End If
                                End If
                                ' Subgroup headings in summary mode keep the bracketed total and
                                ' are not split into columns.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    newRow.Cells(2).Value = "               " + e.Node.Text + "  [" + formattedAmount + "]"
                                    newRow.DefaultCellStyle.ForeColor = Color.Indigo
                                End If

                        End Select

                    Else
                        ' Without include-zero, no heading is written for a zero total. Summary
                        ' mode has no detail rows, so a zero total adds nothing at all.
                        If mTOTAL_AMOUNT <> 0 Then

                            Dim formattedAmount As String
                            formattedAmount = String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", mTOTAL_AMOUNT).Replace(",", "")
                            ' Same TypeCode gate as above.
                            Select Case TreeView6.SelectedNode.Tag.TypeCode
                                Case 1 To 4
                                    MonoGrid.SelectNewRow(Me.BalanceSheetVerticalTBLDataGridView, Me.BalanceSheetVerticalTBLBindingSource.AddNew())

                                    Dim newRow As DataGridViewRow = Me.BalanceSheetVerticalTBLDataGridView.CurrentRow

                                    ' As in detail mode, the level-1 heading here is the literal
                                    ' "ASSETS" without a total.
                                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        newRow.Cells(2).Value = "ASSETS"
                                        newRow.DefaultCellStyle.BackColor = Color.Teal
                                        newRow.DefaultCellStyle.ForeColor = Color.White
                                    End If
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        newRow.Cells(2).Value = "     " + e.Node.Text + "  [" + formattedAmount + "]"
                                        newRow.DefaultCellStyle.ForeColor = Color.Red
                                    End If
                                    ' Group heading with the sign-based split into columns 6 and
                                    ' 7, identical to the include-zero branch.
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                        Dim firstLetter As String
                                        Dim textWithCharacter As String = formattedAmount
                                        Dim textWithoutCharacter As String = formattedAmount
                                        firstLetter = Microsoft.VisualBasic.Left(textWithCharacter, 1)
                                        If firstLetter = "-" Then
                                            Dim textWithoutCharacter1 As String = textWithoutCharacter
                                            Dim result As String = Replace(textWithoutCharacter1, "-", "", , , CompareMethod.Binary)
                                            textWithoutCharacter = result
                                        End If
                                        If TextBox1.Text = "ASSETS" Then
                                            newRow.Cells(2).Value = "          " + e.Node.Text
                                            ' For a negative amount, the unsigned value goes in
                                            ' column 7 and column 6 gets "0"; for any other
                                            ' amount, the reverse.
                                            If firstLetter = "-" Then
                                                newRow.Cells(6).Value = "0"
                                                newRow.Cells(7).Value = textWithoutCharacter
                                            Else
                                                newRow.Cells(6).Value = textWithoutCharacter
                                                newRow.Cells(7).Value = "0"
                                            End If
                                            newRow.DefaultCellStyle.ForeColor = Color.Blue
                                        End If
                                    End If
                                    ' The subgroup heading keeps its bracketed amount and indigo
                                    ' text.
                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                        newRow.Cells(2).Value = "               " + e.Node.Text + "  [" + formattedAmount + "]"
                                        newRow.DefaultCellStyle.ForeColor = Color.Indigo
                                    End If

                            End Select

                        End If
                    End If
                End If

            End If
        End If
    End Sub
End Class
End Namespace
