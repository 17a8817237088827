' Maps keys pressed on the transaction form to focus moves and to the form's own button and menu
' handlers. It also opens the cash payment panel and sends the bill total to a serial display. The
' key handler runs every If block in turn, with no ElseIf, so one press can meet several tests.
' The order of those tests is what keeps a focus move or a mode change from being matched again in
' the same press. Many shortcuts call their click handler only while that button or menu item is
' enabled. The cash handler filters the ledger list, fills the bill amount, writes to the port and
' then runs the tax summary handler.
Imports System
Imports System.Data.SqlClient
Imports System.EventArgs
Imports System.IO.Ports
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Imports IDAutomation.Windows.Forms.LinearBarCode
Imports System.Resources

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

#Region "    Main Transaction Screen Short Key"

    ''' <summary>
    ''' Enter walks the header fields from party to reference, date, employee and then the item
    ''' search box. These tests run from employee back to party, so the field that has just taken
    ''' focus is not tested again in the same press. Keys.Enter and Keys.Return are the same value,
    ''' so the Enter and Return tests below match the same key.
    ''' </summary>
    Private Sub MainTransaction2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If EmployeeTxt.Focused = True And e.KeyCode = Keys.Enter Then
            SearchText2.Focus()
        End If

        If DatePicMain.Focused = True And e.KeyCode = Keys.Enter Then
            EmployeeTxt.Focus()
        End If

        ' When CheckBox1 is checked, the reference field is not stepped past, so Enter leaves
        ' focus where it is.
        If ReferMain.Focused = True And CheckBox1.Checked = False And e.KeyCode = Keys.Enter Then
            DatePicMain.Focus()
        End If

        If PartyMain.Focused = True And e.KeyCode = Keys.Enter Then
            ReferMain.Focus()
        End If

        ' Both branches run the same steps, so this text does not change what the item list keys
        ' do.
        If HeavyItemListTxt.Text <> "Manage Heavy Item List" Then

            ' With the item list showing and no unit list, Up and Down move focus into the item
            ' list. Enter in the search box or in the list calls AddBtn_Click, and
            ' SuppressKeyPress stops the Enter from reaching the focused control.
            If ItemHeadTblDataGridView.Visible = True And UnitConvertionHeadDataGridView.Visible = False Then
                If e.KeyCode = Keys.Down Then
                    Me.ItemHeadTblDataGridView.Focus()
                End If

                If e.KeyCode = Keys.Up Then
                    Me.ItemHeadTblDataGridView.Focus()
                End If
                If e.KeyCode = Keys.Return And SearchText2.Focused = True Then
                    AddBtn_Click(sender, e)
                    e.SuppressKeyPress = True
                End If

                If e.KeyCode = Keys.Return And Me.ItemHeadTblDataGridView.Focused = True Then
                    AddBtn_Click(sender, e)
                    e.SuppressKeyPress = True
                End If

            End If
        Else

            If ItemHeadTblDataGridView.Visible = True And UnitConvertionHeadDataGridView.Visible = False Then
                If e.KeyCode = Keys.Down Then
                    Me.ItemHeadTblDataGridView.Focus()
                End If

                If e.KeyCode = Keys.Up Then
                    Me.ItemHeadTblDataGridView.Focus()
                End If
                If e.KeyCode = Keys.Return And SearchText2.Focused = True Then
                    AddBtn_Click(sender, e)
                    e.SuppressKeyPress = True
                End If

                If e.KeyCode = Keys.Return And Me.ItemHeadTblDataGridView.Focused = True Then
                    AddBtn_Click(sender, e)
                    e.SuppressKeyPress = True
                End If
            End If
        End If

        ' When the unit list is also showing, Right moves into it and Left returns to the search
        ' box.
        If ItemHeadTblDataGridView.Visible = True And UnitConvertionHeadDataGridView.Visible = True Then
            If UnitConvertionHeadDataGridView.Visible = True And e.KeyCode = Keys.Right Then
                UnitConvertionHeadDataGridView.Focus()
            End If

            If UnitConvertionHeadDataGridView.Visible = True And e.KeyCode = Keys.Left Then
                SearchText2.Focus()
            End If

            If e.KeyCode = Keys.Return And SearchText2.Focused = True Then
                ' RowCount is compared with the string "0", which VB converts to a number. On an
                ' empty list the user is asked first. MsgBox returns 7 for No, which ends the
                ' handler. Yes lets the remaining shortcut tests run without calling AddBtn_Click.
                If ItemHeadTblDataGridView.RowCount = "0" Then
                    Beep()
                    Dim MB As Integer
                    MB = MsgBox("There are no items. Continue anyway?", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Error")
                    If MB = 7 Then
                        Beep()
                        Exit Sub
                    End If

                Else
                    AddBtn_Click(sender, e)
                    e.SuppressKeyPress = True
                End If

            End If

            ' Enter in the unit list follows the same empty-list rule as Enter in the search box.
            If e.KeyCode = Keys.Return And UnitConvertionHeadDataGridView.Focused = True Then
                If ItemHeadTblDataGridView.RowCount = "0" Then
                    Beep()
                    Dim MB As Integer
                    MB = MsgBox("There are no items. Continue anyway?", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Error")
                    If MB = 7 Then
                        Beep()
                        Exit Sub
                    End If

                Else
                    AddBtn_Click(sender, e)
                    e.SuppressKeyPress = True
                End If

            End If

        End If

        ' In Batch Code Scan mode there is no item list to choose from, so Enter calls
        ' AddBtn_Click at once.
        If e.KeyCode = Keys.Return And Me.ItemHeadTblDataGridView.Visible = False And ItemSearchModeComboBox.Text = "Batch Code Scan" Then
            AddBtn_Click(sender, e)
            e.SuppressKeyPress = True
        End If

        ' With the item list hidden, Enter in the bill grid moves to the next control by sending a
        ' Tab keystroke. When CellNoTxt reads "49", the next test sends focus back to the search
        ' box instead.
        If Me.ItemHeadTblDataGridView.Visible = False And e.KeyCode = Keys.Return And TransactionsTBLDataGridView.Focused = True And CellNoTxt.Text <> "49" Then

            SendKeys.Send("{TAB}") 'set focus to the next control
            e.Handled = True

        End If

        If Me.ItemHeadTblDataGridView.Visible = False And e.KeyCode = Keys.Return And TransactionsTBLDataGridView.Focused = True And CellNoTxt.Text = "49" Then

            SearchText2.Focus()

        End If

        If e.Control = True And e.KeyCode = Keys.F Then

            ' The box is enabled first because Focus does nothing on a disabled control.
            SearchText2.Enabled = True
            SearchText2.Focus()

        End If

        If e.Control = True And e.KeyCode = Keys.H Then


            Call CusRefBtn_Click(sender, e)

        End If

        ' With the payment panel open and saving allowed, Down steps the mode from Cash to Bank to
        ' Credit to Mixed. Credit is tested first and Cash last. If a handler switches the mode
        ' text, the test for the new mode has already been passed, so one press moves one step.
        If e.KeyCode = Keys.Down And SaveButn.Enabled = True And Me.GrpMOP.Visible = True And Me.MixedBtn.Enabled = True And MSModeOfPaymentComboBox.Text = "Credit" Then


            Call MixedBtn_Click(sender, e)

        End If

        If e.KeyCode = Keys.Down And SaveButn.Enabled = True And Me.GrpMOP.Visible = True And Me.CreditBtn.Enabled = True And MSModeOfPaymentComboBox.Text = "Bank" Then


            Call CreditBtn_Click(sender, e)

        End If

        If e.KeyCode = Keys.Down And SaveButn.Enabled = True And Me.GrpMOP.Visible = True And Me.BankBtn.Enabled = True And MSModeOfPaymentComboBox.Text = "Cash" Then


            Call BankBtn_Click(sender, e)

        End If


        ' F6 saves through the save button of the current mode, and only while that button is
        ' enabled.
        If e.KeyCode = Keys.F6 And SaveButn.Enabled = True And Me.GrpMOP.Visible = True And MSModeOfPaymentComboBox.Text = "Cash" Then

            If CashSaveBtn.Enabled Then

                Call CashSaveBtn_Click(sender, e)

            End If

        End If

        If e.KeyCode = Keys.F6 And SaveButn.Enabled = True And Me.GrpMOP.Visible = True And MSModeOfPaymentComboBox.Text = "Bank" Then

            If SaveBankBTN.Enabled Then

                Call SaveBankBTN_Click(sender, e)
            End If
        End If


        If e.KeyCode = Keys.F6 And SaveButn.Enabled = True And Me.GrpMOP.Visible = True And MSModeOfPaymentComboBox.Text = "Credit" Then

            If CreditSaveBtn.Enabled Then

                Call CreditSaveBtn_Click(sender, e)

            End If

        End If

        If e.KeyCode = Keys.F6 And SaveButn.Enabled = True And Me.GrpMOP.Visible = True And MSModeOfPaymentComboBox.Text = "Mixed" Then

            If MixedSaveBtn.Enabled Then

                Call MixedSaveBtn_Click(sender, e)

            End If
        End If

        If e.KeyCode = Keys.F6 And SaveButn.Enabled = True And Me.GrpMOP.Visible = True And MSModeOfPaymentComboBox.Text = "None" Then

            If NoneSaveBtn.Enabled Then

                Call NoneSaveBtn_Click(sender, e)

            End If

        End If


        ' This test comes after the panel tests. If SaveButn_Click shows the payment panel, the
        ' mode save tests above are not met by the same press.
        If e.KeyCode = Keys.F6 And SaveButn.Enabled = True And Me.GrpMOP.Visible = False Then


            Call SaveButn_Click(sender, e)

        End If


        ' Ctrl+Alt+A shows the Alter box only for the Admin role and only while the bill has no
        ' lines. Ctrl+Alt+E below needs only the Admin role.
        If e.Alt = True And e.Control = True And e.KeyCode = Keys.A Then


            If MdiMainFrm.UserRollLbl.Text = "Admin" And Me.TransactionsTBLDataGridView.RowCount = 0 Then
                Me.Alter.Visible = True

            End If
        End If


        If e.Alt = True And e.Control = True And e.KeyCode = Keys.E Then
            If MdiMainFrm.UserRollLbl.Text = "Admin" Then

                Me.EnableSaveCheck.Visible = True

            End If
        End If


        If e.Control = True And e.KeyCode = Keys.R Then


            Me.NarrationTxt.Focus()

        End If


        If e.Control = True And e.KeyCode = Keys.Q Then

            TransactionsTBLDataGridView.Focus()
            ' This needs a current row with at least 29 cells. On an empty grid CurrentRow is
            ' Nothing and the current cell is left as it is.
            If Me.TransactionsTBLDataGridView.CurrentRow IsNot Nothing Then Me.TransactionsTBLDataGridView.CurrentCell = Me.TransactionsTBLDataGridView.CurrentRow.Cells(28)

        End If


        If e.Control = True And e.KeyCode = Keys.Delete Then

            If DeleteVoucherCtrlDelToolStripMenuItem.Enabled = True Then

                Call DeleteVoucherCtrlDelToolStripMenuItem_Click(sender, e)

            End If

        End If

        If e.Alt = True And e.KeyCode = Keys.Delete Then


            If RemoveSelectedLineAltDelToolStripMenuItem.Enabled = True Then

                Call RemoveSelectedLineAltDelToolStripMenuItem_Click(sender, e)

            End If
        End If

        ' F10 runs the reprint handler while its menu item is enabled.
        If e.KeyCode = Keys.F10 Then

            If RePrintVoucherF11ToolStripMenuItem.Enabled = True Then

                Call RePrintVoucherF11ToolStripMenuItem_Click(sender, e)

            End If

        End If

        If e.KeyCode = Keys.F11 Then

            Me.Cursor = Cursors.WaitCursor
            ' VCTemp is set to "Employees" before the ledger form is shown on top. The wait cursor
            ' covers the call.
            MdiMainFrm.VCTemp.Text = "Employees"
            LedgerHead.Show()
            LedgerHead.TopMost = True
            Me.Cursor = Cursors.Default

        End If

        If e.KeyCode = Keys.F5 Then

            ' MousePosition is in screen coordinates, which is what this Show overload takes, so
            ' the menu opens at the pointer.
            Me.ContextMenuStrip3.Show(MousePosition.X, MousePosition.Y)

        End If


        If e.KeyCode = Keys.F1 Then

            If ShowProfitF1ToolStripMenuItem.Enabled = True Then

                Call ShowProfitF1ToolStripMenuItem_Click(sender, e)

            End If

        End If
        ' Escape calls Button4_Click with no enabled check.
        If e.KeyCode = Keys.Escape Then

            Call Button4_Click(sender, e)

        End If

        If e.KeyCode = Keys.F12 Then

            Call CreateNewPartyToolStripMenuItem_Click(sender, e)

        End If

        If e.KeyCode = Keys.F9 Then

            Call SelectPartyToolStripMenuItem_Click(sender, e)
        End If

        If e.Control = True And e.KeyCode = Keys.U Then

            CustomDueDate.Show()
            CustomDueDate.TopMost = True
        End If

        ' Enter in the voucher number box loads that voucher through LoadBtn_Click.
        If VcNoTxt.Focused = True And e.KeyCode = Keys.Enter Then

            Call LoadBtn_Click(sender, e)

        End If

        If e.Alt = True And e.KeyCode = Keys.B Then

            Call BranchStockBtn_Click(sender, e)

        End If

        If e.Alt = True And e.KeyCode = Keys.L Then

            Call LocationStockBtn_Click(sender, e)

        End If
        ' Alt+U opens the previous-deals form only when the bill has at least one line. Both
        ' interface branches run the same steps.
        If e.Alt = True And e.KeyCode = Keys.U Then
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then

                If Me.TransactionsTBLDataGridView.RowCount = "0" Then
                    MsgBox("Please Select An Item")
                Else
                    Me.Cursor = Cursors.WaitCursor
                    PrevDealsFrm.Show()
                    PrevDealsFrm.TopMost = True
                    Me.Cursor = Cursors.Default

                End If
            Else
                If Me.TransactionsTBLDataGridView.RowCount = "0" Then
                    MsgBox("Please Select An Item")
                Else
                    Me.Cursor = Cursors.WaitCursor
                    PrevDealsFrm.Show()
                    PrevDealsFrm.TopMost = True
                    Me.Cursor = Cursors.Default

                End If
            End If

        End If

        If MdiMainFrm.Uinterface.Text = "DordaFen POS" And e.Control = True And e.KeyCode = Keys.I Then

            Call CreateItemBtn_Click(sender, e)

        End If

        ' F2 cycles through nine search modes and wraps from Description Search back to Anywhere
        ' Search. Text that matches none of them keeps its mode, but the search box is still
        ' cleared and focused.
        If e.KeyCode = Keys.F2 Then

            If ItemSearchModeComboBox.Text = "Anywhere Search" Then
                ItemSearchModeComboBox.Text = "Item Name Search"

            ElseIf ItemSearchModeComboBox.Text = "Item Name Search" Then
                ItemSearchModeComboBox.Text = "Item Code Smart Search"

            ElseIf ItemSearchModeComboBox.Text = "Item Code Smart Search" Then
                ItemSearchModeComboBox.Text = "Item Code Search"

            ElseIf ItemSearchModeComboBox.Text = "Item Code Search" Then
                ItemSearchModeComboBox.Text = "Barcode Scan"

            ElseIf ItemSearchModeComboBox.Text = "Barcode Scan" Then
                ItemSearchModeComboBox.Text = "Tax Class / HSN Search"

            ElseIf ItemSearchModeComboBox.Text = "Tax Class / HSN Search" Then
                ItemSearchModeComboBox.Text = "Def Language Search"

            ElseIf ItemSearchModeComboBox.Text = "Def Language Search" Then
                ItemSearchModeComboBox.Text = "Batch Code Scan"

            ElseIf ItemSearchModeComboBox.Text = "Batch Code Scan" Then
                ItemSearchModeComboBox.Text = "Description Search"

            ElseIf ItemSearchModeComboBox.Text = "Description Search" Then
                ItemSearchModeComboBox.Text = "Anywhere Search"

            End If
            SearchText2.Text = ""
            SearchText2.Focus()

        End If

        If e.Alt = True And e.KeyCode = Keys.V AndAlso Me.TransactionsTBLDataGridView.CurrentRow IsNot Nothing Then

            ' This needs a current row, so an empty bill opens nothing. Cells 15 and 17 are copied
            ' into the alternatives form.
            ViewAlternatives.itemname.Text = Me.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
            ViewAlternatives.ittemcode.Text = Me.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
            ViewAlternatives.Show()
            ViewAlternatives.TopMost = True

        End If

        ' Alt+W opens a customer receipt and Alt+K opens a supplier payment. Both refuse while the
        ' receipt/payment form is already visible, so its open voucher is not retitled. TopMost is
        ' set before Show, and both interface branches set the same fields.
        If e.Alt = True And e.KeyCode = Keys.W Then

            If RecPayPartyFrm.Visible = True Then

                MsgBox("Please Close The Opened Voucher.")

            Else

                If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                    RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
                    RecPayPartyFrm.ActLBL.Text = ""
                    RecPayPartyFrm.TopMost = True
                    RecPayPartyFrm.Show()
                Else

                    RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
                    RecPayPartyFrm.ActLBL.Text = ""
                    RecPayPartyFrm.TopMost = True
                    RecPayPartyFrm.Show()
                End If
            End If
        End If

        If e.Alt = True And e.KeyCode = Keys.K Then

            If RecPayPartyFrm.Visible = True Then

                MsgBox("Please Close The Opened Voucher.")

            Else
                If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then

                    RecPayPartyFrm.TittleHead.Text = "Payment (Suppliers)"
                    RecPayPartyFrm.ActLBL.Text = ""
                    RecPayPartyFrm.TopMost = True
                    RecPayPartyFrm.Show()
                Else
                    RecPayPartyFrm.TittleHead.Text = "Payment (Suppliers)"
                    RecPayPartyFrm.ActLBL.Text = ""
                    RecPayPartyFrm.TopMost = True
                    RecPayPartyFrm.Show()

                End If
            End If
        End If


    End Sub

#End Region

    ''' <summary>
    ''' Switches the payment panel to cash: this button is highlighted and the other mode buttons
    ''' dimmed. The ledger list is limited to cash ledgers, the bill amount is filled, the total is
    ''' written to the serial display and the tax summary is refreshed.
    ''' </summary>
    Private Sub MOPCashBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOPCashBtn.Click
        TabControl1.Visible = True
        Me.MOPCashBtn.BackColor = System.Drawing.Color.FromArgb(127, 69, 100)
        Me.BankBtn.BackColor = System.Drawing.Color.FromArgb(13, 7, 10)
        Me.CreditBtn.BackColor = System.Drawing.Color.FromArgb(13, 7, 10)
        Me.MixedBtn.BackColor = System.Drawing.Color.FromArgb(13, 7, 10)
        Me.NoneBtn.BackColor = System.Drawing.Color.FromArgb(13, 7, 10)
        Me.HoldMOPBtn.BackColor = System.Drawing.Color.FromArgb(13, 7, 10)
        ' Only ledgers of type Cash with DisplayMOP set to Enable stay in the list.
        LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Cash'and DisplayMOP ='Enable'"
        ' Mono leaves the bound boxes (the statement lock) showing the row that was current before the
        ' filter; they read the current ledger again, as .NET's do.
        LedgerHeadTblBindingSource.ResetCurrentItem()
        ' Mono's combo drops its selection when its list is reloaded or filtered, and keeps the
        ' unfiltered items; show the binding source's current ledger again by name, as .NET does.
        Me.MOPCashAccCombo.SelectedIndex = Me.MOPCashAccCombo.FindStringExact(If(LedgerHeadTblBindingSource.Current Is Nothing, "", CType(LedgerHeadTblBindingSource.Current, DataRowView)("LedName")))
        ' A recalled held bill was saved with the "<Default>" placeholder as its cash account, so it
        ' keeps the ledger the panel offers, as a new bill does.
        If Alter.Checked = True And HoldTempTxt.Text <> "Unhold" Then
            ' If the current row or its cell 25 cannot be read, control jumps to L0 and the
            ' account picked after filtering stays.
            On Error GoTo L0
            Me.MOPCashAccCombo.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(25).Value
L0:
            Me.MOPBillAmtTxt.Text = Me.BillAmountNet.Text
            Dim roundamt As String
            ' The format string is built from the company decimal setting. For example, with "N2"
            ' and a net amount of 1234.5, a culture that groups with commas gives "1,234.50", and
            ' removing commas leaves "1234.50" as a plain number.
            roundamt = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            MOPBillAmtTxt.Text = String.Format(roundamt, CDbl(MOPBillAmtTxt.Text))
            MOPBillAmtTxt.Text = MOPBillAmtTxt.Text.Replace(",", String.Empty)
            MSModeOfPaymentComboBox.Text = "Cash"
        Else
            Me.MSModeOfPaymentComboBox.Text = "Cash"
            Me.MOPBillAmtTxt.Text = Me.BillAmountNet.Text
            Dim roundamt As String
            roundamt = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            MOPBillAmtTxt.Text = String.Format(roundamt, CDbl(MOPBillAmtTxt.Text))
            MOPBillAmtTxt.Text = MOPBillAmtTxt.Text.Replace(",", String.Empty)
        End If
        ' The first tab is shown and the paid amount box takes focus so the cashier can type the
        ' tendered sum.
        TabControl1.SelectedIndex = 0
        Me.MOPPaidAmtTxt.Focus()

        ' "Two Lines" sends a labelled total and a blank second line. Any other setting sends the
        ' bare amount. Port settings come from the combos, with no parity and one stop bit, and a
        ' failure while opening jumps to L3 so nothing is sent.
        If LineCombo.Text = "Two Lines" Then
            On Error GoTo L3
            Dim userInputSerial As SerialPort = New SerialPort(PortCombo.Text, CInt(BndrateCombo.Text), Parity.None, CInt(DataBitsCombo.Text), StopBits.One)
            userInputSerial.Open()
            On Error GoTo L2
            userInputSerial.Write(Convert.ToString(Chr(12)))
            Dim Line4 As String
            ' A failure while writing the first line jumps to L1, so the second line is still
            ' sent.
            On Error GoTo L1
            Line4 = "Total :" + BillAmountNet.Text + " Cash"
            Dim lent As String
            lent = CStr(Len(Line4))
            ' The first line is cut to 19 characters. "Total :" and " Cash" take 12 of them, so
            ' "Total :1234.50 Cash" fits exactly, and an amount longer than 7 characters loses the
            ' end of " Cash".
            If Val(lent) < 19 Then
                Dim leit As String
                leit = Line4.Substring(0, CInt(Val(lent)))
                userInputSerial.WriteLine(leit)
            Else

                Dim leit As String
                leit = Line4.Substring(0, 19)
                userInputSerial.WriteLine(leit)
            End If
L1:
            Dim Line5 As String
            ' On Error GoTo -1 clears any error that led to L1, so the new handler to L2 can take
            ' effect.
            On Error GoTo -1
            On Error GoTo L2
            Line5 = "   "
            Dim lent2 As String
            lent2 = CStr(Len(Line5))
            ' Line5 is three spaces, so it is written whole, preceded by a carriage return.
            If Val(lent2) < 19 Then
                Dim leit2 As String
                leit2 = Line5.Substring(0, CInt(Val(lent2)))
                userInputSerial.WriteLine(vbCr + leit2)
            Else
                Dim leit3 As String
                leit3 = Line5.Substring(0, 19)
                userInputSerial.WriteLine(vbCr + leit3)
            End If
' L2 closes and releases the port, whether the writes finished or failed.
L2:
            userInputSerial.Close()
            userInputSerial.Dispose()
            userInputSerial = Nothing
L3:
        Else
            ' Any failure here leaves the display without a message; one after the port opened
            ' jumps to L5, so the port is still closed.
            On Error GoTo L4
            Dim userInputSerial As SerialPort = New SerialPort(PortCombo.Text, CInt(BndrateCombo.Text), Parity.None, CInt(DataBitsCombo.Text), StopBits.One)
            userInputSerial.Open()
            On Error GoTo L5
            userInputSerial.Write(Convert.ToString(Chr(12)))
            Dim Line4 As String
            Line4 = BillAmountNet.Text
            Dim lent As String
            lent = CStr(Len(Line4))
            ' In this mode only the amount is sent, cut to 8 characters; "12345.678" would show as
            ' "12345.67".
            If Val(lent) < 8 Then
                Dim leit As String
                leit = Line4.Substring(0, CInt(Val(lent)))
                userInputSerial.WriteLine(leit)
            Else

                Dim leit As String
                leit = Line4.Substring(0, 8)
                userInputSerial.WriteLine(leit)
            End If
L5:
            userInputSerial.Close()
            userInputSerial.Dispose()
            userInputSerial = Nothing
L4:
        End If
        ' The tax summary runs after the display step, including when that step jumped to L3, L4
        ' or L5.
        Call TaxSummaryBtn_Click(sender, e)
    End Sub

End Class
