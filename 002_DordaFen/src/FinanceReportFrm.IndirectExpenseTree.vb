' Builds a vertical profit-and-loss statement one tree selection at a time. When a node in
' TreeView5 is selected, its path from the root is copied into four text boxes, and how many of
' them are filled gives the node's depth. That depth chooses a row filter on the ledger-head
' binding source. The handler then totals the balance column of the filtered ledger-head grid and,
' under the expenses root, appends styled heading rows, and optionally one row per ledger head,
' through the statement's binding source. The text boxes and the ledger-head filter stay set after
' each call. The filter must be set before the total is taken, because the sum walks the grid rows
' the filter leaves visible.
Imports System
Imports System.Web.Script.Serialization
Imports System.Collections.Generic
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.Printing
Imports System.Drawing
Imports System.Drawing.Printing
Imports Microsoft
Imports Microsoft.Reporting.WinForms
Imports System.Security

Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Appends rows to the vertical P&amp;L statement for the selected ledger group. Rows are only
    ''' ever appended here, never cleared, so the statement follows the order in which nodes are
    ''' selected, and selecting a node again appends its rows again.
    ''' </summary>
    Private Sub TreeView5_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView5.AfterSelect

        ' Nothing happens unless the P&L report option is selected.
        If PLRadio.Checked = True Then

            ' Unchecked builds the detailed statement: heading rows plus each ledger head with its
            ' amount. Checked adds heading rows only, and at depth 3 it puts the group total into
            ' the amount cells instead of the caption.
            If SummaryChk.Checked = False Then


                ' All four levels are cleared first because every depth test below checks which
                ' boxes are empty. A level left over from a deeper earlier selection would make a
                ' shallow node look deeper.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                ' e.Node is the node just selected. The path is built only from the Parent chain
                ' and each node's Text, so the tree's current structure and captions decide the
                ' filter; the Tag plays no part in it.
                Dim node As TreeNode = e.Node
                ' Holds the node texts from the root down to the selected node. Its Count is the
                ' node's depth, and the text boxes below copy from it.
                Dim fullPathItems As New List(Of String)()

                ' Walks from the selected node up to the root, inserting each text at the front,
                ' so index 0 is always the root. For a node C under B under A, the list is A, B, C
                ' and the depth is 3.
                While Not (node Is Nothing)
                    fullPathItems.Insert(0, node.Text)
                    ' The walk ends after the root, whose Parent is Nothing. For a node at
                    ' TreeNode level 2 the list therefore holds three texts.
                    node = node.Parent
                End While

                ' Only the first four path levels are copied. A node nested deeper fills all four
                ' boxes and is handled as depth 4, though its own text is still used for the
                ' heading row.
                If fullPathItems.Count > 0 Then
                    ' TextBox1 holds the root text, and the EXPENSES test further down reads this
                    ' box. A node at any depth beneath the EXPENSES root therefore passes that
                    ' test.
                    TextBox1.Text = (fullPathItems(0))
                End If

                If fullPathItems.Count > 1 Then
                    ' TextBox2 holds the main-group level, and the "Direct Cost / Cost of Sales"
                    ' test compares against this box. Every node under that main group, at any
                    ' depth, is kept out of the appended rows.
                    TextBox2.Text = (fullPathItems(1))
                End If

                If fullPathItems.Count > 2 Then
                    TextBox3.Text = (fullPathItems(2))
                End If
                If fullPathItems.Count > 3 Then
                    TextBox4.Text = (fullPathItems(3))
                End If

                ' Each deeper level adds one more column to the ledger-head filter, matched
                ' against the path text exactly. This must run before the sum below, since the sum
                ' reads only the rows the filtered grid shows.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    ' Depth 1 filters by the root text alone. Doubling each single quote keeps a
                    ' text such as Owner's Drawings inside the quoted literal of the row-filter
                    ' expression as 'Owner''s Drawings'.
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'"
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    ' Depth 2 adds the main-group column. If a node on the path has empty text,
                    ' its box stays empty, none of the four patterns match, and the filter from
                    ' the previous selection stays in force.
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'"
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    ' Depth 3 adds the group column. The four tests are mutually exclusive, so for
                    ' a path with non-empty texts exactly one filter assignment runs.
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'"
                    ' Resets the grid's default colours at depths 3 and 4. Per-row styles set
                    ' below take precedence over these.
                    Me.PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    Me.PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    ' Depth 4 matches all four columns. For a path EXPENSES > Admin > Office >
                    ' Rent, only ledger heads whose four columns equal EXPENSES, Admin, Office and
                    ' Rent stay visible to the sum and the listings below.
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'and LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'"
                    Me.PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    Me.PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If


                ' This total of the balance column (cell 2) over the filtered ledger heads feeds
                ' the bracketed figures on the heading rows. When include-zero is off, it also
                ' decides whether a heading row is added at all.
                Dim totalsum As Double = 0

                ' Sums every ledger head the filter lets through, whether or not its deeper level
                ' columns are filled, so a group total includes its sub-groups.
                For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                    ' Empty and database-null cells are skipped. Val reads only the leading
                    ' numeric part of the text, so text that does not start with a number adds 0.
                    If Not row.Cells(2).Value Is Nothing Then
                        If Not IsDBNull(row.Cells(2).Value) Then
                            ' Val always uses a period as the decimal point, whatever the culture.
                            ' Text "1250.50" adds 1250.5, while reading of "1,250.50" stops at the
                            ' comma and adds 1.
                            totalsum = totalsum + Val(row.Cells(2).Value)
                        End If
                    End If
                Next

                ' Rows are appended only under the EXPENSES root, outside the "Direct Cost / Cost
                ' of Sales" main group. Any other selection only changes the ledger-head filter.
                If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then
                    ' With the include-zero option checked, a heading row is added even when the
                    ' total is 0. Otherwise a zero total adds no heading row.
                    If inclzerovaluechk.Checked = True Then
                        ' The text box supplies a .NET numeric format string, and commas are then
                        ' stripped. With "N2" and a culture that groups with commas, 12345.6
                        ' becomes "12,345.60" and then "12345.60".
                        Dim templatestr As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                        ' If the format text contains braces, the composite template breaks and
                        ' String.Format raises a FormatException before any row is added.
                        Dim formattedStr As String = String.Format(templatestr, totalsum).Replace(",", "")

                        ' Tag is read late-bound, so the selected node's Tag must be an object
                        ' exposing TypeCode. Only codes 1 to 4 add a heading row.
                        With TreeView5.SelectedNode.Tag
                            ' If the node has no Tag, or its Tag has no TypeCode member, the
                            ' late-bound call raises an exception here, after the filter has
                            ' already changed. A code outside 1 to 4 skips only the heading row.
                            ' The ledger-head listing further down does not read TypeCode and
                            ' still runs.
                            If .TypeCode >= 1 AndAlso .TypeCode <= 4 Then
                                ' AddNew moves the binding position to the new item, which makes
                                ' CurrentRow the row just added. Every write that follows goes
                                ' through that row.
                                MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                ' row is inferred as a DataGridViewRow. The branches below write
                                ' only its caption cell and its own DefaultCellStyle, so amount
                                ' cells 6 and 7 stay empty on these heading rows.
                                Dim row = PandLVerticalTBLDataGridView.CurrentRow

                                ' Depth 1 gets a fixed caption with no total. Depths 2, 3 and 4
                                ' get the node text and the bracketed total, indented by 5, 10 and
                                ' 15 spaces and coloured red, blue and indigo so the levels stand
                                ' apart.
                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    ' Depth 1 uses neither the node text nor the total, so the
                                    ' caption is this fixed text whatever the root is called.
                                    row.Cells(2).Value = "INDIRECT EXPENSES"
                                    ' The teal background with white text sets the root heading
                                    ' apart. Deeper headings change only the foreground colour and
                                    ' keep the grid's default background.
                                    row.DefaultCellStyle.BackColor = Color.Teal
                                    row.DefaultCellStyle.ForeColor = Color.White
                                End If

                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    ' For a main group "Admin" totalling 1200 with format N2, the
                                    ' caption is five spaces, "Admin", two spaces and "[1200.00]".
                                    row.Cells(2).Value = "     " + e.Node.Text + "  " + "[" + formattedStr + "]"
                                    row.DefaultCellStyle.ForeColor = Color.Red
                                End If

                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    ' The bracketed total covers every ledger head in this group,
                                    ' sub-groups included, because at depth 3 the filter leaves
                                    ' the sub-group column open.
                                    row.Cells(2).Value = "          " + e.Node.Text + "  " + "[" + formattedStr + "]"
                                    row.DefaultCellStyle.ForeColor = Color.Blue
                                End If

                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    ' A node deeper than four levels also lands here. Its caption
                                    ' uses its own text, but its total comes from the filter of
                                    ' its level-4 ancestor.
                                    row.Cells(2).Value = "               " + e.Node.Text + "  " + "[" + formattedStr + "]"
                                    row.DefaultCellStyle.ForeColor = Color.Indigo
                                End If
                            End If
                        End With
                    Else
                        ' Not binds more loosely than =, so this reads as Not (totalsum = 0). Any
                        ' non-zero total adds the heading, positive or negative. A total of 0.004
                        ' passes even though N2 would show it as 0.00.
                        If Not totalsum = 0 Then
                            Dim templatestr As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                            Dim formattedStr As String = String.Format(templatestr, totalsum).Replace(",", "")

                            With TreeView5.SelectedNode.Tag
                                ' Apart from the zero check, this block repeats the include-zero
                                ' block above case for case. Any change to the heading captions or
                                ' colours has to be made in both.
                                If .TypeCode >= 1 AndAlso .TypeCode <= 4 Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    Dim row = PandLVerticalTBLDataGridView.CurrentRow

                                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        row.Cells(2).Value = "INDIRECT EXPENSES"
                                        row.DefaultCellStyle.BackColor = Color.Teal
                                        row.DefaultCellStyle.ForeColor = Color.White
                                    End If

                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        row.Cells(2).Value = "     " + e.Node.Text + "  " + "[" + formattedStr + "]"
                                        row.DefaultCellStyle.ForeColor = Color.Red
                                    End If

                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                        row.Cells(2).Value = "          " + e.Node.Text + "  " + "[" + formattedStr + "]"
                                        row.DefaultCellStyle.ForeColor = Color.Blue
                                    End If

                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                        row.Cells(2).Value = "               " + e.Node.Text + "  " + "[" + formattedStr + "]"
                                        row.DefaultCellStyle.ForeColor = Color.Indigo
                                    End If
                                End If
                            End With
                        End If
                    End If


                    ' The individual ledger heads are listed after the heading row was added
                    ' above, so they appear beneath it in the statement.
                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                        ' Walks the same filtered grid the total came from, so only ledger heads
                        ' inside the selected path reach the per-row depth test.
                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows


                            ' Takes only ledger heads whose cells 7 to 10 are filled to exactly
                            ' the selected depth, so heads under a deeper sub-group are not listed
                            ' again at the parent level.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) = "" And Convert.ToString(row.Cells(9).Value) = "" And Convert.ToString(row.Cells(10).Value) = "" Then

                                ' Cell 2 is read as text, so the sign test works on the balance
                                ' exactly as the grid holds it. originalstring1 keeps the sign for
                                ' the test, and originalstring2 becomes the unsigned amount.
                                Dim originalstring1 As String = row.Cells(2).Value
                                Dim originalstring2 As String = row.Cells(2).Value
                                ' A leading minus decides the side: negative balances are written
                                ' to cell 7 and all others to cell 6, with "0" on the other side.
                                ' For "-250.00", cell 6 gets "0" and cell 7 gets "250.00".
                                Dim sign1 As String = Microsoft.VisualBasic.Left(originalstring1, 1)

                                If sign1 = "-" Then
                                    Dim roundstring As String = originalstring2
                                    ' Replace drops every minus sign in the text, not only the
                                    ' leading one.
                                    Dim strTextremovesign As String = Replace(roundstring, "-", "")
                                    originalstring2 = strTextremovesign
                                End If

                                If inclzerovaluechk.Checked = True Then
                                    ' Each qualifying ledger head becomes a new statement row
                                    ' after the heading. Heads appear in the ledger-head grid's
                                    ' current row order.
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    ' The name is indented by 21 spaces, deeper than any heading.
                                    ' Cell 8 keeps the unpadded name and cell 9 the root title.
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    ' This repeats the enclosing EXPENSES test, so inside this
                                    ' listing it always holds, and cells 3, 6 and 7 are always
                                    ' written.
                                    If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then

                                        ' Cell 3 is copied from the ledger head's cell 1.
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value

                                        If sign1 = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            ' Both amount cells always get a value, so every
                                            ' listed ledger head has exactly one side at "0" and
                                            ' the other holding the unsigned balance text.
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = originalstring2
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = originalstring2
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If

                                    End If
                                Else
                                    ' A ledger head is left out only when its balance cell equals
                                    ' the text "0".
                                    If row.Cells(2).Value <> "0" Then
                                        ' Apart from the zero test, the row written here matches
                                        ' the include-zero branch above cell for cell.
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                        If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then

                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value

                                            If sign1 = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = originalstring2
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = originalstring2
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If
                                        End If
                                    End If
                                End If

                            End If

                        Next
                    End If


                    ' Same listing for depth 2: heads with cells 7 and 8 filled and cells 9 and 10
                    ' empty.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                        ' A ledger head with cell 9 filled is not listed here, even though the
                        ' filter lets it through and its balance is in the heading total. It is
                        ' listed when the deeper node it belongs to is selected.
                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) = "" And Convert.ToString(row.Cells(10).Value) = "" Then

                                ' The sign handling is the same as in the depth-1 listing. The
                                ' four depth blocks differ only in the test on cells 7 to 10, so a
                                ' change to the row layout has to be repeated in each.
                                Dim originalstring1 As String = row.Cells(2).Value
                                Dim originalstring2 As String = row.Cells(2).Value
                                Dim sign1 As String = Microsoft.VisualBasic.Left(originalstring1, 1)

                                If sign1 = "-" Then
                                    Dim roundstring As String = originalstring2
                                    Dim strTextremovesign As String = Replace(roundstring, "-", "")
                                    originalstring2 = strTextremovesign
                                End If

                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value

                                        If sign1 = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = originalstring2
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = originalstring2
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If
                                Else
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                        If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value

                                            If sign1 = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = originalstring2
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = originalstring2
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If
                                        End If
                                    End If
                                End If

                            End If

                        Next
                    End If


                    ' Same listing for depth 3: heads with cells 7, 8 and 9 filled and cell 10
                    ' empty.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            ' At depth 3, a head with cells 7, 8 and 9 filled and cell 10 empty is
                            ' listed. A head with cell 10 filled counts toward this group's
                            ' bracketed total but gets no row of its own here.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) <> "" And Convert.ToString(row.Cells(10).Value) = "" Then

                                Dim originalstring1 As String = row.Cells(2).Value
                                Dim originalstring2 As String = row.Cells(2).Value
                                Dim sign1 As String = Microsoft.VisualBasic.Left(originalstring1, 1)

                                If sign1 = "-" Then
                                    Dim roundstring As String = originalstring2
                                    Dim strTextremovesign As String = Replace(roundstring, "-", "")
                                    originalstring2 = strTextremovesign
                                End If

                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    ' The listing indent is the same at every depth, so ledger
                                    ' heads line up in one column whatever the heading's indent.
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value

                                        If sign1 = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = originalstring2
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = originalstring2
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If
                                Else
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                        If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value

                                            If sign1 = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = originalstring2
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = originalstring2
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                            End If
                                        End If
                                    End If
                                End If

                            End If
                        Next
                    End If

                    ' Same listing for depth 4: heads with all of cells 7 to 10 filled.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows

                            ' Depth 4 requires all four cells. For a node nested deeper than four
                            ' levels, this lists every head matching its level-4 ancestor, not
                            ' only the deeper node's own.
                            If Convert.ToString(row.Cells(7).Value) <> "" And Convert.ToString(row.Cells(8).Value) <> "" And Convert.ToString(row.Cells(9).Value) <> "" And Convert.ToString(row.Cells(10).Value) <> "" Then

                                Dim originalstring1 As String = row.Cells(2).Value
                                Dim originalstring2 As String = row.Cells(2).Value
                                Dim sign1 As String = Microsoft.VisualBasic.Left(originalstring1, 1)

                                If sign1 = "-" Then
                                    Dim roundstring As String = originalstring2
                                    Dim strTextremovesign As String = Replace(roundstring, "-", "")
                                    originalstring2 = strTextremovesign
                                End If

                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value

                                        If sign1 = "-" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = originalstring2
                                        Else
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = originalstring2
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "0"
                                        End If
                                    End If
                                Else
                                    If row.Cells(2).Value <> "0" Then
                                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value = row.Cells(0).Value
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                        If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells(3).Value = row.Cells(1).Value

                                            If sign1 = "-" Then
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = originalstring2
                                            Else
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = originalstring2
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

                ' The summary branch resolves the path, filter and total the same way as the
                ' detailed branch, and must also filter before it sums.
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                Dim node As TreeNode = e.Node
                Dim fullPathItems As New List(Of String)()

                While Not (node Is Nothing)
                    fullPathItems.Insert(0, node.Text)
                    node = node.Parent
                End While

                If fullPathItems.Count > 0 Then
                    TextBox1.Text = (fullPathItems(0))
                End If

                If fullPathItems.Count > 1 Then
                    TextBox2.Text = (fullPathItems(1))
                End If

                If fullPathItems.Count > 2 Then
                    TextBox3.Text = (fullPathItems(2))
                End If
                If fullPathItems.Count > 3 Then
                    TextBox4.Text = (fullPathItems(3))
                End If

                ' These filter expressions are identical to the detailed branch's. A change to one
                ' set needs the same change in the other, or the two modes total different rows.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'"
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'"
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'"
                    Me.PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    Me.PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    Me.LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'and LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'and LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'and LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'"
                    Me.PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    Me.PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If

                ' In summary mode this total is the only figure shown. It appears in brackets at
                ' depths 2 and 4 and in the amount cells at depth 3.
                Dim totalsum As Double = 0

                ' The sum reads the rows left visible by the filter just set.
                For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                    If Not row.Cells(2).Value Is Nothing Then
                        If Not IsDBNull(row.Cells(2).Value) Then
                            totalsum = totalsum + Val(row.Cells(2).Value)
                        End If
                    End If

                Next


                If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then

                    ' No ledger-head rows are listed in this mode, so include-zero only decides
                    ' whether a zero total still yields a heading row.
                    If inclzerovaluechk.Checked = True Then
                        Dim templatestr As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                        ' The text is formatted before the row is added, so the depth-3 case below
                        ' can read the sign from this text rather than from the Double.
                        Dim formattedStr As String = String.Format(templatestr, totalsum).Replace(",", "")

                        ' Same TypeCode rule as the detailed branch: only codes 1 to 4 add a row.
                        With TreeView5.SelectedNode.Tag
                            If .TypeCode >= 1 AndAlso .TypeCode <= 4 Then
                                MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                ' Summary rows never get cells 3, 8 or 9. Only the caption, the
                                ' colours and, at depth 3, cells 6 and 7 are written.
                                Dim row = PandLVerticalTBLDataGridView.CurrentRow

                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    ' Depth 1 keeps the fixed caption and teal styling in summary
                                    ' mode too, with no amount shown.
                                    row.Cells(2).Value = "INDIRECT EXPENSES"
                                    row.DefaultCellStyle.BackColor = Color.Teal
                                    row.DefaultCellStyle.ForeColor = Color.White
                                End If

                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    ' In summary mode the depth-2 total stays in brackets in the
                                    ' caption, unlike depth 3.
                                    row.Cells(2).Value = "     " + e.Node.Text + "  " + "[" + formattedStr + "]"
                                    row.DefaultCellStyle.ForeColor = Color.Red
                                End If


                                ' In summary mode the depth-3 row carries the group total in the
                                ' amount cells rather than in brackets. A total formatted as
                                ' "-1500.00" gives cell 6 "0" and cell 7 "1500.00". The sign is
                                ' read from the formatted text, so a total that has no leading
                                ' minus goes to cell 6.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    Dim originalstring1 As String = formattedStr
                                    Dim originalstring2 As String = formattedStr
                                    Dim sign1 As String = Microsoft.VisualBasic.Left(originalstring1, 1)

                                    If sign1 = "-" Then
                                        Dim roundstring As String = originalstring2
                                        Dim strTextremovesign As String = Replace(roundstring, "-", "")
                                        originalstring2 = strTextremovesign
                                    End If

                                    ' This repeats the test of the enclosing block, so it holds
                                    ' for every path reaching here and the caption is always set.
                                    If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then
                                        ' The ten-space indent matches the detailed depth-3
                                        ' heading, so both modes show groups at the same indent.
                                        row.Cells(2).Value = "          " + e.Node.Text
                                        If sign1 = "-" Then
                                            row.Cells(6).Value = "0"
                                            row.Cells(7).Value = originalstring2
                                        Else
                                            row.Cells(6).Value = originalstring2
                                            row.Cells(7).Value = "0"
                                        End If
                                        row.DefaultCellStyle.ForeColor = Color.Blue
                                    End If

                                End If


                                ' At depth 4, summary mode keeps the bracketed total in the
                                ' caption and leaves the amount cells empty.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    row.Cells(2).Value = "               " + e.Node.Text + "  " + "[" + formattedStr + "]"
                                    row.DefaultCellStyle.ForeColor = Color.Indigo
                                End If

                            End If
                        End With

                    Else
                        ' Without include-zero, a zero total adds no summary row.
                        If Not totalsum = 0 Then
                            ' The depth-3 sign logic below uses the text formatted here, so
                            ' changing the format setting can change which amount cell receives
                            ' the total.
                            Dim templatestr As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                            Dim formattedStr As String = String.Format(templatestr, totalsum).Replace(",", "")

                            With TreeView5.SelectedNode.Tag
                                ' Zero check aside, this block mirrors the include-zero summary
                                ' block above, and the two have to change together.
                                If .TypeCode >= 1 AndAlso .TypeCode <= 4 Then
                                    MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                                    Dim row = PandLVerticalTBLDataGridView.CurrentRow

                                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        row.Cells(2).Value = "INDIRECT EXPENSES"
                                        row.DefaultCellStyle.BackColor = Color.Teal
                                        row.DefaultCellStyle.ForeColor = Color.White
                                    End If

                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                        row.Cells(2).Value = "     " + e.Node.Text + "  " + "[" + formattedStr + "]"
                                        row.DefaultCellStyle.ForeColor = Color.Red
                                    End If

                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                        Dim originalstring1 As String = formattedStr
                                        Dim originalstring2 As String = formattedStr
                                        Dim sign1 As String = Microsoft.VisualBasic.Left(originalstring1, 1)

                                        If sign1 = "-" Then
                                            Dim roundstring As String = originalstring2
                                            Dim strTextremovesign As String = Replace(roundstring, "-", "")
                                            originalstring2 = strTextremovesign
                                        End If

                                        If TextBox1.Text = "EXPENSES" And TextBox2.Text <> "Direct Cost / Cost of Sales" Then
                                            ' The caption has no bracketed figure, so at depth 3
                                            ' the total can be read only from cells 6 and 7.
                                            row.Cells(2).Value = "          " + e.Node.Text
                                            If sign1 = "-" Then
                                                row.Cells(6).Value = "0"
                                                row.Cells(7).Value = originalstring2
                                            Else
                                                row.Cells(6).Value = originalstring2
                                                row.Cells(7).Value = "0"
                                            End If
                                            row.DefaultCellStyle.ForeColor = Color.Blue
                                        End If
                                    End If

                                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                        ' Depth-4 and deeper summary rows keep the figure in the
                                        ' caption, so their amount cells stay empty just as on the
                                        ' detailed headings.
                                        row.Cells(2).Value = "               " + e.Node.Text + "  " + "[" + formattedStr + "]"
                                        row.DefaultCellStyle.ForeColor = Color.Indigo
                                    End If

                                End If
                            End With

                        End If
                    End If

                End If

            End If
        End If
    End Sub

End Class

End Namespace
