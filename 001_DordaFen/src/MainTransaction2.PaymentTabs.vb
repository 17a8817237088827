' Event handlers for the transaction form: payment-mode tabs, the mixed-payment split, currency
' conversion display, copying extra ledger lines, barcode lookup, timer-deferred clicks and
' shutdown. They share state only through this form's controls and through default instances of
' other forms such as MdiMainFrm, MenueFrm and ExtraAccounts, whose text boxes supply decimal
' formats, connection strings and package or interface settings. Closing runs in a fixed order:
' FormClosing must get True from UpdateVoucherClose before the form closes, and only then does
' Closed close the form's connections and write to the serial display. Several one-shot timers
' postpone a button click or a focus change until the current event has finished.
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports QRCoder

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each payment tab lights up one of the six method-of-payment buttons and dims the other five
    ''' when it is entered. The pairing is fixed: tabs 1 to 6 go with Cash, Bank, Credit, Mixed,
    ''' None and Hold, in that order.
    ''' </summary>
    Private Sub TabPage1_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage1.Enter
        MOPCashBtn.BackColor = Color.FromArgb(127, 69, 100)
        BankBtn.BackColor = Color.FromArgb(13, 7, 10)
        CreditBtn.BackColor = Color.FromArgb(13, 7, 10)
        MixedBtn.BackColor = Color.FromArgb(13, 7, 10)
        NoneBtn.BackColor = Color.FromArgb(13, 7, 10)
        HoldMOPBtn.BackColor = Color.FromArgb(13, 7, 10)
    End Sub
    Private Sub TabPage2_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage2.Enter
        MOPCashBtn.BackColor = Color.FromArgb(13, 7, 10)
        BankBtn.BackColor = Color.FromArgb(127, 69, 100)
        CreditBtn.BackColor = Color.FromArgb(13, 7, 10)
        MixedBtn.BackColor = Color.FromArgb(13, 7, 10)
        NoneBtn.BackColor = Color.FromArgb(13, 7, 10)
        HoldMOPBtn.BackColor = Color.FromArgb(13, 7, 10)
    End Sub

    Private Sub TabPage3_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage3.Enter
        MOPCashBtn.BackColor = Color.FromArgb(13, 7, 10)
        BankBtn.BackColor = Color.FromArgb(13, 7, 10)
        CreditBtn.BackColor = Color.FromArgb(127, 69, 100)
        MixedBtn.BackColor = Color.FromArgb(13, 7, 10)
        NoneBtn.BackColor = Color.FromArgb(13, 7, 10)
        HoldMOPBtn.BackColor = Color.FromArgb(13, 7, 10)
    End Sub

    Private Sub TabPage4_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage4.Enter
        MOPCashBtn.BackColor = Color.FromArgb(13, 7, 10)
        BankBtn.BackColor = Color.FromArgb(13, 7, 10)
        CreditBtn.BackColor = Color.FromArgb(13, 7, 10)
        MixedBtn.BackColor = Color.FromArgb(127, 69, 100)
        NoneBtn.BackColor = Color.FromArgb(13, 7, 10)
        HoldMOPBtn.BackColor = Color.FromArgb(13, 7, 10)
    End Sub

    Private Sub TabPage5_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage5.Enter
        MOPCashBtn.BackColor = Color.FromArgb(13, 7, 10)
        BankBtn.BackColor = Color.FromArgb(13, 7, 10)
        CreditBtn.BackColor = Color.FromArgb(13, 7, 10)
        MixedBtn.BackColor = Color.FromArgb(13, 7, 10)
        NoneBtn.BackColor = Color.FromArgb(127, 69, 100)
        HoldMOPBtn.BackColor = Color.FromArgb(13, 7, 10)
    End Sub

    ''' <summary>
    ''' The last tab highlights HoldMOPBtn, so every one of the six buttons has exactly one tab that
    ''' lights it.
    ''' </summary>
    Private Sub TabPage6_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage6.Enter
        MOPCashBtn.BackColor = Color.FromArgb(13, 7, 10)
        BankBtn.BackColor = Color.FromArgb(13, 7, 10)
        CreditBtn.BackColor = Color.FromArgb(13, 7, 10)
        MixedBtn.BackColor = Color.FromArgb(13, 7, 10)
        NoneBtn.BackColor = Color.FromArgb(13, 7, 10)
        HoldMOPBtn.BackColor = Color.FromArgb(127, 69, 100)
    End Sub

    ''' <summary>
    ''' Copies the title to MenueFrm, then asks the form to close. Me.Close raises FormClosing,
    ''' which may cancel, but the pool clearing and MenueFrm.Timer1 run either way.
    ''' </summary>
    Private Sub RefreshBtn_Click(sender As Object, e As EventArgs)
        MenueFrm.VouvhrTemp.Text = TittleHead.Text
        Me.Close()
        SqlConnection.ClearAllPools()
        MenueFrm.Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The party share of a mixed payment is whatever the cash and bank parts leave of the net
    ''' bill.
    ''' </summary>
    Private Sub MixPartyAmt_GotFocus(sender As Object, e As System.EventArgs) Handles MixPartyAmt.GotFocus
        Dim T9 As String

        ' Val turns empty or non-numeric text into 0. With bill 1000, cash 300 and bank 200, T9
        ' becomes "500" and the party amount is 1000 − 500 = 500.
        T9 = Val(MixCashAmt.Text) + Val(MixBankAmt.Text)

        MixPartyAmt.Text = Val(BillAmountNet.Text) - Val(T9)

        PartyMOPMix.Text = PartyMain.Text
        ' With no party chosen nothing can be charged to credit, so the amount becomes 0, written
        ' in the company's decimal format.
        If PartyMOPMix.Text = "" Then
            MixPartyAmt.Text = "0"
            Dim CDPStr As String
            ' The composite format is built from the decimal-place text on MdiMainFrm. For
            ' example, the text "0.00" gives "{0:0.00}", so 0 is shown as "0.00".
            CDPStr = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            MixPartyAmt.Text = String.Format(CDPStr, CDbl(MixPartyAmt.Text))
            ' Group separators are removed because Val stops reading at a comma: Val("1,000") is
            ' 1, and later arithmetic on this box would go wrong.
            MixPartyAmt.Text = MixPartyAmt.Text.Replace(",", String.Empty)
        End If
    End Sub

    Private Sub UnitConvertionHeadDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UnitConvertionHeadDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' The unit-conversion grid works as a pop-up and is hidden as soon as focus leaves it.
    ''' </summary>
    Private Sub UnitConvertionHeadDataGridView_LostFocus(sender As Object, e As EventArgs) Handles UnitConvertionHeadDataGridView.LostFocus
        UnitConvertionHeadDataGridView.Visible = False
    End Sub

    ''' <summary>
    ''' An earlier handler may already have cancelled the close. If not, UpdateVoucherClose decides,
    ''' and returning False keeps the form open.
    ''' </summary>
    Private Sub MainTransaction2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not e.Cancel Then
            If Not UpdateVoucherClose() Then
                e.Cancel = True
            Else
                ' The timers are stopped only when the close goes ahead, so none of them fires
                ' later against a form that is gone.
                LoadClickTimer.Enabled = False
                LoadClickTmr.Enabled = False
                VoucherChaingeTimer.Enabled = False
            End If
        End If
    End Sub

    Private Sub MainTransaction2_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' The connections Load opened go back to the pool, or each opening of the form keeps nine.
        For Each c In {con5, con7, avgcon, conbv, con18, con19, con20, con21, conassignraw} : c.Close() : Next

        ' Clears the temporary voucher number so that a later use of this form instance does not
        ' start with the old number.
        TempVcno.Text = ""

        ' The two-line mode clears the customer display and shows a blank first line and a closing
        ' message on the second line. PortCombo, BndrateCombo and DataBitsCombo text is converted
        ' implicitly to the Integer arguments of the SerialPort constructor.
        If LineCombo.Text = "Two Lines" Then
            ' If the port text or settings are rejected, or the port cannot be opened, control
            ' goes to close3 and no write or Close is attempted.
            On Error GoTo close3:
            Dim serialPo As New SerialPort(PortCombo.Text, BndrateCombo.Text, Parity.None, DataBitsCombo.Text, StopBits.One)
            serialPo.Open()
            On Error GoTo close2:
            ' ChrW(12) is the form-feed control character and is sent first to clear the display.
            serialPo.Write(Convert.ToString(Microsoft.VisualBasic.ChrW(12)))
            On Error GoTo close1:
            Dim mp As String
            mp = "     "
            Dim t As String
            Dim big As String
            ' t holds the length as a string. The five-space line is shorter than 19, so all of it
            ' is written; text of 19 or more characters would be cut to its first 19.
            t = Len(mp)
            If Val(t) < 19 Then
                big = mp.Substring(0, Val(t))
                serialPo.WriteLine(big)
            Else
                Dim big2 As String
                big2 = mp.Substring(0, 19)
                serialPo.WriteLine(big2)
            End If
