''' <summary>
''' Edits the customs figures held on MainTransaction2. On load it copies that form's values in and
''' reformats them. It then recomputes duty, taxable value, VAT and the definite total whenever the
''' CIF value, other charges, bill amount or either percentage changes. Adding posts three debit
''' entries through ExtraAccounts against the chosen credit ledger, writes the fields back to
''' MainTransaction2, saves the dataset and closes. The window is dragged by MoveLbl, using drag,
''' mousex and mousey shared across its three mouse handlers.
''' </summary>
Public Class CustomsDeclaratonFrm

    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner at the moment of the press.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        ' Subtracting the stored offset keeps the same point of the form under the cursor: pressed
        ' at screen (500,300) with the form at (400,250) gives offset (100,50), so a cursor at
        ' (520,310) puts the form at (420,260).
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Screen coordinates are used here and in MouseMove, not e's label-relative ones, so the
        ' offset stays valid while the form itself moves.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Function SetDecimals() As String
        ' The format comes from the main form's decimal-places box. If that box holds N2, 1234.5
        ' becomes "1,234.50", and the commas are then removed so Val later reads the whole number.
        ' Typed text that is not a number is left as it is.
        Dim DbColumnFormat As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' The first three fields are checked with IsNumeric; the later six are only checked for
        ' being non-empty, so CDbl needs numeric text in them. Each assignment to a watched box
        ' raises the recalculation handlers, and the percentage boxes changed last rewrite the
        ' four computed fields again from Val of the current texts.
        If IsNumeric(ForignBillAmtTXT.Text) Then
            ForignBillAmtTXT.Text = String.Format(DbColumnFormat, CDbl(ForignBillAmtTXT.Text))
            ForignBillAmtTXT.Text = ForignBillAmtTXT.Text.Replace(",", String.Empty)
        End If
        If IsNumeric(CIFValueTXT.Text) Then
            CIFValueTXT.Text = String.Format(DbColumnFormat, CDbl(CIFValueTXT.Text))
            CIFValueTXT.Text = CIFValueTXT.Text.Replace(",", String.Empty)
        End If
        If IsNumeric(OtherChargesTXT.Text) Then
            OtherChargesTXT.Text = String.Format(DbColumnFormat, CDbl(OtherChargesTXT.Text))
            OtherChargesTXT.Text = OtherChargesTXT.Text.Replace(",", String.Empty)
        End If
        If DutyCTXT.Text <> "" Then
            DutyCTXT.Text = String.Format(DbColumnFormat, CDbl(DutyCTXT.Text))
            DutyCTXT.Text = DutyCTXT.Text.Replace(",", String.Empty)
        End If
        If TaxableCTXT.Text <> "" Then
            TaxableCTXT.Text = String.Format(DbColumnFormat, CDbl(TaxableCTXT.Text))
            TaxableCTXT.Text = TaxableCTXT.Text.Replace(",", String.Empty)
        End If
        If VATCTXT.Text <> "" Then
            VATCTXT.Text = String.Format(DbColumnFormat, CDbl(VATCTXT.Text))
            VATCTXT.Text = VATCTXT.Text.Replace(",", String.Empty)
        End If
        If DefiniteTXT.Text <> "" Then
            DefiniteTXT.Text = String.Format(DbColumnFormat, CDbl(DefiniteTXT.Text))
            DefiniteTXT.Text = DefiniteTXT.Text.Replace(",", String.Empty)
        End If
        If CustomsVATPercentageTextBox.Text <> "" Then
            CustomsVATPercentageTextBox.Text = String.Format(DbColumnFormat, CDbl(CustomsVATPercentageTextBox.Text))
            CustomsVATPercentageTextBox.Text = CustomsVATPercentageTextBox.Text.Replace(",", String.Empty)
        End If
        If CustomsDutyPercentageTextBox.Text <> "" Then
            CustomsDutyPercentageTextBox.Text = String.Format(DbColumnFormat, CDbl(CustomsDutyPercentageTextBox.Text))
            CustomsDutyPercentageTextBox.Text = CustomsDutyPercentageTextBox.Text.Replace(",", String.Empty)
        End If
    End Function
    ''' <summary>
    ''' Closes without copying anything back to MainTransaction2 and without saving.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub CustomsDeclaratonFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string must be set from Form1's DTConText before its Fill
        ' runs.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        ' Single quotes are doubled so a branch name containing an apostrophe still forms a valid
        ' filter expression.
        Me.BranchHeadTblBindingSource.Filter = "BranchName = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"


        ' Setting CIFValueTXT, OtherChargesTXT and ForignBillAmtTXT here fires the recalculation
        ' handlers, but the later copies of the duty, taxable, VAT and definite boxes then replace
        ' those results with MainTransaction2's values.
        ForignCurrencyTXT.Text = MainTransaction2.ForignCurrencyTXT.Text
        ForignBillAmtTXT.Text = MainTransaction2.ForignBillAmtTXT.Text
        CIFValueTXT.Text = MainTransaction2.CIFValueTXT.Text
        OtherChargesTXT.Text = MainTransaction2.OtherChargesTXT.Text
        DATECPicker.Value = MainTransaction2.DATECPicker.Value
        DocumentNoTXT.Text = MainTransaction2.DocumentNoTXT.Text
        DutyCTXT.Text = MainTransaction2.DutyCTXT.Text
        TaxableCTXT.Text = MainTransaction2.TaxableCTXT.Text
        VATCTXT.Text = MainTransaction2.VATCTXT.Text
        DefiniteTXT.Text = MainTransaction2.DefiniteTXT.Text
        CreditLedgerCCmb.Text = MainTransaction2.CreditLedgerCCmb.Text

        ' Formats the copied amounts once they are all in place.
        SetDecimals()
    End Sub

    Private Sub CustomsDeclaratonFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches the rectangle shape over the whole form each time it is activated, so it
        ' tracks the form's current size.
        With RectangleShape2
            .Width = Me.Width
            .Height = Me.Height
            .Left = 0
            .Top = 0
        End With
    End Sub

    Private Sub BranchHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BranchHeadTblBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending control edits into the dataset before UpdateAll writes
        ' every changed table.
        Me.Validate()
        Me.BranchHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub CIFValueTXT_TextChanged(sender As Object, e As EventArgs) Handles CIFValueTXT.TextChanged
        ' Val reads only the leading number, gives 0 for empty text, and stops at a comma, which
        ' is why SetDecimals strips commas. Example: CIF 1000, duty 10, VAT 15, other 50 gives
        ' duty 100, taxable 1100, VAT 165 and definite 100+165+50 = 315.
        DutyCTXT.Text = Val(CIFValueTXT.Text) * Val(CustomsDutyPercentageTextBox.Text) / 100
        TaxableCTXT.Text = Val(DutyCTXT.Text) + Val(CIFValueTXT.Text)
        VATCTXT.Text = Val(TaxableCTXT.Text) * Val(CustomsVATPercentageTextBox.Text) / 100
        DefiniteTXT.Text = Val(DutyCTXT.Text) + Val(VATCTXT.Text) + Val(OtherChargesTXT.Text)
    End Sub

    ''' <summary>
    ''' Same calculation as for CIF, so changing other charges updates the definite total.
    ''' </summary>
    Private Sub OtherChargesTXT_TextChanged(sender As Object, e As EventArgs) Handles OtherChargesTXT.TextChanged
        DutyCTXT.Text = Val(CIFValueTXT.Text) * Val(CustomsDutyPercentageTextBox.Text) / 100
        TaxableCTXT.Text = Val(DutyCTXT.Text) + Val(CIFValueTXT.Text)
        VATCTXT.Text = Val(TaxableCTXT.Text) * Val(CustomsVATPercentageTextBox.Text) / 100
        DefiniteTXT.Text = Val(DutyCTXT.Text) + Val(VATCTXT.Text) + Val(OtherChargesTXT.Text)
    End Sub

    ''' <summary>
    ''' Also handles both percentage boxes; the bill amount itself takes no part in the formula and
    ''' only triggers a recompute.
    ''' </summary>
    Private Sub ForignBillAmtTXT_TextChanged(sender As Object, e As EventArgs) Handles ForignBillAmtTXT.TextChanged, CustomsDutyPercentageTextBox.TextChanged, CustomsVATPercentageTextBox.TextChanged
        DutyCTXT.Text = Val(CIFValueTXT.Text) * Val(CustomsDutyPercentageTextBox.Text) / 100
        TaxableCTXT.Text = Val(DutyCTXT.Text) + Val(CIFValueTXT.Text)
        VATCTXT.Text = Val(TaxableCTXT.Text) * Val(CustomsVATPercentageTextBox.Text) / 100
        DefiniteTXT.Text = Val(DutyCTXT.Text) + Val(VATCTXT.Text) + Val(OtherChargesTXT.Text)
    End Sub

    ''' <summary>
    ''' Reformats every amount when the user leaves the field, not only this one.
    ''' </summary>
    Private Sub CIFValueTXT_LostFocus(sender As Object, e As EventArgs) Handles CIFValueTXT.LostFocus
        SetDecimals()
    End Sub

    Private Sub OtherChargesTXT_LostFocus(sender As Object, e As EventArgs) Handles OtherChargesTXT.LostFocus
        SetDecimals()
    End Sub

    Private Sub ForignBillAmtTXT_LostFocus(sender As Object, e As EventArgs) Handles ForignBillAmtTXT.LostFocus
        SetDecimals()
    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        ' Only the currency, bill amount, CIF, other charges, document number and credit ledger
        ' are required; computed fields and the date are not checked.
        If ForignCurrencyTXT.Text <> "" And ForignBillAmtTXT.Text <> "" And CIFValueTXT.Text <> "" And OtherChargesTXT.Text <> "" And DocumentNoTXT.Text <> "" And CreditLedgerCCmb.Text <> "" Then
            ' ExtraAccounts' fields are shared by all three postings, so each block sets all five
            ' before its EXClickAdd call; the blocks differ only in the debit ledger name and the
            ' amount.
            ExtraAccounts.ExtraAccLedger.Text = CreditLedgerCCmb.Text
            ExtraAccounts.ExtraAccLedDR.Text = "Customs Duty"
            ExtraAccounts.NarrationTxt.Text = DocumentNoTXT.Text
            ExtraAccounts.PostingDatePicker.Value = DATECPicker.Value
            ExtraAccounts.ExtraAccAmt.Text = Val(DutyCTXT.Text)
            ExtraAccounts.EXClickAdd()

            ExtraAccounts.ExtraAccLedger.Text = CreditLedgerCCmb.Text
            ExtraAccounts.ExtraAccLedDR.Text = "DUTY AND TAXES"
            ExtraAccounts.NarrationTxt.Text = DocumentNoTXT.Text
            ExtraAccounts.PostingDatePicker.Value = DATECPicker.Value
            ExtraAccounts.ExtraAccAmt.Text = Val(VATCTXT.Text)
            ExtraAccounts.EXClickAdd()

            ExtraAccounts.ExtraAccLedger.Text = CreditLedgerCCmb.Text
            ExtraAccounts.ExtraAccLedDR.Text = "Other Expenses"
            ExtraAccounts.NarrationTxt.Text = DocumentNoTXT.Text
            ExtraAccounts.PostingDatePicker.Value = DATECPicker.Value
            ExtraAccounts.ExtraAccAmt.Text = Val(OtherChargesTXT.Text)
            ExtraAccounts.EXClickAdd()

            ' Writes the edited values back so MainTransaction2 holds them after this form closes.
            MainTransaction2.ForignCurrencyTXT.Text = ForignCurrencyTXT.Text
            MainTransaction2.ForignBillAmtTXT.Text = ForignBillAmtTXT.Text
            MainTransaction2.CIFValueTXT.Text = CIFValueTXT.Text
            MainTransaction2.OtherChargesTXT.Text = OtherChargesTXT.Text
            MainTransaction2.DATECPicker.Value = DATECPicker.Value
            MainTransaction2.DocumentNoTXT.Text = DocumentNoTXT.Text
            MainTransaction2.DutyCTXT.Text = DutyCTXT.Text
            MainTransaction2.TaxableCTXT.Text = TaxableCTXT.Text
            MainTransaction2.VATCTXT.Text = VATCTXT.Text
            MainTransaction2.DefiniteTXT.Text = DefiniteTXT.Text
            MainTransaction2.CreditLedgerCCmb.Text = CreditLedgerCCmb.Text

            ' The dataset is saved before the form closes; the postings above have already been
            ' made by then.
            Me.Validate()
            Me.BranchHeadTblBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            Me.Close()
        Else
            MsgBox("Please fill required columns")
        End If
    End Sub

    Private Sub ClearTXT_Click(sender As Object, e As EventArgs) Handles ClearTXT.Click


        ' Clears only MainTransaction2's copy, not this form's boxes; the date resets to today.
        MainTransaction2.ForignCurrencyTXT.Text = ""
        MainTransaction2.ForignBillAmtTXT.Text = ""
        MainTransaction2.CIFValueTXT.Text = ""
        MainTransaction2.OtherChargesTXT.Text = ""
        MainTransaction2.DATECPicker.Value = Date.Today
        MainTransaction2.DocumentNoTXT.Text = ""
        MainTransaction2.DutyCTXT.Text = ""
        MainTransaction2.TaxableCTXT.Text = ""
        MainTransaction2.VATCTXT.Text = ""
        MainTransaction2.DefiniteTXT.Text = ""
        MainTransaction2.CreditLedgerCCmb.Text = ""

    End Sub
End Class
