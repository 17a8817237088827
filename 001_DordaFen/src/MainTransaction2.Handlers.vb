Imports System.IO.Ports

' Handlers of the voucher screen that no other piece of this class holds: the events that no
' handler was joined to, and the methods the other pieces call (EnableBtns, the round-off buttons).
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ' Title-bar drag state used by TittleHead_MouseDown/MouseMove/MouseUp.
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Turns the save buttons of all payment modes back on after a save was refused.
    ''' </summary>
    Private Sub EnableBtns()
        CashSaveBtn.Enabled = True
        SaveBankBTN.Enabled = True
        CreditSaveBtn.Enabled = True
        MixedSaveBtn.Enabled = True
        NoneSaveBtn.Enabled = True
    End Sub

    Private Sub BankBtn_Click(sender As Object, e As EventArgs) Handles BankBtn.Click
        TabControl1.Visible = True
        MOPCashBtn.BackColor = Color.FromArgb(13, 7, 10)
        BankBtn.BackColor = Color.FromArgb(127, 69, 100)
        CreditBtn.BackColor = Color.FromArgb(13, 7, 10)
        MixedBtn.BackColor = Color.FromArgb(13, 7, 10)
        NoneBtn.BackColor = Color.FromArgb(13, 7, 10)
        HoldMOPBtn.BackColor = Color.FromArgb(13, 7, 10)
        ' Only bank ledgers flagged for payment display are offered.
        LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Bank'and DisplayMOP ='Enable'"
        SaveBankBTN.Enabled = True
        If Alter.Checked = True Then
            ' Cell 27 holds the stored bank account (MSMOPBankAccount); an unreadable cell leaves
            ' the account as it is.
            On Error GoTo L0
            BankCmb.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(27).Value
L0:
        End If
        MSModeOfPaymentComboBox.Text = "Bank"
        BankAmt.Text = BillAmountNet.Text
        Dim roundamt As String
        roundamt = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        BankAmt.Text = String.Format(roundamt, CDbl(BankAmt.Text))
        BankAmt.Text = BankAmt.Text.Replace(",", String.Empty)
        PostDatedPicker.Value = DatePicMain.Value
        TabControl1.SelectedIndex = 1
        BankCmb.Focus()
    End Sub

    Private Sub MOPClosBtn_Click(sender As Object, e As EventArgs) Handles MOPClosBtn.Click
        GrpMOP.Visible = False
        SearchText2.Focus()
    End Sub

    ''' <summary>
    ''' Applies the round-off amount in RoundTxtBox upwards: the net amount is the totals plus it,
    ''' the same way a loaded voucher applies its stored round-off with "+".
    ''' </summary>
    Private Sub RoundPlsBtn_Click(sender As Object, e As EventArgs) Handles RoundPlsBtn.Click
        CalculateTotals()
        RndSymbol.Text = "+"
        BillAmountNet.Text = Val(BillAmountNet.Text) + Val(RoundTxtBox.Text)
        Dim DecimalFormat As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        BillAmountNet.Text = String.Format(DecimalFormat, CDbl(BillAmountNet.Text))
        BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
        RoundTxtBox.Text = String.Format(DecimalFormat, CDbl(Val(RoundTxtBox.Text)))
        RoundTxtBox.Text = RoundTxtBox.Text.Replace(",", String.Empty)
    End Sub

    ''' <summary>
    ''' Applies the round-off amount in RoundTxtBox downwards ("-").
    ''' </summary>
    Private Sub RoundMinBtn_Click(sender As Object, e As EventArgs) Handles RoundMinBtn.Click
        CalculateTotals()
        RndSymbol.Text = "-"
        BillAmountNet.Text = Val(BillAmountNet.Text) - Val(RoundTxtBox.Text)
        Dim DecimalFormat As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        BillAmountNet.Text = String.Format(DecimalFormat, CDbl(BillAmountNet.Text))
        BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
        RoundTxtBox.Text = String.Format(DecimalFormat, CDbl(Val(RoundTxtBox.Text)))
        RoundTxtBox.Text = RoundTxtBox.Text.Replace(",", String.Empty)
    End Sub

    ''' <summary>
    ''' A new currency re-prices the converted columns 88 to 95 of every line at its rate.
    ''' </summary>
    Private Sub CurrCMB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CurrCMB.SelectedIndexChanged, CurrCMB.LostFocus
        If CurrConvCheck.Checked = False Then Exit Sub
        convinfolbl.Text = "One " & CurrCMB.Text & " = " & MdiMainFrm.ComMajorCurTextBox.Text
        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            TransactionsTBLDataGridView.Rows(i).Cells(88).Value = CurrCMB.Text
            TransactionsTBLDataGridView.Rows(i).Cells(89).Value = CurrAmountTextBox.Text
            TransactionsTBLDataGridView.Rows(i).Cells(90).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(31).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
            TransactionsTBLDataGridView.Rows(i).Cells(91).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(90).Value) * Val(TransactionsTBLDataGridView.Rows(i).Cells(28).Value)
            TransactionsTBLDataGridView.Rows(i).Cells(92).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(46).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
            TransactionsTBLDataGridView.Rows(i).Cells(93).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(91).Value) - Val(TransactionsTBLDataGridView.Rows(i).Cells(92).Value)
            TransactionsTBLDataGridView.Rows(i).Cells(94).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(48).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
            TransactionsTBLDataGridView.Rows(i).Cells(95).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(49).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
        Next
        CalculateTotals()
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Removing a line needs a current line.
        RemoveSelectedLineAltDelToolStripMenuItem.Visible = TransactionsTBLDataGridView.RowCount <> 0
    End Sub

    Private Sub CreateNewItemCtrlIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateNewItemCtrlIToolStripMenuItem.Click
        CreateItemBtn_Click(sender, e)
    End Sub

    Private Sub VoucherOptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VoucherOptionsToolStripMenuItem.Click
        VoucherOptionsFrm.Show()
        VoucherOptionsFrm.TopMost = True
    End Sub

    Private Sub RefreshF5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshF5ToolStripMenuItem.Click
        Me.ContextMenuStrip3.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub ImportFromOtherTransactionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportFromOtherTransactionsToolStripMenuItem.Click
        ImportingFrm.Show()
        ImportingFrm.TopMost = True
    End Sub

    ''' <summary>
    ''' F10 / "RePrint Voucher": shows the loaded voucher again in the invoice preview.
    ''' </summary>
    Private Sub RePrintVoucherF11ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RePrintVoucherF11ToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount = 0 Then Exit Sub
        If MdiMainFrm.ComTransactionQRcodeTextBox.Text = "Enabled" Then
            QrBtn_Click(sender, e)
        End If
        InvoiceFrm.VoucherType.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        InvoiceFrm.VcNameTxt.Text = TittleHead.Text
        InvoiceFrm.VcNoTxt.Text = VcNoTxt.Text
        InvoiceFrm.ProjectReferNo.Text = ProjectRefLbl.Text
        InvoiceFrm.partytxt.Text = PartyMain.Text
        InvoiceFrm.StockLocationtxt.Text = StkLocCombo.Text
        InvoiceFrm.previewtimer.Enabled = True
        InvoiceFrm.Show()
        InvoiceFrm.TopMost = True
    End Sub

    ''' <summary>
    ''' Splits the net amount in FullAmtTxt one character per tick into the major and minor parts
    ''' and writes them in words, as the main window does for its own amounts.
    ''' </summary>
    Private Sub inwordsseperatetimer_Tick(sender As Object, e As EventArgs) Handles inwordsseperatetimer.Tick
        If Me.FullAmtTxt.Text <> "" Then
            LenTextBox.Text = CStr(Len(FullAmtTxt.Text))
            LenTextBox.Text = Val(LenTextBox.Text) - 1
            LoadLetterTxt.Text = Microsoft.VisualBasic.Left(FullAmtTxt.Text, 1)
            RightTextBox.Text = Microsoft.VisualBasic.Right(FullAmtTxt.Text, Val(LenTextBox.Text))
            FullAmtTxt.Text = RightTextBox.Text
            If LoadLetterTxt.Text <> "." Then
                If finddot.Text = "YES" Then
                    MinorTxt.Text = MinorTxt.Text + LoadLetterTxt.Text
                Else
                    MajorTxt.Text = MajorTxt.Text + LoadLetterTxt.Text
                End If
            End If
            If LoadLetterTxt.Text = "." Then
                finddot.Text = "YES"
            End If
            If FullAmtTxt.Text = "" Then
                inwordsseperatetimer.Enabled = False
                InWordsMajorTxt.Text = AmountInWords(MajorTxt.Text)
                InWordsMinor.Text = ""
                If Val(MinorTxt.Text) > 0 Then InWordsMinor.Text = AmountInWords(MinorTxt.Text)
                If Val(MinorTxt.Text) > 0 Then
                    InWords.Text = InWordsMajorTxt.Text & " " & MdiMainFrm.ComMajorCurTextBox.Text & " And " & InWordsMinor.Text & " " & MdiMainFrm.ComMinorCurTextBox.Text & " Only"
                Else
                    InWords.Text = InWordsMajorTxt.Text & " " & MdiMainFrm.ComMajorCurTextBox.Text & " Only"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The same for the amount in the other currency (FullAmtTxt2), named with the currency's own
    ''' major and minor words.
    ''' </summary>
    Private Sub inwordsseperatetimer2_Tick(sender As Object, e As EventArgs) Handles inwordsseperatetimer2.Tick
        If Me.FullAmtTxt2.Text <> "" Then
            LenTextBox2.Text = CStr(Len(FullAmtTxt2.Text))
            LenTextBox2.Text = Val(LenTextBox2.Text) - 1
            LoadLetterTxt2.Text = Microsoft.VisualBasic.Left(FullAmtTxt2.Text, 1)
            RightTextBox2.Text = Microsoft.VisualBasic.Right(FullAmtTxt2.Text, Val(LenTextBox2.Text))
            FullAmtTxt2.Text = RightTextBox2.Text
            If LoadLetterTxt2.Text <> "." Then
                If finddot2.Text = "YES" Then
                    MinorTxt2.Text = MinorTxt2.Text + LoadLetterTxt2.Text
                Else
                    MajorTxt2.Text = MajorTxt2.Text + LoadLetterTxt2.Text
                End If
            End If
            If LoadLetterTxt2.Text = "." Then
                finddot2.Text = "YES"
            End If
            If FullAmtTxt2.Text = "" Then
                inwordsseperatetimer2.Enabled = False
                InWordsMajorTxt2.Text = AmountInWords(MajorTxt2.Text)
                InWordsMinor2.Text = ""
                If Val(MinorTxt2.Text) > 0 Then InWordsMinor2.Text = AmountInWords(MinorTxt2.Text)
                If Val(MinorTxt2.Text) > 0 Then
                    InWords2.Text = InWordsMajorTxt2.Text & " " & CurrInwMajorTextBox.Text & " And " & InWordsMinor2.Text & " " & CurrInwMinorTextBox.Text & " Only"
                Else
                    InWords2.Text = InWordsMajorTxt2.Text & " " & CurrInwMajorTextBox.Text & " Only"
                End If
            End If
        End If
    End Sub

    ' Words for a whole number in the company's currency mode (International or Asian grouping).
    Private Function AmountInWords(digits As String) As String
        If digits = String.Empty Then Return String.Empty
        Dim wholeNumber As Long = digits
        If MdiMainFrm.ComCurrencyModeTextBox.Text = "Asian" Then
            Return New Converter(wholeNumber, Converter.ConvertStyle.Asian).Convert()
        End If
        Return New Converter(wholeNumber, Converter.ConvertStyle.English).Convert()
    End Function

    ' Mono's grid adds a second row when the pending new row of its BindingSource is committed,
    ' and BindingSource.AddNew leaves the position on the old row. The rows are rebuilt from the
    ' list and the new row made current, as .NET does, so the CurrentRow writes that follow
    ' AddNew reach the new row.
    Private Sub BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles TransactionsTBLBindingSource.ListChanged, TaxSummaryTBLBindingSource.ListChanged
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded Then Exit Sub
        Dim source = CType(sender, BindingSource)
        Dim grid = If(source Is TaxSummaryTBLBindingSource, TaxSummaryTBLDataGridView, TransactionsTBLDataGridView)
        If grid.RowCount <> source.Count Then source.ResetBindings(False)
        Dim added = TryCast(source(e.NewIndex), DataRowView)
        If added Is Nothing OrElse Not added.IsNew Then Exit Sub
        source.Position = e.NewIndex
        If grid.CurrentRow Is Nothing OrElse grid.CurrentRow.Index <> e.NewIndex Then
            grid.CurrentCell = grid.Rows(e.NewIndex).Cells(grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index)
        End If
    End Sub
End Class
