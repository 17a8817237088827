' Builds a balance sheet in the AccTBtbl grid when Bsheet is clicked, after first running the
' profit and loss handler. It takes each ledger head in turn and filters the ledger entries to the
' chosen date range, ledger and branch. It then sums two entry columns to get the ledger's
' balance, which it writes back into the ledger head row. Liabilities and Capital heads are listed
' first, followed by a Net Profit line and a highlighted Total Liabilities row. Assets heads
' follow, with a Closing Stock line and a highlighted Total Assets row.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class TrialBalanceFrm
    Inherits System.Windows.Forms.Form

    Private Sub Bsheet_Click(sender As Object, e As EventArgs) Handles Bsheet.Click

        ' The profit and loss handler runs first, so NetProfitTxt and ClosingStk presumably hold
        ' values it produced before they are read below.
        PLBtn_Click(sender, e)
        Cursor = Cursors.WaitCursor
        ' This handler covers only the row clearing below; it is switched off again just after
        ' L0.
        On Error GoTo L0
        ' Row 0 is removed Count-1 times, so the last grid row is left in place. If a removal
        ' throws, control jumps to L0.
        For index As Integer = 0 To AccTBtblDataGridView.Rows.Count - 2
            AccTBtblDataGridView.Rows.RemoveAt(0)

        Next
L0:
        On Error GoTo 0
        AccTBtblDataGridView.Columns(6).Visible = True
        Dim n As Integer
        ' The loop from 1 to n-1 runs once per ledger head row, starting at the first and
        ' advancing with MoveNext at the end of each pass.
        n = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()

        Dim cdc As String
        Dim cd As String

        Dim dd As String

        Dim dc As String
        For i As Integer = 1 To Val(n) - 1
            ' Single quotes in the ledger name and branch are doubled so they stay inside the
            ' quoted filter values. The dates are compared as the text in the date boxes.
            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName ='" & Replace(LedgerHeadTblDataGridView.CurrentRow.Cells.Item(0).Value & "", "'", "''") & "'and LedBranch ='" & Replace(BranchCombo.Text, "'", "''") & "'"


            ' Column 12 of each filtered entry is summed into cd, and column 13 into cdc.
            cd = Val(0)
            For ii As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                cd = cd + LedgerMainTBLDataGridView.Rows(ii).Cells(12).Value
            Next

            cdc = Val(0)
            For ii As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                cdc = cdc + LedgerMainTBLDataGridView.Rows(ii).Cells(13).Value
            Next


            ' The balance is column 12 minus column 13, and it is stored in the ledger head row.
            ' For example, 500 and 800 give -300.
            LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = Val(cd) - Val(cdc)
            dd = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            Dim ad As String
            ad = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            ' A leading "-" marks a negative balance. The sign is stripped from ad so only the
            ' amount is shown: -300 becomes "300".
            dc = Strings.Left(dd, 1)
            If dc = "-" Then
                Dim txt As String = ad
                Dim find As String = "-"
                Dim repl As String = ""
                Dim txtNew As String

                txtNew = Replace(txt, find, repl)
                ad = txtNew

            End If
            ' A row is added only when the balance text is not "0". A negative balance goes into
            ' column 5 with column 4 set to "0"; otherwise the amount goes into column 4.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Liabilities" Or LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Capital" Then
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                    If dc = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = ad
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = ad
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If

                End If
            End If
            LedgerHeadTblBindingSource.MoveNext()

        Next

        ' Net Profit is placed in column 5, so it is counted in the column 5 total below.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Net Profit"
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = NetProfitTxt.Text


        Dim pp As String
        Dim tot As String

        ' Both totals add up every row in the grid, including the Net Profit line.
        pp = Val(0)
        For i As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            pp = pp + AccTBtblDataGridView.Rows(i).Cells(4).Value
        Next
        tot = pp

        pp = Val(0)
        For i As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            pp = pp + AccTBtblDataGridView.Rows(i).Cells(5).Value
        Next
        Dim tot2 As String
        tot2 = pp

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Total Liabilities"
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(tot)
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(tot2)
        ' Column 6 of the total row holds column 5 minus column 4.
        AccTBtblDataGridView.CurrentRow.Cells(6).Value = Val(tot2) - Val(tot)
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""


        LedgerHeadTblBindingSource.MoveFirst()
        Dim mm As Integer
        mm = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()
        For i As Integer = 1 To Val(mm) - 1
            ' The filter is rebuilt for each head, exactly as in the first pass.
            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName ='" & Replace(LedgerHeadTblDataGridView.CurrentRow.Cells.Item(0).Value & "", "'", "''") & "'and LedBranch ='" & Replace(BranchCombo.Text, "'", "''") & "'"


            cdc = Val(0)
            For ii As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                cdc = cdc + LedgerMainTBLDataGridView.Rows(ii).Cells(12).Value
            Next

            cd = Val(0)
            For ii As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                cd = cd + LedgerMainTBLDataGridView.Rows(ii).Cells(13).Value
            Next


            ' The variable roles are swapped here, but the result is still column 12 minus column
            ' 13, so the sign is handled exactly as in the first pass.
            LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = Val(cdc) - Val(cd)
            dd = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            Dim ad As String
            ad = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            dc = Strings.Left(dd, 1)
            If dc = "-" Then
                Dim txt As String = ad
                Dim find As String = "-"
                Dim repl As String = ""
                Dim txtNew As String

                txtNew = Replace(txt, find, repl)
                ad = txtNew

            End If
            ' Only Assets heads are listed in this pass. They use the same zero check and the same
            ' column placement as liabilities.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Assets" Then
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

                    If dc = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = ad
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = ad
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
            End If
            LedgerHeadTblBindingSource.MoveNext()

        Next

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Closing Stock"
        ' Closing stock is placed in column 4, so it is counted in tot1.
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = ClosingStk.Text
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"

        Dim tot1 As String
        Dim tot22 As String

        ' These sums run over the whole grid again, so they also include the liability rows and
        ' the Total Liabilities row.
        tot1 = Val(0)
        For i As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            tot1 = tot1 + AccTBtblDataGridView.Rows(i).Cells(4).Value
        Next


        tot22 = Val(0)
        For i As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            tot22 = tot22 + AccTBtblDataGridView.Rows(i).Cells(5).Value
        Next

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Total Assets"
        ' The liability section is subtracted twice: once for its rows and once for the Total
        ' Liabilities row that repeats their sum. For example, liability rows of 1000 in column 4
        ' plus assets of 700 give tot1 = 2700, and 2700 - 1000 - 1000 = 700.
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(tot1) - Val(tot) - Val(tot)
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(tot22) - Val(tot2) - Val(tot2)
        AccTBtblDataGridView.CurrentRow.Cells(6).Value = AccTBtblDataGridView.CurrentRow.Cells(4).Value - AccTBtblDataGridView.CurrentRow.Cells(5).Value
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White


        ' The ledger head list is returned to its first row, and the normal cursor is restored.
        LedgerHeadTblBindingSource.MoveFirst()
        Cursor = Cursors.Default
    End Sub

End Class
