' Turns a selection in the account tree into rows of a trial-balance grid. The handler rebuilds
' the selected node's path from the root into TextBox1 to TextBox4, and every later step reads
' that fill pattern to decide the node's level. The path becomes a filter on
' LedgerHeadTblBindingSource. The balances the filtered ledger grid then shows are summed, and a
' styled header row carrying that total is appended through AccTBtblBindingSource. In detail mode,
' ledger rows for the node's own depth follow the header, with each balance split by sign into
' cells 6 and 7. The order matters, because the filter must be in place before the total and the
' listing read the ledger grid.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only while TbRadio is checked; otherwise selecting a node leaves the report untouched.
    ''' Rows are only ever appended to AccTBtblBindingSource and never removed, so selecting the
    ''' same node twice lists its rows twice. With SummaryChk clear, a header row for the node is
    ''' followed by one row per ledger attached directly to it. With SummaryChk checked, only the
    ''' header row is added.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' With TbRadio clear nothing is reset either, so the text boxes, the ledger filter and the
        ' grid's default style all stay as the previous selection left them.
        If TbRadio.Checked = True Then
            ' Both branches below start with the same path, filter and total code. A change to how
            ' levels are detected or filtered has to be made in both, or detail and summary mode
            ' will disagree about the same node.
            If SummaryChk.Checked = False Then
                ' All four boxes are cleared first because the level tests below look for empty
                ' boxes. Without this, a box left filled by a deeper earlier selection would make
                ' a shallower node look deeper and pick the wrong filter.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""

                ' The walk starts from e.Node. Inside AfterSelect this is the node
                ' TreeView1.SelectedNode also returns, and the TypeCode test further down reads it
                ' that way.
                Dim currentNode As TreeNode = e.Node
                ' nodeList gains one entry per level, so its Count is the depth of the selected
                ' node.
                Dim nodeList As List(Of String) = New List(Of String)

                ' Walks from the selected node up to the root, inserting each name at the front,
                ' so nodeList(0) is always the root. Example: selecting a third-level node gives
                ' {root, its parent, the node}.
                While currentNode IsNot Nothing
                    nodeList.Insert(0, currentNode.Text)
                    ' Parent is Nothing at a top-level node, which ends the walk. Example:
                    ' selecting the top-level node ASSETS gives a one-element list, so only
                    ' TextBox1 is filled and the level-1 tests apply.
                    currentNode = currentNode.Parent
                End While

                ' Each guard copies a level only when the path reaches that deep. Boxes for
                ' missing levels stay empty from the clearing above, and the level tests that
                ' follow depend on exactly that.
                If nodeList.Count > 0 Then
                    TextBox1.Text = nodeList(0)
                End If

                If nodeList.Count > 1 Then
                    TextBox2.Text = nodeList(1)
                End If

                If nodeList.Count > 2 Then
                    TextBox3.Text = nodeList(2)
                End If

                ' Only four levels are kept. A deeper node fills the same four boxes as its
                ' fourth-level ancestor, so it filters and indents like that ancestor. Its own
                ' Text still labels the header row.
                If nodeList.Count > 3 Then
                    TextBox4.Text = nodeList(3)
                End If

                ' The four patterns below assume the boxes fill from the left with no gaps. If a
                ' node at any level has empty Text, none of the patterns match. The ledger filter
                ' then keeps whatever the previous selection set, and no header or ledger rows are
                ' added.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                    ' The filter must be set before the total and the ledger loops below, because
                    ' both read the rows LedgerHeadTblDataGridView shows under it. Single quotes
                    ' are doubled so a name containing an apostrophe stays inside the quoted
                    ' literal.
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'"

                End If

                ' A two-level path adds the main group to the title test. Example: selecting Cash
                ' under ASSETS lets through only rows whose LED_TITTLE is ASSETS and whose
                ' LED_MAINGROUP is Cash, whatever their deeper group fields hold.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'"

                End If

                ' A three-level path also pins LED_GROUP. Each filter assignment replaces the
                ' previous filter outright, so once a pattern matches, no condition from an
                ' earlier selection carries over.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'"

                    ' Only the grid-wide default style is reset here. Rows styled by earlier
                    ' selections keep their colours, because a row's own DefaultCellStyle takes
                    ' precedence over the grid's.
                    AccTBtblDataGridView.DefaultCellStyle.BackColor = Color.White
                    AccTBtblDataGridView.DefaultCellStyle.ForeColor = Color.Black

                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'and LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'"
                    ' Levels 1 and 2 leave the grid default style as it was. It is reset to white
                    ' on black only when a level-3 or level-4 node is selected.
                    AccTBtblDataGridView.DefaultCellStyle.BackColor = Color.White
                    AccTBtblDataGridView.DefaultCellStyle.ForeColor = Color.Black

                End If

                ' TotAmt covers every ledger the filter lets through, including ledgers in deeper
                ' subgroups. The loops below list only the ledgers attached directly to this node.
                ' So a header total can be larger than the sum of the ledger rows listed under it.
                Dim TotAmt As Double = 0

                ' The loop walks LedgerHeadTblDataGridView.Rows, so it sees only the rows the
                ' filter just set lets through. Cell 2 is the balance. Example: filtered balances
                ' "1500.00", "-320.50" and "75" give TotAmt = 1254.5. A negative sum is kept as it
                ' is and appears with its minus sign in the header.
                For Each row2 As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                    ' Both tests are needed because a cell with no value yields Nothing, while an
                    ' empty database field yields DBNull. Neither kind of value reaches Val.
                    If row2.Cells(2).Value IsNot Nothing AndAlso Not IsDBNull(row2.Cells(2).Value) Then
                        ' Val reads only the leading numeric part of the text and gives 0 for text
                        ' that does not start with a number. A balance that is blank or not
                        ' numeric therefore adds nothing to the total.
                        TotAmt = TotAmt + Val(row2.Cells(2).Value)
                    End If
                Next

                ' inclzerovaluechk controls two things. It decides whether a header with a zero
                ' total is added, and, in the ledger loops, whether ledgers whose balance is "0"
                ' are listed.
                If inclzerovaluechk.Checked = True Then

                    ' The format specifier comes from the main form's decimal-places box, and all
                    ' commas are then removed. Example: if that box holds "N2", 12345.6 formats as
                    ' "12,345.60" and ends up as "12345.60".
                    Dim formatString As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                    ' The decimal-places text is spliced into a composite format item. If that
                    ' text contains a brace, the item is broken and String.Format throws a
                    ' FormatException.
                    Dim formattedQuantity As String = String.Format(formatString, TotAmt).Replace(",", "")

                    ' Tag is read late-bound, so every selectable node's Tag must expose TypeCode
                    ' or this line fails at run time. Nodes with a TypeCode outside 1 to 4 get no
                    ' header row, but their ledger rows are still listed below.
                    If TreeView1.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView1.SelectedNode.Tag.TypeCode <= 4 Then

                        ' AddNew moves the binding position to the new item, which makes it the
                        ' grid's CurrentRow. The row has to be read after this call and filled
                        ' before the next AddNew.
                        MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                        ' Currentrow10 is captured once so that the level blocks below all write
                        ' into the same new row. At most one of them matches, since each tests a
                        ' different fill pattern of the four boxes.
                        Dim Currentrow10 = AccTBtblDataGridView.CurrentRow

                        ' Header rows are indented by level with 0, 5, 10 or 15 spaces. Level 1
                        ' has a teal background and white text; levels 2 to 4 change only the text
                        ' colour, to red, blue and indigo. Ledger rows use 21 spaces, so they
                        ' always sit to the right of every header.
                        If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                            ' The label is the node's own Text, two spaces, then the formatted
                            ' total in square brackets. Example: node ASSETS with a total of
                            ' 12345.6 under "N2" reads "ASSETS  [12345.60]".
                            Currentrow10.Cells(2).Value = e.Node.Text + "  [" & formattedQuantity & "]"
                            Currentrow10.DefaultCellStyle.BackColor = Color.Teal
                            Currentrow10.DefaultCellStyle.ForeColor = Color.White

                        End If

                        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                            ' Mixing + and & here is harmless, because every operand is a String
                            ' and + therefore concatenates.
                            Currentrow10.Cells(2).Value = "     " & e.Node.Text + "  [" & formattedQuantity & "]"
                            Currentrow10.DefaultCellStyle.ForeColor = Color.Red

                        End If

                        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                            ' A level-3 header in detail mode keeps its total inside the brackets.
                            ' The level-3 header in summary mode differs, moving the amount into
                            ' cells 6 and 7 instead.
                            Currentrow10.Cells(2).Value = "          " & e.Node.Text + "  [" & formattedQuantity & "]"
                            Currentrow10.DefaultCellStyle.ForeColor = Color.Blue
                        End If

                        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                            Currentrow10.Cells(2).Value = "               " & e.Node.Text + "  [" & formattedQuantity & "]"
                            Currentrow10.DefaultCellStyle.ForeColor = Color.Indigo
                        End If
                    End If

                Else

                    ' With inclzerovaluechk clear, a node whose filtered ledgers total exactly 0
                    ' gets no header row. Its ledgers with non-zero balances are still listed
                    ' below it.
                    If TotAmt <> 0 Then

                        ' This branch repeats the formatting and header steps of the branch above
                        ' unchanged, and the zero-total gate is the only difference. A change to
                        ' the header layout has to be made in both copies.
                        Dim formatString As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                        Dim formattedQuantity As String = String.Format(formatString, TotAmt).Replace(",", "")


                        ' The gate reads the same late-bound TypeCode as above, so the node's Tag
                        ' must expose it here as well.
                        If TreeView1.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView1.SelectedNode.Tag.TypeCode <= 4 Then

                            ' Here TotAmt is non-zero, yet the printed figure can still read as
                            ' zero after rounding. Example: a total of 0.004 formatted with "N2"
                            ' gives "[0.00]".
                            MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                            Dim Currentrow10 = AccTBtblDataGridView.CurrentRow

                            If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                Currentrow10.Cells(2).Value = e.Node.Text + "  [" & formattedQuantity & "]"
                                Currentrow10.DefaultCellStyle.BackColor = Color.Teal
                                Currentrow10.DefaultCellStyle.ForeColor = Color.White

                            End If

                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                Currentrow10.Cells(2).Value = "     " & e.Node.Text + "  [" & formattedQuantity & "]"
                                Currentrow10.DefaultCellStyle.ForeColor = Color.Red

                            End If

                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                                Currentrow10.Cells(2).Value = "          " & e.Node.Text + "  [" & formattedQuantity & "]"
                                Currentrow10.DefaultCellStyle.ForeColor = Color.Blue
                            End If

                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                                Currentrow10.Cells(2).Value = "               " & e.Node.Text + "  [" & formattedQuantity & "]"
                                Currentrow10.DefaultCellStyle.ForeColor = Color.Indigo
                            End If

                        End If

                    End If

                End If

                ' Ledger listing starts here. Each of the four listing blocks is chosen by the
                ' same fill pattern as the filter, so for a path without gaps exactly one block
                ' runs. The rows it reads are already narrowed by that filter, and the cell tests
                ' inside narrow them further by depth.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                    ' Rows are visited in the ledger grid's current display order, and that order
                    ' becomes the order in which ledger rows are appended to the report.
                    For Each Row8 As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                        ' Cells 7 to 10 hold the ledger's title, main group, group and subgroup.
                        ' Requiring the deeper cells to be empty keeps only ledgers attached
                        ' directly to the title. A ledger inside a child group appears only when
                        ' that child node is selected.
                        If Convert.ToString(Row8.Cells(7).Value) <> "" And Convert.ToString(Row8.Cells(8).Value) = "" And Convert.ToString(Row8.Cells(9).Value) = "" And Convert.ToString(Row8.Cells(10).Value) = "" Then

                            ' string1 keeps the signed text for the sign test, and string2 becomes
                            ' the amount written to the report.
                            Dim string1 As String
                            Dim string2 As String

                            ' Assigning the cell Value to a String converts it late-bound, so this
                            ' step expects the balance cell to hold text or a number.
                            string1 = Row8.Cells(2).Value
                            string2 = Row8.Cells(2).Value

                            ' A leading minus sends the balance to cell 7 instead of cell 6, and
                            ' the other cell gets "0". Replace strips every minus sign in the
                            ' text. Example: "-1500.00" gives cell 6 = "0" and cell 7 = "1500.00",
                            ' while "1500.00" gives cell 6 = "1500.00" and cell 7 = "0".
                            Dim n = Microsoft.VisualBasic.Left(string1, 1)

                            ' Only the first character decides the side. Example: "150-" starts
                            ' with "1", so it goes to cell 6 as it stands and cell 7 gets "0".
                            If n = "-" Then
                                Dim new_string As String

                                new_string = string2

                                Dim replacement As String = Replace(new_string, "-", "")
                                ' string2 is changed only for a leading minus. Otherwise it keeps
                                ' the original text exactly, including any spaces.
                                string2 = replacement
                            End If


                            ' The zero switch is tested again here, for each ledger, separately
                            ' from the header decision. With the switch set, a ledger row is added
                            ' whatever its balance text is.
                            If inclzerovaluechk.Checked = True Then

                                MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                                ' Cell 8 gets the ledger name without the indent, and cell 9 gets
                                ' the root title of the selected path.
                                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "                     " + Row8.Cells(0).Value
                                AccTBtblDataGridView.CurrentRow.Cells(8).Value = Row8.Cells(0).Value
                                AccTBtblDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                ' Both title lists fill cells 3, 6 and 7 the same way. For a root
                                ' title outside these six names, those cells stay unset and the
                                ' row shows only the indented ledger name.
                                If TextBox1.Text = "ASSETS" Or TextBox1.Text = "EXPENSES" Then

                                    ' Cell 3 takes the ledger grid's cell 1 value as it stands,
                                    ' with no conversion or formatting.
                                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row8.Cells(1).Value

                                    ' Both branches write both amount cells. For a root title in
                                    ' these lists, each ledger row therefore has the unsigned
                                    ' balance in one amount cell and "0" in the other.
                                    If n = "-" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                    Else

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                    End If

                                End If

                                ' The two title lists share no name, so at most one of these
                                ' blocks runs per ledger.
                                If TextBox1.Text = "LIABILITIES" Or TextBox1.Text = "EQUITY / CAPITAL" Or TextBox1.Text = "INCOME / REVENUE" Or TextBox1.Text = "OTHER ACCOUNTS" Then

                                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row8.Cells(1).Value

                                    If n = "-" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                    Else

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                    End If

                                End If
                            Else


                                ' A balance is skipped only when its text is exactly "0". Text
                                ' such as "0.00" still produces a row.
                                If Row8.Cells(2).Value <> "0" Then

                                    ' Apart from the balance test above, this block is a copy of
                                    ' the inclzerovaluechk branch. Row-layout changes must be made
                                    ' in both, and again in the three other level blocks.
                                    MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = "                     " + Row8.Cells(0).Value
                                    AccTBtblDataGridView.CurrentRow.Cells(8).Value = Row8.Cells(0).Value
                                    AccTBtblDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "ASSETS" Or TextBox1.Text = "EXPENSES" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row8.Cells(1).Value

                                        If n = "-" Then

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                        Else

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                        End If

                                    End If

                                    If TextBox1.Text = "LIABILITIES" Or TextBox1.Text = "EQUITY / CAPITAL" Or TextBox1.Text = "INCOME / REVENUE" Or TextBox1.Text = "OTHER ACCOUNTS" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row8.Cells(1).Value

                                        If n = "-" Then

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                        Else

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                        End If

                                    End If

                                End If

                            End If

                        End If
                    Next

                End If

                'Level 02

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                    ' Example: under ASSETS > Cash, a ledger with main group Cash and no group is
                    ' listed here. A ledger whose group is Petty under Cash is left for the Petty
                    ' node, although it already counts toward this header's total.
                    For Each Row9 As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                        ' Same depth test as level 1, one step down: the main group must be set
                        ' while group and subgroup stay empty.
                        If Convert.ToString(Row9.Cells(7).Value) <> "" And Convert.ToString(Row9.Cells(8).Value) <> "" And Convert.ToString(Row9.Cells(9).Value) = "" And Convert.ToString(Row9.Cells(10).Value) = "" Then


                            Dim string1 As String
                            Dim string2 As String

                            string1 = Row9.Cells(2).Value
                            string2 = Row9.Cells(2).Value


                            Dim n = Microsoft.VisualBasic.Left(string1, 1)

                            If n = "-" Then
                                Dim new_string As String

                                new_string = string2

                                Dim replacement As String = Replace(new_string, "-", "")
                                string2 = replacement
                            End If

                            ' As at level 1, the zero switch is checked per ledger, so the header
                            ' decision above has no effect on whether this ledger is listed.
                            If inclzerovaluechk.Checked = True Then
                                MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "                     " + Row9.Cells(0).Value
                                AccTBtblDataGridView.CurrentRow.Cells(8).Value = Row9.Cells(0).Value
                                ' Cell 9 receives the root title, not the selected node's name, so
                                ' ledgers listed under a deeper node still record their top-level
                                ' section.
                                AccTBtblDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                ' The two title blocks produce identical cells. Whether a balance
                                ' lands in cell 6 or cell 7 therefore depends only on its sign,
                                ' not on whether the section is ASSETS or LIABILITIES.
                                If TextBox1.Text = "ASSETS" Or TextBox1.Text = "EXPENSES" Then

                                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row9.Cells(1).Value

                                    If n = "-" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                    Else

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                    End If

                                End If

                                If TextBox1.Text = "LIABILITIES" Or TextBox1.Text = "EQUITY / CAPITAL" Or TextBox1.Text = "INCOME / REVENUE" Or TextBox1.Text = "OTHER ACCOUNTS" Then

                                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row9.Cells(1).Value

                                    If n = "-" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                    Else

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                    End If

                                End If

                            Else

                                If Row9.Cells(2).Value <> "0" Then

                                    MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = "                     " + Row9.Cells(0).Value
                                    AccTBtblDataGridView.CurrentRow.Cells(8).Value = Row9.Cells(0).Value
                                    AccTBtblDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "ASSETS" Or TextBox1.Text = "EXPENSES" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row9.Cells(1).Value

                                        If n = "-" Then

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                        Else

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                        End If

                                    End If

                                    If TextBox1.Text = "LIABILITIES" Or TextBox1.Text = "EQUITY / CAPITAL" Or TextBox1.Text = "INCOME / REVENUE" Or TextBox1.Text = "OTHER ACCOUNTS" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row9.Cells(1).Value

                                        If n = "-" Then

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                        Else

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                        End If

                                    End If
                                End If

                            End If


                        End If
                    Next

                End If

                'Level 03

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                    ' Example: with the path ASSETS > Cash > Petty, a ledger whose subgroup cell
                    ' holds Box is skipped here and listed only when the Box node is selected.
                    For Each Row10 As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                        ' Level 3 takes ledgers with title, main group and group set and no
                        ' subgroup.
                        If Convert.ToString(Row10.Cells(7).Value) <> "" And Convert.ToString(Row10.Cells(8).Value) <> "" And Convert.ToString(Row10.Cells(9).Value) <> "" And Convert.ToString(Row10.Cells(10).Value) = "" Then

                            Dim string1 As String
                            Dim string2 As String

                            string1 = Row10.Cells(2).Value
                            string2 = Row10.Cells(2).Value


                            Dim n = Microsoft.VisualBasic.Left(string1, 1)

                            If n = "-" Then
                                Dim new_string As String

                                new_string = string2

                                Dim replacement As String = Replace(new_string, "-", "")
                                string2 = replacement
                            End If

                            ' Level 3 uses the same inclzerovaluechk split as the other levels. A
                            ' change to the zero rule has to be repeated in all four level blocks
                            ' and in both header copies.
                            If inclzerovaluechk.Checked = True Then

                                MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "                     " + Row10.Cells(0).Value
                                AccTBtblDataGridView.CurrentRow.Cells(8).Value = Row10.Cells(0).Value
                                AccTBtblDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                If TextBox1.Text = "ASSETS" Or TextBox1.Text = "EXPENSES" Then

                                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row10.Cells(1).Value

                                    If n = "-" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                    Else

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                    End If

                                End If

                                If TextBox1.Text = "LIABILITIES" Or TextBox1.Text = "EQUITY / CAPITAL" Or TextBox1.Text = "INCOME / REVENUE" Or TextBox1.Text = "OTHER ACCOUNTS" Then

                                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row10.Cells(1).Value

                                    If n = "-" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                    Else

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                    End If

                                End If

                            Else

                                If Row10.Cells(2).Value <> "0" Then

                                    MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = "                     " + Row10.Cells(0).Value
                                    AccTBtblDataGridView.CurrentRow.Cells(8).Value = Row10.Cells(0).Value
                                    AccTBtblDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "ASSETS" Or TextBox1.Text = "EXPENSES" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row10.Cells(1).Value

                                        If n = "-" Then

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                        Else

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                        End If

                                    End If

                                    If TextBox1.Text = "LIABILITIES" Or TextBox1.Text = "EQUITY / CAPITAL" Or TextBox1.Text = "INCOME / REVENUE" Or TextBox1.Text = "OTHER ACCOUNTS" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row10.Cells(1).Value

                                        If n = "-" Then

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                        Else

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    Next

                End If

                'Level 04

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                    ' A fifth-level or deeper selection also reaches this block. Selecting such a
                    ' node therefore lists every ledger with all four path cells set under its
                    ' fourth-level ancestor, not just ledgers belonging to the node itself.
                    For Each Row11 As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                        ' Level 4 takes ledgers with all four path cells set; the filter has
                        ' already pinned them to this subgroup.
                        If Convert.ToString(Row11.Cells(7).Value) <> "" And Convert.ToString(Row11.Cells(8).Value) <> "" And Convert.ToString(Row11.Cells(9).Value) <> "" And Convert.ToString(Row11.Cells(10).Value) <> "" Then

                            Dim string1 As String
                            Dim string2 As String

                            string1 = Row11.Cells(2).Value
                            string2 = Row11.Cells(2).Value


                            Dim n = Microsoft.VisualBasic.Left(string1, 1)

                            If n = "-" Then
                                Dim new_string As String

                                new_string = string2

                                Dim replacement As String = Replace(new_string, "-", "")
                                string2 = replacement
                            End If

                            If inclzerovaluechk.Checked = True Then

                                MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "                     " + Row11.Cells(0).Value
                                AccTBtblDataGridView.CurrentRow.Cells(8).Value = Row11.Cells(0).Value
                                AccTBtblDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                If TextBox1.Text = "ASSETS" Or TextBox1.Text = "EXPENSES" Then

                                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row11.Cells(1).Value

                                    If n = "-" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                    Else

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                    End If

                                End If

                                If TextBox1.Text = "LIABILITIES" Or TextBox1.Text = "EQUITY / CAPITAL" Or TextBox1.Text = "INCOME / REVENUE" Or TextBox1.Text = "OTHER ACCOUNTS" Then

                                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row11.Cells(1).Value

                                    If n = "-" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                    Else

                                        AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                        AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                    End If

                                End If

                            Else

                                If Row11.Cells(2).Value <> "0" Then

                                    MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                                    ' No listing block tests beyond cell 10, so level 4 is the
                                    ' deepest listing the handler produces.
                                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = "                     " + Row11.Cells(0).Value
                                    AccTBtblDataGridView.CurrentRow.Cells(8).Value = Row11.Cells(0).Value
                                    AccTBtblDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "ASSETS" Or TextBox1.Text = "EXPENSES" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row11.Cells(1).Value

                                        If n = "-" Then

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                        Else

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                        End If

                                    End If

                                    If TextBox1.Text = "LIABILITIES" Or TextBox1.Text = "EQUITY / CAPITAL" Or TextBox1.Text = "INCOME / REVENUE" Or TextBox1.Text = "OTHER ACCOUNTS" Then

                                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = Row11.Cells(1).Value

                                        If n = "-" Then

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = string2

                                        Else

                                            AccTBtblDataGridView.CurrentRow.Cells(6).Value = string2
                                            AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"

                                        End If

                                    End If
                                End If

                            End If

                        End If

                    Next

                End If


            Else

                ' Summary mode builds the path, filter and grid default style exactly as the
                ' detail branch does. Only the rows added afterwards differ.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""

                Dim currentNode As TreeNode = e.Node
                Dim nodeList As List(Of String) = New List(Of String)

                While currentNode IsNot Nothing
                    nodeList.Insert(0, currentNode.Text)
                    currentNode = currentNode.Parent
                End While

                If nodeList.Count > 0 Then
                    TextBox1.Text = nodeList(0)
                End If

                If nodeList.Count > 1 Then
                    TextBox2.Text = nodeList(1)
                End If

                If nodeList.Count > 2 Then
                    TextBox3.Text = nodeList(2)
                End If

                If nodeList.Count > 3 Then
                    TextBox4.Text = nodeList(3)
                End If

                ' Summary mode sets the same four filters as detail mode, chosen by the same fill
                ' patterns of the four boxes.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'"

                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'"

                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'"

                    ' As in detail mode, the white-on-black defaults are set only for levels 3 and
                    ' 4. The level-3 summary row depends on the white default, because it sets no
                    ' background of its own.
                    AccTBtblDataGridView.DefaultCellStyle.BackColor = Color.White
                    AccTBtblDataGridView.DefaultCellStyle.ForeColor = Color.Black

                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'and LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'"
                    AccTBtblDataGridView.DefaultCellStyle.BackColor = Color.White
                    AccTBtblDataGridView.DefaultCellStyle.ForeColor = Color.Black

                End If

                ' As in detail mode, this total spans every ledger under the node at any depth. It
                ' is the only amount summary mode shows.
                Dim TotAmt2 As Double = 0

                For Each row3 As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                    If row3.Cells(2).Value IsNot Nothing AndAlso Not IsDBNull(row3.Cells(2).Value) Then
                        TotAmt2 = TotAmt2 + Val(row3.Cells(2).Value)

                    End If
                Next

                ' With inclzerovaluechk set, a header row is added even for a zero total. Example:
                ' under "N2" a level-1 node with no balances reads "ASSETS  [0.00]".
                If inclzerovaluechk.Checked = True Then

                    Dim formatString2 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                    Dim formattedQuantity2 As String = String.Format(formatString2, TotAmt2).Replace(",", "")

                    ' The same TypeCode range gates the summary header. Because no ledger rows
                    ' follow in summary mode, a node outside 1 to 4 adds nothing to the report.
                    If TreeView1.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView1.SelectedNode.Tag.TypeCode <= 4 Then

                        MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                        ' Currentrow20 is the row AddNew just created. The level blocks below fill
                        ' it, and at most one of them applies.
                        Dim Currentrow20 = AccTBtblDataGridView.CurrentRow

                        If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                            Currentrow20.Cells(2).Value = e.Node.Text + "  [" & formattedQuantity2 & "]"
                            Currentrow20.DefaultCellStyle.BackColor = Color.Teal
                            Currentrow20.DefaultCellStyle.ForeColor = Color.White

                        End If

                        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                            Currentrow20.Cells(2).Value = "     " & e.Node.Text + "  [" & formattedQuantity2 & "]"
                            Currentrow20.DefaultCellStyle.ForeColor = Color.Red

                        End If

                        ' At level 3, summary mode moves the total out of the bracket and into
                        ' cells 6 and 7, split by sign like the ledger rows. Example: a formatted
                        ' total of "-820.50" sets cell 6 to "0" and cell 7 to "820.50". For a root
                        ' title outside the six listed names, this row gets no text, amount or
                        ' colour.
                        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                            Dim string1 As String
                            Dim string2 As String

                            ' Both copies start from formattedQuantity2, which the format string
                            ' has already rounded and which has its commas removed. The amount
                            ' cells therefore receive the digits the bracketed label would have
                            ' shown.
                            string1 = formattedQuantity2
                            string2 = formattedQuantity2

                            ' The sign test reads the formatted text. A format that shows
                            ' negatives without a leading minus, such as one using parentheses,
                            ' would send a negative total to cell 6.
                            Dim n = Microsoft.VisualBasic.Left(string1, 1)

                            If n = "-" Then
                                Dim new_string As String

                                new_string = string2

                                Dim replacement As String = Replace(new_string, "-", "")
                                string2 = replacement
                            End If

                            ' Levels 1, 2 and 4 label their summary header whatever the root title
                            ' is. Level 3 is the one level whose label depends on the title lists.
                            If TextBox1.Text = "ASSETS" Or TextBox1.Text = "EXPENSES" Then

                                Currentrow20.Cells(2).Value = "          " & e.Node.Text

                                If n = "-" Then

                                    Currentrow20.Cells(6).Value = "0"
                                    Currentrow20.Cells(7).Value = string2

                                Else

                                    Currentrow20.Cells(6).Value = string2
                                    Currentrow20.Cells(7).Value = "0"

                                End If

                                ' Only ForeColor is set, so the row takes the grid's default
                                ' background, which was reset to white above for level 3.
                                Currentrow20.DefaultCellStyle.ForeColor = Color.Blue

                            End If

                            If TextBox1.Text = "LIABILITIES" Or TextBox1.Text = "EQUITY / CAPITAL" Or TextBox1.Text = "INCOME / REVENUE" Or TextBox1.Text = "OTHER ACCOUNTS" Then

                                Currentrow20.Cells(2).Value = "          " & e.Node.Text

                                If n = "-" Then

                                    Currentrow20.Cells(6).Value = "0"
                                    Currentrow20.Cells(7).Value = string2

                                Else

                                    Currentrow20.Cells(6).Value = string2
                                    Currentrow20.Cells(7).Value = "0"

                                End If

                                Currentrow20.DefaultCellStyle.ForeColor = Color.Blue

                            End If

                        End If

                        ' Level 4 keeps the bracketed total in its label. In summary mode, level 3
                        ' is therefore the single level that writes amounts into cells 6 and 7.
                        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                            Currentrow20.Cells(2).Value = "               " & e.Node.Text + "  [" & formattedQuantity2 & "]"
                            Currentrow20.DefaultCellStyle.ForeColor = Color.Indigo
                        End If
                    End If

                Else


                    ' As in detail mode, a zero total with inclzerovaluechk clear adds no row at
                    ' all. In summary mode that leaves the selection with no visible effect on the
                    ' report.
                    If TotAmt2 <> 0 Then

                        ' This is the second copy of the summary header code, reached only for
                        ' non-zero totals. It matches the branch above, so layout changes need
                        ' both copies.
                        Dim formatString2 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                        Dim formattedQuantity2 As String = String.Format(formatString2, TotAmt2).Replace(",", "")

                        If TreeView1.SelectedNode.Tag.TypeCode >= 1 AndAlso TreeView1.SelectedNode.Tag.TypeCode <= 4 Then

                            MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())

                            Dim Currentrow20 = AccTBtblDataGridView.CurrentRow

                            If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                Currentrow20.Cells(2).Value = e.Node.Text + "  [" & formattedQuantity2 & "]"
                                Currentrow20.DefaultCellStyle.BackColor = Color.Teal
                                Currentrow20.DefaultCellStyle.ForeColor = Color.White

                            End If

                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then

                                Currentrow20.Cells(2).Value = "     " & e.Node.Text + "  [" & formattedQuantity2 & "]"
                                Currentrow20.DefaultCellStyle.ForeColor = Color.Red

                            End If

                            ' Example: a total of 820.5 under "N2" becomes "820.50", giving cell 6
                            ' = "820.50" and cell 7 = "0" for a root title in either list.
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then

                                Dim string1 As String
                                Dim string2 As String

                                string1 = formattedQuantity2
                                string2 = formattedQuantity2


                                Dim n = Microsoft.VisualBasic.Left(string1, 1)

                                If n = "-" Then
                                    Dim new_string As String

                                    new_string = string2

                                    Dim replacement As String = Replace(new_string, "-", "")
                                    string2 = replacement
                                End If

                                If TextBox1.Text = "ASSETS" Or TextBox1.Text = "EXPENSES" Then

                                    Currentrow20.Cells(2).Value = "          " & e.Node.Text

                                    If n = "-" Then

                                        Currentrow20.Cells(6).Value = "0"
                                        Currentrow20.Cells(7).Value = string2

                                    Else

                                        Currentrow20.Cells(6).Value = string2
                                        Currentrow20.Cells(7).Value = "0"

                                    End If

                                    Currentrow20.DefaultCellStyle.ForeColor = Color.Blue

                                End If

                                If TextBox1.Text = "LIABILITIES" Or TextBox1.Text = "EQUITY / CAPITAL" Or TextBox1.Text = "INCOME / REVENUE" Or TextBox1.Text = "OTHER ACCOUNTS" Then

                                    Currentrow20.Cells(2).Value = "          " & e.Node.Text

                                    If n = "-" Then

                                        Currentrow20.Cells(6).Value = "0"
                                        Currentrow20.Cells(7).Value = string2

                                    Else

                                        Currentrow20.Cells(6).Value = string2
                                        Currentrow20.Cells(7).Value = "0"

                                    End If

                                    Currentrow20.DefaultCellStyle.ForeColor = Color.Blue

                                End If

                            End If

                            ' A fourth-level or deeper node gets the indigo bracketed header. Its
                            ' ledgers are not listed, since summary mode appends nothing after the
                            ' header.
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then

                                Currentrow20.Cells(2).Value = "               " & e.Node.Text + "  [" & formattedQuantity2 & "]"
                                Currentrow20.DefaultCellStyle.ForeColor = Color.Indigo
                            End If

                        End If

                    End If

                End If

            End If
        End If
    End Sub

End Class

End Namespace
