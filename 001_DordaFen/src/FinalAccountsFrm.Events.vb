' Handles the final-accounts form's buttons. PLBtn_Click rebuilds the AccTBtbl grid as a profit
' and loss statement from the ledger grid's rows, the opening and closing stock boxes, and running
' totals kept in local strings. ViewReport_Click clears that grid, calls DRBtn_Click, narrows the
' company and report-title sources to the main window's branch and saves the title row. It also
' hides the report viewer, which Button4_Click shows again once a template file is chosen.
' Timer1_Tick checks the main window's package and permission rows and closes the form when access
' is not allowed. The ledger grid is walked by moving LedgerHeadTblBindingSource, so each loop
' resets it with MoveFirst before reading CurrentRow.
Partial Class FinalAccountsFrm

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' An empty template name would give a path ending in \.rdlc, so nothing is loaded until a
        ' name is chosen.
        If TemplateCmb.Text = "" Then
            MsgBox("Please select a template")
        Else
            ' The path is built from the executable's folder, while the load handler lists
            ' template names from the current directory, so a listed name opens only when both
            ' point to the same Templates folder. For example, choosing Standard loads
            ' Templates\Reports\AccountsReport\Standard.rdlc.
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\AccountsReport\" + TemplateCmb.Text + ".rdlc"
            ReportViewer1.RefreshReport()
            ' ViewReport_Click hides the viewer, and this is the only place that shows it again.
            ReportViewer1.Visible = True
        End If
    End Sub

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ' Control.MousePosition is in screen coordinates, and this Show overload takes screen
        ' coordinates, so the menu opens at the pointer.
        ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub

    Private Sub PLBtn_Click(sender As Object, e As EventArgs) Handles PLBtn.Click
        ' Declared outside the Try so that both the Try and the Catch can fill it. It is set only
        ' when the gross result is negative.
        Dim grossLossValue As Object = Nothing
        Try
            ' Runs Rows.Count - 1 times and always removes index 0, so the list shrinks from the
            ' front. One grid row is left uncounted, which is the blank new row when the grid lets
            ' users add rows. On an empty grid the loop does not run.
            For i As Integer = 0 To AccTBtblDataGridView.Rows.Count - 2
                AccTBtblBindingSource.RemoveAt(0)
            Next
            ' Column 6 holds the difference figure written on the Gross Profit and Net Profit
            ' summary rows.
            AccTBtblDataGridView.Columns(6).Visible = True
            ' The bound is RowCount + 1 and the loop runs to bound - 1, so it makes one pass per
            ' ledger grid row.
            Dim directLedgerRowBound As Integer = LedgerHeadTblDataGridView.RowCount + 1
            ' The loop reads CurrentRow, so the binding source must start at the first ledger and
            ' move one step per pass.
            LedgerHeadTblBindingSource.MoveFirst()
            For j As Integer = 1 To Val(directLedgerRowBound) - 1
                Dim amount As String = CStr(LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value)
                ' A leading minus sends the balance to column 5, and the text with every minus
                ' removed becomes the amount. For example, -250 gives 0 in column 4 and 250 in
                ' column 5, while 400 gives 400 in column 4 and 0 in column 5.
                Dim sign As String = Strings.Left(amount, 1)
                If sign = "-" Then
                    amount = Replace(amount, "-", "", 1, -1, CompareMethod.Binary)
                End If
                ' Only Direct Income ledgers whose balance is not 0 get a row. Column 2 takes the
                ' ledger's first cell and column 3 its second.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Income" AndAlso LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    If sign = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = amount
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = amount
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
                ' Direct Expenses rows use the same sign rule as income. The side comes only from
                ' the sign of the balance, not from the group.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Expenses" AndAlso LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    If sign = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = amount
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = amount
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
                ' Moving only here, after both checks, keeps the two group tests on the same
                ' ledger row.
                LedgerHeadTblBindingSource.MoveNext()
            Next
            ' Opening stock always goes on the column 4 side and closing stock on the column 5
            ' side, even when a box holds 0. OpeningStk is filled by OpeningStockBtn_Click.
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Opening Stock"
            AccTBtblDataGridView.CurrentRow.Cells(4).Value = OpeningStk.Text
            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Closing Stock"
            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
            AccTBtblDataGridView.CurrentRow.Cells(5).Value = ClosingStk.Text
            ' These totals cover only the rows added so far: the direct ledgers and both stock
            ' rows. They are reused below when the Net Profit row is worked out.
            Dim debitTotal As String = "0"
            For j As Integer = 0 To AccTBtblDataGridView.RowCount - 1
                debitTotal = CStr(debitTotal + AccTBtblDataGridView.Rows(j).Cells(4).Value)
            Next
            Dim creditTotal As String = "0"
            For j As Integer = 0 To AccTBtblDataGridView.RowCount - 1
                creditTotal = CStr(creditTotal + AccTBtblDataGridView.Rows(j).Cells(5).Value)
            Next
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            ' The summary row shows both totals and their difference in column 6. For example,
            ' credit 12000 and debit 10000 give 2000. Its column 4 and 5 values are counted again
            ' by the later totals, which is why the Net Profit step subtracts each first total
            ' twice.
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Gross Profit"
            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(debitTotal)
            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(creditTotal)
            AccTBtblDataGridView.CurrentRow.Cells(6).Value = Val(creditTotal) - Val(debitTotal)
            AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
            AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
            LedgerHeadTblBindingSource.MoveFirst()
            ' A positive result is carried as Gross Profit on the column 5 side and a negative one
            ' as Gross Loss on the column 4 side. A result of exactly 0 adds neither row.
            Dim grossProfit As String = CStr(Val(creditTotal) - Val(debitTotal))
            If Val(grossProfit) > 0.0 Then
                SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Gross Profit"
                AccTBtblDataGridView.CurrentRow.Cells(4).Value = 0
                AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(grossProfit)
            End If
            If Val(grossProfit) < 0.0 Then
                ' The loss is carried as a positive figure: -1500 becomes 1500 in column 4.
                Dim sign As String = Strings.Left(grossProfit, 1)
                If sign = "-" Then
                    grossLossValue = Replace(grossProfit, "-", "", 1, -1, CompareMethod.Binary)
                End If
                SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Gross Loss"
                AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(grossLossValue)
                AccTBtblDataGridView.CurrentRow.Cells(5).Value = 0
            End If
            ' The indirect pass walks the ledger grid again from the first row, with the same
            ' bound and sign rules as the direct pass.
            Dim indirectLedgerRowBound As Integer = LedgerHeadTblDataGridView.RowCount + 1
            LedgerHeadTblBindingSource.MoveFirst()
            For j As Integer = 1 To Val(indirectLedgerRowBound) - 1
                Dim amount As String = CStr(LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value)
                Dim sign As String = Strings.Left(amount, 1)
                If sign = "-" Then
                    amount = Replace(amount, "-", "", 1, -1, CompareMethod.Binary)
                End If
                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Expenses" AndAlso LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    If sign = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = amount
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = amount
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Income" AndAlso LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    If sign = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = amount
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = amount
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
                LedgerHeadTblBindingSource.MoveNext()
            Next
            ' These totals run over every row now in the grid: the direct ledgers and stock rows,
            ' the summary row that repeats them, the carried gross figure and the indirect
            ' ledgers.
            Dim allDebitTotal As String = "0"
            For j As Integer = 0 To AccTBtblDataGridView.RowCount - 1
                allDebitTotal = CStr(allDebitTotal + AccTBtblDataGridView.Rows(j).Cells(4).Value)
            Next
            Dim allCreditTotal As String = "0"
            For j As Integer = 0 To AccTBtblDataGridView.RowCount - 1
                allCreditTotal = CStr(allCreditTotal + AccTBtblDataGridView.Rows(j).Cells(5).Value)
            Next
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Net Profit"
            ' Subtracting each first total twice leaves the carried gross figure plus the indirect
            ' ledgers. For example, take first totals of 10000 and 12000, a carried profit of
            ' 2000, indirect expenses of 500 and indirect income of 300, with the blank rows
            ' adding nothing. Column 4 is then 20500 - 20000 = 500, column 5 is 26300 - 24000 =
            ' 2300, and the net figure is 1800.
            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(allDebitTotal) - Val(debitTotal) - Val(debitTotal)
            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(allCreditTotal) - Val(creditTotal) - Val(creditTotal)
            AccTBtblDataGridView.CurrentRow.Cells(6).Value = AccTBtblDataGridView.CurrentRow.Cells(5).Value - AccTBtblDataGridView.CurrentRow.Cells(4).Value
            ' NetProfitTxt gets the same column 5 minus column 4 figure that is written to column
            ' 6.
            NetProfitTxt.Text = CStr(AccTBtblDataGridView.CurrentRow.Cells(5).Value - AccTBtblDataGridView.CurrentRow.Cells(4).Value)
            AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
            AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White
            LedgerHeadTblBindingSource.MoveFirst()
            ' These reverse the disabled button and wait cursor that ViewReport_Click sets.
            ViewReport.Enabled = True
            Cursor = Cursors.Default
        Catch ex As Exception
            ' The Catch repeats every step of the Try from a cleared grid and shows no message. An
            ' exception thrown in here is not caught by this method.
            For i As Integer = 0 To AccTBtblDataGridView.Rows.Count - 2
                AccTBtblBindingSource.RemoveAt(0)
            Next
            AccTBtblDataGridView.Columns(6).Visible = True
            Dim directLedgerRowBound As Integer = LedgerHeadTblDataGridView.RowCount + 1
            LedgerHeadTblBindingSource.MoveFirst()
            For j As Integer = 1 To Val(directLedgerRowBound) - 1
                Dim amount As String = CStr(LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value)
                Dim sign As String = Strings.Left(amount, 1)
                If sign = "-" Then
                    amount = Replace(amount, "-", "", 1, -1, CompareMethod.Binary)
                End If
                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Income" AndAlso LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    If sign = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = amount
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = amount
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Direct Expenses" AndAlso LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    If sign = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = amount
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = amount
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
                LedgerHeadTblBindingSource.MoveNext()
            Next
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Opening Stock"
            AccTBtblDataGridView.CurrentRow.Cells(4).Value = OpeningStk.Text
            AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Closing Stock"
            AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
            AccTBtblDataGridView.CurrentRow.Cells(5).Value = ClosingStk.Text
            Dim debitTotal As String = "0"
            For j As Integer = 0 To AccTBtblDataGridView.RowCount - 1
                debitTotal = CStr(debitTotal + AccTBtblDataGridView.Rows(j).Cells(4).Value)
            Next
            Dim creditTotal As String = "0"
            For j As Integer = 0 To AccTBtblDataGridView.RowCount - 1
                creditTotal = CStr(creditTotal + AccTBtblDataGridView.Rows(j).Cells(5).Value)
            Next
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Gross Profit"
            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(debitTotal)
            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(creditTotal)
            AccTBtblDataGridView.CurrentRow.Cells(6).Value = Val(creditTotal) - Val(debitTotal)
            AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
            AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
            LedgerHeadTblBindingSource.MoveFirst()
            Dim grossProfit As String = CStr(Val(creditTotal) - Val(debitTotal))
            If Val(grossProfit) > 0.0 Then
                SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Gross Profit"
                AccTBtblDataGridView.CurrentRow.Cells(4).Value = 0
                AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(grossProfit)
            End If
            If Val(grossProfit) < 0.0 Then
                Dim sign As String = Strings.Left(grossProfit, 1)
                If sign = "-" Then
                    grossLossValue = Replace(grossProfit, "-", "", 1, -1, CompareMethod.Binary)
                End If
                SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Gross Loss"
                AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(grossLossValue)
                AccTBtblDataGridView.CurrentRow.Cells(5).Value = 0
            End If
            Dim indirectLedgerRowBound As Integer = LedgerHeadTblDataGridView.RowCount + 1
            LedgerHeadTblBindingSource.MoveFirst()
            For j As Integer = 1 To Val(indirectLedgerRowBound) - 1
                Dim amount As String = CStr(LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value)
                Dim sign As String = Strings.Left(amount, 1)
                If sign = "-" Then
                    amount = Replace(amount, "-", "", 1, -1, CompareMethod.Binary)
                End If
                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Expenses" AndAlso LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    If sign = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = amount
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = amount
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
                If LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Indirect Income" AndAlso LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    If sign = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = amount
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = amount
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
                LedgerHeadTblBindingSource.MoveNext()
            Next
            Dim allDebitTotal As String = "0"
            For j As Integer = 0 To AccTBtblDataGridView.RowCount - 1
                allDebitTotal = CStr(allDebitTotal + AccTBtblDataGridView.Rows(j).Cells(4).Value)
            Next
            Dim allCreditTotal As String = "0"
            For j As Integer = 0 To AccTBtblDataGridView.RowCount - 1
                allCreditTotal = CStr(allCreditTotal + AccTBtblDataGridView.Rows(j).Cells(5).Value)
            Next
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
            SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Net Profit"
            AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(allDebitTotal) - Val(debitTotal) - Val(debitTotal)
            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(allCreditTotal) - Val(creditTotal) - Val(creditTotal)
            AccTBtblDataGridView.CurrentRow.Cells(6).Value = AccTBtblDataGridView.CurrentRow.Cells(5).Value - AccTBtblDataGridView.CurrentRow.Cells(4).Value
            NetProfitTxt.Text = CStr(AccTBtblDataGridView.CurrentRow.Cells(5).Value - AccTBtblDataGridView.CurrentRow.Cells(4).Value)
            AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
            AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White
            LedgerHeadTblBindingSource.MoveFirst()
            ViewReport.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The permission rows are narrowed to the logged-in user and to the voucher named by this
        ' form's header label before the current row is checked.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + MdiMainFrm.UserLBL.Text + "'and PVoucher ='" + HedderLabel.Text + "'"
        ' The POS package closes the form whatever the permission rows say.
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            Timer1.Enabled = False
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Close()
        ElseIf MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Timer1.Enabled = False
            Close()
        End If
        ' The timer is switched off in every case, so the check runs once each time Timer1 is
        ' started.
        If Timer1.Enabled Then
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        ' The button stays disabled and the wait cursor stays on until PLBtn_Click restores them.
        ViewReport.Enabled = False
        Cursor = Cursors.WaitCursor
        Try
            ' This is the same clearing as in PLBtn_Click, so DRBtn_Click is then called on an
            ' emptied grid.
            For i As Integer = 0 To AccTBtblDataGridView.Rows.Count - 2
                AccTBtblBindingSource.RemoveAt(0)
            Next
            DRBtn_Click(sender, e)
            ' Both filters use the main window's branch label, so the company and title rows match
            ' the branch shown there.
            CompanyTBLBindingSource.Filter = "ComBranch = '" + MdiMainFrm.branchlbl.Text + "'"
            ReportTittleBindingSource.Filter = "RptBranch = '" + MdiMainFrm.branchlbl.Text + "'"
            RptTittleTextBox.Text = HedderLabel.Text
            ' The date range is the displayed text of the two pickers, joined as start To end.
            RptDateFrmAndToTextBox.Text = StartDate.Text + " To " + EndDate.Text
            RptBranchTextBox.Text = MdiMainFrm.branchlbl.Text
            ' Validate and EndEdit commit the text box edits to the title row before Update writes
            ' the dataset's changes to the database.
            Validate()
            ReportTittleBindingSource.EndEdit()
            ReportTittleTableAdapter.Update(DordaFenDBDataSet)
            ' Both the picture box and the viewer are hidden. Button4_Click shows the viewer again
            ' after a template is chosen.
            PictureBox1.Visible = False
            ReportViewer1.Visible = False
        Catch ex As Exception
            ' The Catch repeats every step after the clearing loop, so a failure anywhere in the
            ' Try restarts from DRBtn_Click. A second failure is not caught here.
            DRBtn_Click(sender, e)
            CompanyTBLBindingSource.Filter = "ComBranch = '" + MdiMainFrm.branchlbl.Text + "'"
            ReportTittleBindingSource.Filter = "RptBranch = '" + MdiMainFrm.branchlbl.Text + "'"
            RptTittleTextBox.Text = HedderLabel.Text
            RptDateFrmAndToTextBox.Text = StartDate.Text + " To " + EndDate.Text
            RptBranchTextBox.Text = MdiMainFrm.branchlbl.Text
            Validate()
            ReportTittleBindingSource.EndEdit()
            ReportTittleTableAdapter.Update(DordaFenDBDataSet)
            PictureBox1.Visible = False
            ReportViewer1.Visible = False
        End Try
    End Sub

End Class
