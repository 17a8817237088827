' Computes figures for a transaction form from ledger tables and from its own grids. The party
' balance handler sums debits and credits for the selected party in the current branch from
' LedgerMainTBL. It shows the difference and stores it on the party's LedgerHeadTbl row. The tax
' summary handler rebuilds the bound summary grid from the transaction grid in three passes: it
' clears the grid, copies one row per transaction and drops rows that repeat an earlier row's cell
' 9 key. It then fills each remaining row with totals over the transactions sharing that key, in a
' GST or VAT layout. A third handler fills the current transaction row's currency columns from an
' exchange rate.
Imports System
Imports System.Data
Imports System.Data.DataTable
Imports System.Data.SqlClient
Imports System.Linq
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Printing
Imports System.Globalization.CultureInfo
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the party's balance as total debits minus total credits for the current branch, then
    ''' writes that figure to the ledger head; an empty party name leaves everything untouched. The
    ''' connection string is rebuilt from Form1's text box on each click, so a changed connection
    ''' applies on the next click.
    ''' </summary>
    Private Sub PartyBal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartyBal.Click
        Dim VarDebit1, VarCredit As String
        If PartyMain.Text = "" Then Exit Sub
        con11.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        ' Opening an SqlConnection that is already open throws, so the shared connection is closed
        ' first in case another handler left it open.
        If con11.State = ConnectionState.Open Then
            con11.Close()
        End If
        con11.Open()
        If con11.State = ConnectionState.Open Then
            con11.Close()
        End If
        con11.Open()
        ' A fresh command from CreateCommand starts with no parameters, so the AddWithValue calls
        ' below cannot collide with names left from an earlier query.
        cmd11 = con11.CreateCommand
        cmd11.CommandType = CommandType.Text
        ' The branch comes from the main form's label and the ledger name from the party box, and
        ' both must match exactly.
        cmd11.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @Branch and LedLedgerName = @LedgerName"
        cmd11.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd11.Parameters.AddWithValue("@LedgerName", PartyMain.Text)
        cmd11.ExecuteNonQuery()
        Dim DR100 As SqlDataReader
        DR100 = cmd11.ExecuteReader()
        ' Only the first column of the single aggregate row is read; it is kept as text and
        ' converted by Val further down.
        If DR100.Read Then
            VarDebit1 = DR100.Item(0).ToString
        End If
        ' Closing the connection also ends the reader still open on it, which has to happen before
        ' the next command runs on the same connection.
        con11.Close()
        If con11.State = ConnectionState.Open Then
            con11.Close()
        End If
        con11.Open()
        ' Built again for the credit side with the same branch and party filters, so both totals
        ' cover the same ledger rows.
        cmd11 = con11.CreateCommand
        cmd11.CommandType = CommandType.Text
        cmd11.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @Branch and LedLedgerName = @LedgerName"
        cmd11.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd11.Parameters.AddWithValue("@LedgerName", PartyMain.Text)
        cmd11.ExecuteNonQuery()
        Dim Dr101 As SqlDataReader
        Dr101 = cmd11.ExecuteReader()
        If Dr101.Read Then
            VarCredit = Dr101.Item(0).ToString
        End If
        con11.Close()
        ' Val takes the leading number of each string and counts text without one as 0; e.g.
        ' debits 1500 and credits 400 show 1100, while credits 400 with no numeric debit total
        ' show -400.
        PartyBal.Text = Val(VarDebit1) - Val(VarCredit)
        ' From here any runtime error jumps to the label at the end, so a failed save leaves the
        ' shown balance in place and raises nothing.
        On Error GoTo SkipPartyBalSv
        con128.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If con128.State = ConnectionState.Open Then
            con128.Close()
        End If
        con128.Open()
        cmd128 = con128.CreateCommand
        cmd128.CommandType = CommandType.Text
        ' Only the ledger name selects the LedgerHeadTbl rows, unlike the branch-filtered sums
        ' above, so every head row with that name receives the balance.
        cmd128.CommandText = "Update LedgerHeadTbl SET LedStatementBalance = @Balance Where LedName = @LedName;"
        ' CStr(Val(...)) stores the number parsed back from the box's text, not the text as
        ' displayed.
        cmd128.Parameters.AddWithValue("@Balance", CStr(Val(PartyBal.Text)))
        cmd128.Parameters.AddWithValue("@LedName", PartyMain.Text)
        cmd128.ExecuteNonQuery()
        con128.Close()
