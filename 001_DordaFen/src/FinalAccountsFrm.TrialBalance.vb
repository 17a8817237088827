' Builds a grouped balance table in the AccTBtbl grid from the ledger rows bound to the
' LedgerHeadTbl grid. The target grid is cleared, then the ledger binding source is walked once
' for each of eight groups: Opening, Assets, Liabilities, Capital, Direct Expenses, Indirect
' Expenses, Direct Income and Indirect Income. Each walk appends a teal header row and then one
' row per ledger whose group matches and whose balance is not "0". The sign of the balance text
' picks between columns 4 and 5. Both columns are then summed into a closing TOTAL row, and only
' after that is the ViewReport control enabled.
Partial Public Class FinalAccountsFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows are appended through AccTBtblBindingSource.AddNew and then filled through
    ''' AccTBtblDataGridView.CurrentRow. This relies on AddNew making the new item current so that
    ''' the grid's current row is the one just added; any change that moves the position between
    ''' AddNew and the cell writes would put the values into a different row.
    ''' </summary>
    Private Sub TBBtn_Click(sender As Object, e As EventArgs) Handles TBBtn.Click
        ' Any runtime error in the clearing loop jumps straight to over, so the build still goes
        ' ahead with whatever rows remain. If the loop finishes without error the handler stays
        ' enabled, so a later runtime error in this method also transfers to over and restarts the
        ' build from the OPENING header.
        On Error GoTo over
        Dim J As Integer
        ' The upper bound is read once, before the loop starts, and each pass removes index 0.
        ' With 5 rows, J runs from 0 to 3, giving 4 removals and leaving exactly one row. With 0
        ' or 1 rows the loop body never runs.
        For J = 0 To AccTBtblDataGridView.Rows.Count - 2
            AccTBtblDataGridView.Rows.RemoveAt(0)
        Next

