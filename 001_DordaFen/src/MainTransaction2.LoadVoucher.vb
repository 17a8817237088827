' Loads a saved voucher into the transaction form when the load button is clicked. It fills the
' header controls from the current row of the single-transaction grid, then rebuilds the line-item
' grid by copying every row of DataGridView1 into a freshly emptied TransactionsTBLBindingSource.
' Whether DataGridView1 has rows decides the Alter flag (editing an existing voucher versus
' starting a new one), and that flag then drives the branch filter, the user and shift labels, the
' save permission and LinkLabel4. Totals come from CalculateTotals and are then adjusted by the
' stored rounding amount and sign. After that they are extended by summing the extra ledger
' amounts for the same voucher name, branch and number, before CalxVL_Click runs. Most blocks are
' wrapped in their own On Error GoTo label, so a failing cell read skips the rest of that block
' instead of stopping the whole load.
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here: the header is loaded and checked first, the line items are rebuilt next,
    ''' and totals, rounding and extra amounts come last because they read the controls that the
    ''' earlier steps fill.
    ''' </summary>
    Private Sub LoadBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadBtn.Click
        ' While the form holds lines imported from another transaction, loading is refused so
        ' those unsaved lines are not replaced. The voucher number box is put back to
        ' viewedVoucherNumber when that is set, and the user is told to save first.
        If ImportedFetchTXT.Text = "IMPORTED" Then
            If viewedVoucherNumber IsNot Nothing Then VcNoTxt.Text = viewedVoucherNumber
            MsgBox("PLEASE SAVE.... Could not able to exit imported from other transaction items without saving.")
            Exit Sub
        End If
        ' The wait cursor is set before any loading. Both normal ways out of the method after this
        ' point, the early return below and the final line, put it back to Default.
        Cursor = Cursors.WaitCursor
        ' LoadTransactionSingleData reports whether a header could be loaded. On False the method
        ' stops here and none of the controls below are touched.
        Dim LoadTransactionSingleDataDetected As Boolean = LoadTransactionSingleData()
        If LoadTransactionSingleDataDetected = False Then
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' Alter starts cleared and is decided further down from DataGridView1's row count. The
        ' message label is reset to plain black on white so no status from the previous voucher
        ' stays visible.
        Alter.Checked = False
        MessageLBL.Text = ""
        MessageLBL.BackColor = Color.White
        MessageLBL.ForeColor = Color.Black
        ' From here on, an error in any header assignment jumps to lblNulls. Examples are a DBNull
        ' cell that cannot become text, or a cell 83 that is not a date. The controls before the
        ' failing cell then hold the new voucher while the ones after it keep their old values.
        On Error GoTo lblNulls
        ' RowCount is compared with the string "0", which VB converts for a numeric test. The
        ' block therefore runs only when the header grid has at least one row, and it always reads
        ' that grid's current row.
        If TransactionSingleTBLDataGridView.RowCount <> "0" Then
            ' The cell numbers are column positions in the header grid. Reordering or inserting
            ' columns in that grid moves values into the wrong controls without raising any error.
            PartyMain.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(4).Value
            TaxNoTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value
            ReferMain.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(6).Value
            DatePicMain.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(7).Value
            PricelistCombo.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(9).Value
            EmployeeTxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(10).Value
            MSModeOfPaymentComboBox.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(24).Value
            StkLocCombo.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(43).Value
            NarrationTxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(33).Value
            DestBranchCmb.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(40).Value
            StkLocCombo.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(43).Value
            DestLocationCombo.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(44).Value 'Destination Loc
            ProjectRefLbl.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(47).Value
            AreaTxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(48).Value
            ComboBox1.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(49).Value
            PartyStateTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(50).Value
            PartyStateCodeTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(51).Value
            GSTTType.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(52).Value
            GSTBusType.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(53).Value
            CurrCMB.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(54).Value
            CurrAmountTextBox.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(55).Value
            OtherCurrencyNetAmt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(60).Value
            RefTxt1.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(62).Value
            RefTxt2.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(63).Value
            RefTxt3.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(64).Value
            RefTxt4.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(65).Value
            RefTxt5.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(66).Value
            RefTxt6.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(67).Value
            RefTxt7.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(68).Value
            RefTxt8.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(69).Value
            RefTxt9.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(70).Value
            RefTxt10.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(71).Value
            PartyMOB.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(73).Value
            PartyAddressTxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(74).Value
            ordertypttxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(75).Value
            orderrefertxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(76).Value
            ShiftTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(78).Value
            OrderIDTxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(81).Value
            TaxModeCmb.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(82).Value
            ' DATECPicker receives a Value rather than Text, so cell 83 must convert to a date.
            ' Anything else raises here and skips every assignment after this one.
            DATECPicker.Value = TransactionSingleTBLDataGridView.CurrentRow.Cells(83).Value
            DocumentNoTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(84).Value
            ForignCurrencyTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(85).Value
            ForignBillAmtTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(86).Value
            CIFValueTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(87).Value
            DutyCTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(88).Value
            TaxableCTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(89).Value
            VATCTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(90).Value
            OtherChargesTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(91).Value
            DefiniteTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(92).Value
            CreditLedgerCCmb.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(93).Value
        End If
lblNulls:
        ' LoadTransactions runs whether the header block finished or jumped here on an error,
        ' because lblNulls is the handler's landing point.
        LoadTransactions()
        ' The line binding source is emptied by removing its current item until the count reaches
        ' zero. The copy below then starts from an empty list, so grid row i is the item added on
        ' that pass.
        If TransactionsTBLBindingSource.Count > 0 Then
            TransactionsTBLBindingSource.MoveFirst()
            Do While TransactionsTBLBindingSource.Count > 0
                TransactionsTBLBindingSource.RemoveCurrent()
            Loop
        End If
        Dim i As Integer = 0
        ' Each DataGridView1 row is copied cell by cell by index, 0 to 133 except 119, so both
        ' grids need the same column layout. When DataGridView1 has no rows the loop body never
        ' runs and the line grid stays empty.
        For i = 0 To DataGridView1.RowCount - 1 Step +1
            ' AddNew appends a new bound item, and the grid row at index i is then written through
            ' its cells rather than through the item itself.
            TransactionsTBLBindingSource.AddNew()
            TransactionsTBLDataGridView.Rows(i).Cells(0).Value = DataGridView1.Rows(i).Cells(0).Value
            TransactionsTBLDataGridView.Rows(i).Cells(1).Value = DataGridView1.Rows(i).Cells(1).Value
            TransactionsTBLDataGridView.Rows(i).Cells(2).Value = DataGridView1.Rows(i).Cells(2).Value
            TransactionsTBLDataGridView.Rows(i).Cells(3).Value = DataGridView1.Rows(i).Cells(3).Value
            TransactionsTBLDataGridView.Rows(i).Cells(4).Value = DataGridView1.Rows(i).Cells(4).Value
            TransactionsTBLDataGridView.Rows(i).Cells(5).Value = DataGridView1.Rows(i).Cells(5).Value
            TransactionsTBLDataGridView.Rows(i).Cells(6).Value = DataGridView1.Rows(i).Cells(6).Value
            TransactionsTBLDataGridView.Rows(i).Cells(7).Value = DataGridView1.Rows(i).Cells(7).Value
            TransactionsTBLDataGridView.Rows(i).Cells(8).Value = DataGridView1.Rows(i).Cells(8).Value
            TransactionsTBLDataGridView.Rows(i).Cells(9).Value = DataGridView1.Rows(i).Cells(9).Value
            TransactionsTBLDataGridView.Rows(i).Cells(10).Value = DataGridView1.Rows(i).Cells(10).Value
            TransactionsTBLDataGridView.Rows(i).Cells(11).Value = DataGridView1.Rows(i).Cells(11).Value
            TransactionsTBLDataGridView.Rows(i).Cells(12).Value = DataGridView1.Rows(i).Cells(12).Value
            TransactionsTBLDataGridView.Rows(i).Cells(13).Value = DataGridView1.Rows(i).Cells(13).Value
            TransactionsTBLDataGridView.Rows(i).Cells(14).Value = DataGridView1.Rows(i).Cells(14).Value
            TransactionsTBLDataGridView.Rows(i).Cells(15).Value = DataGridView1.Rows(i).Cells(15).Value
            TransactionsTBLDataGridView.Rows(i).Cells(16).Value = DataGridView1.Rows(i).Cells(16).Value
            TransactionsTBLDataGridView.Rows(i).Cells(17).Value = DataGridView1.Rows(i).Cells(17).Value
            TransactionsTBLDataGridView.Rows(i).Cells(18).Value = DataGridView1.Rows(i).Cells(18).Value
            TransactionsTBLDataGridView.Rows(i).Cells(19).Value = DataGridView1.Rows(i).Cells(19).Value
            TransactionsTBLDataGridView.Rows(i).Cells(20).Value = DataGridView1.Rows(i).Cells(20).Value
            TransactionsTBLDataGridView.Rows(i).Cells(21).Value = DataGridView1.Rows(i).Cells(21).Value
            TransactionsTBLDataGridView.Rows(i).Cells(22).Value = DataGridView1.Rows(i).Cells(22).Value
            TransactionsTBLDataGridView.Rows(i).Cells(23).Value = DataGridView1.Rows(i).Cells(23).Value
            TransactionsTBLDataGridView.Rows(i).Cells(24).Value = DataGridView1.Rows(i).Cells(24).Value
            TransactionsTBLDataGridView.Rows(i).Cells(25).Value = DataGridView1.Rows(i).Cells(25).Value
            TransactionsTBLDataGridView.Rows(i).Cells(26).Value = DataGridView1.Rows(i).Cells(26).Value
            TransactionsTBLDataGridView.Rows(i).Cells(27).Value = DataGridView1.Rows(i).Cells(27).Value
            TransactionsTBLDataGridView.Rows(i).Cells(28).Value = DataGridView1.Rows(i).Cells(28).Value
            TransactionsTBLDataGridView.Rows(i).Cells(29).Value = DataGridView1.Rows(i).Cells(29).Value
            TransactionsTBLDataGridView.Rows(i).Cells(30).Value = DataGridView1.Rows(i).Cells(30).Value
            TransactionsTBLDataGridView.Rows(i).Cells(31).Value = DataGridView1.Rows(i).Cells(31).Value
            TransactionsTBLDataGridView.Rows(i).Cells(32).Value = DataGridView1.Rows(i).Cells(32).Value
            TransactionsTBLDataGridView.Rows(i).Cells(33).Value = DataGridView1.Rows(i).Cells(33).Value
            TransactionsTBLDataGridView.Rows(i).Cells(34).Value = DataGridView1.Rows(i).Cells(34).Value
            TransactionsTBLDataGridView.Rows(i).Cells(35).Value = DataGridView1.Rows(i).Cells(35).Value
            TransactionsTBLDataGridView.Rows(i).Cells(36).Value = DataGridView1.Rows(i).Cells(36).Value
            TransactionsTBLDataGridView.Rows(i).Cells(37).Value = DataGridView1.Rows(i).Cells(37).Value
            TransactionsTBLDataGridView.Rows(i).Cells(38).Value = DataGridView1.Rows(i).Cells(38).Value
            TransactionsTBLDataGridView.Rows(i).Cells(39).Value = DataGridView1.Rows(i).Cells(39).Value
            TransactionsTBLDataGridView.Rows(i).Cells(40).Value = DataGridView1.Rows(i).Cells(40).Value
            TransactionsTBLDataGridView.Rows(i).Cells(41).Value = DataGridView1.Rows(i).Cells(41).Value
            TransactionsTBLDataGridView.Rows(i).Cells(42).Value = DataGridView1.Rows(i).Cells(42).Value
            TransactionsTBLDataGridView.Rows(i).Cells(43).Value = DataGridView1.Rows(i).Cells(43).Value
            TransactionsTBLDataGridView.Rows(i).Cells(44).Value = DataGridView1.Rows(i).Cells(44).Value
            TransactionsTBLDataGridView.Rows(i).Cells(45).Value = DataGridView1.Rows(i).Cells(45).Value
            TransactionsTBLDataGridView.Rows(i).Cells(46).Value = DataGridView1.Rows(i).Cells(46).Value
            TransactionsTBLDataGridView.Rows(i).Cells(47).Value = DataGridView1.Rows(i).Cells(47).Value
            TransactionsTBLDataGridView.Rows(i).Cells(48).Value = DataGridView1.Rows(i).Cells(48).Value
            TransactionsTBLDataGridView.Rows(i).Cells(49).Value = DataGridView1.Rows(i).Cells(49).Value
            TransactionsTBLDataGridView.Rows(i).Cells(50).Value = DataGridView1.Rows(i).Cells(50).Value
            TransactionsTBLDataGridView.Rows(i).Cells(51).Value = DataGridView1.Rows(i).Cells(51).Value
            TransactionsTBLDataGridView.Rows(i).Cells(52).Value = DataGridView1.Rows(i).Cells(52).Value
            TransactionsTBLDataGridView.Rows(i).Cells(53).Value = DataGridView1.Rows(i).Cells(53).Value
            TransactionsTBLDataGridView.Rows(i).Cells(54).Value = DataGridView1.Rows(i).Cells(54).Value
            TransactionsTBLDataGridView.Rows(i).Cells(55).Value = DataGridView1.Rows(i).Cells(55).Value
            TransactionsTBLDataGridView.Rows(i).Cells(56).Value = DataGridView1.Rows(i).Cells(56).Value
            TransactionsTBLDataGridView.Rows(i).Cells(57).Value = DataGridView1.Rows(i).Cells(57).Value
            TransactionsTBLDataGridView.Rows(i).Cells(58).Value = DataGridView1.Rows(i).Cells(58).Value
            TransactionsTBLDataGridView.Rows(i).Cells(59).Value = DataGridView1.Rows(i).Cells(59).Value
            TransactionsTBLDataGridView.Rows(i).Cells(60).Value = DataGridView1.Rows(i).Cells(60).Value
            TransactionsTBLDataGridView.Rows(i).Cells(61).Value = DataGridView1.Rows(i).Cells(61).Value
            TransactionsTBLDataGridView.Rows(i).Cells(62).Value = DataGridView1.Rows(i).Cells(62).Value
            TransactionsTBLDataGridView.Rows(i).Cells(63).Value = DataGridView1.Rows(i).Cells(63).Value
            TransactionsTBLDataGridView.Rows(i).Cells(64).Value = DataGridView1.Rows(i).Cells(64).Value
            TransactionsTBLDataGridView.Rows(i).Cells(65).Value = DataGridView1.Rows(i).Cells(65).Value
            TransactionsTBLDataGridView.Rows(i).Cells(66).Value = DataGridView1.Rows(i).Cells(66).Value
            TransactionsTBLDataGridView.Rows(i).Cells(67).Value = DataGridView1.Rows(i).Cells(67).Value
            TransactionsTBLDataGridView.Rows(i).Cells(68).Value = DataGridView1.Rows(i).Cells(68).Value
            TransactionsTBLDataGridView.Rows(i).Cells(69).Value = DataGridView1.Rows(i).Cells(69).Value
            TransactionsTBLDataGridView.Rows(i).Cells(70).Value = DataGridView1.Rows(i).Cells(70).Value
            TransactionsTBLDataGridView.Rows(i).Cells(71).Value = DataGridView1.Rows(i).Cells(71).Value
            TransactionsTBLDataGridView.Rows(i).Cells(72).Value = DataGridView1.Rows(i).Cells(72).Value
            TransactionsTBLDataGridView.Rows(i).Cells(73).Value = DataGridView1.Rows(i).Cells(73).Value
            TransactionsTBLDataGridView.Rows(i).Cells(74).Value = DataGridView1.Rows(i).Cells(74).Value
            TransactionsTBLDataGridView.Rows(i).Cells(75).Value = DataGridView1.Rows(i).Cells(75).Value
            TransactionsTBLDataGridView.Rows(i).Cells(76).Value = DataGridView1.Rows(i).Cells(76).Value
            TransactionsTBLDataGridView.Rows(i).Cells(77).Value = DataGridView1.Rows(i).Cells(77).Value
            TransactionsTBLDataGridView.Rows(i).Cells(78).Value = DataGridView1.Rows(i).Cells(78).Value
            TransactionsTBLDataGridView.Rows(i).Cells(79).Value = DataGridView1.Rows(i).Cells(79).Value
            TransactionsTBLDataGridView.Rows(i).Cells(80).Value = DataGridView1.Rows(i).Cells(80).Value
            TransactionsTBLDataGridView.Rows(i).Cells(81).Value = DataGridView1.Rows(i).Cells(81).Value
            TransactionsTBLDataGridView.Rows(i).Cells(82).Value = DataGridView1.Rows(i).Cells(82).Value
            TransactionsTBLDataGridView.Rows(i).Cells(83).Value = DataGridView1.Rows(i).Cells(83).Value
            TransactionsTBLDataGridView.Rows(i).Cells(84).Value = DataGridView1.Rows(i).Cells(84).Value
            TransactionsTBLDataGridView.Rows(i).Cells(85).Value = DataGridView1.Rows(i).Cells(85).Value
            TransactionsTBLDataGridView.Rows(i).Cells(86).Value = DataGridView1.Rows(i).Cells(86).Value
            TransactionsTBLDataGridView.Rows(i).Cells(87).Value = DataGridView1.Rows(i).Cells(87).Value
            TransactionsTBLDataGridView.Rows(i).Cells(88).Value = DataGridView1.Rows(i).Cells(88).Value
            TransactionsTBLDataGridView.Rows(i).Cells(89).Value = DataGridView1.Rows(i).Cells(89).Value
            TransactionsTBLDataGridView.Rows(i).Cells(90).Value = DataGridView1.Rows(i).Cells(90).Value
            TransactionsTBLDataGridView.Rows(i).Cells(91).Value = DataGridView1.Rows(i).Cells(91).Value
            TransactionsTBLDataGridView.Rows(i).Cells(92).Value = DataGridView1.Rows(i).Cells(92).Value
            TransactionsTBLDataGridView.Rows(i).Cells(93).Value = DataGridView1.Rows(i).Cells(93).Value
            TransactionsTBLDataGridView.Rows(i).Cells(94).Value = DataGridView1.Rows(i).Cells(94).Value
            TransactionsTBLDataGridView.Rows(i).Cells(95).Value = DataGridView1.Rows(i).Cells(95).Value
            TransactionsTBLDataGridView.Rows(i).Cells(96).Value = DataGridView1.Rows(i).Cells(96).Value
            TransactionsTBLDataGridView.Rows(i).Cells(97).Value = DataGridView1.Rows(i).Cells(97).Value
            TransactionsTBLDataGridView.Rows(i).Cells(98).Value = DataGridView1.Rows(i).Cells(98).Value
            TransactionsTBLDataGridView.Rows(i).Cells(99).Value = DataGridView1.Rows(i).Cells(99).Value
            TransactionsTBLDataGridView.Rows(i).Cells(100).Value = DataGridView1.Rows(i).Cells(100).Value
            TransactionsTBLDataGridView.Rows(i).Cells(101).Value = DataGridView1.Rows(i).Cells(101).Value
            TransactionsTBLDataGridView.Rows(i).Cells(102).Value = DataGridView1.Rows(i).Cells(102).Value
            TransactionsTBLDataGridView.Rows(i).Cells(103).Value = DataGridView1.Rows(i).Cells(103).Value
            TransactionsTBLDataGridView.Rows(i).Cells(104).Value = DataGridView1.Rows(i).Cells(104).Value
            TransactionsTBLDataGridView.Rows(i).Cells(105).Value = DataGridView1.Rows(i).Cells(105).Value
            TransactionsTBLDataGridView.Rows(i).Cells(106).Value = DataGridView1.Rows(i).Cells(106).Value
            TransactionsTBLDataGridView.Rows(i).Cells(107).Value = DataGridView1.Rows(i).Cells(107).Value
            TransactionsTBLDataGridView.Rows(i).Cells(108).Value = DataGridView1.Rows(i).Cells(108).Value
            TransactionsTBLDataGridView.Rows(i).Cells(109).Value = DataGridView1.Rows(i).Cells(109).Value
            TransactionsTBLDataGridView.Rows(i).Cells(110).Value = DataGridView1.Rows(i).Cells(110).Value
            TransactionsTBLDataGridView.Rows(i).Cells(111).Value = DataGridView1.Rows(i).Cells(111).Value
            TransactionsTBLDataGridView.Rows(i).Cells(112).Value = DataGridView1.Rows(i).Cells(112).Value
            TransactionsTBLDataGridView.Rows(i).Cells(113).Value = DataGridView1.Rows(i).Cells(113).Value
            TransactionsTBLDataGridView.Rows(i).Cells(114).Value = DataGridView1.Rows(i).Cells(114).Value
            TransactionsTBLDataGridView.Rows(i).Cells(115).Value = DataGridView1.Rows(i).Cells(115).Value
            TransactionsTBLDataGridView.Rows(i).Cells(116).Value = DataGridView1.Rows(i).Cells(116).Value
            TransactionsTBLDataGridView.Rows(i).Cells(117).Value = DataGridView1.Rows(i).Cells(117).Value
            TransactionsTBLDataGridView.Rows(i).Cells(118).Value = DataGridView1.Rows(i).Cells(118).Value
            TransactionsTBLDataGridView.Rows(i).Cells(120).Value = DataGridView1.Rows(i).Cells(120).Value
            TransactionsTBLDataGridView.Rows(i).Cells(121).Value = DataGridView1.Rows(i).Cells(121).Value
            TransactionsTBLDataGridView.Rows(i).Cells(122).Value = DataGridView1.Rows(i).Cells(122).Value
            TransactionsTBLDataGridView.Rows(i).Cells(123).Value = DataGridView1.Rows(i).Cells(123).Value
            TransactionsTBLDataGridView.Rows(i).Cells(124).Value = DataGridView1.Rows(i).Cells(124).Value
            TransactionsTBLDataGridView.Rows(i).Cells(125).Value = DataGridView1.Rows(i).Cells(125).Value
            TransactionsTBLDataGridView.Rows(i).Cells(126).Value = DataGridView1.Rows(i).Cells(126).Value
            TransactionsTBLDataGridView.Rows(i).Cells(127).Value = DataGridView1.Rows(i).Cells(127).Value
            TransactionsTBLDataGridView.Rows(i).Cells(128).Value = DataGridView1.Rows(i).Cells(128).Value
            TransactionsTBLDataGridView.Rows(i).Cells(129).Value = DataGridView1.Rows(i).Cells(129).Value
            TransactionsTBLDataGridView.Rows(i).Cells(130).Value = DataGridView1.Rows(i).Cells(130).Value
            TransactionsTBLDataGridView.Rows(i).Cells(131).Value = DataGridView1.Rows(i).Cells(131).Value
            TransactionsTBLDataGridView.Rows(i).Cells(132).Value = DataGridView1.Rows(i).Cells(132).Value
            TransactionsTBLDataGridView.Rows(i).Cells(133).Value = DataGridView1.Rows(i).Cells(133).Value
            ' The row text colour follows the item kind in cell 19. For example, "SERVICES" gives
            ' blue, "FINISHED GOODS" dark goldenrod and "FIXED ASSET" dark violet; "GOODS" and any
            ' unlisted text fall to black.
            If TransactionsTBLDataGridView.Rows(i).Cells(19).Value = "GOODS" Then
                TransactionsTBLDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            ElseIf TransactionsTBLDataGridView.Rows(i).Cells(19).Value = "SERVICES" Then
                TransactionsTBLDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.Blue
            ElseIf TransactionsTBLDataGridView.Rows(i).Cells(19).Value = "GROUP ITEMS" Then
                TransactionsTBLDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.Teal
            ElseIf TransactionsTBLDataGridView.Rows(i).Cells(19).Value = "FINISHED GOODS" Then
                TransactionsTBLDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.DarkGoldenrod
            ElseIf TransactionsTBLDataGridView.Rows(i).Cells(19).Value = "FIXED ASSET" Then
                TransactionsTBLDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.DarkViolet
            ElseIf TransactionsTBLDataGridView.Rows(i).Cells(19).Value = "CONSUMABLES" Then
                TransactionsTBLDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.DarkGreen
            Else
                TransactionsTBLDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' No copied lines means a new voucher: Alter stays False and the header is reset to
        ' defaults. Where those defaults come from depends on whether the order processing form is
        ' currently visible.
        If DataGridView1.RowCount = "0" Then
            Alter.Checked = False
            ' With the order processing form hidden, the party, tax number, reference and
            ' narration are cleared, and the stock location comes from DefaultStkLocationTextBox.
            If OrderProcessingFrm.Visible = False Then
                ' An error among these defaults jumps to lblPascal and skips the defaults that
                ' follow it. One example is the voucher setting grid having no current row.
                On Error GoTo lblPascal
                PartyMain.Text = ""
                TaxNoTXT.Text = ""
                ReferMain.Text = ""
                NarrationTxt.Text = ""
                StkLocCombo.Text = DefaultStkLocationTextBox.Text
                ParOtstLbl.Text = "0"

                ' Price list, employee, payment mode, tax mode and item search mode each come from
                ' cells 58, 59, 60, 73 and 48 of the current voucher setting row. Each is set only
                ' when its cell is not DBNull, so an empty setting leaves that control's existing
                ' text in place.
                If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(58).Value) = False Then
                    PricelistCombo.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(58).Value
                End If
                If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(59).Value) = False Then
                    EmployeeTxt.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(59).Value
                End If
                If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(60).Value) = False Then
                    MSModeOfPaymentComboBox.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(60).Value
                End If
                If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(73).Value) = False Then
                    TaxModeCmb.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(73).Value
                End If
                If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(48).Value) = False Then
                    ItemSearchModeComboBox.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(48).Value
                End If

lblPascal:
            Else
                ' An error while reading the order processing form, such as its ledger grid having
                ' no current row, jumps to lblArrayButton and skips the remaining assignments.
                On Error GoTo lblArrayButton
                ' For a new voucher opened from order processing, the party comes from that form's
                ' current ledger row. Tax number, price list, employee, payment mode, discount
                ' percent and area come from its text boxes, while reference and narration are
                ' blanked.
                PartyMain.Text = OrderProcessingFrm.LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                TaxNoTXT.Text = OrderProcessingFrm.LedTaxRegTextBox.Text
                ReferMain.Text = ""
                PricelistCombo.Text = OrderProcessingFrm.LedDefaultPricelistTextBox.Text
                EmployeeTxt.Text = OrderProcessingFrm.PartyAreaDelDriverTextBox1.Text
                MSModeOfPaymentComboBox.Text = OrderProcessingFrm.LedDefaultMOPTextBox.Text
                NarrationTxt.Text = ""
                StkLocCombo.Text = DefaultStkLocationTextBox.Text
                DiscPers.Text = OrderProcessingFrm.LedDefaultDiscPerTextBox.Text
                AreaTxt.Text = OrderProcessingFrm.LedAreaTextBox.Text

                ParOtstLbl.Text = "0"
                ' Tax mode and item search mode still come from the voucher setting row, and each
                ' is applied only when its cell is not DBNull.
                If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(73).Value) = False Then ' Tax Mode
                    TaxModeCmb.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(73).Value
                End If

                If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(48).Value) = False Then  'item search mode ItemSearchModeComboBox
                    ItemSearchModeComboBox.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(48).Value
                End If

lblArrayButton:
            End If
        Else
            ' Any copied line marks the form as altering an existing voucher, which changes the
            ' branch list, the user source, the save rule and the LinkLabel4 visibility below.
            Alter.Checked = True
        End If

        ' For a new voucher only branches whose BranchIsEnable is 'Enable' are listed.
        If Alter.Checked = False Then
            BranchHeadTblBindingSource.Filter = "BranchIsEnable = 'Enable'"
            On Error GoTo lblAmt
            ' The destination branch from cell 40 is written again after the filter is set, so it
            ' is applied against the refiltered list. An error jumps to lblAmt and leaves the
            ' branch as it was.
            If TransactionSingleTBLDataGridView.RowCount <> "0" Then
                DestBranchCmb.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(40).Value
            End If
lblAmt:
        Else
            ' When altering, the filter excludes only rows marked 'DisplayAllBranches', so
            ' branches not marked 'Enable' stay in the list as well.
            BranchHeadTblBindingSource.Filter = "BranchIsEnable <> 'DisplayAllBranches'"
            On Error GoTo TaxLbl
            ' The same cell 40 reassignment as above, guarded by TaxLbl instead.
            If TransactionSingleTBLDataGridView.RowCount <> "0" Then
                DestBranchCmb.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(40).Value
            End If
TaxLbl:
        End If
        ' When altering, the user label comes from cell 11 of the stored header. The shift is
        ' taken from cell 78 only when that cell holds a real value, so a DBNull shift keeps
        ' whatever the header block already set.
        If Alter.Checked = True Then
            UserLbL.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(11).Value
            If TransactionSingleTBLDataGridView.CurrentRow IsNot Nothing AndAlso
               TransactionSingleTBLDataGridView.CurrentRow.Cells(78).Value IsNot Nothing AndAlso
               TransactionSingleTBLDataGridView.CurrentRow.Cells(78).Value IsNot DBNull.Value Then
                ShiftTXT.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(78).Value.ToString()
            End If
        Else
            ' A new voucher takes the user and shift currently shown on the main MDI form.
            UserLbL.Text = MdiMainFrm.UserLBL.Text
            ShiftTXT.Text = MdiMainFrm.ShiftTXT.Text
        End If
        ' Save is disabled only when all three conditions hold: cell 4 of the permission row is
        ' "Block", an existing voucher is being altered, and HoldTempTxt is not "Unhold". A new
        ' voucher can always be saved. Because And evaluates every operand, UsrPrmissDataGridView
        ' needs a current row even for a new voucher.
        If UsrPrmissDataGridView.CurrentRow.Cells(4).Value = "Block" And Alter.Checked = True And HoldTempTxt.Text <> "Unhold" Then
            SaveButn.Enabled = False
        Else
            SaveButn.Enabled = True
        End If
        ' CalculateTotals must run before the rounding step, because the stored rounding is
        ' applied to the BillAmountNet it produces.
        CalculateTotals()
        If TransactionSingleTBLDataGridView.RowCount <> "0" Then
            ' An error in the rounding step, such as a DBNull cell or an amount CDbl cannot parse,
            ' jumps to lblLook and leaves the remaining rounding undone.
            On Error GoTo lblLook
            ' Cell 45 holds the rounding amount and cell 46 its sign. Only "-" or "+" change the
            ' net, so any other sign leaves the calculated amount as it is. For example, a net of
            ' 100.40 with rounding 0.40 and sign "-" becomes 100.
            RoundTxtBox.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(45).Value
            RndSymbol.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(46).Value

            If RndSymbol.Text = "-" Then
                BillAmountNet.Text = Val(BillAmountNet.Text) - Val(RoundTxtBox.Text)
                ' The format is built from ComDesimalPlsTextBox, so a text of N2 gives "{0:N2}"
                ' and 100 shows as "100.00". Thousands commas are then stripped so that "1,234.50"
                ' becomes "1234.50", because later Val calls stop at a comma and would read
                ' "1,234.50" as 1.
                Dim DecimalFormat As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                BillAmountNet.Text = String.Format(DecimalFormat, CDbl(BillAmountNet.Text))
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
                RoundTxtBox.Text = String.Format(DecimalFormat, CDbl(RoundTxtBox.Text))
                RoundTxtBox.Text = RoundTxtBox.Text.Replace(",", String.Empty)
            End If
            If RndSymbol.Text = "+" Then
                ' Same as the "-" case, but the rounding is added: 99.60 with 0.40 gives 100,
                ' shown under an N2 format as "100.00".
                BillAmountNet.Text = Val(BillAmountNet.Text) + Val(RoundTxtBox.Text)
                Dim DecimalFormat As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                BillAmountNet.Text = String.Format(DecimalFormat, CDbl(BillAmountNet.Text))
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
                RoundTxtBox.Text = String.Format(DecimalFormat, CDbl(RoundTxtBox.Text))
                RoundTxtBox.Text = RoundTxtBox.Text.Replace(",", String.Empty)
            End If
        End If
lblLook:
        'extra code for purchase purpose
        LedgerVoucherTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' The ledger rows are fetched by voucher title, current branch and voucher number. The
        ' binding source filter then repeats the same three conditions on the table, so the grid
        ' shows only this voucher's extra ledger lines.
        LedgerVoucherTBLTableAdapter.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNo(Me.DordaFenDBDataSet.LedgerVoucherTBL, TittleHead.Text, MdiMainFrm.branchlbl.Text, VcNoTxt.Text)
        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherName = '" & TittleHead.Text & "'and LedSinBranch ='" & MdiMainFrm.branchlbl.Text & "'and LedSinVoucherNo ='" & VcNoTxt.Text & "'"
        Dim Extraamount As String
        ' Any error while summing, formatting or running CalxVL_Click jumps to bobda. When the
        ' failure comes earlier, CalxVL_Click is skipped and the extra-amount boxes may keep old
        ' values.
        On Error GoTo bobda
        ' Cell 13 of every filtered ledger row is added up. For example, rows of 30 and 20 give
        ' 50, and a bill net of 1000 then makes NetAmtMinExtraAc 1050. With no ledger rows the
        ' extra amount stays 0 and the two totals match.
        Extraamount = 0
        Dim i110 As Integer = 0
        For i110 = 0 To LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
            Extraamount += LedgerVoucherTBLDataGridView.Rows(i110).Cells(13).Value
        Next
        ExtraAcAmt.Text = Extraamount
        NetAmtMinExtraAc.Text = Val(BillAmountNet.Text) + Val(ExtraAcAmt.Text)
        ' Both extra-amount boxes use the same company decimal format and drop thousands commas,
        ' for the same Val reason as in the rounding step.
        Dim DecimalFormat2 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Dim DecimalFormat3 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ExtraAcAmt.Text = String.Format(DecimalFormat3, CDbl(ExtraAcAmt.Text))
        ExtraAcAmt.Text = ExtraAcAmt.Text.Replace(",", String.Empty)
        NetAmtMinExtraAc.Text = String.Format(DecimalFormat2, CDbl(NetAmtMinExtraAc.Text))
        NetAmtMinExtraAc.Text = NetAmtMinExtraAc.Text.Replace(",", String.Empty)
        ' CalxVL_Click is called directly with this click's sender and arguments, only after the
        ' extra amounts and net figures are in place.
        CalxVL_Click(sender, e)
        'end
bobda:
        ' An error here, for example the voucher setting grid having no current row, jumps to
        ' chodo.
        On Error GoTo chodo
        ' Column 83 of the line grid is shown for a purchase voucher with a non-zero extra amount.
        ' Nothing in this method hides it, so in every other case it keeps whatever visibility it
        ' already had.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" And Val(ExtraAcAmt.Text) <> 0 Then
            TransactionsTBLDataGridView.Columns(83).Visible = True
        End If
chodo:

        If TransactionSingleTBLDataGridView.RowCount <> "0" Then
            ' The currency conversion box is cleared when cell 54 reads "Home Currency" and
            ' checked for any other value. An error jumps to lblNulls1 and leaves the box
            ' unchanged.
            On Error GoTo lblNulls1
            If TransactionSingleTBLDataGridView.CurrentRow.Cells(54).Value = "Home Currency" Then
                CurrConvCheck.Checked = False
            Else
                CurrConvCheck.Checked = True
            End If
lblNulls1:
        End If
        ' LinkLabel4 is shown only while an existing voucher is being altered.
        If Alter.Checked = True Then
            LinkLabel4.Visible = True
        Else
            LinkLabel4.Visible = False
        End If
        ' The pending price update text is cleared, and the loaded reference is copied into
        ' Referance2txt so both fields start from the same value.
        updatePriceTXT.Text = ""
        Referance2txt.Text = ReferMain.Text
        ' Restoring the cursor is the last step, so it happens only after every block above has
        ' run or been skipped by its handler.
        Cursor = Cursors.Default
    End Sub

End Class
