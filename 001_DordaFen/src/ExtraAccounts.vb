''' <summary>
''' A pop-up form for entering extra ledger charges against the voucher open in MainTransaction2. On
''' load it fills the ledger heads and filters the two ledger pickers by voucher type. The Add
''' button appends rows to a local grid, and CalxVL keeps the ticked and unticked amount totals
''' current. Closing through Extraaccclosebtn copies every local row into MainTransaction2's ledger
''' grid and writes the totals and net amount back. It then spreads the ticked total over the
''' transaction rows and recomputes their sales, wholesale and MRP rates. While the form is open
''' MainTransaction2.Button4 is disabled, and it is enabled again when the form closes.
''' </summary>
Public Class ExtraAccounts
    Private Sub LedgerVoucherTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerVoucherTBLBindingNavigatorSaveItem.Click
        ' Validate commits any value still being typed in a control, and EndEdit commits the
        ' binding source's pending row. This order lets UpdateAll send every change in the dataset
        ' to the database.
        Me.Validate()
        Me.LedgerVoucherTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' Lets other forms run the Add logic without a click. sender and e are never assigned, so the
    ''' handler receives Nothing for both, and no value is returned.
    ''' </summary>
    Public Function EXClickAdd()
        Dim sender, e As Object
        ExtraAccAddBtn_Click(sender, e)
    End Function

    Private Sub ExtraAccounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both adapters get their connection string from Form1 before Fill runs, because Fill
        ' opens that connection. Only the ledger heads are filled here, not the voucher table.
        Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(DordaFenDBDataSet.LedgerHeadTbl)
        ' For Purchase and Sales Return, the first ledger list shows only CashOrBank ledgers and
        ' the second shows all others. Sales and Purchase Return swap them. Any other voucher type
        ' leaves both filters as they were.
        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then
            LedgerHeadTblBindingSource.Filter = "LedAccountSpecific = 'CashOrBank'"
            LedgerHeadTblBindingSource1.Filter = "LedAccountSpecific <> 'CashOrBank'"
        End If
        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
            LedgerHeadTblBindingSource.Filter = "LedAccountSpecific <> 'CashOrBank'"
            LedgerHeadTblBindingSource1.Filter = "LedAccountSpecific = 'CashOrBank'"
        End If
        ' Recalculates tickvalue and untickvalue so the labels match the rows already in the grid.
        CalxVL_Click(sender, e)
    End Sub

    Private Sub AllLedgerChk_CheckedChanged(sender As Object, e As EventArgs) Handles AllLedgerChk.CheckedChanged
        ' CheckedChanged fires on both checking and unchecking, so either change replaces the
        ' type-based filters from Load with a filter that only compares against a fixed literal.
        LedgerHeadTblBindingSource.Filter = "LedAccountSpecific <> 'loadalllsss'"
        LedgerHeadTblBindingSource1.Filter = "LedAccountSpecific <> 'loadalllsss'"
    End Sub

    Private Sub ExtraAccAddBtn_Click(sender As Object, e As EventArgs) Handles ExtraAccAddBtn.Click

        ' This runs before the empty check, so two blank ledger boxes are equal and also show this
        ' message.
        If ExtraAccLedger.Text = ExtraAccLedDR.Text Then

            MsgBox("Debit And Credit Ledgers Are Same")
            Exit Sub
        End If
        ' VB's And evaluates all three tests. A row is added only when both ledgers and the amount
        ' are filled in.
        If ExtraAccLedger.Text <> "" And ExtraAccAmt.Text <> "" And ExtraAccLedDR.Text <> "" Then
            ' The cell writes below go to CurrentRow, so they depend on the newly added row being
            ' the current one after this call.
            SelectNewRow(LedgerVoucherTBLDataGridView, LedgerVoucherTBLBindingSource.AddNew())
            ' Columns 0, 5, 7 and 18 are left unset. Column 19 is set to "YES", which CalxVL reads
            ' as a ticked row.
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.VcNoTxt.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = PostingDatePicker.Value
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = ExtraAccLedger.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = ExtraAccLedDR.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = LedLedgerTypeTextBox.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = LedgerUnderTextBox.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = NarrationTxt.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = ExtraAccAmt.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value = "InWords Not Generated"
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = MainTransaction2.UserLbL.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = LedLedgerTypeTextBox1.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value = LedgerUnderTextBox1.Text
            Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = "YES"
            ' The inputs are cleared only after a row is added, so a failed check keeps what the
            ' user typed.
            ExtraAccLedger.Text = ""
            ExtraAccLedDR.Text = ""
            ExtraAccAmt.Text = ""
            NarrationTxt.Text = ""

            CalxVL_Click(sender, e)

        End If


    End Sub

    Private Sub Extraaccclosebtn_Click(sender As Object, e As EventArgs) Handles Extraaccclosebtn.Click
        ' Recalculating first refreshes tickvalue, which the rate allocation further down divides
        ' by the bill amount.
        CalxVL_Click(sender, e)
        Dim i As Integer
        If MainTransaction2.LedgerVoucherTBLDataGridView.RowCount <> "0" Then

            Dim cr As Integer
            ' cr is RowCount + 1 and k starts at 1, so the loop body runs RowCount times. Each
            ' pass removes the current row of MainTransaction2's ledger grid and then moves to the
            ' next one.
            cr = MainTransaction2.LedgerVoucherTBLDataGridView.RowCount + 1
            MainTransaction2.LedgerVoucherTBLBindingSource.MoveFirst()

            Dim k As Integer
            k = 1
            While k < Val(cr)
                MainTransaction2.LedgerVoucherTBLBindingSource.RemoveCurrent()
                MainTransaction2.LedgerVoucherTBLBindingSource.MoveNext()
                k += 1
            End While
        End If
        i = 0
        ' Each local row becomes a new row in MainTransaction2, with all twenty columns 0 to 19
        ' copied through that grid's CurrentRow.
        For i = 0 To LedgerVoucherTBLDataGridView.RowCount - 1

            MainTransaction2.LedgerVoucherTBLBindingSource.AddNew()

            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(0).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(0).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(1).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(2).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(3).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(3).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(4).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(5).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(6).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(7).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(8).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(9).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(10).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(11).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(12).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(13).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(14).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(15).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(16).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(17).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(18).Value
            MainTransaction2.LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = Me.LedgerVoucherTBLDataGridView.Rows(i).Cells(19).Value


        Next
        Dim TotalValueSetValueSetLedReco4 As String = 0
        Dim ele As Integer
        ' Column 13 is summed over every row, ticked or not. The allocation below uses only the
        ' ticked total in tickvalue.
        For ele = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
            TotalValueSetValueSetLedReco4 += LedgerVoucherTBLDataGridView.Rows(ele).Cells(13).Value
        Next

        MainTransaction2.ExtraAcAmt.Text = TotalValueSetValueSetLedReco4
        ' This sum is the default. Lines below replace it for the four known voucher types, and
        ' any other type keeps this value.
        MainTransaction2.NetAmtMinExtraAc.Text = Val(MainTransaction2.BillAmountNet.Text) + Val(MainTransaction2.ExtraAcAmt.Text)

        Dim TotalValueSetValueSetLed2Reco4 As String = 0
        Dim x1 As Integer
        For x1 = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
            ' Column 95 of every transaction row adds up to the other-currency net amount.
            TotalValueSetValueSetLed2Reco4 += MainTransaction2.TransactionsTBLDataGridView.Rows(x1).Cells(95).Value
        Next
        MainTransaction2.OtherCurrencyNetAmt.Text = TotalValueSetValueSetLed2Reco4

        ' The other-currency amount uses the currency's format text, while the amounts below use
        ' the company's. With "N2", for example, 1234.5 formats as "1,234.50" and the Replace
        ' turns that into "1234.50".
        Dim s = "{0:" + MainTransaction2.CurrDecimalPlaceTextBox.Text + "}"
        MainTransaction2.OtherCurrencyNetAmt.Text = String.Format(s, CDbl(MainTransaction2.OtherCurrencyNetAmt.Text))
        MainTransaction2.OtherCurrencyNetAmt.Text = MainTransaction2.OtherCurrencyNetAmt.Text.Replace(",", String.Empty)
        ' Purchase and Sales Return add the extra amount to the net bill, and Sales and Purchase
        ' Return subtract it. For example, a net bill of 1000 with 50 extra gives 1050 or 950.
        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then
            MainTransaction2.NetAmtMinExtraAc.Text = Val(MainTransaction2.BillAmountNet.Text) + Val(MainTransaction2.ExtraAcAmt.Text)
        End If
        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
            MainTransaction2.NetAmtMinExtraAc.Text = Val(MainTransaction2.BillAmountNet.Text) - Val(MainTransaction2.ExtraAcAmt.Text)
        End If

        Dim s2 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        Dim s3 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        MainTransaction2.ExtraAcAmt.Text = String.Format(s3, CDbl(MainTransaction2.ExtraAcAmt.Text))
        MainTransaction2.ExtraAcAmt.Text = MainTransaction2.ExtraAcAmt.Text.Replace(",", String.Empty)
        MainTransaction2.NetAmtMinExtraAc.Text = String.Format(s2, CDbl(MainTransaction2.NetAmtMinExtraAc.Text))
        MainTransaction2.NetAmtMinExtraAc.Text = MainTransaction2.NetAmtMinExtraAc.Text.Replace(",", String.Empty)
        Dim k2 As Integer
        For k2 = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
            ' Each row's share of the ticked extra amount is the row's column 49 value divided by
            ' the net bill. For example, tickvalue 100, bill 1000 and column 49 of 250 give 25 in
            ' column 81. Column 82 adds that share to column 45, and column 83 divides the result
            ' by column 28.
            MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(81).Value = Val(tickvalue.Text) / Val(MainTransaction2.BillAmountNet.Text) * Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(49).Value)
            MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(82).Value = Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(45).Value) + Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(81).Value)
            MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(83).Value = Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(82).Value) / Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(28).Value)

            ' A zero sales percentage copies column 51 into 97 and stores 0 in 96. Otherwise 97 is
            ' column 83 raised by the percentage. For example, 20 at 10 percent gives 22.
            If Val(MainTransaction2.SalesRatePercentageTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(97).Value = MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(51).Value
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(96).Value = 0
            Else
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(96).Value = Val(MainTransaction2.SalesRatePercentageTextBox.Text)
                Dim tempGrsalesAw As String = Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(83).Value) * Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(96).Value) / 100
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(97).Value = Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(83).Value) + Val(tempGrsalesAw)
            End If
            ' Same rule for the wholesale rate: column 52 is the fallback, 98 holds the percentage
            ' and 99 holds the result.
            If Val(MainTransaction2.WholeSaleRatePercentageTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(99).Value = MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(52).Value
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(98).Value = 0
            Else
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(98).Value = Val(MainTransaction2.WholeSaleRatePercentageTextBox.Text)
                Dim tempGrsalesWs As String = Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(83).Value) * Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(98).Value) / 100
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(99).Value = Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(83).Value) + Val(tempGrsalesWs)
            End If

            ' Same rule for MRP: column 53 is the fallback, 100 holds the percentage and 101 holds
            ' the result.
            If Val(MainTransaction2.MRPRatePercentageTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(101).Value = MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(53).Value
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(100).Value = 0
            Else
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(100).Value = Val(MainTransaction2.MRPRatePercentageTextBox.Text)
                Dim tempGrsalesMRP As String = Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(83).Value) * Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(100).Value) / 100
                MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(101).Value = Val(MainTransaction2.TransactionsTBLDataGridView.Rows(k2).Cells(83).Value) + Val(tempGrsalesMRP)
            End If


        Next

        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" And Not Val(MainTransaction2.ExtraAcAmt.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(83).Visible = True
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(83).Visible = True
        End If

        ' Closing raises the Closed event, which enables MainTransaction2.Button4 again.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sums column 13 separately for rows marked "YES" in column 19 and for rows marked "NO". A row
    ''' with any other value in column 19 is counted in neither total.
    ''' </summary>
    Private Sub CalxVL_Click(sender As Object, e As EventArgs) Handles CalxVL.Click
        Dim TotalValueSetValueSetLedReco As String = 0
        Dim k As Integer

        For k = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
            If LedgerVoucherTBLDataGridView.Rows(k).Cells(19).Value = "YES" Then
                TotalValueSetValueSetLedReco += LedgerVoucherTBLDataGridView.Rows(k).Cells(13).Value
            End If

        Next
        tickvalue.Text = TotalValueSetValueSetLedReco
        ' The company format text is inserted into a format string, and the commas it produces are
        ' then stripped. This keeps the label numeric for Val and CDbl when other code reads it
        ' back.
        Dim s2 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"

        tickvalue.Text = String.Format(s2, CDbl(tickvalue.Text))
        tickvalue.Text = tickvalue.Text.Replace(",", String.Empty)


        Dim TotalValueSetValueSetLedReco1 As String = 0
        Dim i As Integer
        For i = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
            If LedgerVoucherTBLDataGridView.Rows(i).Cells(19).Value = "NO" Then
                TotalValueSetValueSetLedReco1 += LedgerVoucherTBLDataGridView.Rows(i).Cells(13).Value
            End If
        Next
        untickvalue.Text = TotalValueSetValueSetLedReco1

        Dim s1 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"

        untickvalue.Text = String.Format(s1, CDbl(untickvalue.Text))
        untickvalue.Text = untickvalue.Text.Replace(",", String.Empty)
    End Sub

    Private Sub LedgerVoucherTBLDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellEndEdit
        ' Recalculates the totals after each cell edit, so changing an amount or a YES/NO mark
        ' updates the labels right away.
        CalxVL_Click(sender, e)
    End Sub

    Private Sub RemoveBTN_Click(sender As Object, e As EventArgs) Handles RemoveBTN.Click

        ' The Integer RowCount is compared with the string "0", which VB converts. An empty grid
        ' shows a message instead of removing anything.
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then

            MsgBox("Table Empty")
            Exit Sub
        End If

        ' Only the current row is removed. tickvalue and untickvalue keep their old values until
        ' CalxVL next runs.
        LedgerVoucherTBLBindingSource.RemoveCurrent()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' The timer disables itself at the end, so this runs once each time the timer is enabled.
        ' It clears the inputs and disables MainTransaction2.Button4 while this form is open.
        ExtraAccLedger.Text = "" : ExtraAccLedDR.Text = "" : ExtraAccAmt.Text = ""
        MainTransaction2.Button4.Enabled = False
        CalxVL_Click(sender, e)
        Timer1.Enabled = False

    End Sub

    Private Sub ExtraAccounts_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Each time the form is activated, the border shape is stretched to the form's current
        ' size from the top-left corner.
        With Me.RectangleShape2
            .Width = Me.Width
            .Height = Me.Height
            .Left = 0
            .Top = 0
        End With
    End Sub

    Private Sub CClossBTN_Click(sender As Object, e As EventArgs) Handles CClossBTN.Click
        Me.Close()
    End Sub

    Private Sub ExtraAccounts_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Undoes the Button4 disable done by the timer tick, whichever button closed the form.
        MainTransaction2.Button4.Enabled = True
    End Sub

    Private Sub MovLbl_Click(sender As Object, e As EventArgs) Handles MovLbl.Click

    End Sub

    ''' <summary>
    ''' Drag state for moving the borderless form by MovLbl. mousex and mousey hold the cursor's
    ''' offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MovLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MovLbl.MouseMove
        ' The form is moved so the cursor keeps the offset taken at MouseDown. For example, Left
        ' 100 with the cursor at 130 gives mousex 30, and a cursor at 200 then puts Left at 170.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MovLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MovLbl.MouseDown
        drag = True 'Sets drag to True
        ' The offset is measured in screen coordinates, matching those used in MouseMove.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MovLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MovLbl.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub LedgerVoucherTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellContentClick

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The customs form opens only for this exact tax category text and only when
        ' MainTransaction2's tax total is zero. Otherwise a message is shown and nothing opens.
        If MainTransaction2.ComboBox1.Text <> "Imports Subject To VAT Either Paid At Customs Or Deferred" Then
            MsgBox("Please select Tax Category : Imports Subject To VAT Either Paid At Customs Or Deferred")
            Exit Sub
        End If
        If Val(MainTransaction2.TotalTaxTxt.Text) <> 0 Then
            MsgBox("Tax total must be zero for this voucher, as tax settlement is handled through customs.")
            Exit Sub
        End If
        With CustomsDeclaratonFrm
            ' TopMost keeps the customs form above this pop-up and the main transaction form.
            .TopMost = True
            .Show()
        End With

    End Sub
End Class
