' Handles the toolbar and panel events of the transaction entry form: switching the item search
' mode, removing lines, opening report, party, stock and print forms, and resetting the form for a
' new voucher. Most handlers copy values into another form's controls and then show that form on
' top. VoucherChaingeTimer holds the reset path. It reloads the voucher settings row, picks the
' next voucher number and applies that row's defaults. It then re-enables the entry controls and
' sends a closing message to the serial customer display. RefreshAllToolStripMenuItem writes the
' highest saved invoice number back into the voucher settings, so the next reset numbers from it,
' and then closes the form and hands control to MenueFrm.
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the form with the search panel and sets barcode mode. The pressed button gets the
    ''' lighter colour (127,69,100) and the other four get the base colour (89,15,56), so one mode
    ''' button looks selected.
    ''' </summary>
    Private Sub ScanBtnBr_Click(sender As Object, e As EventArgs) Handles ScanBtnBr.Click
        SearchPnl2.BringToFront()
        SearchPnl2.Dock = DockStyle.Fill
        ItemSearchModeComboBox.Text = "Barcode Scan"
        SearchText2.Focus()
        btnproductlist.BackColor = Color.FromArgb(89, 15, 56)
        ScanBtnBr.BackColor = Color.FromArgb(127, 69, 100)
        TypeSearchBTN.BackColor = Color.FromArgb(89, 15, 56)
        MenuMainBtn.BackColor = Color.FromArgb(89, 15, 56)
        BatchSelBtn.BackColor = Color.FromArgb(89, 15, 56)
    End Sub
    ''' <summary>
    ''' Same as the barcode handler, but sets "Anywhere Search" and highlights TypeSearchBTN
    ''' instead.
    ''' </summary>
    Private Sub TypeSearchBTN_Click(sender As Object, e As EventArgs) Handles TypeSearchBTN.Click
        SearchPnl2.BringToFront()
        SearchPnl2.Dock = DockStyle.Fill
        ItemSearchModeComboBox.Text = "Anywhere Search"
        SearchText2.Focus()
        btnproductlist.BackColor = Color.FromArgb(89, 15, 56)
        ScanBtnBr.BackColor = Color.FromArgb(89, 15, 56)
        TypeSearchBTN.BackColor = Color.FromArgb(127, 69, 100)
        MenuMainBtn.BackColor = Color.FromArgb(89, 15, 56)
        BatchSelBtn.BackColor = Color.FromArgb(89, 15, 56)
    End Sub
    Private Sub btndelline_Click(sender As Object, e As EventArgs) Handles btndelline.Click
        ' Acts only when the grid has rows.
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            ' Lines brought in from another transaction can't be removed until the voucher has
            ' been saved.
            If ImportedFetchTXT.Text = "IMPORTED" Then
                MsgBox("PLEASE SAVE........ Could not able to remove imported from other transaction items without saving.")
                Exit Sub

            End If
            If TransactionsTBLDataGridView.RowCount = "0" Then
                MsgBox("Cant Rermove without entries.")
                Exit Sub

            End If
            TransactionsTBLBindingSource.RemoveCurrent()

            ' After the removal, column 14 is rewritten as a 1-based serial number so the
            ' numbering has no gaps. For example, deleting the second of three lines leaves
            ' serials 1 and 2.
            Dim i As Int32 = 0
            Dim roww As Int32 = TransactionsTBLDataGridView.RowCount - 1
            For i = 0 To roww
                TransactionsTBLDataGridView.Rows(i).Cells(14).Value = i + 1
            Next

            ' Totals depend on the remaining rows, so they are recalculated only after the
            ' removal, and focus returns to the search box for the next scan.
            CalculateTotals()
            SearchText2.Focus()
        End If
    End Sub

    Private Sub ReportBttn_Click(sender As Object, e As EventArgs) Handles ReportBttn.Click
        ' The report selector takes the current voucher name from TittleHead before it is shown.
        TransactionReportSelector.Label1.Text = TittleHead.Text
        TransactionReportSelector.Show()
        TransactionReportSelector.TopMost = True
    End Sub

    Private Sub stockrptbtn_Click(sender As Object, e As EventArgs) Handles stockrptbtn.Click
        ' A minimized report window is restored to maximized; otherwise it is shown and kept on
        ' top.
        If StockRptFrm.WindowState = FormWindowState.Minimized Then
            StockRptFrm.WindowState = FormWindowState.Maximized
        Else
            StockRptFrm.Show()
            StockRptFrm.TopMost = True
        End If
    End Sub

    Private Sub CreateItemBtn_Click(sender As Object, e As EventArgs) Handles CreateItemBtn.Click
        ' The quick item form receives the current search mode so it knows how the new item will
        ' be looked up.
        QuickNewItemFrm.SearchModeTxt.Text = ItemSearchModeComboBox.Text
        QuickNewItemFrm.Show()
        QuickNewItemFrm.TopMost = True
    End Sub


    Private Sub RepritBttn_Click(sender As Object, e As EventArgs) Handles RepritBttn.Click
        ' Direct print needs at least one line. When the main form has QR codes enabled, the QR
        ' handler runs before the print form is filled.
        If RadioDirectPrint.Checked = True Then
            If TransactionsTBLDataGridView.RowCount <> "0" Then
                If MdiMainFrm.ComTransactionQRcodeTextBox.Text = "Enabled" Then
                    QrBtn_Click(sender, e)

                End If
                ' Cell 1 of the current voucher settings row holds the voucher type. It and the
                ' header fields are copied into the print form, and its Timer1 is enabled before
                ' the form is shown.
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
        End If
        ' Quick print is checked separately and opens its own form without copying any values.
        If RadioQuickPrint.Checked = True Then
            InvQuickPrintFrm.Show()
            InvQuickPrintFrm.TopMost = True
        End If


    End Sub

    Private Sub PermenentRadio_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub WalkinRadio_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub WalkinRadio_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub FocusTimer_Tick(sender As Object, e As EventArgs) Handles FocusTimer.Tick
        ' One-shot timer: it sets focus once and then switches itself off.
        SearchText2.Focus()
        FocusTimer.Enabled = False
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub LedgerHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub WalkinPOSBtn_Click(sender As Object, e As EventArgs) Handles WalkinPOSBtn.Click

        ' Clears the chosen party and resets the party list's notes and delivery date to now
        ' before showing it.
        PartyMain.Text = ""
        PartyList.notesTxt.Text = ""
        PartyList.DelvDatePic.Value = DateTime.Now
        PartyList.Show()
        PartyList.TopMost = True
    End Sub

    Private Sub btncustomer_Click(sender As Object, e As EventArgs) Handles btncustomer.Click
        ' Cell 1 of the current voucher settings row selects the party role. Purchase-side types
        ' open the selection as Supplier and sales-side types as Customer; any other type opens
        ' nothing.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Local Purchase" Then
            PartySelection.MoveLbl.Text = "Supplier"
            PartySelection.Show()
            PartySelection.TopMost = True
        End If
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Cash Memo" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Service Register" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "POS" Then
            PartySelection.MoveLbl.Text = "Customer"
            PartySelection.Show()
            PartySelection.TopMost = True
        End If

    End Sub

    ''' <summary>
    ''' Each of these three fill handlers reloads ItemHeadTbl through a named adapter query, using
    ''' the tool-strip text boxes as parameters. Any exception is shown as a message box.
    ''' </summary>
    Private Sub FillByItemContinuationToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemContinuationToolStripButton.Click
        Try
            Me.ItemHeadTblTableAdapter.FillByItemContinuation(Me.DordaFenDBDataSet.ItemHeadTbl, Me.ItemContinuationToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByItcodeContinueToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItcodeContinueToolStripButton.Click
        Try
            Me.ItemHeadTblTableAdapter.FillByItcodeContinue(Me.DordaFenDBDataSet.ItemHeadTbl, Me.ItemCodeToolStripTextBox1.Text, Me.ItemContinuationToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByBarcodeContinueToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBarcodeContinueToolStripButton.Click
        Try
            Me.ItemHeadTblTableAdapter.FillByBarcodeContinue(Me.DordaFenDBDataSet.ItemHeadTbl, Me.ItemBarcodeToolStripTextBox1.Text, Me.ItemContinuationToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub StockEnq_Click(sender As Object, e As EventArgs) Handles StockEnq.Click
        ' Stock enquiry needs a selected transaction line.
        If TransactionsTBLDataGridView.RowCount = "0" Then
            MsgBox("Please select an item")
            Exit Sub

        End If
        BranchStockFrm.Show()
        BranchStockFrm.TopMost = True
        ' The item code comes from cell 17 of the selected line.
        BranchStockFrm.ItemCodeTxt.Text = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
        ' Starts at the first branch. Each pass filters the branch form's transactions to this
        ' item and the current branch. The loop runs RowCount+49 times; once the last branch is
        ' reached, MoveNext stays there, so later passes rewrite that row with the same figure.
        Dim Rown As Integer = (BranchStockFrm.BranchHeadTblDataGridView.RowCount) + 50

        BranchStockFrm.BranchHeadTblBindingSource.MoveFirst()
        For i As Integer = 1 To Val(Rown) - 1
            BranchStockFrm.TransactionsTBLBindingSource.Filter = "MItemCode = '" & BranchStockFrm.ItemCodeTxt.Text & "'and MBranch =" & "'" & BranchStockFrm.BranchHeadTblDataGridView.CurrentRow.Cells(0).Value & "'"
            Dim tote As String = 0
            Dim RowCnt As Integer = BranchStockFrm.TransactionsTBLDataGridView.RowCount - 1
            Dim ii As Integer
            For ii = 0 To RowCnt
                tote += BranchStockFrm.TransactionsTBLDataGridView.Rows(ii).Cells(2).Value
            Next
            Dim totee As String = 0
            Dim roww As Integer = BranchStockFrm.TransactionsTBLDataGridView.RowCount - 1
            Dim iii As Integer = 0
            For iii = 0 To roww
                totee += BranchStockFrm.TransactionsTBLDataGridView.Rows(iii).Cells(3).Value
            Next

            ' Branch stock is column 2's total minus column 3's total over the filtered rows. For
            ' example, 10 in and 4 out gives 6.
            BranchStockFrm.BranchHeadTblDataGridView.CurrentRow.Cells(1).Value = Val(tote) - Val(totee)
            BranchStockFrm.BranchHeadTblBindingSource.MoveNext()
        Next

    End Sub

    Private Sub daysummrybtn_Click(sender As Object, e As EventArgs) Handles daysummrybtn.Click
        DaySummary.Show()
        DaySummary.TopMost = True
    End Sub

    Private Sub VoucherChaingeTimer_Tick(sender As Object, e As EventArgs) Handles VoucherChaingeTimer.Tick
        ' Disabled at once so the reset runs only once for each time the timer is started.
        VoucherChaingeTimer.Enabled = False

        ' If UpdateVoucherClose returns False, the reset stops and the form is left as it was.
        If UpdateVoucherClose() = False Then
            Exit Sub
        End If
        GrpMOP.Visible = False

        ' The settings are reloaded over the main form's connection string. The filter then leaves
        ' this voucher's row for this branch as the current row, and every later cell read uses
        ' that row.
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & TittleHead.Text & "'and VoucherBranch =" & "'" & MdiMainFrm.branchlbl.Text & "'"
        ' A held number in TempVcno takes priority; otherwise the next number is LastVcNoB + 1, so
        ' a last number of 41 gives 42.
        If TempVcno.Text = "" Then
            VcNoTxt.Text = Val(LastVcNoBLabel1.Text) + 1
        End If
        If TempVcno.Text <> "" Then
            VcNoTxt.Text = TempVcno.Text
        End If
        ImportedFetchTXT.Text = ""
        ' LoadBtn_Click runs after the voucher number is set.
        LoadBtn_Click(sender, e)
        StkLocCombo.Text = DefaultStkLocationTextBox.Text
        ' Each default is applied only when its settings cell is not null; otherwise the control
        ' keeps its previous value.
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
        If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(98).Value) = False Then

            ComboBox1.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(98).Value
        End If

        MOPPaidAmtTxt.Text = ""
        MOPBalAmtTxt.Text = ""
        RoundTxtBox.Text = "0"
        ordertypttxt.Text = ""
        OrderIDTxt.Text = ""
        orderrefertxt.Text = ""
        DiscountAmtCon.Text = "0"
        DiscountPerTX.Text = "0"
        MOPPaidAmtTxt.Text = "0"
        MOPBalAmtTxt.Text = "0"
        Referance2txt.Text = ""
        TransactionsTBLDataGridView.Enabled = True
        SearchText2.Enabled = True
        EmployeeTxt.Enabled = True
        PricelistCombo.Enabled = True
        TaxModeCmb.Enabled = True
        StkLocCombo.Enabled = True
        DestLocationCombo.Enabled = True
        DestBranchCmb.Enabled = True
        PartyMain.Enabled = True
        ComboBox1.Enabled = True
        CategoryHeadDataGridView.Enabled = True
        FlowLayoutPanel2.Enabled = True
        OrdersBtn.Enabled = True
        WalkinPOSBtn.Enabled = True
        btnproductlist.Enabled = True

        btncustomer.Enabled = True
        NarrationTxt.Enabled = True
        NarrationBtn.Enabled = True
        UnHoldBtn.Enabled = True
        CusRefBtn.Enabled = True
        SaveButn.Enabled = True
        Panel5.Enabled = True
        Panel17.Enabled = True
        BillAmountNet.Text = "0"

        ' Cell 14 of the user permissions row decides whether the user may change the transaction
        ' date.
        If UsrPrmissDataGridView.CurrentRow.Cells(14).Value = "Block" Then
            DatePicMain.Enabled = False
        Else
            DatePicMain.Enabled = True
        End If
        RefTxt1.Text = ""
        RefTxt2.Text = ""
        RefTxt3.Text = ""
        RefTxt4.Text = ""
        RefTxt5.Text = ""
        RefTxt6.Text = ""
        RefTxt7.Text = ""
        RefTxt8.Text = ""
        RefTxt9.Text = ""
        RefTxt10.Text = ""
        DesignModeChk.Checked = False
        PartyMOB.Text = ""
        PartyAddressTxt.Text = ""
        TaxNoTXT.Text = ""
        HoldTempTxt.Text = ""

        ' The main form chooses between the login date and the current clock.
        If MdiMainFrm.TrdtSelectTXT.Text = "Login Date" Then
            DatePicMain.Value = MdiMainFrm.TransactionsDate.Value
        Else
            DatePicMain.Value = DateTime.Now
        End If
        CashSaveBtn.Enabled = True
        SaveBankBTN.Enabled = True
        CreditSaveBtn.Enabled = True
        MixedSaveBtn.Enabled = True
        NoneSaveBtn.Enabled = True
        ' Cell 82 decides where the cursor starts: the item search box or the party field. A null
        ' value leaves focus unchanged.
        If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(82).Value) = False Then
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(82).Value = "Item Search" Then
                SearchText2.Focus()
            Else
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(82).Value <> "Item Search" Then
                    PartyMain.Focus()
                End If
            End If
        End If

        ' The display's line mode chooses the message. Two-line mode sends a blank line and "THANK
        ' YOU..."; otherwise "0.000" is sent.
        If LineCombo.Text = "Two Lines" Then
            ' If the port can't be created or opened, control jumps to L2 and no output is
            ' attempted, so there is nothing to close.
            On Error GoTo L2
            Dim Printer As New System.IO.Ports.SerialPort(PortCombo.Text, BndrateCombo.Text, IO.Ports.Parity.None, DataBitsCombo.Text, IO.Ports.StopBits.One)
            Printer.Open()
            ' Once the port is open, errors jump to L1 so the port is still closed and disposed.
            On Error GoTo L1
            ' A form-feed character (Chr 12) goes first. Each line is then cut to 19 characters;
            ' "THANK YOU..." has 12, so it is sent whole.
            Printer.Write(Convert.ToString(Chr(12)))

            ' An error on the first line jumps to L0, so the second line is still attempted.
            On Error GoTo L0
            Dim T1 = "     "
            Dim N1 = Len(T1)
            If Val(N1) < 19 Then
                Dim abc1 As String = T1.Substring(0, Val(N1))
                Printer.WriteLine(abc1)
            Else
                Dim abc1 As String = T1.Substring(0, 19)
                Printer.WriteLine(abc1)
            End If
L0:

            ' On Error GoTo -1 clears any pending error, so the L1 handler can take effect again.
            On Error GoTo -1
            On Error GoTo L1
            Dim T2 = "THANK YOU..."
            Dim N2 = Len(T2)
            If Val(N2) < 19 Then
                Dim abc1 As String = T2.Substring(0, Val(N2))
                Printer.WriteLine(Chr(13) & abc1)
            Else
                Dim abc2 As String = T2.Substring(0, 19)
                Printer.WriteLine(Chr(13) & abc2)
            End If
L1:
            Printer.Close()
            Printer.Dispose()
            Printer = Nothing
L2:
        Else

            ' Single-line mode follows the same pattern with an 8-character limit. "0.000" has 5
            ' characters, so it is sent whole.
            On Error GoTo L3
            Dim Printer2 As New System.IO.Ports.SerialPort(PortCombo.Text, BndrateCombo.Text, IO.Ports.Parity.None, DataBitsCombo.Text, IO.Ports.StopBits.One)

            Printer2.Open()
            On Error GoTo L4
            Printer2.Write(Convert.ToString(Chr(12)))
            Dim T1 = "0.000"
            Dim N1 = Len(T1)
            If Val(N1) < 8 Then
                Dim abc1 As String = T1.Substring(0, Val(N1))
                Printer2.WriteLine(abc1)

            Else

                Dim abc1 As String = T1.Substring(0, 8)
                Printer2.WriteLine(abc1)
            End If
L4:
            Printer2.Close()
            Printer2.Dispose()
            Printer2 = Nothing
L3:
        End If
        VoucherChaingeTimer.Enabled = False


    End Sub

    Private Sub RefreshAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshAllToolStripMenuItem.Click


        Dim LastVoucherNo As String = ""
        ' Reads the highest saved invoice number for this branch and voucher. If there is none,
        ' LastVoucherNo stays an empty string and that is what gets written.
        Using connectionOLD As New SqlClient.SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
            Dim QrDVcNoOLD As String = "SELECT MAX(MSInvNo) FROM TransactionSingleTBL WHERE MSBranch = @Branch AND MSVoucherName = @VoucherName"
            Using commandOLD As New SqlClient.SqlCommand(QrDVcNoOLD, connectionOLD)
                commandOLD.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                commandOLD.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())
                connectionOLD.Open()
                Dim resultOLD = commandOLD.ExecuteScalar()
                If resultOLD IsNot Nothing AndAlso resultOLD IsNot DBNull.Value Then
                    LastVoucherNo = resultOLD.ToString()
                End If
            End Using
        End Using


        ' Stores that number in LastVcNoB, which the reset timer adds 1 to when it numbers the
        ' next voucher.
        Using connectionOLDUPDATE As New SqlClient.SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
            Dim UpdateVcNo As String = "UPDATE VoucherSettingTBL SET LastVcNoB = @LastVcNo WHERE VoucherBranch = @Branch AND VoucherName = @VoucherName"
            Using commandOLD As New SqlClient.SqlCommand(UpdateVcNo, connectionOLDUPDATE)
                commandOLD.Parameters.AddWithValue("@LastVcNo", LastVoucherNo)
                commandOLD.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                commandOLD.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                connectionOLDUPDATE.Open()
                commandOLD.ExecuteNonQuery()
            End Using
        End Using
        ' The voucher name goes to MenueFrm before this form closes. Pools are cleared so later
        ' connections are opened fresh, and then MenueFrm's Timer1 is started.
        MenueFrm.VouvhrTemp.Text = TittleHead.Text
        Me.Close()
        System.Data.SqlClient.SqlConnection.ClearAllPools()

        MenueFrm.Timer1.Enabled = True

    End Sub

End Class
