' Validates a voucher on the main transaction form before saving and, if every check passes, opens
' the mode-of-payment step. SaveButn_Click runs its gates in order: settlement links, payment
' follow-up, empty and null-quantity rows, the free-version daily limit, import status, user
' permission, zero value, and the stock and min/max rate checks. Any hard gate shows a message or
' another form and exits early. Along the way the handler recalculates totals, extra ledger
' amounts and amount-in-words fields, and may update currency rows or open the SMS form. At the
' end it invokes the matching payment button handler and locks the entry controls while GrpMOP is
' visible.
Imports System.Data.SqlClient

Partial Public Class MainTransaction2
    Inherits Form

#Region "Save Functions"
    ''' <summary>
    ''' Each early Exit Sub leaves the form editable and writes nothing. Saving only continues
    ''' through the payment handlers called near the end, or through the buttons in GrpMOP.
    ''' </summary>
    Private Sub SaveButn_Click(sender As Object, e As EventArgs) Handles SaveButn.Click

        ' Set to "Block" or "Warn" by the stock check. It is only assigned when that check runs,
        ' so otherwise it stays Nothing and matches neither value.
        Dim hasBlockingItem As String
        ' Set to "Block" or "Warn" by the min/max rate check. Like hasBlockingItem, it stays
        ' Nothing when that check does not run.
        Dim minMaxStatus As String
        ' Holds the voucher type from column 1 of the current voucher-setting row. It stays empty
        ' when no row is selected, so none of the type comparisons that use vounam match.
        Dim vounam As String = ""

        If VoucherSettingTBLDataGridView.CurrentRow IsNot Nothing Then
            vounam = Convert.ToString(VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value)
        End If

        ' Returns, and any voucher being altered, are refused while another voucher settles
        ' against them. A count above zero in BVSettle, with this voucher as master, opens the
        ' settlement display instead of saving.
        If vounam = "Sales Return" OrElse vounam = "Purchase Return" OrElse Alter.Checked = True Then

            If conbv.State <> ConnectionState.Closed Then conbv.Close()
            conbv.Open()
            ' Each CreateCommand call gives a fresh command, so the three parameters added below
            ' do not pile up across repeated clicks.
            cmdbv = conbv.CreateCommand
            cmdbv.CommandType = CommandType.Text
            cmdbv.CommandText =
                "SELECT COUNT(*) FROM BVSettle WHERE MasterVoucher = @Voucher AND MasterVCNo = @No AND Branch = @Branch"
            cmdbv.Parameters.AddWithValue("@Voucher", TittleHead.Text)
            cmdbv.Parameters.AddWithValue("@No", VcNoTxt.Text)
            cmdbv.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)

            ' COUNT(*) always returns one row, so ExecuteScalar yields a number here, zero when
            ' nothing matches.
            Dim count As Integer = Convert.ToInt32(cmdbv.ExecuteScalar())
            conbv.Close()
            cmdbv.Dispose()

            If count > 0 Then
                BVsettileDisplayFrm.TopMost = True
                BVsettileDisplayFrm.Show()
                BVsettileDisplayFrm.Timer1.Enabled = True
                Exit Sub
            End If
        End If
        '===============================payment followup===================

        If MdiMainFrm.PaymentFileTBLDataGridView.RowCount <> 0 Then

            ' Pending payment follow-ups with status Warning or Block stop the save and show the
            ' follow-up form. They are only checked when the main form's payment grid has rows.
            If MdiMainFrm.PayMessageLBL.Text = "Warning" Or MdiMainFrm.PayMessageLBL.Text = "Block" Then
                PaymentFillowupFrm.Show()
                PaymentFillowupFrm.TopMost = True
                Exit Sub
            End If
        End If
        '==================================Physical stock edit block=======================
        If vounam = "Physical Stock" And Alter.Checked = True Then
            MsgBox("Editing of Physical Stock vouchers is not permitted.", vbExclamation, "Action Restricted")
            Exit Sub
        End If

        If TransactionsTBLDataGridView.RowCount = 0 Then
            MsgBox("Cant Save without entries.")
            Exit Sub
        End If

        ' Recalculates the bill totals first, so BillAmountNet and the other totals read below
        ' reflect the current rows.
        BillTotalCalc_Click(sender, e)

        Referance2txt.Text = ReferMain.Text

        Dim qtycount As Integer = 0
        Dim qtycout As Integer
        Dim vuser As Integer

        ' Walks the rows through the binding source, because CurrentRow follows its position. A
        ' row whose quantity cell (column 28) is DBNull is painted pink and counted. Rows with a
        ' quantity are reset to white, which clears marks from an earlier attempt.
        qtycout = TransactionsTBLDataGridView.RowCount + 1
        TransactionsTBLBindingSource.MoveFirst()
        For vuser = 1 To Val(qtycout)
            If IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value) Then
                TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Pink
                qtycount = Val(qtycount) + 1
            Else
                TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White

            End If
            TransactionsTBLBindingSource.MoveNext()
        Next

        ' One or more null quantities stop the save. The pink rows show the user which lines need
        ' fixing.
        If qtycount <> 0 Then
            MsgBox("There is null Qty, Please correct before save")
            Exit Sub
        End If


        ' On the Free permission, FreeLimitBTN_Click runs first so FreeLimitBTN.Text holds the
        ' day's voucher count before it is compared. For example, a count of 21 exceeds 20 and
        ' blocks the save.
        If MdiMainFrm.PermissionLBL.Text = "Free" Then
            FreeLimitBTN_Click(sender, e)
        End If

        If Val(FreeLimitBTN.Text) > 20 And MdiMainFrm.PermissionLBL.Text = "Free" Then
            MsgBox("DordaFen Free Version : There is usage limit, 20 Vouchers Per Day. Already issues 20 vouchers on : " & DatePicMain.Text)
            Exit Sub
        Else

            ' Sets the credit payment caption by voucher type: CREDIT NOTE for sales returns,
            ' DEBIT NOTE for purchase returns, and CREDIT for everything else.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then
                CreditBtn.Text = "CREDIT NOTE"
            Else
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    CreditBtn.Text = "DEBIT NOTE"
                Else
                    CreditBtn.Text = "CREDIT"
                End If
            End If

            Dim vuser2 As Integer
            Dim rcent As Integer

            rcent = TransactionsTBLDataGridView.RowCount + 1
            TransactionsTBLBindingSource.MoveFirst()
            ' For each row where column 103 is "Enabled", the next due date is the voucher date
            ' plus the day count in column 104. For example, 30 days from the 1st gives the 31st,
            ' stored in column 105. NextDueCmb is reused as the scratch value for each row.
            For vuser2 = 1 To Val(rcent)

                If TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                    Dim NDDays As Integer = Val(TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                    NextDueCmb.Value = DatePicMain.Value.AddDays(NDDays)
                    TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = NextDueCmb.Value
                End If

                TransactionsTBLBindingSource.MoveNext()
            Next
            ' Resets the binding source to the first row, because later steps read CurrentRow
            ' again.
            TransactionsTBLBindingSource.MoveFirst()

            MenueFrm.VouvhrTemp.Text = TittleHead.Text

            ' Centers the payment group in the form's client area. With a width of 1000 and a
            ' group width of 400, integer division places it at Left = 300.
            Dim centerwh As Integer = (Me.ClientSize.Width - GrpMOP.Width) \ 2
            Dim centerht As Integer = (Me.ClientSize.Height - GrpMOP.Height) \ 2
            GrpMOP.Left = centerwh
            GrpMOP.Top = centerht

            '' for POS nO PRODUCTION
            If MdiMainFrm.PackageLBL.Text = "POS" And VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
                MsgBox("For accessing this feature, Required to upgrade your package.")
                Exit Sub
            End If

            If TransactionsTBLDataGridView.RowCount = "0" Then
                MsgBox("Cant Save without entries.")
                Exit Sub
            End If
            TransactionsTBLDataGridView.CurrentCell = TransactionsTBLDataGridView.CurrentRow.Cells(28)
            ' When the voucher is tied to a project, this looks up that project's customer into
            ' projectNameChkTxt. The field is cleared first, so a failed lookup leaves it empty.
            ' Any database error jumps to PJcusErr, which closes the connection and lets the save
            ' continue.
            If ProjectRefLbl.Text <> "" Then
                On Error GoTo PJcusErr
                projectNameChkTxt.Text = ""

                ' The connection string comes from the main form's DTConText, with Persist
                ' Security Info appended.
                conpro.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                If conpro.State = ConnectionState.Open Then conpro.Close()
                conpro.Open()

                cmdpro = conpro.CreateCommand
                cmdpro.CommandType = CommandType.Text
                cmdpro.CommandText =
                    "SELECT ProjectCustomer FROM ProjectHead where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
                cmdpro.Parameters.AddWithValue("@ProjVcNo", ProjectRefLbl.Text)
                cmdpro.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
                cmdpro.ExecuteNonQuery()

                Dim rdrcus As SqlDataReader = cmdpro.ExecuteReader

                If rdrcus.Read Then
                    projectNameChkTxt.Text = rdrcus(0).ToString
                End If

                conpro.Close()
PJcusErr:
                If conpro.State <> ConnectionState.Closed Then conpro.Close()
                ' Clears the pending error state, so the On Error GoTo handlers set further down
                ' start fresh.
                On Error GoTo -1

            End If
            ' For a positive net amount, this copies the amount into FullAmtTxt and empties every
            ' intermediate amount-in-words field before enabling inwordsseperatetimer. The second
            ' block does the same for the other-currency amount with the "2" fields and timer.
            If Val(BillAmountNet.Text) > 0 Then
                FullAmtTxt.Text = BillAmountNet.Text
                LoadLetterTxt.Text = ""
                MajorTxt.Text = ""
                MinorTxt.Text = ""
                LenTextBox.Text = ""
                finddot.Text = ""
                RightTextBox.Text = ""
                InWordsMajorTxt.Text = ""
                InWordsMinor.Text = ""
                InWords.Text = ""
                inwordsseperatetimer.Enabled = True
            End If

            If Val(OtherCurrencyNetAmt.Text) > 0 Then
                FullAmtTxt2.Text = OtherCurrencyNetAmt.Text
                LoadLetterTxt2.Text = ""
                MajorTxt2.Text = ""
                MinorTxt2.Text = ""
                LenTextBox2.Text = ""
                finddot2.Text = ""
                RightTextBox2.Text = ""
                InWordsMajorTxt2.Text = ""
                InWordsMinor2.Text = ""
                InWords2.Text = ""
                inwordsseperatetimer2.Enabled = True
            End If

            ' When an existing Purchase, Receipt Note, Opening Stock or Production voucher is
            ' altered, the user chooses whether the price list follows this voucher. Yes stores
            ' "Update"; No and Cancel both store "No".
            If Alter.Checked = True Then
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" _
                    Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" _
                                   Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" _
                                   Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then

                    Dim result As MsgBoxResult = MsgBox("Do you want to update pricelist as per this voucher? ",
                                                        vbYesNoCancel,
                                                        "Update Pricelist ? ")
                    If result = vbYes Then
                        updatePriceTXT.Text = "Update"
                    ElseIf result = vbCancel Then
                        updatePriceTXT.Text = "No"
                    ElseIf result = vbNo Then
                        updatePriceTXT.Text = "No"
                    End If
                End If
            End If

            ' An error while summing or formatting the extra ledger amounts jumps to extraamerr.
            ' That skips the formatting and CalxVL_Click, and the save stops with a message.
            On Error GoTo extraamerr
            Dim exacamt As String = 0
            Dim exacamoun As String

            ' Sums column 13 of every ledger-voucher row into exacamt. The loop runs from 0 to
            ' RowCount − 1, so an empty grid leaves the total at 0.
            exacamoun = LedgerVoucherTBLDataGridView.RowCount - 1

            For extchek As Integer = 0 To Val(exacamoun)
                exacamt = exacamt + LedgerVoucherTBLDataGridView.Rows(extchek).Cells(13).Value
            Next

            ExtraAcAmt.Text = exacamt
            ' The net amount including extra ledgers is the bill net plus the extra total. For
            ' example, 1000 + 50 = 1050.
            NetAmtMinExtraAc.Text = Val(BillAmountNet.Text) + Val(ExtraAcAmt.Text)

            ' ComDesimalPlsTextBox supplies the format specifier. For example, "N2" builds
            ' "{0:N2}". Under a culture that groups digits with commas, 1234.5 formats as
            ' "1,234.50", and the Replace below turns it into "1234.50" so later Val and CDbl
            ' calls read it whole.
            Dim fmt As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            Dim numdsimal As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ExtraAcAmt.Text = String.Format(fmt, CDbl(ExtraAcAmt.Text))
            ExtraAcAmt.Text = ExtraAcAmt.Text.Replace(",", String.Empty)
            NetAmtMinExtraAc.Text = String.Format(numdsimal, CDbl(NetAmtMinExtraAc.Text))
            NetAmtMinExtraAc.Text = NetAmtMinExtraAc.Text.Replace(",", String.Empty)

            ' Runs the CalxVL calculation only after both extra-ledger fields are formatted. An
            ' earlier failure skips it, because the handler jumps past it to extraamerr.
            CalxVL_Click(sender, e)
extraamerr:
            ' When nothing failed, Err.Number is 0 and execution simply falls through the label.
            If Err.Number <> 0 Then
                MsgBox("Extra ledger amounts could not be calculated: " & Err.Description)
                Exit Sub
            End If

            ' Validate and EndEdit push pending edits on the currency binding into the dataset
            ' before the table adapter writes them to the database.
            If CurrConvCheck.Checked = True Then
                Me.Validate()
                Me.CurrencyHeadBindingSource.EndEdit()
                Me.CurrencyHeadTableAdapter.Update(Me.DordaFenDBDataSet)
            End If
            ''''''====SMS_TRIGGER=========
            If Alter.Checked = False Then
                If PartyMain.Text <> "" Then
                    If SMSActionTextBox.Text = "Automatically Send SMS" Then
                        SMSSettingFrm.Show()
                        SMSSettingFrm.TopMost = True
                        SMSSettingFrm.SMStxt.Text = SMSTextTextBox.Text
                        SMSSettingFrm.SMSTempl.Text = SMSTemplateIDTextBox.Text
                        SMSSettingFrm.PartyName.Text = PartyMain.Text
                        SMSSettingFrm.MobnoTxt.Text = PartyMOB.Text

                        SMSSettingFrm.AutoSMSsendTimer.Enabled = True
                    End If
                End If
                If PartyMain.Text <> "" Then
                    If SMSActionTextBox.Text = "Confirm Before Sending SMS" Then
                        SMSSettingFrm.Show()
                        SMSSettingFrm.TopMost = True
                        SMSSettingFrm.SMStxt.Text = SMSTextTextBox.Text
                        SMSSettingFrm.SMSTempl.Text = SMSTemplateIDTextBox.Text
                        SMSSettingFrm.PartyName.Text = PartyMain.Text
                        SMSSettingFrm.MobnoTxt.Text = PartyMOB.Text
                    End If
                End If
            End If
            '==check status=============
            On Error GoTo impcontrll
            If TransactionSingleTBLDataGridView.RowCount = "0" Then
            Else
                ImportSttus.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(42).Value
            End If

            ' A voucher marked Imported or Partially Imported in column 42 cannot be saved again
            ' unless EnableSaveCheck is ticked. The message is shown in MessageLBL, not in a
            ' dialog.
            If EnableSaveCheck.Checked = False And (ImportSttus.Text = "Imported" Or ImportSttus.Text = "Partially Imported") Then
                MessageLBL.Text = "This Voucher Already Exported. Cannot Able To Edit."
                MessageLBL.BackColor = Color.Red
                MessageLBL.ForeColor = Color.White
                Exit Sub
            End If
impcontrll:

            ' An open project dashboard overrides the project reference with its own voucher
            ' number.
            If ProjectDashboard.Visible Then
                ProjectRefLbl.Text = ProjectDashboard.ProjVcNoTextBox.Text
            End If

            ' When altering, this counts BVSettle rows where this voucher appears as the settled
            ' voucher and stores the count in Label5. When Alter is unchecked, Label5 keeps
            ' whatever it held before, and that value is still tested below.
            If Alter.Checked = True Then
                Me.Cursor = Cursors.WaitCursor
                If conbv.State = ConnectionState.Open Then conbv.Close()
                conbv.Open()
                cmdbv = conbv.CreateCommand
                cmdbv.CommandType = CommandType.Text
                cmdbv.CommandText =
                    "Select COUNT(SettledVCName) FROM BVSettle where SettledVCName = @SettledVCName and SettledVCNo = @SettledVCNo and Branch = @Branch"
                cmdbv.Parameters.AddWithValue("@SettledVCName", TittleHead.Text)
                cmdbv.Parameters.AddWithValue("@SettledVCNo", VcNoTxt.Text)
                cmdbv.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmdbv.ExecuteNonQuery()
                Dim rdrbv As SqlDataReader = cmdbv.ExecuteReader
                If rdrbv.Read Then
                    Label5.Text = rdrbv(0).ToString
                End If
                conbv.Close()
                Me.Cursor = Cursors.Default
            End If
            ' A nonzero settlement count blocks the save and shows the settlement display, as the
            ' master-voucher check does at the top.
            If Val(Label5.Text) <> 0 Then
                BVsettileDisplayFrm.TopMost = True
                BVsettileDisplayFrm.Show()
                BVsettileDisplayFrm.Timer1.Enabled = True
                Exit Sub
            End If

            ' Transfers must move stock somewhere else. Location Transfer compares the two stock
            ' locations, and Stock Transfer compares the destination branch with the current
            ' branch.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" And
               StkLocCombo.Text = DestLocationCombo.Text Then
                MsgBox("Cant Transfer, Source Location and Destination Location Are Same")
                Exit Sub
            End If

            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" And
               DestBranchCmb.Text = MdiMainFrm.branchlbl.Text Then
                MsgBox("Cant Transfer, Source Branch and Destination Branch Are Same")
                Exit Sub
            End If

            If TransactionsTBLDataGridView.RowCount = "0" Then
                MsgBox("Cant Save without entries.")
                Exit Sub
            End If

            ''''''======================================transaction user block======================

            If UsrPrmissDataGridView.CurrentRow.Cells(3).Value = "Block" And Alter.Checked = False Then
                MsgBox("User Permission Blocked For New Creation")
                Exit Sub
            End If
            ''''''**** SETTING CONTROL ********88
            '==========================LEVEL 1 CONTROL=====================

            If VoucherSettingTBLDataGridView.CurrentRow.Cells(42).Value = "Block" And Val(BillAmountNet.Text) <= 0 And
               VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value <> "Production" Then
                MsgBox("Zero Value Voucher Entry Rejected")
                Exit Sub
            End If

            '======================stoc zero minus control
            If Alter.Checked = False Then
                ' The stock check runs only for new vouchers of the stock-reducing types listed
                ' here. Column 51 of the voucher setting chooses between Reject and Warn.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or
                   VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then

                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(51).Value = "Reject" OrElse VoucherSettingTBLDataGridView.CurrentRow.Cells(51).Value = "Warn" Then
                        Dim rcount As Integer = TransactionsTBLDataGridView.RowCount
                        TransactionsTBLBindingSource.MoveFirst()
                        hasBlockingItem = ""

                        ' For each row, available stock is the total inward quantity minus the
                        ' total outward quantity in TransactionsTBL for this item, branch and
                        ' stock location.
                        For i As Integer = 1 To rcount
                            Dim prcaode As String = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value.ToString
                            Dim prbcode As String = TransactionsTBLDataGridView.CurrentRow.Cells(24).Value.ToString
                            Dim prbranch As String = MdiMainFrm.branchlbl.Text
                            Dim prstkloc As String = StkLocCombo.Text

                            Dim prvstockin As Decimal = 0D
                            Dim prvstockout As Decimal = 0D
                            Dim prbstin As Decimal
                            Dim prclstkbatch As Decimal
                            Dim prdradvice As Decimal

                            ' With no batch code in column 24, the totals cover every batch of the
                            ' item. Otherwise, they are limited to that batch.
                            If prbcode = "" Then
                                Using conrate As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                    Using cmdrate As New SqlCommand("
            SELECT SUM(MQtyIN) 
            FROM TransactionsTBL 
            WHERE MBranch = @Branch 
              AND MItemCode = @ItemCode 
              AND MStkLocation = @StkLocation", conrate)

                                        cmdrate.Parameters.AddWithValue("@Branch", prbranch)
                                        cmdrate.Parameters.AddWithValue("@ItemCode", prcaode)
                                        cmdrate.Parameters.AddWithValue("@StkLocation", prstkloc)

                                        conrate.Open()
                                        Dim result = cmdrate.ExecuteScalar()
                                        ' SUM returns NULL when no rows match, which arrives as
                                        ' DBNull. The total then stays at 0 instead of failing the
                                        ' conversion.
                                        If result IsNot DBNull.Value Then prvstockin = Convert.ToDecimal(result)
                                    End Using
                                End Using

                                Using conrate As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                    Using cmdrate As New SqlCommand("
            SELECT SUM(MQtyOUT) 
            FROM TransactionsTBL 
            WHERE MBranch = @Branch 
              AND MItemCode = @ItemCode 
              AND MStkLocation = @StkLocation", conrate)

                                        cmdrate.Parameters.AddWithValue("@Branch", prbranch)
                                        cmdrate.Parameters.AddWithValue("@ItemCode", prcaode)
                                        cmdrate.Parameters.AddWithValue("@StkLocation", prstkloc)

                                        conrate.Open()
                                        Dim resultOut = cmdrate.ExecuteScalar()
                                        If resultOut IsNot DBNull.Value Then prvstockout = Convert.ToDecimal(resultOut)
                                    End Using
                                End Using
                            Else
                                Using conrate As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                    Using cmdrate As New SqlCommand("
            SELECT SUM(MQtyIN) 
            FROM TransactionsTBL 
            WHERE MBranch = @Branch 
              AND MItemCode = @ItemCode 
              AND MStkLocation = @StkLocation 
              AND MBatchCode = @BatchCode", conrate)

                                        cmdrate.Parameters.AddWithValue("@Branch", prbranch)
                                        cmdrate.Parameters.AddWithValue("@ItemCode", prcaode)
                                        cmdrate.Parameters.AddWithValue("@StkLocation", prstkloc)
                                        cmdrate.Parameters.AddWithValue("@BatchCode", prbcode)

                                        conrate.Open()
                                        Dim resultIn = cmdrate.ExecuteScalar()
                                        If resultIn IsNot DBNull.Value Then prvstockin = Convert.ToDecimal(resultIn)
                                    End Using
                                End Using

                                Using conrate As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                    Using cmdrate As New SqlCommand("
            SELECT SUM(MQtyOUT) 
            FROM TransactionsTBL 
            WHERE MBranch = @Branch 
              AND MItemCode = @ItemCode 
              AND MStkLocation = @StkLocation 
              AND MBatchCode = @BatchCode", conrate)

                                        cmdrate.Parameters.AddWithValue("@Branch", prbranch)
                                        cmdrate.Parameters.AddWithValue("@ItemCode", prcaode)
                                        cmdrate.Parameters.AddWithValue("@StkLocation", prstkloc)
                                        cmdrate.Parameters.AddWithValue("@BatchCode", prbcode)

                                        conrate.Open()
                                        Dim resultOut = cmdrate.ExecuteScalar()
                                        If resultOut IsNot DBNull.Value Then prvstockout = Convert.ToDecimal(resultOut)
                                    End Using
                                End Using
                            End If

                            ' The remaining stock after this row is the available stock minus this
                            ' row's quantity. For example, inward 50 and outward 45 leave 5; a
                            ' quantity of 8 gives −3, which flags the row.
                            prbstin = prvstockin - prvstockout
                            prclstkbatch = Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value)
                            prdradvice = prbstin - prclstkbatch

                            Dim prodgrp As String = TransactionsTBLDataGridView.CurrentRow.Cells(19).Value.ToString
                            Dim lawarnact As String = VoucherSettingTBLDataGridView.CurrentRow.Cells(51).Value.ToString

                            ' Only rows in the GOODS or FINISHIED GOODS groups are checked.
                            ' Negative remaining stock marks the row red under Reject and orange
                            ' under Warn.
                            If prodgrp <> "GROUP ITEMS" AndAlso (prodgrp = "GOODS" OrElse prodgrp = "FINISHIED GOODS") Then

                                If lawarnact = "Reject" Then
                                    If prdradvice < 0 Then
                                        hasBlockingItem = "Block"
                                        TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Red
                                    End If

                                ElseIf lawarnact = "Warn" Then
                                    If prdradvice < 0 Then
                                        hasBlockingItem = "Warn"
                                        TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Orange
                                    End If
                                End If
                            End If

                            TransactionsTBLBindingSource.MoveNext()
                        Next

                        ' Neither message exits the sub. A "Block" result takes effect later by
                        ' hiding GrpMOP, while "Warn" leaves the flow unchanged.
                        TransactionsTBLBindingSource.MoveFirst()

                        If hasBlockingItem = "Block" Then
                            MsgBox("Stock level is zero or negative. This transaction cannot be processed.",
                               MsgBoxStyle.Critical)


                        ElseIf hasBlockingItem = "Warn" Then
                            MsgBox(
                                "Warning: Stock level is zero or negative. Please verify current stock before proceeding.",
                                MsgBoxStyle.Exclamation)


                        End If
                    End If
                End If
            End If


            ' The min/max rate check applies to new Sales, Quotation, Proforma Invoice, Delivery
            ' Note and Job Card vouchers when MinMaxPriceVouchersTextBox is Reject or Warn.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or
                  VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or
                     VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or
                  VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or
                     VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Then
                If Alter.Checked = False Then

                    If MinMaxPriceVouchersTextBox.Text = "Reject" Or MinMaxPriceVouchersTextBox.Text = "Warn" Then

                        Dim itemcoutmd As Integer
                        Dim ituser As Integer

                        itemcoutmd = TransactionsTBLDataGridView.RowCount + 1
                        TransactionsTBLBindingSource.MoveFirst()
                        For ituser = 1 To Val(itemcoutmd)

                            ' With "Manage Heavy Item List", the item and unit-conversion tables
                            ' are refilled from the database for just this row's item code (column
                            ' 17). Otherwise, the already loaded item table is only filtered. In
                            ' both cases, the ItemHeadTbl filter selects this item before the item
                            ' text boxes are read.
                            If HeavyItemListTxt.Text = "Manage Heavy Item List" Then
                                Me.ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
                                Me.ItemHeadTblTableAdapter.FillByItcodeContinue(Me.DordaFenDBDataSet.ItemHeadTbl,
                                                                           TransactionsTBLDataGridView.CurrentRow.
                                                                           Cells(17).Value, "Continue")
                                ItemHeadTblBindingSource.Filter = "ItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"

                                Me.UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text

                                Me.UnitConvertionHeadTableAdapter.FillByConvItemCode(DordaFenDBDataSet.UnitConvertionHead,
                                                                                TransactionsTBLDataGridView.CurrentRow.Cells(17).Value)

                                UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"

                            Else
                                ItemHeadTblBindingSource.Filter = "ItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"
                            End If

                            ' Items using unit conversion skip the rate check. Other items are
                            ' checked only when their min/max status is "Enabled".
                            If ItemUnitTextBox1.Text = "Unit Conversion" Then
                            Else
                                If ItemMinMaxStatusTextBox.Text = "Enabled" Then
                                    Dim srateas As String

                                    ' The effective rate is column 31 minus column 33. For
                                    ' example, 100 − 10 = 90. With a minimum of 95, that rate is
                                    ' out of range, so the row turns red under Reject or orange
                                    ' under Warn.
                                    srateas = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) -
                                                Val(TransactionsTBLDataGridView.CurrentRow.Cells(33).Value)

                                    If Val(srateas) < Val(ItemMinRateTextBox.Text) Or Val(srateas) > Val(ItemMaxRateTextBox.Text) Then
                                        If MinMaxPriceVouchersTextBox.Text = "Reject" Then
                                            minMaxStatus = "Block"
                                            TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Red
                                        End If
                                    End If
                                    If Val(srateas) < Val(ItemMinRateTextBox.Text) Or Val(srateas) > Val(ItemMaxRateTextBox.Text) Then
                                        If MinMaxPriceVouchersTextBox.Text = "Warn" Then
                                            minMaxStatus = "Warn"
                                            TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Orange
                                        End If
                                    End If
                                End If
                            End If
                            TransactionsTBLBindingSource.MoveNext()
                        Next
                        TransactionsTBLBindingSource.MoveFirst()

                        ' As with the stock check, these messages do not exit. A "Block" result
                        ' hides GrpMOP further down.
                        If minMaxStatus = "Block" Then
                            MsgBox("Minimum Rate Or Maximum Rate Limit Exceeded")
                        End If
                        If minMaxStatus = "Warn" Then
                            MsgBox("Warning : Minimum Rate Or Maximum Rate Limit Exceeded")
                        End If
                    End If
                End If
            End If

            ' A Sales Order with no order type, saved while KOT is enabled, opens the KOT form
            ' instead of the payment group.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" And ordertypttxt.Text = "" And MdiMainFrm.CompKOTTextBox.Text = "Enable" Then

                KOTfrm.Show()
                KOTfrm.TopMost = True

            Else

                GrpMOP.Visible = True

            End If


            ' Cash, bank, credit and mixed payment are offered only for Purchase, Sales Return,
            ' Purchase Return and Sales. Every other type can only use None.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or
           VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or
           VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then

                MOPCashBtn.Enabled = True
                BankBtn.Enabled = True
                CreditBtn.Enabled = True
                MixedBtn.Enabled = True
                NoneBtn.Enabled = False
            Else
                MOPCashBtn.Enabled = False
                BankBtn.Enabled = False
                CreditBtn.Enabled = False
                MixedBtn.Enabled = False
                NoneBtn.Enabled = True
            End If

            ' A blocking stock or rate result hides the payment group that was just shown, so no
            ' payment button can be clicked from it.
            If hasBlockingItem = "Block" Then
                GrpMOP.Visible = False
            End If

            If minMaxStatus = "Block" Then
                GrpMOP.Visible = False
            End If


        End If

        ' Stock Transfer vouchers get a reference built from the note and the destination branch,
        ' written to both reference fields.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
            ReferMain.Text = VcNote.Text & " To " & DestBranchCmb.Text
            Referance2txt.Text = VcNote.Text & " To " & DestBranchCmb.Text
        End If
        '=============================MOp decciion===================================
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or
           VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or
             VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or
           VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then
            ' For the four payment-capable types, a preset mode of payment calls the matching
            ' button handler directly instead of waiting for the user. Other voucher types always
            ' go through NoneBtn_Click.
            If MSModeOfPaymentComboBox.Text = "Cash" Then


                MOPCashBtn_Click(sender, e)
            End If

            If MSModeOfPaymentComboBox.Text = "Bank" Then

                BankBtn_Click(sender, e)

            End If

            If MSModeOfPaymentComboBox.Text = "Credit" Then

                CreditBtn_Click(sender, e)

            End If

            If MSModeOfPaymentComboBox.Text = "Mixed" Then

                MixedBtn_Click(sender, e)

            End If

            If MSModeOfPaymentComboBox.Text = "Hold" Then

                HoldMOPBtn_Click(sender, e)

            End If

            ' A hold button captioned "ORDER" overrides the choice: while enabled it holds the
            ' voucher, and while disabled it saves as cash.
            If HoldBtn.Text = "ORDER" And HoldBtn.Enabled = True Then
                HoldMOPBtn_Click(sender, e)
            End If

            If HoldBtn.Text = "ORDER" And HoldBtn.Enabled = False Then
                MOPCashBtn_Click(sender, e)
            End If
        Else
            NoneBtn_Click(sender, e)
        End If


        ' A positive wait time from the main form shows the admin message form, with that message
        ' and wait time.
        If Val(MdiMainFrm.distseclbl.Text) > 0 Then
            AdminMsgFrm.msglbl.Text = MdiMainFrm.msglbl.Text
            AdminMsgFrm.WaitSec.Text = MdiMainFrm.distseclbl.Text
            AdminMsgFrm.Show()
            AdminMsgFrm.TopMost = True
        End If

        ' While the payment group is visible, the grid, header inputs, side panels and the save
        ' button itself are disabled, so the voucher cannot change or be saved twice before a
        ' payment mode is chosen.
        If GrpMOP.Visible = True Then

            TransactionsTBLDataGridView.Enabled = False
            SearchText2.Enabled = False
            DatePicMain.Enabled = False
            EmployeeTxt.Enabled = False
            PricelistCombo.Enabled = False
            TaxModeCmb.Enabled = False
            StkLocCombo.Enabled = False
            DestLocationCombo.Enabled = False
            DestBranchCmb.Enabled = False
            PartyMain.Enabled = False
            ComboBox1.Enabled = False
            CategoryHeadDataGridView.Enabled = False
            FlowLayoutPanel2.Enabled = False
            OrdersBtn.Enabled = False
            WalkinPOSBtn.Enabled = False
            btnproductlist.Enabled = False
            btncustomer.Enabled = False
            NarrationTxt.Enabled = False
            NarrationBtn.Enabled = False
            UnHoldBtn.Enabled = False
            CusRefBtn.Enabled = False
            SaveButn.Enabled = False
            Panel5.Enabled = False
            Panel17.Enabled = False

        End If

    End Sub

#End Region

End Class
