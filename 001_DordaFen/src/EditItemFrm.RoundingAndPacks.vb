' Event handlers for the item editing form. Leaving any rate, discount, reorder or tax-class
' field, and the first timer tick, each run DecimalPlaceBtn_Click. Choosing the unit-conversion
' option loads up to four pack rows for the item into four sets of boxes: Bigger, 2nd, 3rd and
' 4th. Smaller packs take their cost and prices from the Bigger pack in proportion to quantity,
' and markup percentages turn a pack's cost into a price. Assigning a Text fires that box's
' TextChanged handler, so edits chain: a Bigger markup rewrites the Bigger price, which then
' recomputes every smaller pack that has a quantity.
Partial Public Class EditItemFrm
    Inherits Form

    ''' <summary>
    ''' Each LostFocus handler here passes its own sender and args to DecimalPlaceBtn_Click, so that
    ''' routine receives the field being left as sender, not the button.
    ''' </summary>
    Private Sub CostRateTxt_LostFocus(sender As Object, e As EventArgs) Handles CostRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub SalesRateTxt_TextChanged(sender As Object, e As EventArgs) Handles SalesRateTxt.TextChanged
    End Sub
    Private Sub SalesRateTxt_LostFocus(sender As Object, e As EventArgs) Handles SalesRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub WholeSaleRateTxt_TextChanged(sender As Object, e As EventArgs) Handles WholeSaleRateTxt.TextChanged
    End Sub
    Private Sub WholeSaleRateTxt_LostFocus(sender As Object, e As EventArgs) Handles WholeSaleRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub MRPTxt_TextChanged(sender As Object, e As EventArgs) Handles MRPTxt.TextChanged
    End Sub
    Private Sub MRPTxt_LostFocus(sender As Object, e As EventArgs) Handles MRPTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub MinRateTxt_LostFocus(sender As Object, e As EventArgs) Handles MinRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub MaxRateTxt_LostFocus(sender As Object, e As EventArgs) Handles MaxRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub ReOrderLevelTxt_TextChanged(sender As Object, e As EventArgs) Handles ReOrderLevelTxt.TextChanged
    End Sub
    Private Sub ReOrderLevelTxt_LostFocus(sender As Object, e As EventArgs) Handles ReOrderLevelTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub DiscountPerTxt_TextChanged(sender As Object, e As EventArgs) Handles DiscountPerTxt.TextChanged
    End Sub
    Private Sub DiscountPerTxt_LostFocus(sender As Object, e As EventArgs) Handles DiscountPerTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The tax class combo is in this group too, so leaving it runs the same routine as the rate
    ''' boxes.
    ''' </summary>
    Private Sub TaxClassCmb_LostFocus(sender As Object, e As EventArgs) Handles TaxClassCmb.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub ShortKeysToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' The message text is copied before Show so the form opens with it. Setting TopMost after
        ' Show keeps the default MsgForm instance above other windows.
        MsgForm.MsgLabel.Text = MessageTxt.Text
        MsgForm.Show()
        MsgForm.TopMost = True
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Acts as a one-shot delayed start: it runs the shared routine, sets ReminderChk from
        ' SrvRemindercmb, then disables itself so no later tick follows.
        DecimalPlaceBtn_Click(sender, e)
        ' The match is exact, so any other text, including blank, unchecks the box.
        If SrvRemindercmb.Text = "Enabled" Then ReminderChk.Checked = True Else ReminderChk.Checked = False
        Timer1.Enabled = False
    End Sub
    Private Sub CategoryCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CategoryCmb.SelectedIndexChanged
    End Sub
    Private Sub CategoryCmb_LostFocus(sender As Object, e As EventArgs) Handles CategoryCmb.LostFocus
        ' Only when the main form's tax type label reads exactly "GST" is the category's default
        ' tax class copied into TaxClassCmb. With any other tax type, leaving the category keeps
        ' the tax class already chosen.
        If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then TaxClassCmb.Text = CategoryDefTaxClassTextBox.Text
    End Sub
    Private Sub NewSectionBtn_Click(sender As Object, e As EventArgs) Handles NewSectionBtn.Click
        NewSection.Show()
        NewSection.TopMost = True
    End Sub

    Private Sub SrvReminderTxt_TextChanged(sender As Object, e As EventArgs) Handles SrvReminderTxt.TextChanged
        ' Val turns blank or non-numeric text into 0, so clearing the box or typing letters leaves
        ' ReminderChk untouched. With a nonzero value the due title decides: Next Service, AMC
        ' Expiry and Insurance Expiry check it, Nill and Warranty Till uncheck it, and any other
        ' title leaves it as it was.
        If Val(SrvReminderTxt.Text) <> 0 Then
            If DueTittleCmb.Text = "Nill" Then ReminderChk.Checked = False
            If DueTittleCmb.Text = "Next Service" Then ReminderChk.Checked = True
            If DueTittleCmb.Text = "Warranty Till" Then ReminderChk.Checked = False
            If DueTittleCmb.Text = "AMC Expiry" Then ReminderChk.Checked = True
            If DueTittleCmb.Text = "Insurance Expiry" Then ReminderChk.Checked = True
        End If
    End Sub

    Private Sub UnitCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UnitCmb.SelectedIndexChanged
        ' The text match is exact. Picking any other unit only hides the panel, and the pack boxes
        ' keep whatever they showed before.
        If UnitCmb.Text = "Unit Conversion" Then
            ConversionPnl.Visible = True
            ' The connection string is taken from Form1's connection text box before each fill, so
            ' the query goes to whatever database that box names at that moment.
            UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Reloads UnitConvertionHead for the code in itemcodeedit. The loop below then reads
            ' the rows from UnitConvertionHeadDataGridView, not from the table directly.
            UnitConvertionHeadTableAdapter.FillByConvItemCode(Me.DordaFenDBDataSet.UnitConvertionHead, itemcodeedit.Text)
            Dim i As Integer
            ' Row i goes to pack set i: row 0 to the Bigger boxes and rows 1 to 3 to the 2nd, 3rd
            ' and 4th boxes. Rows past index 3 are ignored, and with fewer than four rows the
            ' unused sets keep their earlier contents. Cells 1 to 12 are read by position, so
            ' reordering grid columns changes what lands in each box; cell 0 is never read.
            For i = 0 To UnitConvertionHeadDataGridView.RowCount - 1 Step 1
                If i = 0 Then
                    ' Setting UnitNameBigger fires UnitNameBigger_TextChanged, which builds
                    ' ItemNameBigger from ItemNameTxt. The later assignment from cell 9 overwrites
                    ' that, so the stored name is what remains.
                    UnitNameBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(1).Value
                    QtyBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(2).Value
                    ConvUnitBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(3).Value
                    ' Assigning CostBigger fires CostBigger_TextChanged, which recomputes the
                    ' smaller packs from whatever quantities they hold at that moment. Rows 1 to
                    ' 3, written later in the loop, replace those derived values with stored ones.
                    CostBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(4).Value
                    RetailAmtBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(5).Value
                    WholeSaleBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(6).Value
                    MRPPriceBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(7).Value
                    BarcodeBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(8).Value
                    ItemNameBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(9).Value
                    LastCostBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(10).Value
                    AvgCostBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(11).Value
                    LandedCostBigger.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(12).Value
                End If
                If i = 1 Then
                    UnitName2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(1).Value
                    ' Setting Qty2nd fires Qty2nd_TextChanged, which derives cost and prices from
                    ' the Bigger pack. The next four assignments replace them with this row's
                    ' stored values, so loaded data appears as stored rather than re-derived.
                    Qty2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(2).Value
                    ConvUnit2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(3).Value
                    Cost2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(4).Value
                    RetailAmt2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(5).Value
                    WholeSale2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(6).Value
                    MRPPrice2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(7).Value
                    Barcode2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(8).Value
                    ItemName2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(9).Value
                    LastCost2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(10).Value
                    AvgCost2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(11).Value
                    LandedCost2nd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(12).Value
                End If
                If i = 2 Then
                    UnitName3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(1).Value
                    Qty3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(2).Value
                    ConvUnit3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(3).Value
                    Cost3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(4).Value
                    RetailAmt3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(5).Value
                    WholeSale3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(6).Value
                    MRPPrice3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(7).Value
                    Barcode3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(8).Value
                    ItemName3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(9).Value
                    LastCost3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(10).Value
                    AvgCost3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(11).Value
                    LandedCost3rd.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(12).Value
                End If
                If i = 3 Then
                    UnitName4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(1).Value
                    Qty4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(2).Value
                    ConvUnit4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(3).Value
                    Cost4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(4).Value
                    RetailAmt4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(5).Value
                    WholeSale4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(6).Value
                    MRPPrice4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(7).Value
                    Barcode4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(8).Value
                    ItemName4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(9).Value
                    LastCost4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(10).Value
                    AvgCost4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(11).Value
                    LandedCost4th.Text = UnitConvertionHeadDataGridView.Rows(i).Cells(12).Value
                End If
            Next
        Else : ConversionPnl.Visible = False
        End If
    End Sub
    Private Sub MoreConverChk_CheckedChanged(sender As Object, e As EventArgs) Handles MoreConverChk.CheckedChanged
        If MoreConverChk.Checked = True Then
            MoreConvPnl.Visible = True
        Else : MoreConvPnl.Visible = False
        End If
    End Sub
    Private Sub FillByConvItemCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByConvItemCodeToolStripButton.Click
        Try
            ' Refills the same table from the code typed in the toolbar box. It only reloads data
            ' and does not copy rows into the pack boxes, as UnitCmb_SelectedIndexChanged does.
            ' Any failure is shown in a message box instead of being thrown.
            UnitConvertionHeadTableAdapter.FillByConvItemCode(Me.DordaFenDBDataSet.UnitConvertionHead, ConvItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub testbtn_Click(sender As Object, e As EventArgs) Handles testbtn.Click

    End Sub
    Private Sub UnitNameBigger_TextChanged(sender As Object, e As EventArgs) Handles UnitNameBigger.TextChanged
        ' The pack's item name is the item name and the unit name joined by a space; for example
        ' Rice and Bag give "Rice Bag". A blank unit leaves a trailing space.
        ItemNameBigger.Text = ItemNameTxt.Text + " " + UnitNameBigger.Text
    End Sub
    Private Sub UnitName2nd_TextChanged(sender As Object, e As EventArgs) Handles UnitName2nd.TextChanged
        ItemName2nd.Text = ItemNameTxt.Text + " " + UnitName2nd.Text
    End Sub
    Private Sub UnitName3rd_TextChanged(sender As Object, e As EventArgs) Handles UnitName3rd.TextChanged
        ItemName3rd.Text = ItemNameTxt.Text + " " + UnitName3rd.Text
    End Sub
    Private Sub UnitName4th_TextChanged(sender As Object, e As EventArgs) Handles UnitName4th.TextChanged
        ItemName4th.Text = ItemNameTxt.Text + " " + UnitName4th.Text
    End Sub
    Private Sub UnitName2nd_GotFocus(sender As Object, e As EventArgs) Handles UnitName2nd.GotFocus

    End Sub
    Private Sub Qty2nd_TextChanged(sender As Object, e As EventArgs) Handles Qty2nd.TextChanged
        ' Cost of the second pack is the largest pack's cost scaled by quantity. For example,
        ' CostBigger 120, QtyBigger 12 and Qty2nd 6 give 120 / 12 * 6 = 60. Retail, wholesale and
        ' MRP follow the same rule, and any value typed into these four boxes is overwritten.
        ' A blank or zero QtyBigger leaves the boxes as they are.
        If Val(QtyBigger.Text) = 0 Then Exit Sub
        Cost2nd.Text = (Val(CostBigger.Text) / Val(QtyBigger.Text)) * Val(Qty2nd.Text)
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
    End Sub
    Private Sub Qty3rd_TextChanged(sender As Object, e As EventArgs) Handles Qty3rd.TextChanged
        ' Follows the same rule as Qty2nd_TextChanged: CostBigger 120, QtyBigger 12 and Qty3rd 3
        ' give 120 / 12 * 3 = 30. A blank Qty3rd counts as 0 and sets all four boxes to 0.
        If Val(QtyBigger.Text) = 0 Then Exit Sub
        Cost3rd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        RetailAmt3rd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        WholeSale3rd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        MRPPrice3rd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
    End Sub
    Private Sub Qty4th_TextChanged(sender As Object, e As EventArgs) Handles Qty4th.TextChanged
        ' Applies the same proportional rule to the fourth pack. The Double results become text
        ' with no rounding here, so 100 / 12 * 5 shows all its decimal places.
        If Val(QtyBigger.Text) = 0 Then Exit Sub
        Cost4th.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        RetailAmt4th.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        WholeSale4th.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        MRPPrice4th.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
    End Sub
    Private Sub RetailPerBigger_TextChanged(sender As Object, e As EventArgs) Handles RetailPerBigger.TextChanged
        ' Markup on cost: price = cost * percent / 100 + cost, so cost 80 at 25 gives 80 * 25 /
        ' 100 + 80 = 100. A blank percentage gives the cost itself. Writing RetailAmtBigger fires
        ' RetailAmtBigger_TextChanged, which passes the change on to the smaller packs.
        RetailAmtBigger.Text = Val(CostBigger.Text) * Val(RetailPerBigger.Text) / 100 + Val(CostBigger.Text)
    End Sub
    Private Sub RetailPer2nd_TextChanged(sender As Object, e As EventArgs) Handles RetailPer2nd.TextChanged
        ' Applies the markup to the second pack's own cost, independent of the Bigger percentage.
        ' A later Bigger change that recomputes RetailAmt2nd by quantity overwrites this value.
        RetailAmt2nd.Text = Val(Cost2nd.Text) * Val(RetailPer2nd.Text) / 100 + Val(Cost2nd.Text)
    End Sub
    Private Sub RetailPer3rd_TextChanged(sender As Object, e As EventArgs) Handles RetailPer3rd.TextChanged
        RetailAmt3rd.Text = Val(Cost3rd.Text) * Val(RetailPer3rd.Text) / 100 + Val(Cost3rd.Text)
    End Sub
    Private Sub RetailPer4th_TextChanged(sender As Object, e As EventArgs) Handles RetailPer4th.TextChanged
        RetailAmt4th.Text = Val(Cost4th.Text) * Val(RetailPer4th.Text) / 100 + Val(Cost4th.Text)
    End Sub
    Private Sub WholePerBigger_TextChanged(sender As Object, e As EventArgs) Handles WholePerBigger.TextChanged
        ' Sets the largest pack's wholesale price by markup. The resulting WholeSaleBigger change
        ' cascades to the smaller packs through WholeSaleBigger_TextChanged.
        WholeSaleBigger.Text = Val(CostBigger.Text) * Val(WholePerBigger.Text) / 100 + Val(CostBigger.Text)
    End Sub
    Private Sub WholePer2nd_TextChanged(sender As Object, e As EventArgs) Handles WholePer2nd.TextChanged
        WholeSale2nd.Text = Val(Cost2nd.Text) * Val(WholePer2nd.Text) / 100 + Val(Cost2nd.Text)
    End Sub
    Private Sub WholePer3rd_TextChanged(sender As Object, e As EventArgs) Handles WholePer3rd.TextChanged
        WholeSale3rd.Text = Val(Cost3rd.Text) * Val(WholePer3rd.Text) / 100 + Val(Cost3rd.Text)
    End Sub
    Private Sub WholePer4th_TextChanged(sender As Object, e As EventArgs) Handles WholePer4th.TextChanged
        WholeSale4th.Text = Val(Cost4th.Text) * Val(WholePer4th.Text) / 100 + Val(Cost4th.Text)
    End Sub
    Private Sub MRPBPerBigger_TextChanged(sender As Object, e As EventArgs) Handles MRPBPerBigger.TextChanged
        ' Uses the same cost-plus-percent formula for MRP; for example cost 50 at 40 gives 50 * 40
        ' / 100 + 50 = 70.
        MRPPriceBigger.Text = Val(CostBigger.Text) * Val(MRPBPerBigger.Text) / 100 + Val(CostBigger.Text)
    End Sub
    Private Sub MRPBPer2nd_TextChanged(sender As Object, e As EventArgs) Handles MRPBPer2nd.TextChanged
        MRPPrice2nd.Text = Val(Cost2nd.Text) * Val(MRPBPer2nd.Text) / 100 + Val(Cost2nd.Text)
    End Sub
    Private Sub MRPBPer3rd_TextChanged(sender As Object, e As EventArgs) Handles MRPBPer3rd.TextChanged
        MRPPrice3rd.Text = Val(Cost3rd.Text) * Val(MRPBPer3rd.Text) / 100 + Val(Cost3rd.Text)
    End Sub
    Private Sub MRPBPer4th_TextChanged(sender As Object, e As EventArgs) Handles MRPBPer4th.TextChanged
        MRPPrice4th.Text = Val(Cost4th.Text) * Val(MRPBPer4th.Text) / 100 + Val(Cost4th.Text)
    End Sub
    Private Sub FillByLedLedgerTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try
            ' Reloads LedgerHeadTbl for the ledger type typed in the toolbar box, and shows any
            ' exception's message in a message box.
            LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub CostBigger_TextChanged(sender As Object, e As EventArgs) Handles CostBigger.TextChanged
        ' The third and fourth packs are refreshed first. With no second quantity (or no larger
        ' quantity) there is nothing more to derive, so the early exit keeps Cost2nd and the
        ' price boxes as they are.
        If Qty3rd.Text <> "" Then Qty3rd_TextChanged(sender, e)
        If Qty4th.Text <> "" Then Qty4th_TextChanged(sender, e)
        If Qty2nd.Text = "" Or Val(QtyBigger.Text) = 0 Then Exit Sub
        ' Uses the same rule as Qty2nd_TextChanged, but inline. Unlike the third and fourth packs,
        ' the second pack is skipped when Qty2nd is blank, whereas Qty2nd_TextChanged would write
        ' zeros.
        Cost2nd.Text = (Val(CostBigger.Text) / Val(QtyBigger.Text)) * Val(Qty2nd.Text)
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
    End Sub
    Private Sub RetailAmtBigger_TextChanged(sender As Object, e As EventArgs) Handles RetailAmtBigger.TextChanged
        ' Also reached when RetailPerBigger rewrites RetailAmtBigger, so a markup change on the
        ' largest pack flows on to the smaller packs.
        If Qty3rd.Text <> "" Then Qty3rd_TextChanged(sender, e)
        If Qty4th.Text <> "" Then Qty4th_TextChanged(sender, e)
        If Qty2nd.Text = "" Or Val(QtyBigger.Text) = 0 Then Exit Sub
        ' All four second-pack values are recomputed, not just retail, so a hand-edited Cost2nd,
        ' WholeSale2nd or MRPPrice2nd is replaced by its proportional value.
        Cost2nd.Text = (Val(CostBigger.Text) / Val(QtyBigger.Text)) * Val(Qty2nd.Text)
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
    End Sub
    ''' <summary>
    ''' Runs on direct edits and when WholePerBigger rewrites the wholesale price. Like the cost and
    ''' retail handlers, it refreshes every smaller pack, so all three blocks must stay in step if
    ''' the rule changes.
    ''' </summary>
    Private Sub WholeSaleBigger_TextChanged(sender As Object, e As EventArgs) Handles WholeSaleBigger.TextChanged
        If Qty3rd.Text <> "" Then Qty3rd_TextChanged(sender, e)
        If Qty4th.Text <> "" Then Qty4th_TextChanged(sender, e)
        If Qty2nd.Text = "" Or Val(QtyBigger.Text) = 0 Then Exit Sub
        Cost2nd.Text = (Val(CostBigger.Text) / Val(QtyBigger.Text)) * Val(Qty2nd.Text)
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
    End Sub
End Class
