' Builds balance-sheet report rows for the liabilities side when a node in TreeView8 is selected,
' appending them to BalanceSheetVerticalTBLDataGridView through its binding source. The selected
' node's ancestor path fills TextBox1 to TextBox4, and the depth found there drives every later
' step. That depth sets the filter on LedgerHeadTblBindingSource, chooses the indentation and
' colour of the header row, and chooses which ledger rows are copied. SUM totals column 2 of the
' ledger grid's rows and is shown on the header row. Nothing is cleared here, so each selection
' only adds rows: selecting nodes top-down builds the report, and selecting the same node twice
' adds its rows twice.
Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs only when BSRadio is checked, then takes one of two paths on SummaryChk: unchecked adds
    ''' a header row plus one row per matching ledger, and checked adds only the header row, with
    ''' third-level amounts split into columns 6 and 7.
    ''' </summary>
    Private Sub TreeView8_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView8.AfterSelect
        ' When BSRadio is unchecked the handler does nothing, so no filter or grid row changes.
        If BSRadio.Checked = True Then
            If SummaryChk.Checked = False Then 'detail for report

                ' The boxes are cleared first so that a shallower selection does not keep the
                ' deeper level text left from the previous node, which would pick the wrong depth
                ' below.
                TextBox1.Text = ""
                TextBox2.Text = ""

                TextBox3.Text = ""
                TextBox4.Text = ""

                ' Walks from the selected node up through its parents, inserting each text at the
                ' front, so index 0 is the root; for a node C under B under root A the list
                ' becomes A, B, C.
                Dim treeNode As TreeNode = e.Node
                Dim treenodepath As New List(Of String)
                While treeNode IsNot Nothing
                    treenodepath.Insert(0, treeNode.Text)
                    treeNode = treeNode.Parent
                End While
                If treenodepath.Count > 0 Then
                    TextBox1.Text = treenodepath(0)
                End If

                If treenodepath.Count > 1 Then
                    TextBox2.Text = treenodepath(1)
                End If

                If treenodepath.Count > 2 Then
                    TextBox3.Text = treenodepath(2)
                End If
                ' Only four levels are kept: for a node five deep the boxes hold its four
                ' ancestors, so it is handled like its fourth-level ancestor even though
                ' e.Node.Text below is the selected node's own text.
                If treenodepath.Count > 3 Then
                    TextBox4.Text = treenodepath(3)
                End If

                ' The filled boxes give the depth; each of these four tests matches exactly one
                ' depth, so at most one filter is applied, and if TextBox1 is empty none is and
                ' the previous filter stays.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    ' Single quotes are doubled so a name containing an apostrophe stays a valid
                    ' quoted literal in the filter, for example Owner's becomes 'Owner''s'.
                    LedgerHeadTblBindingSource.Filter = ("LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'")
                End If

                ' Second level: the filter also matches LED_MAINGROUP against the second path
                ' element.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = ("LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and " &
                                                         "LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'")
                End If
                ' Third and fourth levels also reset the report grid's default cell style to white
                ' background and black text.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = ("LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and " &
                                                           "LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'" & "and " &
                                                           "LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'")
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                ' Fourth level: all four columns must match the four path elements.
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    LedgerHeadTblBindingSource.Filter = ("LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and " &
                                                           "LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'" & "and " &
                                                           "LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'" & "and " &
                                                           "LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'")
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If


                ' The filter is applied before the rows of LedgerHeadTblDataGridView are summed
                ' and copied below, and SUM is the total of column 2 over those rows.
                Dim SUM As Double = 0

                For Each dr As DataGridViewRow In LedgerHeadTblDataGridView.Rows 'Sum of Ledger Head

                    ' Rows whose amount is Nothing or DBNull are skipped; Val reads only the
                    ' leading numeric part of the value, so text that does not start with a number
                    ' adds 0.
                    If Not dr.Cells(2).Value Is Nothing AndAlso Not IsDBNull(dr.Cells(2).Value) Then
                        SUM = SUM + Val(dr.Cells(2).Value)

                    End If

                Next


                Dim ConvertAmount As String
                Dim ConvertedAmount As String

                ' All header and ledger rows in this branch are added only when the root of the
                ' path is the text LIABILITIES; any other root changes only the filter.
                If TextBox1.Text = "LIABILITIES" Then
                    ' With inclzerovaluechk checked the header row is added even when SUM is 0.
                    If inclzerovaluechk.Checked = True Then

                        ' The format string comes from ComDesimalPlsTextBox on MdiMainFrm; with N2
                        ' and SUM 1234.5 the text is 1,234.50, and removing commas gives 1234.50
                        ' for the brackets.
                        ConvertAmount = String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", SUM)
                        ConvertedAmount = ConvertAmount.Replace(",", "")

                        ' Tag is read late-bound, so the selected node's Tag must be an object
                        ' exposing TypeCode; a header row is added only when that value is from 1
                        ' to 4, while the ledger rows further down do not depend on it.
                        Dim CurrentObj = TreeView8.SelectedNode.Tag

                        If CurrentObj.TypeCode >= 1 AndAlso
                                CurrentObj.TypeCode <= 4 Then
                            ' A new row is added through the binding source, and the code then
                            ' treats CurrentRow as that new row, so every cell write below goes to
                            ' it.
                            MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())

                            Dim dr = BalanceSheetVerticalTBLDataGridView.CurrentRow

                            ' Level one header: unindented node text with the amount in brackets,
                            ' drawn white on teal.
                            If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                dr.Cells(2).Value = e.Node.Text & "  [" & ConvertedAmount & "]"
                                dr.DefaultCellStyle.BackColor = Color.Teal
                                dr.DefaultCellStyle.ForeColor = Color.White
                            End If
                            ' Level two header: indented five spaces, red text.
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                dr.Cells(2).Value = "     " & e.Node.Text & "  [" & ConvertedAmount & "]"
                                dr.DefaultCellStyle.ForeColor = Color.Red

                            End If
                            ' Level three header: indented ten spaces, blue text.
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                dr.Cells(2).Value = "          " & e.Node.Text & "  [" & ConvertedAmount & "]"
                                dr.DefaultCellStyle.ForeColor = Color.Blue
                            End If
                            ' Level four header: indented fifteen spaces, indigo text.
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                dr.Cells(2).Value = "               " & e.Node.Text & "  [" & ConvertedAmount & "]"
                                dr.DefaultCellStyle.ForeColor = Color.Indigo
                            End If
                        End If


                    Else
                        ' With zero values excluded, no header row is added when SUM is exactly 0.
                        If Not SUM = 0 Then
                            ConvertAmount = String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", SUM)
                            ConvertedAmount = ConvertAmount.Replace(",", "")

                            Dim CurrentObj = TreeView8.SelectedNode.Tag
                            If CurrentObj.TypeCode >= 1 AndAlso
                                    CurrentObj.TypeCode <= 4 Then
                                MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
                                Dim dr = BalanceSheetVerticalTBLDataGridView.CurrentRow
                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    ' At level one this path writes the fixed label LIABILITIES
                                    ' with no bracketed amount, unlike the zero-included path,
                                    ' which shows the node text and total.
                                    dr.Cells(2).Value = "LIABILITIES"
                                    dr.DefaultCellStyle.BackColor = Color.Teal
                                    dr.DefaultCellStyle.ForeColor = Color.White
                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    dr.Cells(2).Value = "     " & e.Node.Text & "  [" & ConvertedAmount & "]"
                                    dr.DefaultCellStyle.ForeColor = Color.Red

                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    dr.Cells(2).Value = "          " & e.Node.Text & "  [" & ConvertedAmount & "]"
                                    dr.DefaultCellStyle.ForeColor = Color.Blue
                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    dr.Cells(2).Value = "               " & e.Node.Text & "  [" & ConvertedAmount & "]"
                                    dr.DefaultCellStyle.ForeColor = Color.Indigo
                                End If
                            End If

                        End If

                    End If


                    ' Level one: copies each ledger row whose column 7 is filled and columns 8 to
                    ' 10 are empty, so only ledgers filed directly at this level appear under the
                    ' header.
                    If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                        For Each dr As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(dr.Cells(7).Value) <> "" And Convert.ToString(dr.Cells(8).Value) = "" And Convert.ToString(dr.Cells(9).Value) = "" And Convert.ToString(dr.Cells(10).Value) = "" Then
                                Dim data As String
                                ' The sign is read from the first character of the amount text; po
                                ' drops every minus sign, so -500 gives po 500 and 300 keeps po
                                ' 300.
                                data = dr.Cells(2).Value
                                Dim po As String = dr.Cells(2).Value
                                Dim left As String = Microsoft.VisualBasic.Left(data, 1)
                                If left = "-" Then
                                    Dim sourcestr As String = po
                                    Dim strnew As String
                                    strnew = Replace(sourcestr, "-", "")
                                    po = strnew
                                End If

                                ' With zero values included every matching ledger row is copied;
                                ' otherwise rows whose amount is 0 are skipped.
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())

                                    ' Ledger rows are indented twenty-one spaces so they sit under
                                    ' every header level.
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + dr.Cells(0).Value
                                    ' Column 8 keeps the bare ledger name from column 0 and column
                                    ' 9 keeps the root text, next to the indented display text in
                                    ' column 2.
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = dr.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "LIABILITIES" Then
                                        ' Column 3 takes the ledger's column 1; column 6 is set to
                                        ' 0 and column 7 gets the amount with its sign flipped, so
                                        ' -500 is stored as 500 and 300 as -300.
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = dr.Cells(1).Value
                                        If left = "-" Then

                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = po
                                        Else
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" + po
                                        End If
                                    End If

                                Else


                                    ' When zero values are excluded a ledger whose column 2 equals
                                    ' 0 adds no row; the cells written for the other ledger rows
                                    ' are the same as in the branch above.
                                    If dr.Cells(2).Value <> "0" Then

                                        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())

                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + dr.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = dr.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                        If TextBox1.Text = "LIABILITIES" Then
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = dr.Cells(1).Value
                                            If left = "-" Then

                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = po
                                            Else
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" + po
                                            End If
                                        End If


                                    End If
                                End If
                            End If

                        Next
                    End If

                    ' Level two: ledger rows with columns 7 and 8 filled and 9 and 10 empty.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                        For Each dr As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(dr.Cells(7).Value) <> "" And Convert.ToString(dr.Cells(8).Value) <> "" And Convert.ToString(dr.Cells(9).Value) = "" And Convert.ToString(dr.Cells(10).Value) = "" Then
                                Dim data As String
                                data = dr.Cells(2).Value
                                Dim po As String = dr.Cells(2).Value
                                ' Same sign handling as at level one: left holds the first
                                ' character and po the amount without minus signs.
                                Dim left As String = Microsoft.VisualBasic.Left(data, 1)
                                If left = "-" Then
                                    Dim sourcestr As String = po
                                    Dim strnew As String
                                    strnew = Replace(sourcestr, "-", "")
                                    po = strnew
                                End If
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())

                                    ' Cells written are identical at every level; only the row
                                    ' selection test above differs.
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + dr.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = dr.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "LIABILITIES" Then
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = dr.Cells(1).Value
                                        If left = "-" Then

                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            ' A negative ledger amount is stored positive in
                                            ' column 7, and a positive one is stored negated.
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = po
                                        Else
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" + po
                                        End If
                                    End If


                                Else


                                    ' Zero amounts are skipped here when inclzerovaluechk is
                                    ' unchecked.
                                    If dr.Cells(2).Value <> "0" Then

                                        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())

                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + dr.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = dr.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                        If TextBox1.Text = "LIABILITIES" Then
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = dr.Cells(1).Value
                                            If left = "-" Then

                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = po
                                            Else
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" + po
                                            End If
                                        End If


                                    End If
                                End If
                            End If
                        Next
                    End If

                    ' Level three: ledger rows with columns 7 to 9 filled and column 10 empty.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                        For Each dr As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(dr.Cells(7).Value) <> "" And Convert.ToString(dr.Cells(8).Value) <> "" And Convert.ToString(dr.Cells(9).Value) <> "" And Convert.ToString(dr.Cells(10).Value) = "" Then
                                Dim data As String
                                data = dr.Cells(2).Value
                                Dim po As String = dr.Cells(2).Value
                                Dim left As String = Microsoft.VisualBasic.Left(data, 1)
                                If left = "-" Then
                                    Dim sourcestr As String = po
                                    Dim strnew As String
                                    strnew = Replace(sourcestr, "-", "")
                                    po = strnew
                                End If
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())

                                    ' Same twenty-one space indentation and column 8 and 9 values
                                    ' as the other levels.
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + dr.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = dr.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "LIABILITIES" Then
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = dr.Cells(1).Value
                                        If left = "-" Then

                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            ' Column 7 again gets the amount with its sign
                                            ' reversed and column 6 is 0.
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = po
                                        Else
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" + po
                                        End If
                                    End If
                                Else


                                    ' Ledger amounts equal to 0 add no row when zero values are
                                    ' excluded.
                                    If dr.Cells(2).Value <> "0" Then

                                        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())

                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + dr.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = dr.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                        If TextBox1.Text = "LIABILITIES" Then
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = dr.Cells(1).Value
                                            If left = "-" Then

                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = po
                                            Else
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" + po
                                            End If
                                        End If
                                    End If
                                End If
                            End If

                        Next

                    End If

                    ' Level four: only ledger rows with all of columns 7 to 10 filled.
                    If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                        For Each dr As DataGridViewRow In LedgerHeadTblDataGridView.Rows
                            If Convert.ToString(dr.Cells(7).Value) <> "" And Convert.ToString(dr.Cells(8).Value) <> "" And Convert.ToString(dr.Cells(9).Value) <> "" And Convert.ToString(dr.Cells(10).Value) <> "" Then

                                Dim data As String
                                data = dr.Cells(2).Value
                                Dim po As String = dr.Cells(2).Value
                                Dim left As String = Microsoft.VisualBasic.Left(data, 1)
                                If left = "-" Then
                                    Dim sourcestr As String = po
                                    Dim strnew As String
                                    strnew = Replace(sourcestr, "-", "")
                                    po = strnew
                                End If
                                If inclzerovaluechk.Checked = True Then
                                    MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())

                                    ' Same cells as the shallower levels: indented name, bare name
                                    ' in column 8, root text in column 9.
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + dr.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = dr.Cells(0).Value
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                    If TextBox1.Text = "LIABILITIES" Then
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = dr.Cells(1).Value
                                        If left = "-" Then

                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            ' Column 7 gets the sign-reversed amount here as well,
                                            ' with column 6 set to 0.
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = po
                                        Else
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" + po
                                        End If
                                    End If

                                Else

                                    ' Zero-amount ledgers are skipped unless inclzerovaluechk is
                                    ' checked.
                                    If dr.Cells(2).Value <> "0" Then

                                        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())

                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                     " + dr.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(8).Value = dr.Cells(0).Value
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(9).Value = TextBox1.Text

                                        If TextBox1.Text = "LIABILITIES" Then
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(3).Value = dr.Cells(1).Value
                                            If left = "-" Then

                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = po
                                            Else
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = "0"
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = "-" + po
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    End If
                End If


            Else
                ' The summary path fills the path boxes, applies the filter and sums column 2
                ' exactly as the detail path does, but adds no per-ledger rows.
                TextBox1.Text = ""
                TextBox2.Text = ""

                TextBox3.Text = ""
                TextBox4.Text = ""

                ' Same parent walk as above: index 0 of treenodepath is the root, and levels
                ' beyond the fourth are dropped.
                Dim treeNode As TreeNode = e.Node
                Dim treenodepath As New List(Of String)
                While treeNode IsNot Nothing
                    treenodepath.Insert(0, treeNode.Text)
                    treeNode = treeNode.Parent
                End While
                If treenodepath.Count > 0 Then
                    TextBox1.Text = treenodepath(0)
                End If

                If treenodepath.Count > 1 Then
                    TextBox2.Text = treenodepath(1)
                End If

                If treenodepath.Count > 2 Then
                    TextBox3.Text = treenodepath(2)
                End If
                If treenodepath.Count > 3 Then
                    TextBox4.Text = treenodepath(3)
                End If

                ' The same depth tests and quote doubling select the filter on
                ' LedgerHeadTblBindingSource.
                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = ("LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'")
                End If

                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = ("LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and " &
                                                         "LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'")
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    LedgerHeadTblBindingSource.Filter = ("LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and " &
                                                           "LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'" & "and " &
                                                           "LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'")
                    ' Third and fourth levels reset the report grid's default colours here too.
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    LedgerHeadTblBindingSource.Filter = ("LED_TITTLE = '" & TextBox1.Text.Replace("'", "''") & "'" & "and " &
                                                           "LED_MAINGROUP ='" & TextBox2.Text.Replace("'", "''") & "'" & "and " &
                                                           "LED_GROUP ='" & TextBox3.Text.Replace("'", "''") & "'" & "and " &
                                                           "LED_SUBGROUP ='" & TextBox4.Text.Replace("'", "''") & "'")
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black
                End If


                ' SUM here feeds only the header row, since no ledger rows are copied on this
                ' path.
                Dim SUM As Double = 0

                For Each dr As DataGridViewRow In LedgerHeadTblDataGridView.Rows 'Sum of Ledger Head

                    If Not dr.Cells(2).Value Is Nothing AndAlso Not IsDBNull(dr.Cells(2).Value) Then
                        SUM = SUM + Val(dr.Cells(2).Value)

                    End If

                Next


                Dim ConvertAmount As String
                Dim ConvertedAmount As String

                ' As in the detail path, rows are added only when the root text is LIABILITIES.
                If TextBox1.Text = "LIABILITIES" Then
                    If inclzerovaluechk.Checked = True Then

                        ' Same formatting: the configured format string is applied and group
                        ' commas are removed before the text is used.
                        ConvertAmount = String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", SUM)
                        ConvertedAmount = ConvertAmount.Replace(",", "")

                        Dim CurrentObj = TreeView8.SelectedNode.Tag

                        ' A header row is added only when the Tag's TypeCode is from 1 to 4.
                        If CurrentObj.TypeCode >= 1 AndAlso
                                CurrentObj.TypeCode <= 4 Then
                            MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())

                            Dim dr = BalanceSheetVerticalTBLDataGridView.CurrentRow

                            ' Levels one, two and four show the total in brackets in column 2,
                            ' with the same indentation and colours as the detail path.
                            If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                dr.Cells(2).Value = e.Node.Text & "  [" & ConvertedAmount & "]"
                                dr.DefaultCellStyle.BackColor = Color.Teal
                                dr.DefaultCellStyle.ForeColor = Color.White
                            End If
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                dr.Cells(2).Value = "     " & e.Node.Text & "  [" & ConvertedAmount & "]"
                                dr.DefaultCellStyle.ForeColor = Color.Red

                            End If
                            ' At level three the total goes into the amount columns instead of the
                            ' brackets: a negative total puts its absolute value in column 7 and 0
                            ' in column 6, and a positive or zero total puts it in column 6 and 0
                            ' in column 7.
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                Dim left As String
                                Dim data As String = ConvertedAmount
                                Dim po As String = ConvertedAmount
                                ' Example: a total of -250 formatted as -250.00 gives left as
                                ' minus and po 250.00, so column 7 receives 250.00.
                                left = Microsoft.VisualBasic.Left(data, 1)
                                If left = "-" Then
                                    Dim sourcestr As String = po
                                    Dim strnew As String = Replace(sourcestr, "-", "")
                                    po = strnew
                                End If
                                If TextBox1.Text = "LIABILITIES" Then
                                    ' Only the node text, indented ten spaces, is written to
                                    ' column 2, because the amount now sits in column 6 or 7.
                                    dr.Cells(2).Value = "          " & e.Node.Text
                                    If left = "-" Then
                                        dr.Cells(6).Value = "0"
                                        dr.Cells(7).Value = po
                                    Else
                                        dr.Cells(6).Value = po
                                        dr.Cells(7).Value = "0"
                                    End If
                                    dr.DefaultCellStyle.ForeColor = Color.Blue
                                End If
                            End If
                            ' Level four keeps the bracketed amount in column 2 rather than
                            ' splitting it.
                            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                dr.Cells(2).Value = "               " & e.Node.Text & "  [" & ConvertedAmount & "]"
                                dr.DefaultCellStyle.ForeColor = Color.Indigo
                            End If
                        End If


                    Else
                        ' With zero values excluded the header row is skipped when SUM is exactly
                        ' 0.
                        If Not SUM = 0 Then
                            ConvertAmount = String.Format("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}", SUM)
                            ConvertedAmount = ConvertAmount.Replace(",", "")

                            Dim CurrentObj = TreeView8.SelectedNode.Tag
                            If CurrentObj.TypeCode >= 1 AndAlso
                                    CurrentObj.TypeCode <= 4 Then
                                MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
                                Dim dr = BalanceSheetVerticalTBLDataGridView.CurrentRow
                                If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    ' Level one here writes the fixed label LIABILITIES without an
                                    ' amount, matching the zero-excluded detail path.
                                    dr.Cells(2).Value = "LIABILITIES"
                                    dr.DefaultCellStyle.BackColor = Color.Teal
                                    dr.DefaultCellStyle.ForeColor = Color.White
                                End If
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                                    dr.Cells(2).Value = "     " & e.Node.Text & "  [" & ConvertedAmount & "]"
                                    dr.DefaultCellStyle.ForeColor = Color.Red

                                End If
                                ' Level three splits the nonzero total by sign into column 6 or 7,
                                ' as in the zero-included summary path above.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                                    Dim left As String
                                    Dim data As String = ConvertedAmount
                                    Dim po As String = ConvertedAmount
                                    left = Microsoft.VisualBasic.Left(data, 1)
                                    If left = "-" Then
                                        Dim sourcestr As String = po
                                        Dim strnew As String = Replace(sourcestr, "-", "")
                                        po = strnew
                                    End If
                                    If TextBox1.Text = "LIABILITIES" Then
                                        dr.Cells(2).Value = "          " & e.Node.Text
                                        ' A total of 400.00 has no leading minus, so column 6
                                        ' receives 400.00 and column 7 receives 0.
                                        If left = "-" Then
                                            dr.Cells(6).Value = "0"
                                            dr.Cells(7).Value = po
                                        Else
                                            dr.Cells(6).Value = po
                                            dr.Cells(7).Value = "0"
                                        End If
                                        dr.DefaultCellStyle.ForeColor = Color.Blue
                                    End If
                                End If
                                ' Level four writes the node text indented fifteen spaces with the
                                ' bracketed total, drawn in indigo.
                                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                                    dr.Cells(2).Value = "               " & e.Node.Text & "  [" & ConvertedAmount & "]"
                                    dr.DefaultCellStyle.ForeColor = Color.Indigo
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