' Error target for the clearing loop, and the point where the table build begins.
over:

        ' Column 6 of the output grid is hidden before any row is added. The fill below writes
        ' only cells 2 to 5, so nothing here puts a value into column 6.
        AccTBtblDataGridView.Columns(6).Visible = False
        ' First appended row, a section header. It carries only a label in cell 2 and the
        ' teal/white row style used by every header and by the TOTAL row.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "OPENING"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        '''''' LEDGER AMOUNT CONDITIONING ................................................................
        Dim X, X1, K1, K2 As Integer
        ' The pass count is the ledger grid's row count plus one. MoveFirst starts the walk and
        ' each pass ends with MoveNext. A binding source position cannot move past its last item,
        ' so any pass beyond the item count reads the final position again.
        X = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()
        For K1 = 1 To Val(X)
            Dim Str, Str20, Str10 As String

            ' Cell 3 of the ledger row holds the group name, and it must equal the literal exactly
            ' for the row to be picked up by this section. Each later section uses the same test
            ' with its own literal.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Opening" Then
                ' The balance text from cell 2 is read twice. Str10 is kept only to inspect its
                ' first character, while Str20 becomes the amount that is written out.
                Str10 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str20 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str = Microsoft.VisualBasic.Left(Str10, 1)

                ' A leading minus marks the balance as negative. Replace with start position 1 and
                ' no count removes every "-" in the text, so "-1500" becomes "1500". The sign is
                ' then carried only by which column the amount lands in.
                If Str = "-" Then
                    Dim s1 As String = Str20
                    Dim s2 As String = Replace(s1, "-", "", 1)
                    Str20 = s2
                End If

                ' The zero test uses the raw cell 2 value, not the stripped copy. A balance held
                ' as "0" is left out, while other forms such as "-0" still produce a row.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()

                    ' Cell 0 of the ledger row fills the label column (cell 2) of the new output
                    ' row.
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    ' The Dr and Cr branches write the same cells in the same way, so cell 6 only
                    ' decides whether cells 3 to 5 are filled. A ledger row whose cell 6 is
                    ' neither "Dr" nor "Cr" still gets a new output row, but with only its label
                    ' set.
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        ' The column is chosen by sign alone. For "-1500", column 4 gets "0" and
                        ' column 5 gets "1500". For "1500", column 4 gets "1500" and column 5 gets
                        ' "0". Amounts are written as text.
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str20
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str20
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If

                    End If
                    ' This is the same placement as the Dr branch above: a negative balance goes
                    ' to column 5 and anything else goes to column 4, whatever cell 6 says.
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str20
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str20
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If

                    End If

                End If
            End If
            ' This advances to the next ledger row for every pass, whether or not the current row
            ' matched the group.
            LedgerHeadTblBindingSource.MoveNext()

        Next

        ' An empty-label row separates the finished section from the next header. Every section
        ' after this one is closed the same way.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "ASSETS"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        ' Each section rewinds the ledger source with MoveFirst and rescans all of it. Every
        ' section therefore depends on the whole ledger list, and the list is read eight times in
        ' total.
        X1 = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()
        For K2 = 1 To Val(X1)

            Dim Str, Str12, Str11 As String

            ' Assets section. The sign stripping, the zero test and the column choice are the same
            ' as in the Opening section; only the group literal differs.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Assets" Then
                Str11 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str12 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str = Microsoft.VisualBasic.Left(Str11, 1)

                If Str = "-" Then
                    Dim s1 As String = Str12
                    Dim s2 As String = Replace(s1, "-", "", 1)
                    Str12 = s2
                End If

                ' This section is appended in the same way as the others, and its row order
                ' follows the ledger source order.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str12
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str12
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If

                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str12
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str12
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
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "LIABILITIES"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        Dim X10, K20 As Integer
        X10 = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()
        For K20 = 1 To Val(X10)
            Dim Str, Str12, Str11 As String

            ' Liabilities section, built with the same scan-and-append rules as the sections above
            ' it.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Liabilities" Then
                Str11 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str12 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str = Microsoft.VisualBasic.Left(Str11, 1)

                If Str = "-" Then
                    Dim s1 As String = Str12
                    Dim s2 As String = Replace(s1, "-", "", 1)
                    Str12 = s2
                End If

                ' A ledger balance that reads exactly "0" is skipped here as well.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str12
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str12
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str12
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str12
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
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "CAPITAL"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        Dim X31, K31 As Integer
        X31 = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()
        For K31 = 1 To Val(X31)
            Dim Str, Str23, Str22 As String

            ' Capital section. The match against cell 3 is an exact string comparison with
            ' "Capital".
            If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Capital" Then
                Str22 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str23 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str = Microsoft.VisualBasic.Left(Str22, 1)

                If Str = "-" Then
                    Dim s1 As String = Str23
                    Dim s2 As String = Replace(s1, "-", "", 1)
                    Str23 = s2
                End If


                ' In each section, the sign test and the stripped copy are computed for every
                ' matching row, but only rows whose balance is not "0" reach AddNew.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then

                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str23
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str23
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str23
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str23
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
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "DIRECT EXPENSES"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        Dim X41, K41 As Integer
        X41 = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()

        For K41 = 1 To Val(X41)
            Dim Str, Str42, Str41 As String

            ' Direct Expenses section. The literal includes the space and this capitalisation, and
            ' the match is exact against it.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Expenses" Then
                Str41 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str42 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str = Microsoft.VisualBasic.Left(Str41, 1)

                If Str = "-" Then
                    Dim s1 As String = Str42
                    Dim s2 As String = Replace(s1, "-", "", 1)
                    Str42 = s2
                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then

                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str42
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str42
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str42
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str42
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
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "INDIRECT EXPENSES"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        Dim X51, K51 As Integer
        X51 = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()

        For K51 = 1 To Val(X51)
            Dim Str, Str52, Str51 As String

            ' Indirect Expenses section, appended after Direct Expenses in the fixed order of the
            ' sections.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Expenses" Then
                Str51 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str52 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str = Microsoft.VisualBasic.Left(Str51, 1)

                If Str = "-" Then
                    Dim s1 As String = Str52
                    Dim s2 As String = Replace(s1, "-", "", 1)
                    Str52 = s2
                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then

                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str52
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str52
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str52
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str52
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
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "DIRECT INCOME"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        Dim X61, K61 As Integer
        X61 = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()

        For K61 = 1 To Val(X61)
            Dim Str, Str62, Str61 As String

            ' Direct Income section, built with the same scan-and-append rules as the sections
            ' above it.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Income" Then
                Str61 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str62 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str = Microsoft.VisualBasic.Left(Str61, 1)

                If Str = "-" Then
                    Dim s1 As String = Str62
                    Dim s2 As String = Replace(s1, "-", "", 1)
                    Str62 = s2
                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then

                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str62
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str62
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str62
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str62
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
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "INDIRECT INCOME"
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        Dim X71, K71 As Integer
        X71 = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()

        For K71 = 1 To Val(X71)
            Dim Str, Str72, Str71 As String

            ' Indirect Income section. It is the last group scanned before the totals are
            ' computed.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Income" Then
                Str71 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str72 = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                Str = Microsoft.VisualBasic.Left(Str71, 1)

                If Str = "-" Then
                    Dim s1 As String = Str72
                    Dim s2 As String = Replace(s1, "-", "", 1)
                    Str72 = s2
                End If

                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then

                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Dr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str72
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str72
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                    If LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Cr" Then
                        AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                        If Str = "-" Then
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Str72
                        Else
                            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Str72
                            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                        End If
                    End If
                End If

            End If
            LedgerHeadTblBindingSource.MoveNext()

        Next

        ' Closing separator row, added before the sums are taken so that it is counted by the two
        ' loops below.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""


        ' dcr is a String variable that starts from the number 0 converted to text. Each pass
        ' combines it with column 4 of a grid row through late binding, so the result depends on
        ' the run-time types of the cell values.
        Dim dcr, dcr1 As String
        dcr = 0
        ' The sum walks every grid row, including header, separator and label-only rows, not just
        ' the ledger rows, so those rows' column 4 values are part of the sum.
        For Y1 = 0 To AccTBtblDataGridView.RowCount - 1
            dcr = dcr + AccTBtblDataGridView.Rows(Y1).Cells(4).Value
        Next
        dcr1 = dcr

        Dim crr, crr1 As String
        crr = 0
        ' Column 5 is summed in the same way over the same set of rows, so its total covers
        ' exactly the rows that column 4's total covers.
        For Y2 = 0 To AccTBtblDataGridView.RowCount - 1

            crr = crr + AccTBtblDataGridView.Rows(Y2).Cells(5).Value

        Next
        crr1 = crr


        ' A separator row and then the TOTAL row are appended after both sums are finished.
        ' Neither of these rows is counted in the totals.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "TOTAL"
        ' Val reads the leading numeric part of the accumulated text. For example, Val("2500")
        ' gives 2500, and text with no leading number gives 0.
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(dcr)
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(crr)
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White


        ' Returns the ledger binding source to its first item after the eight scans have left it
        ' at the end.
        LedgerHeadTblBindingSource.MoveFirst()

        ' The ViewReport control is enabled only once the full table and its TOTAL row exist. An
        ' error that escapes the handler ends the method before this line, so ViewReport stays in
        ' whatever state it had.
        ViewReport.Enabled = True
        ' Puts the form's cursor back to the default cursor.
        Me.Cursor = Cursors.Default
    End Sub

End Class