close1:
            ' A write failure jumps here while an error handler is active. GoTo -1 resets that
            ' state so that the close2 handler can trap an error in the next write; when control
            ' simply falls through, it does no harm.
            On Error GoTo -1
            On Error GoTo close2:
            Dim mm As String
            mm = "THANK YOU..."
            Dim t1 As String
            Dim big3 As String
            t1 = Len(mm)
            If Val(t1) < 19 Then
                big3 = mm.Substring(0, Val(t1))

                ' The carriage return moves the cursor to the start of the line before the
                ' message. "THANK YOU..." has 12 characters and is sent in full.
                serialPo.WriteLine(Microsoft.VisualBasic.ChrW(13) + big3)
            Else
                Dim big4 As String
                big4 = mm.Substring(0, 19)
                serialPo.WriteLine(Microsoft.VisualBasic.ChrW(13) + big4)
            End If
close2:
            ' This line is reached both on success and after a write error, so the port is always
            ' closed once it has been opened.
            serialPo.Close()
            serialPo.Dispose()
            serialPo = Nothing
close3:
        End If

        ' This block runs only in one-line mode. The two modes exclude each other, so at most one
        ' block talks to the port.
        If LineCombo.Text = "One Line" Then
            ' In one-line mode an error before the port opens jumps to the end of the method.
            On Error GoTo closel:
            Dim serialPort As New SerialPort(PortCombo.Text, BndrateCombo.Text, Parity.None, DataBitsCombo.Text, StopBits.One)
            serialPort.Open()
            On Error GoTo close4:
            serialPort.Write(Convert.ToString(Microsoft.VisualBasic.ChrW(12)))

            ' The one-line display gets an empty line after the clear. The length is 0, which is
            ' below 8, so Substring(0, 0) writes nothing but the line ending; longer text would be
            ' cut to 8 characters.
            Dim mm As String
            mm = ""
            Dim t1 As String
            Dim big3 As String
            t1 = Len(mm)
            If Val(t1) < 8 Then
                big3 = mm.Substring(0, Val(t1))

                serialPort.WriteLine(big3)
            Else
                Dim big4 As String
                big4 = mm.Substring(0, 8)
                serialPort.WriteLine(big4)
            End If

