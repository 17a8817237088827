' Holds a sales voucher and keeps the form's totals current. The hold handler checks that the grid
' has entries, then calls the posting helpers in a fixed sequence. For production vouchers it also
' rebuilds the raw-material rows in ItemGroupTbl, then advances the voucher counters in
' VoucherSettingTBL. Finally it hands off to an order, preview, print or next-voucher step, chosen
' by check boxes and radio buttons. The totals handler sums fixed grid columns into text boxes and
' formats them with a decimal-place setting, which the LostFocus handlers also apply to the
' mixed-payment amounts.
Imports System.Data.SqlClient

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holding a voucher posts it like a save, but with the payment-mode combo set to "Hold" before
    ''' any posting helper runs.
    ''' </summary>
    Private Sub HoldBtn_Click(sender As Object, e As EventArgs) Handles HoldBtn.Click
        Dim MainItemCode As String
        Dim Qty As String
        ' RowCount is compared with the string "0" through VB conversion; with no rows only the
        ' message shows, and GrpMOP is still hidden at the end of the method.
        If TransactionsTBLDataGridView.RowCount = "0" Then
            MsgBox("Can't HOLD without entries.")
        Else
            'Code To update the LastValue in Voucher Setting Table'
            ReferMain.Text = Referance2txt.Text
            MSModeOfPaymentComboBox.Text = "Hold"
            Cursor = Cursors.WaitCursor
            NoneSaveBtn.Enabled = False
            'this stops the ability to click the button twice
            If Alter.Checked = False Then
                ' A new voucher gets the current time, while a voucher being altered keeps the
                ' time it already had.
                TimePicMain.Value = Date.Now
            End If
            If MdiMainFrm.ComTransactionQRcodeTextBox.Text = "Enabled" Then
                ' The QR step runs only when the company setting text on the MDI form reads
                ' exactly "Enabled", and it runs before information is collected.
                QrBtn_Click(sender, e)
            End If
            ' This is the only path that restores the cursor and re-enables NoneSaveBtn before
            ' leaving; on success this method never re-enables the button.
            If TryCollectingInfo() = False Then
                Cursor = Cursors.Default
                NoneSaveBtn.Enabled = True
                Exit Sub
            End If
            DeleteReccords()

            ' No return value from these helpers is checked, and no error handler is active yet,
            ' so an exception in one stops all later steps and leaves earlier postings in place.
            ChooseLastVoucherNo()
            PostActivityMonitor()
            PostTAXSummary()
            UpdateStockQty()
            PostMainTransactionSingle()
            PostMainTransactionItems()
            PostMainTransactionItemsStockTransfer()
            PostMainTransactionItemsLocationTransfer()
            CollectingInfo()
            UpdatePriceList2()
            PostInventoryLedger()
            ' Column 1 of the current voucher-setting row selects the production branch.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
                ' Finds the row flagged with 1 in cell 14; if several rows are flagged, the last
                ' one's code (cell 17) and quantity (cell 28) win. If none is flagged,
                ' MainItemCode stays Nothing.
                For y As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                    If TransactionsTBLDataGridView.Rows(y).Cells(14).Value = 1 Then
                        'this cell meger during salles invoice from ccounter
                        'to take the first item
                        MainItemCode = TransactionsTBLDataGridView.Rows(y).Cells(17).Value

                        Qty = TransactionsTBLDataGridView.Rows(y).Cells(28).Value
                    End If
                Next
                'This codes is for passing the raw to Manufacture table
                delrawassigcon.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"

                If delrawassigcon.State = ConnectionState.Open Then
                    delrawassigcon.Close()
                End If
                delrawassigcon.Open()
                delrawassigcmd = delrawassigcon.CreateCommand
                delrawassigcmd.CommandType = CommandType.Text
                delrawassigcmd.CommandText = "delete FROM ItemGroupTbl where BPMainItemCode = @BPMainItemCode"
                ' Without a flagged row the delete runs with an empty code.
                delrawassigcmd.Parameters.Add("@BPMainItemCode", SqlDbType.VarChar).Value = If(MainItemCode, String.Empty)
                delrawassigcmd.ExecuteNonQuery()
                delrawassigcon.Close()

                Dim u As Integer
                ' u is RowCount + 1, so the loop runs RowCount times; for example, 3 rows give u =
                ' 4 and n = 1 to 3. The binding source is stepped with MoveNext so that CurrentRow
                ' follows n.
                u = TransactionsTBLDataGridView.RowCount + 1
                Dim n As Integer
                TransactionsTBLBindingSource.MoveFirst()
                For n = 1 To Val(u) - 1
                    ' Skips the main item's own row, and skips every row when there is no main
                    ' item or its quantity is zero, which keeps the division below from using a
                    ' zero divisor.
                    If TransactionsTBLDataGridView.CurrentRow.Cells(14).Value <> 1 AndAlso MainItemCode IsNot Nothing AndAlso Val(Qty) <> 0 Then
                        Dim cmd As New SqlCommand("insert into ItemGroupTbl

(GPItemName,
GPItemCode,
GPQty,
GPUnit,
GPRate,
BPMainItemCode,
TotalRate)

values(

@GGPItemName,
@GGPItemCode,
@GGPQty,
@GGPUnit,
@GGPRate,
@GBPMainItemCode,
@GTotalRate)", conassignraw)
                        Dim [CChar] As String
                        [CChar] = TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
                        ' Minus signs are stripped so that raw-material quantities stored as
                        ' negatives are recorded as positive.
                        [CChar] = [CChar].Replace("-", "")

                        cmd.Parameters.Add("@GGPItemName", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
                        cmd.Parameters.Add("@GGPItemCode", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
                        ' Stores the quantity per unit of the main item. For example, a raw row of
                        ' "-10" with a main quantity of "5" gives 10 / 5 = 2, and a rate of 3 then
                        ' gives a TotalRate of 6.
                        cmd.Parameters.Add("@GGPQty", SqlDbType.Money).Value = Val([CChar]) / Val(Qty)
                        cmd.Parameters.Add("@GGPUnit", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(20).Value
                        cmd.Parameters.Add("@GGPRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                        cmd.Parameters.Add("@GBPMainItemCode", SqlDbType.VarChar).Value = MainItemCode
                        cmd.Parameters.Add("@GTotalRate", SqlDbType.Money).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) * (Val([CChar]) / Val(Qty))
                        ' The connection is closed if it was left open, then opened and closed
                        ' again for each inserted row.
                        If conassignraw.State = ConnectionState.Open Then
                            conassignraw.Close()
                        End If
                        conassignraw.Open()


                        ' Exactly one affected row counts as success; any other count only shows a
                        ' message and the loop continues.
                        If cmd.ExecuteNonQuery = 1 Then
                        Else
                            MsgBox("Error")
                        End If
                        conassignraw.Close()


                    End If
                    TransactionsTBLBindingSource.MoveNext()
                Next
                ' Leaves the grid positioned on the first row after the walk.
                TransactionsTBLBindingSource.MoveFirst()
            End If
            ' A new voucher advances both LastVcNoB and LastINVNo to VcNoTxt, while an altered
            ' voucher updates only LastINVNo. These connections are built from Form1.DTConText
            ' rather than from the MDI form.
            If Alter.Checked = False Then
                'ADDED to update the counter
                con15.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                If con15.State = ConnectionState.Open Then
                    con15.Close()
                End If
                con15.Open()
                cmd15 = con15.CreateCommand
                cmd15.CommandType = CommandType.Text
                cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @LastVcNo where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
                cmd15.Parameters.AddWithValue("@LastVcNo", VcNoTxt.Text)
                cmd15.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
                cmd15.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)

                cmd15.ExecuteNonQuery()
                con15.Close()

                con16.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

                If con16.State = ConnectionState.Open Then
                    con16.Close()
                End If
                con16.Open()
                cmd16 = con16.CreateCommand
                cmd16.CommandType = CommandType.Text
                cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @LastINVNo where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
                cmd16.Parameters.AddWithValue("@LastINVNo", VcNoTxt.Text)
                cmd16.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
                cmd16.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
                cmd16.ExecuteNonQuery()
                con16.Close()
            Else
                con16.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                If con16.State = ConnectionState.Open Then
                    con16.Close()
                End If
                con16.Open()
                cmd16 = con16.CreateCommand
                cmd16.CommandType = CommandType.Text
                cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @LastINVNo where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
                cmd16.Parameters.AddWithValue("@LastINVNo", VcNoTxt.Text)
                cmd16.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
                cmd16.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
                cmd16.ExecuteNonQuery()
                con16.Close()

            End If
            ' Refreshes the party balance display after saving an entry.
            PartyBal_Click(sender, e)
            'To update PartyBalance Click even after saving an entry 
            Cursor = Cursors.Default
            ' In order mode the print options are bypassed: Multi_KOT runs, the pools are cleared
            ' and the voucher-change timer starts.
            If OrderChk.Checked Then
                Multi_KOT()
                SqlConnection.ClearAllPools()
                VoucherChaingeTimer.Enabled = True
            Else
                ' From here on, any runtime error jumps to Last and shows its description. The
                ' normal path also reaches Last, where an Err.Number of 0 shows nothing.
                On Error GoTo Last
                ' Each radio button is tested separately, and preview and direct print both pass
                ' voucher type, name, number, project, party and stock location to the target form
                ' before enabling its timer.
                If RadioShowPrew.Checked = True Then
                    InvoiceFrm.VoucherType.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                    InvoiceFrm.VcNameTxt.Text = TittleHead.Text
                    InvoiceFrm.VcNoTxt.Text = VcNoTxt.Text
                    InvoiceFrm.ProjectReferNo.Text = ProjectRefLbl.Text
                    InvoiceFrm.partytxt.Text = PartyMain.Text
                    InvoiceFrm.StockLocationtxt.Text = StkLocCombo.Text
                    InvoiceFrm.previewtimer.Enabled = True
                    InvoiceFrm.Show()
                    InvoiceFrm.TopMost = True
                End If
                If RadioWithoutPrint.Checked = True Then
                    ' When Alter is visible, the form closes and the menu form's timer is started
                    ' with the voucher title; otherwise the voucher-change timer moves on to the
                    ' next voucher.
                    If Alter.Visible = True Then
                        MenueFrm.VouvhrTemp.Text = TittleHead.Text
                        Me.Close()
                        SqlConnection.ClearAllPools()
                        MenueFrm.Timer1.Enabled = True
                    Else
                        SqlConnection.ClearAllPools()
                        VoucherChaingeTimer.Enabled = True
                    End If
                End If
                If RadioDirectPrint.Checked = True Then
                    InvoiceQPFrm.VoucherType.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                    InvoiceQPFrm.VcNameTxt.Text = TittleHead.Text
                    InvoiceQPFrm.VcNoTxt.Text = VcNoTxt.Text
                    InvoiceQPFrm.ProjectReferNo.Text = ProjectRefLbl.Text
                    InvoiceQPFrm.partytxt.Text = PartyMain.Text
                    InvoiceQPFrm.StockLocationtxt.Text = StkLocCombo.Text
                    InvoiceQPFrm.Timer1.Enabled = True
                    InvoiceQPFrm.Show()
                    InvoiceQPFrm.TopMost = True
                End If
                If RadioQuickPrint.Checked = True Then
                    InvQuickPrintFrm.Show()
                    InvQuickPrintFrm.TopMost = True
                End If

                ' Runs for every print option, including after Me.Close in the alter path, because
                ' closing the form does not leave this method.
                Multi_KOT()
                SqlConnection.ClearAllPools()
                VoucherChaingeTimer.Enabled = True
Last:
                If Err.Number <> 0 Then MsgBox(Err.Description)
            End If
        End If

        ' Runs on every path except the early exit after TryCollectingInfo fails.
        GrpMOP.Visible = False
    End Sub
    ''' <summary>
    ''' Each total starts as a String "0" and is accumulated by late-bound + over one fixed grid
    ''' column: quantity 28, free quantity 111, profit 55, cost 79 and free amount 112.
    ''' </summary>
    Private Sub BillTotalCalc_Click(sender As Object, e As EventArgs) Handles BillTotalCalc.Click


        Dim total As String = 0
        For y As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            total = total + TransactionsTBLDataGridView.Rows(y).Cells(28).Value
        Next
        TotQtyTxt.Text = total
        Dim FreeQtytotal As String = 0
        For y As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            FreeQtytotal = FreeQtytotal + TransactionsTBLDataGridView.Rows(y).Cells(111).Value
        Next
        FreeQtyTotTxt.Text = FreeQtytotal
        Dim PrftTotal As String = 0
        For y As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            PrftTotal = PrftTotal + TransactionsTBLDataGridView.Rows(y).Cells(55).Value
        Next
        TotProfitTxt.Text = PrftTotal
        Dim CostTotal As String = 0
        For y As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            CostTotal = CostTotal + TransactionsTBLDataGridView.Rows(y).Cells(79).Value
        Next
        TotCostTxt.Text = CostTotal
        Dim FreeAmtTotal As String = 0
        For y As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            FreeAmtTotal = FreeAmtTotal + TransactionsTBLDataGridView.Rows(y).Cells(112).Value
        Next
        FreeAmtTxt.Text = FreeAmtTotal
        Dim nums As String
        ' Builds a composite format from the MDI decimal setting. With a setting of N2, 1234.5
        ' becomes "1,234.50" and then "1234.50" once the commas are removed. CDbl throws if a
        ' total is empty or not numeric.
        nums = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        TotProfitTxt.Text = String.Format(nums, CDbl(TotProfitTxt.Text))
        TotProfitTxt.Text = TotProfitTxt.Text.Replace(",", String.Empty)
        TotCostTxt.Text = String.Format(nums, CDbl(TotCostTxt.Text))
        TotCostTxt.Text = TotCostTxt.Text.Replace(",", String.Empty)
        FreeAmtTxt.Text = String.Format(nums, CDbl(FreeAmtTxt.Text))
        FreeAmtTxt.Text = FreeAmtTxt.Text.Replace(",", String.Empty)
        '''''''''''''Conversion Total Lbles''''''''''''''''''
        Dim ConvPriceTotal As String = 0
        For y As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            ConvPriceTotal = ConvPriceTotal + TransactionsTBLDataGridView.Rows(y).Cells(91).Value
        Next
        ConvPriceTotTxt.Text = ConvPriceTotal
        Dim ConvDiscTotal As String = 0
        For y As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            ConvDiscTotal = ConvDiscTotal + TransactionsTBLDataGridView.Rows(y).Cells(92).Value
        Next
        ConvDiscTotalTxt.Text = ConvDiscTotal
        Dim ConvNetamtTotal As String = 0
        For y As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            ConvNetamtTotal = ConvNetamtTotal + TransactionsTBLDataGridView.Rows(y).Cells(93).Value
        Next
        ConvNetTot.Text = ConvNetamtTotal
        Dim Convtaxtotal As String = 0
        For y As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            Convtaxtotal = Convtaxtotal + TransactionsTBLDataGridView.Rows(y).Cells(94).Value
        Next
        ConvTaxTottxt.Text = Convtaxtotal
        Dim ConvtNetTotal As String = 0
        For y As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            ConvtNetTotal = ConvtNetTotal + TransactionsTBLDataGridView.Rows(y).Cells(95).Value
        Next
        ConvNetTotTxt.Text = ConvtNetTotal
        Dim nums2 As String
        ' The conversion totals are formatted with the form's own CurrDecimalPlaceTextBox rather
        ' than the MDI setting.
        nums2 = "{0:" & CurrDecimalPlaceTextBox.Text & "}"
        ConvPriceTotTxt.Text = String.Format(nums2, CDbl(ConvPriceTotTxt.Text))
        ConvPriceTotTxt.Text = ConvPriceTotTxt.Text.Replace(",", String.Empty)
        ConvDiscTotalTxt.Text = String.Format(nums2, CDbl(ConvDiscTotalTxt.Text))
        ConvDiscTotalTxt.Text = ConvDiscTotalTxt.Text.Replace(",", String.Empty)
        ConvNetTot.Text = String.Format(nums2, CDbl(ConvNetTot.Text))
        ConvNetTot.Text = ConvNetTot.Text.Replace(",", String.Empty)
        ConvTaxTottxt.Text = String.Format(nums2, CDbl(ConvTaxTottxt.Text))
        ConvTaxTottxt.Text = ConvTaxTottxt.Text.Replace(",", String.Empty)
        ConvNetTotTxt.Text = String.Format(nums2, CDbl(ConvNetTotTxt.Text))
        ConvNetTotTxt.Text = ConvNetTotTxt.Text.Replace(",", String.Empty)
    End Sub

    ''' <summary>
    ''' An empty box is left unchanged; any other text goes through CDbl, which throws on
    ''' non-numeric input, and is then reformatted with commas removed.
    ''' </summary>
    Private Sub MixBankAmt_LostFocus(sender As Object, e As EventArgs) Handles MixBankAmt.LostFocus
        If MixBankAmt.Text = "" Then
        Else
            Dim nums As String
            nums = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            MixBankAmt.Text = String.Format(nums, CDbl(MixBankAmt.Text))
            MixBankAmt.Text = MixBankAmt.Text.Replace(",", String.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Same formatting rule as MixBankAmt, applied to the cash amount.
    ''' </summary>
    Private Sub MixCashAmt_LostFocus(sender As Object, e As EventArgs) Handles MixCashAmt.LostFocus
        If MixCashAmt.Text = "" Then
        Else
            Dim nums As String
            nums = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            MixCashAmt.Text = String.Format(nums, CDbl(MixCashAmt.Text))
            MixCashAmt.Text = MixCashAmt.Text.Replace(",", String.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Same formatting rule as MixBankAmt, applied to the party amount.
    ''' </summary>
    Private Sub MixPartyAmt_LostFocus(sender As Object, e As EventArgs) Handles MixPartyAmt.LostFocus
        If MixPartyAmt.Text = "" Then
        Else
            Dim nums As String
            nums = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            MixPartyAmt.Text = String.Format(nums, CDbl(MixPartyAmt.Text))
            MixPartyAmt.Text = MixPartyAmt.Text.Replace(",", String.Empty)
        End If
    End Sub

    Private Sub CalculateValTimer_Tick(sender As Object, e As EventArgs) Handles CalculateValTimer.Tick
        CalculateValues()
        ' Turning the timer off after its first tick makes each enable run CalculateValues just
        ' once.
        CalculateValTimer.Enabled = False
    End Sub


End Class
