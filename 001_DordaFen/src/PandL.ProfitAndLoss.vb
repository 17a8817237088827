' Builds a trading account and a profit and loss account in two grids from ledger balances.
' SalesBtn_Click starts a chain in which each handler ends by calling the next: sales and
' purchases, direct incomes, direct expenses, indirect incomes, indirect expenses, then
' CapitalBtn_Click. All steps share LedgerHeadTblBindingSource and AccountGroupHeadBindingSource
' and re-filter them in turn, so each step's grid reads depend on the filter set just before them.
' Rows are appended through SelectNewRow with AddNew and then filled through CurrentRow. Columns 0
' to 2 hold the left side (label, item amount, side total) and columns 3 to 5 the right side. The
' gross result from the trading grid is carried into the profit and loss grid as that account's
' opening entry.
Imports System.Data.OleDb

Partial Public Class PandL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the four trading balances, derives net sales and net purchases, and writes the first
    ''' three trading rows. Nothing here clears either grid, so a repeat run appends a second set of
    ''' rows.
    ''' </summary>
    Private Sub SalesBtn_Click(sender As Object, e As EventArgs)

        ' Each lookup reads cell 5 of the grid's current row after filtering by ledger name, so it
        ' needs the filter to leave at least one row. Removing "-" turns a signed balance such as
        ' "-1500" into "1500".
        LedgerHeadTblBindingSource.Filter = "LedName = 'Sales'"
        SalesTxt.Text = Me.LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
        SalesTxt.Text = SalesTxt.Text.Replace("-", "")

        LedgerHeadTblBindingSource.Filter = "LedName = 'Sales Return'"
        SalesRtnTxt.Text = Me.LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
        SalesRtnTxt.Text = SalesRtnTxt.Text.Replace("-", "")

        ' TextBox1 holds net sales, for example Val("1500") - Val("200") = 1300.
        TextBox1.Text = Val(SalesTxt.Text) - Val(SalesRtnTxt.Text)

        LedgerHeadTblBindingSource.Filter = "LedName = 'Purchase'"
        PurchaseTxt.Text = Me.LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
        PurchaseTxt.Text = PurchaseTxt.Text.Replace("-", "")

        LedgerHeadTblBindingSource.Filter = "LedName = 'Purchase Return'"
        purchaseRtnTxt.Text = Me.LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
        purchaseRtnTxt.Text = purchaseRtnTxt.Text.Replace("-", "")

        ' Net purchases are worked out the same way, for example 800 - 50 = 750.
        NetPurchaseTxt.Text = Val(PurchaseTxt.Text) - Val(purchaseRtnTxt.Text)

        ' Purchase and sales amounts go into the item columns 1 and 4, which the later debit and
        ' credit totals do not add up.
        SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
        TradingAccountDataGridView.CurrentRow.Cells(0).Value = "      Purchase"
        TradingAccountDataGridView.CurrentRow.Cells(1).Value = Val(PurchaseTxt.Text)
        TradingAccountDataGridView.CurrentRow.Cells(3).Value = "      Sales"
        TradingAccountDataGridView.CurrentRow.Cells(4).Value = Val(SalesTxt.Text)

        SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
        TradingAccountDataGridView.CurrentRow.Cells(0).Value = "      Purchase Return"
        TradingAccountDataGridView.CurrentRow.Cells(1).Value = Val(purchaseRtnTxt.Text)
        TradingAccountDataGridView.CurrentRow.Cells(3).Value = "      Sales Return"
        TradingAccountDataGridView.CurrentRow.Cells(4).Value = Val(SalesRtnTxt.Text)

        ' Only Net Purchase (column 2) and Net Sales (column 5) enter the side totals that
        ' directexpcalc_Click computes.
        SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
        TradingAccountDataGridView.CurrentRow.Cells(0).Value = "Net Purchase"
        TradingAccountDataGridView.CurrentRow.Cells(1).Value = Val(NetPurchaseTxt.Text)
        TradingAccountDataGridView.CurrentRow.Cells(2).Value = Val(NetPurchaseTxt.Text)
        TradingAccountDataGridView.CurrentRow.Cells(3).Value = "Net Sales"
        TradingAccountDataGridView.CurrentRow.Cells(4).Value = Val(TextBox1.Text)
        TradingAccountDataGridView.CurrentRow.Cells(5).Value = Val(TextBox1.Text)


        ' Hands the same sender and e to the next step of the chain.
        DirectIncomeBtn_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Totals the direct income ledgers and adds the credit-side rows for direct incomes and
    ''' closing stock.
    ''' </summary>
    Private Sub DirectIncomeBtn_Click(sender As Object, e As EventArgs)
        ' Sales and Purchase Return ledger types are excluded because the previous step already
        ' shows them.
        Me.LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Direct Income'and LedLedgerType <>'Sales'and LedLedgerType <>'Purchase Return'"

        Dim sum As String
        sum = 0
        ' The loop runs over the filtered grid rows, so it covers only ledgers that pass the
        ' filter above.
        For n As Integer = 0 To LedgerHeadTblDataGridView.RowCount - 1
            sum += Me.LedgerHeadTblDataGridView.Rows(n).Cells(5).Value
        Next
        Me.DirectIncomeTxt.Text = sum
        ' The total is shown without its sign.
        Me.DirectIncomeTxt.Text = DirectIncomeTxt.Text.Replace("-", "")

        ' This spacer row gets an empty credit label so the next heading starts one row lower.
        SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())

        TradingAccountDataGridView.CurrentRow.Cells(3).Value = ""
        SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
        TradingAccountDataGridView.CurrentRow.Cells(3).Value = "Direct Incomes"
        TradingAccountDataGridView.CurrentRow.Cells(5).Value = Val(DirectIncomeTxt.Text)

        ' Closing stock comes from the ClossingStockTxt box, not from any ledger. Val gives 0 when
        ' the box is empty.
        SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
        TradingAccountDataGridView.CurrentRow.Cells(3).Value = "Clossing Stock"
        TradingAccountDataGridView.CurrentRow.Cells(5).Value = Val(ClossingStockTxt.Text)


        ' This writes on the closing-stock row, so the debit heading for direct expenses shares
        ' that row.
        TradingAccountDataGridView.CurrentRow.Cells(0).Value = "Direct Expenses"

        directexpcalc_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Adds direct expenses to the debit side of the trading grid, grouped by account group. It
    ''' then balances the trading account and carries the gross result into the profit and loss
    ''' grid.
    ''' </summary>
    Private Sub directexpcalc_Click(sender As Object, e As EventArgs)

        Me.LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Direct Expenses'and LedLedgerType <>'Purchase'and LedLedgerType <>'Sales Return'"
        ' The group filter lists the account groups under Direct Expenses. The loop below walks
        ' them one by one.
        Me.AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Direct Expenses'"

        Dim sum As String
        sum = 0

        For n As Integer = 0 To LedgerHeadTblDataGridView.RowCount - 1
            sum += Me.LedgerHeadTblDataGridView.Rows(n).Cells(5).Value
        Next
        ' TotalDirectExp keeps its sign here. Only its Val is used later.
        Me.TotalDirectExp.Text = sum

        Dim x, y, p, x1 As Integer

        ' With x = RowCount + 1 and y starting at 1, the loop runs once for each group row. With 3
        ' groups, y takes the values 1, 2 and 3.
        x = Me.AccountGroupHeadDataGridView.RowCount + 1
        ' Moving the binding source also moves the grid's CurrentRow, which the loop reads the
        ' group name from.
        Me.AccountGroupHeadBindingSource.MoveFirst()

        y = 1
        While y < Val(x)
            ' This replaces the LedgerUnder filter, so from here the ledger grid holds only the
            ' current group's ledgers, still without Purchase and Sales Return.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & Me.AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value & "'and LedLedgerType <>'" & "Purchase" & "'and LedLedgerType <>'" & "Sales Return" & "'"

            Dim sum1 As String

            sum1 = 0
            For n As Integer = 0 To LedgerHeadTblDataGridView.RowCount - 1
                sum1 += Me.LedgerHeadTblDataGridView.Rows(n).Cells(5).Value
            Next
            Me.tempanstxtt.Text = sum1

            ' The group total is formatted with the format code held in MdiMainFrm's
            ' decimal-places box. With N2, 1234.5 becomes "1,234.50", then "1234.50" once the
            ' comma is removed, and the sign is then dropped.
            Dim stringc As String = "{0:" & My.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            Me.tempanstxtt.Text = String.Format(stringc, CDbl(Me.tempanstxtt.Text))
            Me.tempanstxtt.Text = Me.tempanstxtt.Text.Replace(",", String.Empty)
            Me.tempanstxtt.Text = Me.tempanstxtt.Text.Replace("-", "")

            ' A group heading is added only when its total is not zero. Its ledgers below are
            ' still listed, so balances of +100 and -100 show without a heading.
            If Val(tempanstxtt.Text) <> 0 Then
                SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
                TradingAccountDataGridView.CurrentRow.Cells(0).Value = "      " + Me.AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value + "  [" + tempanstxtt.Text + "]"

            End If
            ' p follows the same RowCount + 1 pattern, so the inner loop visits each ledger of the
            ' group once.
            p = Me.LedgerHeadTblDataGridView.RowCount + 1
            Me.LedgerHeadTblBindingSource.MoveFirst()

            x1 = 1
            While x1 < Val(p)
                ' The test compares the cell's value with the text "0", and only ledgers that fail
                ' it get a row. The name comes from cell 2, and the unsigned balance goes into
                ' item column 1.
                If Me.LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value <> "0" Then
                    SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
                    TradingAccountDataGridView.CurrentRow.Cells(0).Value = "            " + Me.LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                    Dim AssetBalance As String = Me.LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
                    AssetBalance = AssetBalance.Replace("-", "")
                    TradingAccountDataGridView.CurrentRow.Cells(1).Value = AssetBalance
                End If
                ' MoveNext advances the ledger grid's CurrentRow for the next pass.
                Me.LedgerHeadTblBindingSource.MoveNext()
                x1 += 1
            End While

            ' Advancing the group binding source makes the next pass read the next group name.
            Me.AccountGroupHeadBindingSource.MoveNext()
            y += 1
        End While

        ' The group position is reset so later steps start from the first group.
        Me.AccountGroupHeadBindingSource.MoveFirst()

        ' The total goes into column 1 for display and column 2 for the debit sum.
        SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
        TradingAccountDataGridView.CurrentRow.Cells(0).Value = "Total Direct Expenses"
        TradingAccountDataGridView.CurrentRow.Cells(1).Value = Val(TotalDirectExp.Text)
        TradingAccountDataGridView.CurrentRow.Cells(2).Value = Val(TotalDirectExp.Text)

        SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
        TradingAccountDataGridView.CurrentRow.Cells(0).Value = ""

        Dim sum2 As String
        sum2 = 0

        ' The debit total adds column 2 of every trading row: Net Purchase plus Total Direct
        ' Expenses. The credit total adds Net Sales, Direct Incomes and Closing Stock from column
        ' 5.
        For n As Integer = 0 To TradingAccountDataGridView.RowCount - 1
            sum2 += Me.TradingAccountDataGridView.Rows(n).Cells(2).Value
        Next
        Me.drtotal.Text = sum2

        Dim sum3 As String
        sum3 = 0

        For n As Integer = 0 To TradingAccountDataGridView.RowCount - 1
            sum3 += Me.TradingAccountDataGridView.Rows(n).Cells(5).Value
        Next
        Me.crtotal.Text = sum3

        ' The balance is credit minus debit. For example, 10000 - 8000 = 2000 is a profit, and
        ' 9000 - 11000 = -2000 is a loss.
        baltoal.Text = Val(crtotal.Text) - Val(drtotal.Text)

        Dim BalToProfile, BalToProfileInt As String
        BalToProfile = Val(baltoal.Text)
        BalToProfileInt = Val(baltoal.Text)
        Dim leftsidee As String

        ' The Double from Val is turned into text such as "-2000", and a leading "-" marks a loss.
        leftsidee = Strings.Left(BalToProfile, 1)

        If leftsidee = "-" Then

            Dim stmm As String
            Dim str_otp2 As String

            stmm = BalToProfileInt
            str_otp2 = Replace(stmm, "-", "")
            BalToProfileInt = str_otp2

            ' A loss is put on the credit side of the trading grid, with the sign removed, so both
            ' sides match.
            SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
            TradingAccountDataGridView.CurrentRow.Cells(3).Value = "Gross Loss C/O"
            TradingAccountDataGridView.CurrentRow.Cells(5).Value = Val(BalToProfileInt)

            ' The same loss opens the debit side of the profit and loss grid in its total column
            ' 2.
            SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
            PandLAccountDataGridView.CurrentRow.Cells(0).Value = "Gross Loss C/F"
            PandLAccountDataGridView.CurrentRow.Cells(2).Value = Val(BalToProfileInt)

        Else
            ' A zero balance also takes this branch and adds a Gross Profit row of 0.
            SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
            TradingAccountDataGridView.CurrentRow.Cells(0).Value = "Gross Profit C/O"
            TradingAccountDataGridView.CurrentRow.Cells(2).Value = Val(baltoal.Text)

            ' The gross profit opens the credit side of the profit and loss grid in column 5.
            SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
            PandLAccountDataGridView.CurrentRow.Cells(3).Value = "Gross Profit C/F"
            PandLAccountDataGridView.CurrentRow.Cells(5).Value = Val(baltoal.Text)

        End If

        ' The closing row is current, and still empty, while both columns are summed below.
        SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
        TradingAccountDataGridView.CurrentRow.Cells(0).Value = ""

        Dim sum4 As String
        Dim sum5, sum6, sum7 As String
        sum4 = 0

        For n As Integer = 0 To TradingAccountDataGridView.RowCount - 1
            sum4 += Me.TradingAccountDataGridView.Rows(n).Cells(2).Value
        Next
        sum5 = sum4

        sum6 = 0

        For n As Integer = 0 To TradingAccountDataGridView.RowCount - 1
            sum6 += Me.TradingAccountDataGridView.Rows(n).Cells(5).Value
        Next
        sum7 = sum6

        ' After the balancing entry the two sums are equal. In the profit example, debit is 8000 +
        ' 2000 = 10000 and credit is 10000.
        TradingAccountDataGridView.CurrentRow.Cells(2).Value = sum5
        TradingAccountDataGridView.CurrentRow.Cells(5).Value = sum7

        ' Continues the chain with the indirect incomes.
        IndirectIncomeBtn_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Lists indirect income groups and ledgers on the credit side of the profit and loss grid
    ''' (label in 3, item in 4, total in 5), below the gross result.
    ''' </summary>
    Private Sub IndirectIncomeBtn_Click(sender As Object, e As EventArgs)

        Me.LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Indirect Income'"
        Me.AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Indirect Income'"

        Dim sum As String
        sum = 0

        For n As Integer = 0 To LedgerHeadTblDataGridView.RowCount - 1
            ' The overall total covers every ledger under Indirect Income. Unlike the trading
            ' steps, no ledger type is excluded.
            sum += Me.LedgerHeadTblDataGridView.Rows(n).Cells(5).Value
        Next

        Me.IndirectIncomeTxt.Text = sum

        ' The heading row holds only a label, so it adds nothing to the later sums.
        SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
        PandLAccountDataGridView.CurrentRow.Cells(3).Value = "Indirect Incomes"

        Dim x, y, p, x1 As Integer

        x = Me.AccountGroupHeadDataGridView.RowCount + 1

        Me.AccountGroupHeadBindingSource.MoveFirst()

        y = 1
        While y < Val(x)

            ' The per-group ledger filter has no exclusions here.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & Me.AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value & "'"

            Dim sum1 As String

            sum1 = 0
            For n As Integer = 0 To LedgerHeadTblDataGridView.RowCount - 1
                sum1 += Me.LedgerHeadTblDataGridView.Rows(n).Cells(5).Value
            Next
            Me.tempanstxtt.Text = sum1

            Dim stringc As String = "{0:" & My.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            Me.tempanstxtt.Text = String.Format(stringc, CDbl(Me.tempanstxtt.Text))
            Me.tempanstxtt.Text = Me.tempanstxtt.Text.Replace(",", String.Empty)
            Me.tempanstxtt.Text = Me.tempanstxtt.Text.Replace("-", "")

            ' As in the trading step, a zero-total group gets no heading, but its non-"0" ledgers
            ' are still listed.
            If Val(tempanstxtt.Text) <> 0 Then
                SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
                PandLAccountDataGridView.CurrentRow.Cells(3).Value = "      " + Me.AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value + "  [" + tempanstxtt.Text + "]"

            End If
            p = Me.LedgerHeadTblDataGridView.RowCount + 1
            Me.LedgerHeadTblBindingSource.MoveFirst()

            x1 = 1
            While x1 < Val(p)
                If Me.LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value <> "0" Then
                    SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
                    PandLAccountDataGridView.CurrentRow.Cells(3).Value = "            " + Me.LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                    Dim AssetBalance As String = Me.LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
                    AssetBalance = AssetBalance.Replace("-", "")
                    ' Ledger amounts go into item column 4, which the net result does not add up.
                    PandLAccountDataGridView.CurrentRow.Cells(4).Value = AssetBalance
                End If
                Me.LedgerHeadTblBindingSource.MoveNext()
                x1 += 1
            End While

            Me.AccountGroupHeadBindingSource.MoveNext()
            y += 1
        End While

        Me.AccountGroupHeadBindingSource.MoveFirst()

        ' The sign is removed only now, after the loop, before the total is written into columns 4
        ' and 5.
        Me.IndirectIncomeTxt.Text = IndirectIncomeTxt.Text.Replace("-", "")
        SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
        PandLAccountDataGridView.CurrentRow.Cells(3).Value = "Total Indirect Incomes"
        PandLAccountDataGridView.CurrentRow.Cells(4).Value = Val(IndirectIncomeTxt.Text)
        PandLAccountDataGridView.CurrentRow.Cells(5).Value = Val(IndirectIncomeTxt.Text)

        ' Continues the chain with the indirect expenses.
        IndirectExt_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Lists indirect expense groups and ledgers on the debit side of the profit and loss grid. It
    ''' then works out net profit or loss and writes the closing totals.
    ''' </summary>
    Private Sub IndirectExt_Click(sender As Object, e As EventArgs)

        Me.LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Indirect Expenses'"
        Me.AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Indirect Expenses'"

        Dim sum As String
        sum = 0

        For n As Integer = 0 To LedgerHeadTblDataGridView.RowCount - 1
            sum += Me.LedgerHeadTblDataGridView.Rows(n).Cells(5).Value
        Next

        ' TotalIndirectExt keeps the sign of the summed balances.
        Me.TotalIndirectExt.Text = sum

        SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
        ' The debit-side heading gets its own row, because the credit side of the grid has already
        ' moved further down.
        PandLAccountDataGridView.CurrentRow.Cells(0).Value = "Indirect Expenses"

        Dim x, y, p, x1 As Integer

        x = Me.AccountGroupHeadDataGridView.RowCount + 1

        Me.AccountGroupHeadBindingSource.MoveFirst()

        y = 1
        While y < Val(x)

            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & Me.AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value & "'"

            Dim sum1 As String

            sum1 = 0
            For n As Integer = 0 To LedgerHeadTblDataGridView.RowCount - 1
                sum1 += Me.LedgerHeadTblDataGridView.Rows(n).Cells(5).Value
            Next
            Me.tempanstxtt.Text = sum1

            Dim stringc As String = "{0:" & My.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            Me.tempanstxtt.Text = String.Format(stringc, CDbl(Me.tempanstxtt.Text))
            Me.tempanstxtt.Text = Me.tempanstxtt.Text.Replace(",", String.Empty)
            Me.tempanstxtt.Text = Me.tempanstxtt.Text.Replace("-", "")

            If Val(tempanstxtt.Text) <> 0 Then
                SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
                PandLAccountDataGridView.CurrentRow.Cells(0).Value = "      " + Me.AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value + "  [" + tempanstxtt.Text + "]"

            End If
            p = Me.LedgerHeadTblDataGridView.RowCount + 1
            Me.LedgerHeadTblBindingSource.MoveFirst()

            x1 = 1
            While x1 < Val(p)
                If Me.LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value <> "0" Then
                    SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
                    ' Ledger names go in column 0 and unsigned balances in item column 1.
                    PandLAccountDataGridView.CurrentRow.Cells(0).Value = "            " + Me.LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                    Dim AssetBalance As String = Me.LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
                    AssetBalance = AssetBalance.Replace("-", "")
                    PandLAccountDataGridView.CurrentRow.Cells(1).Value = AssetBalance
                End If
                Me.LedgerHeadTblBindingSource.MoveNext()
                x1 += 1
            End While

            Me.AccountGroupHeadBindingSource.MoveNext()
            y += 1
        End While

        Me.AccountGroupHeadBindingSource.MoveFirst()

        Me.IndirectIncomeTxt.Text = IndirectIncomeTxt.Text.Replace("-", "")
        SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
        PandLAccountDataGridView.CurrentRow.Cells(0).Value = "Total Indirect Expenses"
        ' The total is shown in column 1 and counted through column 2.
        PandLAccountDataGridView.CurrentRow.Cells(1).Value = Val(TotalIndirectExt.Text)
        PandLAccountDataGridView.CurrentRow.Cells(2).Value = Val(TotalIndirectExt.Text)

        Dim sum2 As String
        sum2 = 0

        ' The debit sum covers the Gross Loss C/F row if there was one plus the indirect expense
        ' total. The credit sum covers Gross Profit C/F and Total Indirect Incomes.
        For n As Integer = 0 To PandLAccountDataGridView.RowCount - 1
            sum2 += Me.PandLAccountDataGridView.Rows(n).Cells(2).Value
        Next
        Me.dr2.Text = sum2

        Dim sum3 As String
        sum3 = 0

        For n As Integer = 0 To PandLAccountDataGridView.RowCount - 1
            sum3 += Me.PandLAccountDataGridView.Rows(n).Cells(5).Value
        Next
        Me.cr2.Text = sum3

        ' For example, credits of 2000 + 500 against debits of 1200 give a net result of 1300.
        bal2.Text = Val(cr2.Text) - Val(dr2.Text)

        Dim BalToProfile, BalToProfileInt As String
        BalToProfile = Val(bal2.Text)
        BalToProfileInt = Val(bal2.Text)
        Dim leftsidee As String

        leftsidee = Strings.Left(BalToProfile, 1)

        ' The same leading "-" test as in the trading step picks a net loss, which goes on the
        ' credit side without its sign. Zero or positive gives a Net Profit row on the debit side.
        If leftsidee = "-" Then

            Dim stmm As String
            Dim str_otp2 As String

            stmm = BalToProfileInt
            str_otp2 = Replace(stmm, "-", "")
            BalToProfileInt = str_otp2


            SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
            PandLAccountDataGridView.CurrentRow.Cells(3).Value = "Net Loss C/O"
            PandLAccountDataGridView.CurrentRow.Cells(5).Value = Val(BalToProfileInt)
        Else
            SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
            PandLAccountDataGridView.CurrentRow.Cells(0).Value = "Net Profit C/O"
            PandLAccountDataGridView.CurrentRow.Cells(2).Value = Val(bal2.Text)
        End If

        ' As in the trading grid, the closing row is still empty while both columns are summed,
        ' then gets both totals.
        SelectNewRow(PandLAccountDataGridView, Me.PandLAccountBindingSource.AddNew())
        PandLAccountDataGridView.CurrentRow.Cells(0).Value = ""

        Dim sum4 As String
        Dim sum5, sum6, sum7 As String
        sum4 = 0

        For n As Integer = 0 To PandLAccountDataGridView.RowCount - 1
            sum4 += Me.PandLAccountDataGridView.Rows(n).Cells(2).Value
        Next
        sum5 = sum4

        sum6 = 0

        For n As Integer = 0 To PandLAccountDataGridView.RowCount - 1
            sum6 += Me.PandLAccountDataGridView.Rows(n).Cells(5).Value
        Next
        sum7 = sum6

        PandLAccountDataGridView.CurrentRow.Cells(2).Value = sum5
        PandLAccountDataGridView.CurrentRow.Cells(5).Value = sum7

        ' Passes control to CapitalBtn_Click as the last link in the chain.
        CapitalBtn_Click(sender, e)
    End Sub
End Class