' A write error after the port opens lands here, so the port is still closed and disposed.
close4:
            serialPort.Close()
            serialPort.Dispose()
            serialPort = Nothing
        End If
closel:
    End Sub

    ''' <summary>
    ''' Returns the cursor to the search box after the mode changes, so scanning or typing can
    ''' continue at once.
    ''' </summary>
    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub

    ''' <summary>
    ''' Runs AddBtn_Click once, after the event that armed the timer has finished, and then turns
    ''' itself off so it does not repeat.
    ''' </summary>
    Private Sub ClickBtnTimer_Tick(sender As Object, e As EventArgs) Handles ClickBtnTimer.Tick
        AddBtn_Click(sender, e)
        ClickBtnTimer.Enabled = False

    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' A one-shot timer that runs LoadBtn_Click outside the event that started it. It is disabled
    ''' first so that no further tick can arrive while the load is running.
    ''' </summary>
    Private Sub LoadClickTimer_Tick(sender As Object, e As EventArgs) Handles LoadClickTimer.Tick
        LoadClickTimer.Enabled = False
        LoadBtn_Click(sender, e)
        ' Cell 82 of the current voucher-setting row chooses where the cursor starts. "Item
        ' Search" sends it to the item search box; any other non-null value sends it to the party
        ' box.
        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(82).Value) Then

            If VoucherSettingTBLDataGridView.CurrentRow.Cells(82).Value = "Item Search" Then
                SearchText2.Focus()
            Else
                PartyMain.Focus()
            End If

        End If
        LoadClickTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Reacts only to a scan whose converted barcode matches the text in the search box exactly.
    ''' </summary>
    Private Sub ConvBarcodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles ConvBarcodeTextBox.TextChanged
        If ItemSearchModeComboBox.Text = "Barcode Scan" Then
            If ConvBarcodeTextBox.Text = SearchText2.Text Then
                ' In heavy-item mode the item table is not held in full, so the one item is read
                ' from the database using the company connection string before it is filtered. In
                ' the other mode the item is filtered from rows already loaded.
                If HeavyItemListTxt.Text = "Manage Heavy Item List" Then

                    ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text

                    ItemHeadTblTableAdapter.FillByItcodeContinue(Me.DordaFenDBDataSet.ItemHeadTbl, ConvItemCodeTextBox.Text, "Continue")
                    ItemHeadTblBindingSource.Filter = "ItemCode = '" & ConvItemCodeTextBox.Text & "'"
                    UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & ItemCodeTextBox1.Text & "'"
                Else
                    ItemHeadTblBindingSource.Filter = "ItemCode = '" & ConvItemCodeTextBox.Text & "'"

                End If

                ' When unit conversion is on, the conversion rows are narrowed to the scanned
                ' barcode, which sets which unit the scan stands for.
                If ItemUnitConvTextBox.Text = "Conversion Enabled" Then
                    UnitConvertionHeadBindingSource.Filter = "ConvBarcode = '" & ConvBarcodeTextBox.Text & "'"
                End If
            End If
        End If
    End Sub

    Private Sub EnableSaveCheck_CheckedChanged(sender As Object, e As EventArgs) Handles EnableSaveCheck.CheckedChanged

    End Sub

    ''' <summary>
    ''' Shows the item picture form in front of this one.
    ''' </summary>
    Private Sub ItemImagePictureBox1_Click(sender As Object, e As EventArgs) Handles ItemImagePictureBox1.Click
        PictureFrm.Show()
        PictureFrm.TopMost = True

    End Sub

    ''' <summary>
    ''' One switch shows or hides all the foreign-currency controls and grid columns 88 to 95
    ''' together, so they are always in the same state.
    ''' </summary>
    Private Sub CurrConvCheck_CheckedChanged(sender As Object, e As EventArgs) Handles CurrConvCheck.CheckedChanged
        If CurrConvCheck.Checked = True Then
            CurrCMB.Enabled = True
            CurrAmountTextBox.Enabled = True
            CreateCurrency.Enabled = True

            CurrCMB.Visible = True
            CurrAmountTextBox.Visible = True
            CreateCurrency.Visible = True
            Label12.Visible = True
            RateBYYY.Visible = True
            Label60.Visible = True
            OtherCurrencyNetAmt.Visible = True
            convinfolbl.Visible = True
            TransactionsTBLDataGridView.Columns(88).Visible = True
            TransactionsTBLDataGridView.Columns(89).Visible = True
            TransactionsTBLDataGridView.Columns(90).Visible = True
            TransactionsTBLDataGridView.Columns(91).Visible = True
            TransactionsTBLDataGridView.Columns(92).Visible = True
            TransactionsTBLDataGridView.Columns(93).Visible = True
            TransactionsTBLDataGridView.Columns(94).Visible = True
            TransactionsTBLDataGridView.Columns(95).Visible = True

            Dim c As String
            c = CurrDecimalPlaceTextBox.Text

            ' Only columns 90 to 95 take the currency decimal format; columns 88 and 89 keep their
            ' own formatting.
            TransactionsTBLDataGridView.Columns(90).DefaultCellStyle.Format = c
            TransactionsTBLDataGridView.Columns(91).DefaultCellStyle.Format = c
            TransactionsTBLDataGridView.Columns(92).DefaultCellStyle.Format = c
            TransactionsTBLDataGridView.Columns(93).DefaultCellStyle.Format = c
            TransactionsTBLDataGridView.Columns(94).DefaultCellStyle.Format = c
            TransactionsTBLDataGridView.Columns(95).DefaultCellStyle.Format = c

            Dim CDPStr2 As String
            CDPStr2 = "{0:" & CurrDecimalPlaceTextBox.Text & "}"
            ' CDbl throws if OtherCurrencyNetAmt is empty or not a number. As with the party
            ' amount, commas are then removed so Val can read the value again.
            OtherCurrencyNetAmt.Text = String.Format(CDPStr2, CDbl(OtherCurrencyNetAmt.Text))
            OtherCurrencyNetAmt.Text = OtherCurrencyNetAmt.Text.Replace(",", String.Empty)

            ' For a selected currency code XYZ and a company major currency ABC, this shows "One
            ' XYZ = ABC", next to the rate box.
            convinfolbl.Text = "One " & CurrCMB.Text & " = " & MdiMainFrm.ComMajorCurTextBox.Text
        Else
            CurrCMB.Enabled = False
            CurrAmountTextBox.Enabled = False
            CreateCurrency.Enabled = False

            CurrCMB.Visible = False
            CurrAmountTextBox.Visible = False
            CreateCurrency.Visible = False
            Label12.Visible = False
            RateBYYY.Visible = False
            Label60.Visible = False
            OtherCurrencyNetAmt.Visible = False
            convinfolbl.Visible = False
            TransactionsTBLDataGridView.Columns(88).Visible = False
            TransactionsTBLDataGridView.Columns(89).Visible = False
            TransactionsTBLDataGridView.Columns(90).Visible = False
            TransactionsTBLDataGridView.Columns(91).Visible = False
            TransactionsTBLDataGridView.Columns(92).Visible = False
            TransactionsTBLDataGridView.Columns(93).Visible = False
            TransactionsTBLDataGridView.Columns(94).Visible = False
            TransactionsTBLDataGridView.Columns(95).Visible = False
        End If
    End Sub

    Private Sub ExtraAccBBTTN_Click(sender As Object, e As EventArgs) Handles ExtraAccBBTTN.Click

        ' The POS package cannot use this feature; any other package value continues.
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgBox("For accessing this feature, Required to upgrade your package.")
        Else

            ' Cell 1 of the voucher-setting row holds the voucher type, and only the four trade
            ' types may carry extra accounts.
            If (VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase") Or (VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return") Or (VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales") Or (VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return") Then

                ExtraAccounts.Show()
                ExtraAccounts.TopMost = True


                ' Clears the ExtraAccounts grid before copying. b2 is RowCount + 1 and p starts at
                ' 1, so the loop removes exactly RowCount rows; with 3 rows, p takes the values 1,
                ' 2 and 3.
                If Not ExtraAccounts.LedgerVoucherTBLDataGridView.RowCount = "0" Then
                    Dim b2, p As Integer
                    b2 = ExtraAccounts.LedgerVoucherTBLDataGridView.RowCount + 1
                    ExtraAccounts.LedgerVoucherTBLBindingSource.MoveFirst()
                    p = 1 'star with one
                    While p < Val(b2)
                        ExtraAccounts.LedgerVoucherTBLBindingSource.RemoveCurrent()
                        ExtraAccounts.LedgerVoucherTBLBindingSource.MoveNext()
                        p += 1
                    End While
                End If

                Dim l As Integer
                l = 0
                ' Copies every row of this form's ledger grid, columns 0 to 19, into the other
                ' form. AddNew makes the new row the current one, and CurrentRow depends on that.
                For l = 0 To LedgerVoucherTBLDataGridView.RowCount - 1

                    ExtraAccounts.LedgerVoucherTBLBindingSource.AddNew()
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(0).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(0).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(1).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(2).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(3).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(3).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(4).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(5).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(6).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(7).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(8).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(9).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(10).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(11).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(12).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(13).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(14).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(15).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(16).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(17).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(18).Value
                    ExtraAccounts.LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = LedgerVoucherTBLDataGridView.Rows(l).Cells(19).Value

                Next
            Else
                MsgBox("Sales, Purchase, Sales Return, Purchase Return Vouchers Only.")
            End If


        End If
    End Sub

    ''' <summary>
    ''' CInt throws on a non-numeric voucher number. The Catch shows the message instead of ending
    ''' the program, and this handler also catches errors from the query.
    ''' </summary>
    Private Sub FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Click
        Try
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNo(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSinVoucherNameToolStripTextBox.Text, LedSinBranchToolStripTextBox.Text, CInt(LedSinVoucherNoToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Whatever the interface setting, the currency form is shown and kept on top.
    ''' </summary>
    Private Sub CreateCurrency_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles CreateCurrency.LinkClicked

        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then

            CurrencyHead2.Show()
            CurrencyHead2.TopMost = True

        Else


            CurrencyHead2.Show()
            CurrencyHead2.TopMost = True


        End If
    End Sub

    ''' <summary>
    ''' Reloads the item table for one item code and shows any exception as a message.
    ''' </summary>
    Private Sub FillByItemCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemCodeToolStripButton.Click
        Try
            Me.ItemHeadTblTableAdapter.FillByItemCode(Me.DordaFenDBDataSet.ItemHeadTbl, ItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same as the item-code fill, keyed on barcode instead.
    ''' </summary>
    Private Sub FillByItemBarcodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemBarcodeToolStripButton.Click
        Try
            Me.ItemHeadTblTableAdapter.FillByItemBarcode(Me.DordaFenDBDataSet.ItemHeadTbl, ItemBarcodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the voucher activity form on top under every interface setting.
    ''' </summary>
    Private Sub VCActivity_Click(sender As Object, e As EventArgs) Handles VCActivity.Click
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            VoucherActivity.Show()
            VoucherActivity.TopMost = True
        Else
            VoucherActivity.Show()
            VoucherActivity.TopMost = True
        End If
    End Sub

    ''' <summary>
    ''' Items imported from another transaction must be saved before the user moves to another
    ''' voucher. Otherwise VoucherChaingeTimer carries out the change after this click event
    ''' returns.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked

        If ImportedFetchTXT.Text = "IMPORTED" Then
            MsgBox("PLEASE SAVE..... Could not able to exit imported from other transaction items without saving.")
            Exit Sub
        Else

            VoucherChaingeTimer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the touch item picker on top, for adding items without the keyboard.
    ''' </summary>
    Private Sub touchbtn_Click(sender As Object, e As EventArgs) Handles touchbtn.Click
        TouchItemsFrm.Show()
        TouchItemsFrm.TopMost = True
    End Sub

    ''' <summary>
    ''' Like ClickBtnTimer: adds the chosen item once, outside the event that armed the timer, then
    ''' turns itself off.
    ''' </summary>
    Private Sub touchentertmr_Tick(sender As Object, e As EventArgs) Handles touchentertmr.Tick
        AddBtn_Click(sender, e)
        touchentertmr.Enabled = False
    End Sub

End Class