SkipPartyBalSv:
    End Sub
    ''' <summary>
    ''' The pass order matters: the copy pass sets cell 9 from transaction cell 26, and both the
    ''' duplicate removal and the totals pass key on that cell.
    ''' </summary>
    Private Sub TaxSummaryBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxSummaryBtn.Click
        Dim RowCounter, IntVar, DuplicateVar, CountVar1, CountVar2 As Integer
        ' VB converts the string to a number for this comparison; an empty summary grid skips the
        ' clearing loop.
        If TaxSummaryTBLDataGridView.RowCount = "0" Then
            GoTo SkipRemoving
        End If
        ' CountVar1 is RowCount + 1 and the loop runs from 1 while CountVar2 < CountVar1, so it
        ' makes RowCount passes; 3 rows give passes 1, 2 and 3.
        CountVar1 = TaxSummaryTBLDataGridView.RowCount + 1
        TaxSummaryTBLBindingSource.MoveFirst()
        CountVar2 = 1
        While CountVar2 < Val(CountVar1)
            TaxSummaryTBLBindingSource.RemoveCurrent()
            TaxSummaryTBLBindingSource.MoveNext()
            CountVar2 = CountVar2 + 1
        End While
SkipRemoving:
        RowCounter = 0
        For RowCounter = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' AddNew appends an item and makes it the binding source's current one, so CurrentRow
            ' below refers to the new row.
            TaxSummaryTBLBindingSource.AddNew()
            ' Cells 1 to 6 and 8 take transaction cells 13, 1 to 5 and 6, and cell 9 takes
            ' transaction cell 26, which the later passes group on.
            TaxSummaryTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(13).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(1).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(2).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(3).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(4).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(5).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(7).Value = PartyStateTXT.Text
            TaxSummaryTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(6).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(26).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(27).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(37).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(39).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(41).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(43).Value
            TaxSummaryTBLDataGridView.CurrentRow.Cells(26).Value = GSTTType.Text
            TaxSummaryTBLDataGridView.CurrentRow.Cells(27).Value = GSTBusType.Text
            TaxSummaryTBLDataGridView.CurrentRow.Cells(28).Value = DatePicMain.Value
            ' Cell 29 is the Val sum of transaction cells 27, 37, 39 and 41; for example 100, 9, 9
            ' and 0 give 118.
            TaxSummaryTBLDataGridView.CurrentRow.Cells(29).Value = Val(TransactionsTBLDataGridView.Rows(RowCounter).Cells(27).Value) + Val(TransactionsTBLDataGridView.Rows(RowCounter).Cells(37).Value) + Val(TransactionsTBLDataGridView.Rows(RowCounter).Cells(39).Value) + Val(TransactionsTBLDataGridView.Rows(RowCounter).Cells(41).Value)
            TaxSummaryTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(RowCounter).Cells(20).Value
            ' Cells 23 and 24 start at 0, and cell 24 then adds nothing when it enters the cell 25
            ' total in either tax layout.
            TaxSummaryTBLDataGridView.CurrentRow.Cells(24).Value = 0
            TaxSummaryTBLDataGridView.CurrentRow.Cells(23).Value = 0
        Next
        ' Each row is compared with every row above it, working from the last row upward, and is
        ' removed on its first cell 9 match, so the earliest row with a key survives; keys A, B,
        ' A, B leave A, B. Working downward in index keeps the indices of rows not yet visited
        ' valid after a removal.
        For rowccounter1 = TaxSummaryTBLDataGridView.Rows.Count - 1 To 0 Step -1
            Dim innerLoop As Integer
            For innerLoop = rowccounter1 - 1 To 0 Step -1
                If TaxSummaryTBLDataGridView.Rows(rowccounter1).Cells(9).Value = TaxSummaryTBLDataGridView.Rows(innerLoop).Cells(9).Value Then
                    ' Through the binding source: Mono's grid takes a bound row out of its view only.
                    TaxSummaryTBLBindingSource.RemoveAt(rowccounter1)
                    ' One match is enough to remove the row; Exit For leaves only the inner loop,
                    ' and the outer loop goes on with the row above.
                    Exit For
                End If
            Next
        Next

        ' Same counting as the clearing loop: one pass per remaining summary row, starting from
        ' the first, with MoveNext at the bottom choosing the row for the next pass.
        CountVar1 = TaxSummaryTBLDataGridView.RowCount + 1
        TaxSummaryTBLBindingSource.MoveFirst()
        CountVar2 = 1
        While CountVar2 < Val(CountVar1)
            ' The layout follows the main form's tax type label; any text other than "GST" or
            ' "VAT" leaves each row with only the values copied earlier.
            If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                ' Each total starts as 0 in a String and takes, through +, the named transaction
                ' cell from every row whose cell 26 equals this summary row's cell 9; the whole
                ' grid is scanned again for each column.
                Dim TotsTaxableAmount As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsTaxableAmount = TotsTaxableAmount + TransactionsTBLDataGridView.Rows(IntVar).Cells(45).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(10).Value = TotsTaxableAmount
                Dim TotsIGSTAmount As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsIGSTAmount = TotsIGSTAmount + TransactionsTBLDataGridView.Rows(IntVar).Cells(46).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(11).Value = TotsIGSTAmount
                Dim TotsCGSTAmount As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsCGSTAmount = TotsCGSTAmount + TransactionsTBLDataGridView.Rows(IntVar).Cells(47).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(12).Value = TotsCGSTAmount
                ' In the GST layout cell 14 is fixed at 0, while cells 16, 18, 20 and 22 take
                ' transaction cells 38, 40, 42 and 44.
                TaxSummaryTBLDataGridView.CurrentRow.Cells(14).Value = 0
                Dim TotsIGSTRCMAmount As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsIGSTRCMAmount = TotsIGSTRCMAmount + TransactionsTBLDataGridView.Rows(IntVar).Cells(38).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(16).Value = TotsIGSTRCMAmount
                Dim TotsCGSTRCMAmount As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsCGSTRCMAmount = TotsCGSTRCMAmount + TransactionsTBLDataGridView.Rows(IntVar).Cells(40).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(18).Value = TotsCGSTRCMAmount
                Dim TotsSGSTReverseCha1 As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsSGSTReverseCha1 = TotsSGSTReverseCha1 + TransactionsTBLDataGridView.Rows(IntVar).Cells(42).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(20).Value = TotsSGSTReverseCha1
                Dim TotsCESSReverseCha1 As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsCESSReverseCha1 = TotsCESSReverseCha1 + TransactionsTBLDataGridView.Rows(IntVar).Cells(44).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(22).Value = TotsCESSReverseCha1
                Dim TotsRoundAmt As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsRoundAmt = TotsRoundAmt + TransactionsTBLDataGridView.Rows(IntVar).Cells(28).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(30).Value = TotsRoundAmt
                ' Cell 25 is the Val sum of cells 22, 20, 18, 16, 14 and 24; with 14 and 24 at 0
                ' it adds the four columns filled above, e.g. 2 + 0 + 9 + 9 = 20.
                Dim Tots1 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(22).Value
                Dim Tots2 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(20).Value
                Dim Tots3 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(18).Value
                Dim Tots4 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(16).Value
                Dim Tots5 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(14).Value
                Dim Tots6 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(24).Value
                TaxSummaryTBLDataGridView.CurrentRow.Cells(25).Value = (Val(Tots1) + Val(Tots2) + Val(Tots3) + Val(Tots4) + Val(Tots5) + Val(Tots6))
            End If
            ' VAT layout: cells 10 to 12 use the same sources as GST, cell 14 takes transaction
            ' cell 48, and cells 16 to 22 are set to 0.
            If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                Dim TotsTaxableAmount As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsTaxableAmount = TotsTaxableAmount + TransactionsTBLDataGridView.Rows(IntVar).Cells(45).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(10).Value = TotsTaxableAmount
                Dim TotsIGSTAmount As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsIGSTAmount = TotsIGSTAmount + TransactionsTBLDataGridView.Rows(IntVar).Cells(46).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(11).Value = TotsIGSTAmount
                Dim TotsCGSTAmount As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsCGSTAmount = TotsCGSTAmount + TransactionsTBLDataGridView.Rows(IntVar).Cells(47).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(12).Value = TotsCGSTAmount
                Dim TotsSGSTAmount As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsSGSTAmount = TotsSGSTAmount + TransactionsTBLDataGridView.Rows(IntVar).Cells(48).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(14).Value = TotsSGSTAmount
                TaxSummaryTBLDataGridView.CurrentRow.Cells(16).Value = 0
                TaxSummaryTBLDataGridView.CurrentRow.Cells(18).Value = 0
                TaxSummaryTBLDataGridView.CurrentRow.Cells(20).Value = 0
                TaxSummaryTBLDataGridView.CurrentRow.Cells(22).Value = 0
                Dim TotsRoundAmt As String = 0
                For IntVar = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(IntVar).Cells(26).Value = TaxSummaryTBLDataGridView.CurrentRow.Cells(9).Value Then
                        TotsRoundAmt = TotsRoundAmt + TransactionsTBLDataGridView.Rows(IntVar).Cells(28).Value
                    End If
                Next
                TaxSummaryTBLDataGridView.CurrentRow.Cells(30).Value = TotsRoundAmt
                ' Cells 16 to 24 are all 0 here, so cell 25 comes out as Val of cell 14 alone; 45
                ' in cell 14 gives 45.
                Dim Tots1 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(22).Value
                Dim Tots2 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(20).Value
                Dim Tots3 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(18).Value
                Dim Tots4 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(16).Value
                Dim Tots5 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(14).Value
                Dim Tots6 As String = TaxSummaryTBLDataGridView.CurrentRow.Cells(24).Value
                TaxSummaryTBLDataGridView.CurrentRow.Cells(25).Value = (Val(Tots1) + Val(Tots2) + Val(Tots3) + Val(Tots4) + Val(Tots5) + Val(Tots6))
            End If


            ' Moving the binding position moves the grid's current row, and every CurrentRow read
            ' and write in the loop depends on that.
            TaxSummaryTBLBindingSource.MoveNext()
            CountVar2 = CountVar2 + 1
        End While
    End Sub


    ''' <summary>
    ''' Fills currency columns 88 to 95 of the current transaction row by dividing source cells 31,
    ''' 46, 48 and 49 by the rate in cell 89. Cell 91 multiplies the converted cell 31 by cell 28,
    ''' and cell 93 subtracts the converted cell 46 from that product.
    ''' </summary>
    Private Sub Button11_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' When the box is checked the chosen currency and typed rate are used; otherwise the label
        ' "Home Currency" and rate "1" leave each converted value equal to its source.
        If CurrConvCheck.Checked = True Then
            ' Cell 89 is written before any division, because every division below reads the rate
            ' back from that cell.
            TransactionsTBLDataGridView.CurrentRow.Cells(88).Value = CurrCMB.Text
            TransactionsTBLDataGridView.CurrentRow.Cells(89).Value = CurrAmountTextBox.Text
            ' Worked example: cell 31 of 1000 at rate 80 gives 12.5 in cell 90; with cell 28 at 2,
            ' cell 91 is 25; cell 46 of 800 gives 10 in cell 92, so cell 93 is 25 - 10 = 15.
            TransactionsTBLDataGridView.CurrentRow.Cells(90).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
            TransactionsTBLDataGridView.CurrentRow.Cells(91).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(90).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value)
            TransactionsTBLDataGridView.CurrentRow.Cells(92).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
            TransactionsTBLDataGridView.CurrentRow.Cells(93).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(91).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(92).Value)
            ' A rate whose Val is 0 makes these Double divisions yield infinity or NaN instead of
            ' raising an error.
            TransactionsTBLDataGridView.CurrentRow.Cells(94).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(48).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
            TransactionsTBLDataGridView.CurrentRow.Cells(95).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(49).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
        Else
            TransactionsTBLDataGridView.CurrentRow.Cells(88).Value = "Home Currency"
            TransactionsTBLDataGridView.CurrentRow.Cells(89).Value = "1"
            ' With a rate of 1, cell 90 equals Val of cell 31, and cell 93 becomes Val(cell 31) *
            ' Val(cell 28) - Val(cell 46).
            TransactionsTBLDataGridView.CurrentRow.Cells(90).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
            TransactionsTBLDataGridView.CurrentRow.Cells(91).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(90).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value)
            TransactionsTBLDataGridView.CurrentRow.Cells(92).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
            TransactionsTBLDataGridView.CurrentRow.Cells(93).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(91).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(92).Value)
            TransactionsTBLDataGridView.CurrentRow.Cells(94).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(48).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
            TransactionsTBLDataGridView.CurrentRow.Cells(95).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(49).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
        End If
    End Sub
End Class
