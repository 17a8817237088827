' Saves the voucher on this form and then hands it to a print or settlement form. Control runs
' through fixed steps: normalize the bill amount text, gate on TryCollectingInfo, call the posting
' helpers in a set order, insert one party row into LedgerMainTBL, store the voucher number in
' VoucherSettingTBL, and open a form picked by the print mode. The voucher type is read each time
' from column 1 of the current row of VoucherSettingTBLDataGridView, and it selects both the
' ledger side and whether BillWiseSettle02 opens. The shared connections connection4, con15 and
' con16 are closed if open, reopened, and closed again around each command.
Imports System.Data.SqlClient
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form


    Private Sub CreditSaveBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreditSaveBtn.Click


        ' Builds a composite format string from the company decimal setting; for example, if that
        ' text were N2, result would be "{0:N2}" and 1234.5 would format as "1,234.50".
        Dim result As String = String.Concat("{0:", MdiMainFrm.ComDesimalPlsTextBox.Text, "}")


        If MOPPartyBillAmt.Text <> "" Then


            ' MOPPartyBillAmt must hold text that CDbl can parse here, because no On Error handler
            ' is active yet and the conversion would raise an exception out of the click handler.
            MOPPartyBillAmt.Text = String.Format(result, CDbl(MOPPartyBillAmt.Text))

            ' Removes group separators so later numeric reads see the whole amount; "1,234.50"
            ' becomes "1234.50", whereas Val would stop at the comma and read 1.
            MOPPartyBillAmt.Text = MOPPartyBillAmt.Text.Replace(",", String.Empty)

        End If

        ' The reference copied here is what both ledger inserts below store in LedChqNo.
        ReferMain.Text = Referance2txt.Text

        Me.Cursor = Cursors.WaitCursor

        ' Disabling the button blocks a second save while this one runs. Only the
        ' validation-failure path below turns it back on; the rest of this method never re-enables
        ' it.
        CreditSaveBtn.Enabled = False

        ' For a new voucher (Alter unchecked) the time is reset to now, while an altered voucher
        ' keeps its stored time.
        If Alter.Checked = False Then
            TimePicMain.Value = Date.Now()


        End If

        ' The QR step runs only when the company setting text is exactly "Enabled", and it runs
        ' before validation, so it fires even if the save is later refused.
        If MdiMainFrm.ComTransactionQRcodeTextBox.Text = "Enabled" Then

            QrBtn_Click(sender, e)
        End If

        ' If validation fails, the cursor and button are restored and the method exits before any
        ' delete, posting or counter update happens.
        If Not TryCollectingInfo() Then
            Me.Cursor = Cursors.Default
            CreditSaveBtn.Enabled = True
            Exit Sub
        End If

        ' The helpers below run in this fixed order, and all of them run before the party ledger
        ' row is inserted. Moving a call changes which postings exist when the next one runs.
        DeleteReccords()

        ChooseLastVoucherNo()

        SaveReminders()

        PostActivityMonitor()

        PostTAXSummary()

        UpdateStockQty()

        PostMainTransactionSingle()

        PostMainTransactionItems()

        ProfitMarginScheme()


        PostExtraAccounts()

        ' CollectingInfo runs again after the postings, separately from the TryCollectingInfo gate
        ' above.
        CollectingInfo()

        UpdatePriceList2()

        PostInventoryLedger()

        VacateKOTOrder()

        ' Purchase and Sales Return credit the party. The cell value is an Object, so = is a
        ' late-bound comparison, and Or evaluates both sides. Voucher types other than the four
        ' named here skip both party-row branches.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then


            PurchaseAccPosting()


            ' Inserts exactly one party row on connection4, mirroring the insert in the Sales
            ' branch below except for the debit/credit side and the group.
            Dim cmd4 As New SqlCommand("insert into LedgerMainTBL
(LedVoucherName,
LedVoucherType,
LedBranch,
LedDate,
LedVoucherNumber,
LedSNo,
LedLedgerName,
LedDr,
LedCr,
LedBalance,
LedNarration,
LedInwords,
LedGroup,
LedUnder,
LedSettledAmt,
LedBalanceAmt,
LedStatus,
LedUser,
LedBank,
LedChqNo,
LedChqDate,
LedIdendify,
LedDueDate,
LedEmployee)


values(




@LLedVoucherName,
@LLedVoucherType,
@LLedBranch,
@LLedDate,
@LLedVoucherNumber,
@LLedSNo,
@LLedLedgerName,
@LLedDr,
@LLedCr,
@LLedBalance,
@LLedNarration,
@LLedInwords,
@LLedGroup,
@LLedUnder,
@LLedSettledAmt,
@LLedBalanceAmt,
@LLedStatus,
@LLedUser,
@LLedBank,
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LLedDueDate,
@LLedEmployee)", connection4)


            cmd4.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            cmd4.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            cmd4.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            cmd4.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
            ' VcNoTxt.Text is given to an Int parameter and is converted when the command runs, so
            ' non-numeric text makes ExecuteNonQuery fail.
            cmd4.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
            cmd4.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
            cmd4.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = PartyMain.Text
            cmd4.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
            ' Val reads leading digits only: "1500.75" gives 1500.75, an empty box gives 0, and
            ' "1,500" gives 1. This is why the separator stripping matters for text amounts.
            cmd4.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
            cmd4.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
            cmd4.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
            cmd4.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
            ' The party is filed as Supplier under Liabilities. The row starts with settled 0,
            ' balance equal to the full net amount, and status "Non Settled".
            cmd4.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Supplier"
            cmd4.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Liabilities"
            cmd4.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
            cmd4.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = Val(BillAmountNet.Text)
            cmd4.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "Non Settled"
            cmd4.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
            cmd4.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
            ' The reference copied from Referance2txt at the top of the method is stored in the
            ' cheque number column.
            cmd4.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
            cmd4.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
            cmd4.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
            cmd4.Parameters.Add("@LLedDueDate", SqlDbType.Date).Value = DueDatePicker.Value
            cmd4.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = EmployeeTxt.Text

            ' State = 1 is ConnectionState.Open. Closing first keeps Open from throwing when a
            ' previous step left the connection open.
            If connection4.State = 1 Then connection4.Close()
            connection4.Open()
            ' ExecuteNonQuery returns the affected row count. Any count other than 1 only shows a
            ' message box, and the save goes on to the round-off posting.
            If cmd4.ExecuteNonQuery = 1 Then
            Else
                MsgBox("Error")

            End If

            connection4.Close()

            RoundOffPurchaseAccPosting()

        End If

        ' Sales and Purchase Return debit the party instead. Since the cell holds one value, at
        ' most one of the two branches runs.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then


            SalesAccPosting()


            Dim cmd1 As New SqlCommand("insert into LedgerMainTBL
(LedVoucherName,
LedVoucherType,
LedBranch,
LedDate,
LedVoucherNumber,
LedSNo,
LedLedgerName,
LedDr,
LedCr,
LedBalance,
LedNarration,
LedInwords,
LedGroup,
LedUnder,
LedSettledAmt,
LedBalanceAmt,
LedStatus,
LedUser,
LedBank,
LedChqNo,
LedChqDate,
LedIdendify,
LedDueDate,
LedEmployee)


values(




@LLedVoucherName,
@LLedVoucherType,
@LLedBranch,
@LLedDate,
@LLedVoucherNumber,
@LLedSNo,
@LLedLedgerName,
@LLedDr,
@LLedCr,
@LLedBalance,
@LLedNarration,
@LLedInwords,
@LLedGroup,
@LLedUnder,
@LLedSettledAmt,
@LLedBalanceAmt,
@LLedStatus,
@LLedUser,
@LLedBank,
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LLedDueDate,
@LLedEmployee)", connection4)


            cmd1.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            cmd1.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            cmd1.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            cmd1.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
            cmd1.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
            cmd1.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
            cmd1.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = PartyMain.Text
            ' This is the reverse of the Purchase branch: the net amount goes to LedDr and LedCr
            ' is 0, with the group Customer under Assets.
            cmd1.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
            cmd1.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
            cmd1.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
            cmd1.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
            cmd1.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
            cmd1.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Customer"
            cmd1.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"
            cmd1.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
            cmd1.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = Val(BillAmountNet.Text)
            cmd1.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "Non Settled"
            cmd1.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
            cmd1.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
            cmd1.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
            cmd1.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
            cmd1.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"

            cmd1.Parameters.Add("@LLedDueDate", SqlDbType.Date).Value = DueDatePicker.Value
            cmd1.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = EmployeeTxt.Text

            If connection4.State = 1 Then connection4.Close()
            connection4.Open()
            If cmd1.ExecuteNonQuery = 1 Then
            Else
                MsgBox("Error")

            End If

            connection4.Close()

            RoundOffSalesAccPosting()

        End If


        ' These four postings run for every voucher type, after whichever party row was written.
        FixedAssetsPosting()

        CunsumablesPosting()


        DutyAndTaxPosting()

        UpdatePricelistPosting()


        ' A new voucher stores VcNoTxt in both LastVcNoB and LastINVNo for this voucher name and
        ' branch. An altered voucher updates only LastINVNo.
        If Alter.Checked = False Then

            ' The connection string is rebuilt from Form1.DTConText before each use, with Persist
            ' Security Info appended.
            con15.ConnectionString = Form1.DTConText.Text + ";" + "Persist Security Info=True"
            If con15.State = ConnectionState.Open Then con15.Close()
            con15.Open


            cmd15 = con15.CreateCommand

            cmd15.CommandType = CommandType.Text

            cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @VcNo where VoucherName = @VcName and VoucherBranch = @VcBranch"
            ' AddWithValue sends the number as text, so SQL Server converts it to the column type
            ' when it compares or stores it.
            cmd15.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
            cmd15.Parameters.AddWithValue("@VcName", TittleHead.Text)
            cmd15.Parameters.AddWithValue("@VcBranch", MdiMainFrm.branchlbl.Text)
            cmd15.ExecuteNonQuery()
            con15.Close()


            con16.ConnectionString = Form1.DTConText.Text + ";" + "Persist Security Info=True"
            If con16.State = ConnectionState.Open Then con16.Close()
            con16.Open


            cmd16 = con16.CreateCommand

            cmd16.CommandType = CommandType.Text

            cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @VcNo where VoucherName = @VcName and VoucherBranch = @VcBranch"
            cmd16.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
            cmd16.Parameters.AddWithValue("@VcName", TittleHead.Text)
            cmd16.Parameters.AddWithValue("@VcBranch", MdiMainFrm.branchlbl.Text)
            cmd16.ExecuteNonQuery()
            con16.Close()
        Else

            con16.ConnectionString = Form1.DTConText.Text + ";" + "Persist Security Info=True"
            If con16.State = ConnectionState.Open Then con16.Close()
            con16.Open


            cmd16 = con16.CreateCommand

            cmd16.CommandType = CommandType.Text

            cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @VcNo where VoucherName = @VcName and VoucherBranch = @VcBranch"
            cmd16.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
            cmd16.Parameters.AddWithValue("@VcName", TittleHead.Text)
            cmd16.Parameters.AddWithValue("@VcBranch", MdiMainFrm.branchlbl.Text)
            cmd16.ExecuteNonQuery()
            con16.Close()


        End If

        ' Refreshes the party balance through its click handler after all postings and counter
        ' updates are done.
        PartyBal_Click(sender, e)


        Me.Cursor = Cursors.Default

        Multi_KOT()

        ' An empty PrintTypeTxt means the print mode comes from PrintModeTextBox1. Otherwise the
        ' radio buttons choose it.
        If PrintTypeTxt.Text = "" Then
            ' From here on, any runtime error jumps to err_handler and skips the remaining mode
            ' checks. Normal flow also falls into that label, where Err.Number is 0 and nothing is
            ' shown.
            On Error GoTo err_handler
            If PrintModeTextBox1.Text = "Show Print Preview" Then

                ' Each print mode repeats this block for returns. It loads the voucher name,
                ' number, party and net amount into both the current and back fields of
                ' BillWiseSettle02 and shows that form on top.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then

                    BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                    BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                    BillWiseSettle02.partynametxt.Text = PartyMain.Text
                    BillWiseSettle02.backvouchername.Text = TittleHead.Text
                    BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                    BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text


                    BillWiseSettle02.Show()

                    BillWiseSettle02.TopMost = True

                End If

                ' The preview timer is enabled only after the fields are filled, so the invoice
                ' form has its voucher keys before it runs.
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


            ' These are separate If blocks rather than ElseIf. Because PrintModeTextBox1 holds one
            ' value, at most one mode matches; unmatched text opens no print form.
            If PrintModeTextBox1.Text = "Quick Window Print" Then

                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then

                    BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                    BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                    BillWiseSettle02.partynametxt.Text = PartyMain.Text
                    BillWiseSettle02.backvouchername.Text = TittleHead.Text
                    BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                    BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text


                    BillWiseSettle02.Show()

                    BillWiseSettle02.TopMost = True

                End If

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
            ' Roll printing covers two template names. TemplateTxt is set from the mode text after
            ' RollPrint is shown, and Label1 is set to "1".
            If PrintModeTextBox1.Text = "Quick Roll Invoice 01" _
                Or PrintModeTextBox1.Text = "Quick Roll Invoice BH" Then

                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then

                    BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                    BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                    BillWiseSettle02.partynametxt.Text = PartyMain.Text

                    BillWiseSettle02.backvouchername.Text = TittleHead.Text
                    BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                    BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text


                    BillWiseSettle02.Show()

                    BillWiseSettle02.TopMost = True

                End If

                RollPrint.Show()
                RollPrint.TopMost = True

                RollPrint.TemplateTxt.Text = PrintModeTextBox1.Text

                RollPrint.Label1.Text = "1"

            End If

            ' In this mode no print form opens for the voucher itself; only the return settlement
            ' form can appear.
            If PrintModeTextBox1.Text = "Save Without Print" Then


                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then

                    BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                    BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                    BillWiseSettle02.partynametxt.Text = PartyMain.Text
                    BillWiseSettle02.backvouchername.Text = TittleHead.Text
                    BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                    BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text


                    BillWiseSettle02.Show()

                    BillWiseSettle02.TopMost = True


                End If
                ' Clears all pooled SQL connections before the voucher-change timer is started.
                SqlConnection.ClearAllPools()
                VoucherChaingeTimer.Enabled = True

            End If
' This label is reached both after an error and after normal completion of the mode checks; only a
' non-zero Err.Number produces a message.
err_handler:
            If Err.Number <> 0 Then MsgBox(Err.Description)

        Else
            ' The radio-button path has its own handler label, so an error here skips the
            ' remaining radio checks and shows Err.Description.
            On Error GoTo err_handler2
            ' Show Preview uses InvoiceFrm, the same path as the "Show Print Preview" mode above.
            If RadioShowPrew.Checked = True Then
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then

                    BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                    BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                    BillWiseSettle02.partynametxt.Text = PartyMain.Text
                    BillWiseSettle02.backvouchername.Text = TittleHead.Text
                    BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                    BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text


                    BillWiseSettle02.Show()

                    BillWiseSettle02.TopMost = True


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
            End If

            ' This path matches "Save Without Print": no voucher print form opens, the connection
            ' pools are cleared, and the voucher-change timer starts.
            If RadioWithoutPrint.Checked = True Then

                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then

                    BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                    BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                    BillWiseSettle02.partynametxt.Text = PartyMain.Text
                    BillWiseSettle02.backvouchername.Text = TittleHead.Text
                    BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                    BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text


                    BillWiseSettle02.Show()

                    BillWiseSettle02.TopMost = True


                End If
                SqlConnection.ClearAllPools()
                VoucherChaingeTimer.Enabled = True
            End If

            ' Direct Print loads InvoiceQPFrm the same way as "Quick Window Print", enabling
            ' Timer1 before the form is shown.
            If RadioDirectPrint.Checked = True Then


                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then

                    BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                    BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                    BillWiseSettle02.partynametxt.Text = PartyMain.Text
                    BillWiseSettle02.backvouchername.Text = TittleHead.Text
                    BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                    BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text


                    BillWiseSettle02.Show()

                    BillWiseSettle02.TopMost = True


                End If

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

            ' Quick Print shows InvQuickPrintFrm without passing any voucher fields from this
            ' form.
            If RadioQuickPrint.Checked = True Then


                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then

                    BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                    BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                    BillWiseSettle02.partynametxt.Text = PartyMain.Text
                    BillWiseSettle02.backvouchername.Text = TittleHead.Text
                    BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                    BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text


                    BillWiseSettle02.Show()

                    BillWiseSettle02.TopMost = True


                End If

                InvQuickPrintFrm.Show()
                InvQuickPrintFrm.TopMost = True

            End If
err_handler2:
            If Err.Number <> 0 Then MsgBox(Err.Description)
        End If

        ' GrpMOP is hidden on every path that gets past validation, including when an error was
        ' caught in either print block.
        GrpMOP.Visible = False


    End Sub


End Class
