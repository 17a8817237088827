' Edits the customs figures of a transaction held on MainTransaction2 and posts them to the
' ledgers. On Load the fields are copied from MainTransaction2 and formatted by SetDecimals. While
' the user types into the CIF value, other charges, bill amount or either rate box, the duty,
' taxable value, VAT and definite total are recalculated, and leaving one of the three amount
' boxes reformats every figure. Add posts three debit entries through ExtraAccounts against the
' chosen credit ledger, copies every field back to MainTransaction2, saves the dataset and closes
' the form. Dragging MoveLbl moves the window using the offsets kept in mousex and mousey.
Namespace Global.DordaFen
Public Class CustomsDeclaratonFrm
    ' ######## DRAG DROP ########
    Dim drag As Boolean
    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl. mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner, taken at MouseDown.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove

        If drag Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor. With Left
            ' 100 and cursor X 130 at MouseDown, mousex is 30, so moving the cursor to X 200 sets
            ' Left to 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown

        drag = True
        ' The offsets are measured in screen coordinates, the same ones MouseMove reads, so the
        ' form does not jump when the drag starts.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp

        drag = False
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' This rewrites every numeric amount and both percentages in the shared decimal format.
    ''' </summary>
    Private Function SetDecimals() As String
        ' ---------------------- SET DECIMALS -------------------------------------
        Dim DecimalPlace As String
        ' The composite format is built from the main form's setting. If that box held N2, the
        ' string would be {0:N2}, and 1234.5 would become 1,234.50 before the commas are stripped.
        DecimalPlace = ("{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}")


        If IsNumeric(ForignBillAmtTXT.Text) Then
            ' Text that is not a number is left as typed; CDbl would throw on it.
            ForignBillAmtTXT.Text = String.Format(DecimalPlace, CDbl(ForignBillAmtTXT.Text))
            ' Commas are removed because Val, used by the recalculation and by Add, stops reading
            ' at a comma. Val of 1,234.50 gives 1, while Val of 1234.50 gives the full amount.
            ForignBillAmtTXT.Text = ForignBillAmtTXT.Text.Replace(",", String.Empty)
        End If
        If IsNumeric(CIFValueTXT.Text) Then
            CIFValueTXT.Text = String.Format(DecimalPlace, CDbl(CIFValueTXT.Text))
            CIFValueTXT.Text = CIFValueTXT.Text.Replace(",", String.Empty)
        End If
        If IsNumeric(OtherChargesTXT.Text) Then
            OtherChargesTXT.Text = String.Format(DecimalPlace, CDbl(OtherChargesTXT.Text))
            OtherChargesTXT.Text = OtherChargesTXT.Text.Replace(",", String.Empty)
        End If
        If IsNumeric(DutyCTXT.Text) Then
            DutyCTXT.Text = String.Format(DecimalPlace, CDbl(DutyCTXT.Text))
            DutyCTXT.Text = DutyCTXT.Text.Replace(",", String.Empty)
        End If
        If IsNumeric(TaxableCTXT.Text) Then
            TaxableCTXT.Text = String.Format(DecimalPlace, CDbl(TaxableCTXT.Text))
            TaxableCTXT.Text = TaxableCTXT.Text.Replace(",", String.Empty)
        End If
        If IsNumeric(VATCTXT.Text) Then
            VATCTXT.Text = String.Format(DecimalPlace, CDbl(VATCTXT.Text))
            VATCTXT.Text = VATCTXT.Text.Replace(",", String.Empty)
        End If
        If IsNumeric(DefiniteTXT.Text) Then
            DefiniteTXT.Text = String.Format(DecimalPlace, CDbl(DefiniteTXT.Text))
            DefiniteTXT.Text = DefiniteTXT.Text.Replace(",", String.Empty)
        End If

        ' The two rates go through the same format as the amounts, so a rate of 5 is shown as 5.00
        ' under an N2 setting.
        If IsNumeric(CustomsVATPercentageTextBox.Text) Then
            CustomsVATPercentageTextBox.Text = String.Format(DecimalPlace, CDbl(CustomsVATPercentageTextBox.Text))
            CustomsVATPercentageTextBox.Text = CustomsVATPercentageTextBox.Text.Replace(",", String.Empty)
        End If
        If IsNumeric(CustomsDutyPercentageTextBox.Text) Then
            CustomsDutyPercentageTextBox.Text = String.Format(DecimalPlace, CDbl(CustomsDutyPercentageTextBox.Text))
            CustomsDutyPercentageTextBox.Text = CustomsDutyPercentageTextBox.Text.Replace(",", String.Empty)
        End If

    End Function

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub CustomsDeclaratonFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter gets the connection string from Form1 before Fill, so both tables are read
        ' from that database.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        ' Apostrophes in the branch name are doubled so that the filter expression stays a valid
        ' quoted literal, and only the current branch's row is bound.
        Me.BranchHeadTblBindingSource.Filter = "BranchName = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"

        ' These boxes are not focused while their values are copied in, so the TextChanged
        ' handlers skip recalculation and the stored duty, VAT and totals are kept as they were.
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

        ForignCurrencyTXT.Focus()

        ' Formatting runs after the copy so that the values taken from MainTransaction2 appear in
        ' the shared decimal format.
        SetDecimals()

    End Sub


    Private Sub CustomsDeclaratonFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The rectangle is resized to cover the whole form each time the form is activated, so it
        ' follows any change in the form's size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub BranchHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BranchHeadTblBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit pending edits to the bound row before UpdateAll writes the
        ' dataset.
        Me.Validate()
        Me.BranchHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub CIFValueTXT_TextChanged(sender As Object, e As EventArgs) Handles CIFValueTXT.TextChanged
        ' The Focused check limits recalculation to the user's typing. Text set by Load,
        ' SetDecimals or these same assignments does not start another round.
        If CIFValueTXT.Focused = True Then
            DutyCTXT.Text = Val(CIFValueTXT.Text) * Val(CustomsDutyPercentageTextBox.Text) / 100
            ' Taxable value reads the duty back from the box just written, so duty must be
            ' computed first.
            TaxableCTXT.Text = Val(DutyCTXT.Text) + Val(CIFValueTXT.Text)
            VATCTXT.Text = Val(TaxableCTXT.Text) * Val(CustomsVATPercentageTextBox.Text) / 100
            ' Worked example: CIF 1000 at a 10 percent duty gives a duty of 100 and a taxable
            ' value of 1100. A 5 percent VAT then gives 55, and other charges of 20 make the
            ' definite total 175.
            DefiniteTXT.Text = Val(DutyCTXT.Text) + Val(VATCTXT.Text) + Val(OtherChargesTXT.Text)
        End If

    End Sub

    Private Sub OtherChargesTXT_TextChanged(sender As Object, e As EventArgs) Handles OtherChargesTXT.TextChanged
        If OtherChargesTXT.Focused = True Then
            DutyCTXT.Text = Val(CIFValueTXT.Text) * Val(CustomsDutyPercentageTextBox.Text) / 100
            TaxableCTXT.Text = Val(DutyCTXT.Text) + Val(CIFValueTXT.Text)
            VATCTXT.Text = Val(TaxableCTXT.Text) * Val(CustomsVATPercentageTextBox.Text) / 100
            DefiniteTXT.Text = Val(DutyCTXT.Text) + Val(VATCTXT.Text) + Val(OtherChargesTXT.Text)
        End If

    End Sub

    Private Sub ForignBillAmtTXT_TextChanged(sender As Object, e As EventArgs) Handles ForignBillAmtTXT.TextChanged
        If ForignBillAmtTXT.Focused = True Then
            DutyCTXT.Text = Val(CIFValueTXT.Text) * Val(CustomsDutyPercentageTextBox.Text) / 100
            TaxableCTXT.Text = Val(DutyCTXT.Text) + Val(CIFValueTXT.Text)
            VATCTXT.Text = Val(TaxableCTXT.Text) * Val(CustomsVATPercentageTextBox.Text) / 100
            DefiniteTXT.Text = Val(DutyCTXT.Text) + Val(VATCTXT.Text) + Val(OtherChargesTXT.Text)
        End If

    End Sub

    Private Sub CustomsPercentageTextBox_TextChanged(sender As Object, e As EventArgs) Handles CustomsDutyPercentageTextBox.TextChanged, CustomsVATPercentageTextBox.TextChanged
        ' A rate typed here recalculates the results, so Add posts the amounts of the rate it saves.
        If CType(sender, TextBox).Focused = True Then
            DutyCTXT.Text = Val(CIFValueTXT.Text) * Val(CustomsDutyPercentageTextBox.Text) / 100
            TaxableCTXT.Text = Val(DutyCTXT.Text) + Val(CIFValueTXT.Text)
            VATCTXT.Text = Val(TaxableCTXT.Text) * Val(CustomsVATPercentageTextBox.Text) / 100
            DefiniteTXT.Text = Val(DutyCTXT.Text) + Val(VATCTXT.Text) + Val(OtherChargesTXT.Text)
        End If

    End Sub

    Private Sub CIFValueTXT_LostFocus(sender As Object, e As EventArgs) Handles CIFValueTXT.LostFocus
        ' SetDecimals reformats every figure on the form, not only the box that lost focus.
        SetDecimals()

    End Sub

    Private Sub OtherChargesTXT_LostFocus(sender As Object, e As EventArgs) Handles OtherChargesTXT.LostFocus
        SetDecimals()

    End Sub

    Private Sub ForignBillAmtTXT_LostFocus(sender As Object, e As EventArgs) Handles ForignBillAmtTXT.LostFocus
        SetDecimals()

    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        ' The six typed fields must be non-empty. The computed duty, taxable, VAT and definite
        ' boxes are not checked, and a blank one posts as 0 through Val.
        If ForignCurrencyTXT.Text <> "" And ForignBillAmtTXT.Text <> "" And CIFValueTXT.Text <> "" _
            And OtherChargesTXT.Text <> "" And DocumentNoTXT.Text <> "" And CreditLedgerCCmb.Text <> "" Then

            ' The same ExtraAccounts controls serve all three entries, so ledger, head, narration,
            ' date and amount are all set again before each EXClickAdd call. The credit ledger is
            ' the same each time, and only the debit head and amount change.
            ExtraAccounts.ExtraAccLedger.Text = CreditLedgerCCmb.Text
            ExtraAccounts.ExtraAccLedDR.Text = "Customs Duty"
            ExtraAccounts.NarrationTxt.Text = DocumentNoTXT.Text
            ExtraAccounts.PostingDatePicker.Value = DATECPicker.Value
            ' Val turns the formatted text into a number. Because SetDecimals removed the commas,
            ' the whole amount is read.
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

            ' The edited and recalculated values go back to MainTransaction2, so reopening this
            ' form shows them again.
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

            ' The dataset is saved before Close, after the three entries have been handed to
            ' ExtraAccounts.
            Me.Validate()
            Me.BranchHeadTblBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            Close()

        Else
            ' Nothing is posted or copied back until all the required fields are filled.
            MsgBox("Please fill required columns")
        End If

    End Sub

    Private Sub ClearTXT_Click(sender As Object, e As EventArgs) Handles ClearTXT.Click

        ' This clears the fields on MainTransaction2, not this form's own boxes, and resets the
        ' date there to today.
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

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Panel1 is enlarged to 500 by 360 to show its contents.
        Panel1.Width = 500
        Panel1.Height = 360

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Shrinking Panel1 to 5 by 5 hides its contents without removing the panel.
        Panel1.Width = 5
        Panel1.Height = 5

    End Sub

    ''' <summary>
    ''' A change to the currency text starts no recalculation. The currency is only copied in on
    ''' Load and copied back on Add.
    ''' </summary>
    Private Sub ForignCurrencyTXT_TextChanged(sender As Object, e As EventArgs) Handles ForignCurrencyTXT.TextChanged

    End Sub
End Class
End Namespace
