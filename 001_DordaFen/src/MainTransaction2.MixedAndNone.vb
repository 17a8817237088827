' Handles the Mixed and None payment buttons, the exit button and saving a voucher with no
' payment. Mixed and None highlight their button, switch the payment tab and refresh the tax
' summary; Mixed also preloads the split and writes the net total to a serial pole display. Exit
' reads ConType.dll, may launch the backup manager, clears MImage and this PC's open-voucher
' flags, then ends the program. NoneSaveBtn_Click validates through TryCollectingInfo, then runs a
' fixed sequence of delete, posting and numbering calls before choosing a print or close path. It
' rebuilds ItemGroupTbl for production vouchers and updates voucher numbering.
Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Ports
Imports System.Math
Imports System.IO.Compression

Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports System.Net.Mail
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so Handles clauses elsewhere in the partial class can bind to its
    ''' events.
    ''' </summary>
    Friend WithEvents MImage As DataGridViewImageColumn

    ''' <summary>
    ''' Puts the payment panel into mixed mode, where the bill is split between a cash ledger, a
    ''' bank ledger and the party.
    ''' </summary>
    Private Sub MixedBtn_Click(sender As Object, e As EventArgs) Handles MixedBtn.Click

        TabControl1.Visible = True
        MixedSaveBtn.Enabled = True
        ' All six payment buttons are reset to the dark colour and only Mixed gets the highlight,
        ' so one button appears selected.
        MOPCashBtn.BackColor = Color.FromArgb(13, 7, 10)
        BankBtn.BackColor = Color.FromArgb(13, 7, 10)
        CreditBtn.BackColor = Color.FromArgb(13, 7, 10)
        MixedBtn.BackColor = Color.FromArgb(127, 69, 100)
        NoneBtn.BackColor = Color.FromArgb(13, 7, 10)
        HoldMOPBtn.BackColor = Color.FromArgb(13, 7, 10)

        ' The first binding source is limited to cash ledgers and the second to bank ledgers, each
        ' only where DisplayMOP is Enable.
        LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Cash'and DisplayMOP ='Enable'"
        LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Bank'and DisplayMOP ='Enable'"

        MSModeOfPaymentComboBox.Text = "Mixed"
        PartyMOPMix.Text = PartyMain.Text
        ' When altering, the split is reloaded from the current voucher row, cells 25 to 28 and
        ' 30. Any error, such as a missing current row, jumps to L0. The remaining fields then
        ' keep their previous text, but the mode is still set to Mixed.
        If Alter.Checked = True Then
            On Error GoTo L0
            MixCashCmb.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(25).Value
            MixCashAmt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(26).Value
            MixBankCmb.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(27).Value
            MixBankAmt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(28).Value
            PartyMOPMix.Text = PartyMain.Text
            MixPartyAmt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(30).Value
L0:
            MSModeOfPaymentComboBox.Text = "Mixed"
        End If
        ' A new voucher starts with all three split amounts at zero.
        If Alter.Checked = False Then

            MixCashAmt.Text = 0
            MixBankAmt.Text = 0
            MixPartyAmt.Text = 0

        End If
        ' A party share can only be typed when a party is chosen on the main form.
        If PartyMain.Text = "" Then
            MixPartyAmt.Enabled = False
        Else
            MixPartyAmt.Enabled = True
        End If

        ' Mixed shows tab index 3; the None button shows index 4.
        TabControl1.SelectedIndex = 3

        ' Two-line layout sends "Total :<net> Mixed" cut to 19 characters, then a blank second
        ' line. A net of 12345.50 gives the 21-character "Total :12345.50 Mixed", sent as "Total
        ' :12345.50 Mix".
        If LineCombo.Text = "Two Lines" Then
            ' If the port cannot be built or opened, control jumps to L3 and skips every write.
            ' Errors after opening go to L2, so the port is still closed and disposed.
            On Error GoTo L3
            Dim comPort As New SerialPort(PortCombo.Text, BndrateCombo.Text, Parity.None, DataBitsCombo.Text, StopBits.One)

            comPort.Open()
            On Error GoTo L2

            ' Character code 12 (form feed) is written before any text.
            comPort.Write(Convert.ToString(ChrW(12)))

            On Error GoTo L1
            Dim doc As String = "Total" & " :" & BillAmountNet.Text & " Mixed"
            Dim doclen As String = Len(doc)
            ' Strings shorter than 19 characters are sent whole; longer ones are cut to their
            ' first 19. Substring therefore never runs past the end.
            If Val(doclen) < 19 Then

                Dim doctext As String = doc.Substring(0, Val(doclen))
                comPort.WriteLine(doctext)
            Else
                Dim doctext As String = doc.Substring(0, 19)
                comPort.WriteLine(doctext)
            End If
L1:
            ' Clears the error that may have sent control to L1. Without it, the following On
            ' Error GoTo L2 would not take effect while that error is still being handled.
            On Error GoTo -1
            On Error GoTo L2
            ' The second line is three spaces, under the 19 limit, so it is sent whole after a
            ' carriage return.
            Dim doc2 As String = "   "

            Dim doclen2 As String = Len(doc2)
            If Val(doclen2) < 19 Then

                Dim doctext2 As String = doc2.Substring(0, Val(doclen2))

                comPort.WriteLine(vbCr & doctext2)
            Else
                Dim doctext2 As String = doc2.Substring(0, 19)

                comPort.WriteLine(vbCr & doctext2)
            End If
L2:
            comPort.Close()
            comPort.Dispose()
            comPort = Nothing
L3:
        Else

            ' Single-line layout sends only the net amount, capped at 8 characters. "12345.50"
            ' fits exactly, while "123456.75" is sent as "123456.7".
            On Error GoTo L4
            Dim comPort As New SerialPort(PortCombo.Text, BndrateCombo.Text, Parity.None, DataBitsCombo.Text, StopBits.One)

            comPort.Open()
            On Error GoTo L5

            comPort.Write(Convert.ToString(ChrW(12)))


            Dim doc As String = (BillAmountNet.Text)
            Dim doclen As String = Len(doc)
            If Val(doclen) < 8 Then

                Dim doctext As String = doc.Substring(0, Val(doclen))
                comPort.WriteLine(doctext)
            Else
                Dim doctext As String = doc.Substring(0, 8)
                comPort.WriteLine(doctext)
            End If
L5:
            comPort.Close()
            comPort.Dispose()
            comPort = Nothing
L4:
        End If
        ' The tax summary is refreshed on every path, including when the serial port fails.
        TaxSummaryBtn_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Exit is refused while column settings are open or while an imported voucher is unsaved. Only
    ''' Yes proceeds; No and Cancel leave the form as is.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If TransactionsColumnWidthSettings.Visible = True Then
            MsgBox("Please Close Column Settings")

        Else
            If ImportedFetchTXT.Text = "IMPORTED" Then
                MsgBox("PLEASE SAVE... Could not able to exit imported from other transaction vouchers without saving.")
            Else

                Select Case MsgBox("Do You Want To Exit ?", MsgBoxStyle.YesNoCancel, "Message")

                    Case MsgBoxResult.Yes
                        ' The first line of ConType.dll in the program folder names the database
                        ' type. If reading fails, StateDB stays Nothing and the LocalDB branch is
                        ' skipped.
                        On Error GoTo L0
                        Dim strModulePath As String = My.Application.Info.DirectoryPath
                        Dim statictxtfile As String
                        statictxtfile = strModulePath & "\ConType.dll"
                        Dim locDB As StreamReader = My.Computer.FileSystem.OpenTextFileReader(statictxtfile)
                        Dim tt1 As String = locDB.ReadLine
                        Dim StateDB As String = tt1
                        locDB.Close()
L0:
                        ' With LocalDB, the backup manager executable in the program folder is
                        ' started. A failure to start it jumps to L1 and is ignored.
                        If StateDB = "LocalDB" Then
                            Dim strModulePath2 As String = My.Application.Info.DirectoryPath
                            Dim BackupManager As String
                            BackupManager = strModulePath2 & "\Backup_Manager_DordaFen_LocalDB.exe"
                            Dim StartInfo As New ProcessStartInfo()
                            Dim RestartProcess As New Process()

                            With StartInfo
                                .UseShellExecute = True
                                .WindowStyle = ProcessWindowStyle.Normal
                                .Verb = "runas"
                            End With
                            On Error GoTo L1
                            RestartProcess = Process.Start(BackupManager)
L1:
                        End If
                        If CustomerDisplayForm.Visible = True Then
                            CustomerDisplayForm.Close()
                        End If
                        ' The current voucher name is stored on MenueFrm before shutdown.
                        MenueFrm.VouvhrTemp.Text = TittleHead.Text
                        Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                            con.Open()
                            ' No WHERE clause, so MImage is cleared in every row of
                            ' TransactionsTBL.
                            Using cmd As New SqlCommand("UPDATE TransactionsTBL SET MImage = NULL", con)
                                cmd.ExecuteNonQuery()
                            End Using

                        End Using
                        Using Con11 As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                            Dim Query11 As String
                            ' Only vouchers marked Open under this PC's name, taken from
                            ' MdiMainFrm, are set to Close. Vouchers opened on other PCs stay
                            ' open.
                            Query11 = "UPDATE [TransactionSingleTBL] SET [IsOpenVoucher] = @Status WHERE [OpenVoucherPCName] = @PCName AND [IsOpenVoucher] = @OpenStatus"
                            Using Cmd11 As New SqlCommand(Query11, Con11)
                                Cmd11.Parameters.AddWithValue("@Status", "Close")
                                Cmd11.Parameters.AddWithValue("@PCName", MdiMainFrm.PCNameTxt.Text)
                                Cmd11.Parameters.AddWithValue("@OpenStatus", "Open")

                                Con11.Open()
                                Cmd11.ExecuteNonQuery()
                            End Using

                        End Using

                        End
                        SqlConnection.ClearAllPools()

                    Case MsgBoxResult.Cancel

                    Case MsgBoxResult.No
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts the panel into no-payment mode. Unlike Mixed, the tax summary is refreshed before the
    ''' tab changes.
    ''' </summary>
    Private Sub NoneBtn_Click(sender As Object, e As EventArgs) Handles NoneBtn.Click

        MSModeOfPaymentComboBox.Text = "None"

        TabControl1.Visible = True
        MOPCashBtn.BackColor = Color.FromArgb(13, 7, 10)
        BankBtn.BackColor = Color.FromArgb(13, 7, 10)
        CreditBtn.BackColor = Color.FromArgb(13, 7, 10)
        MixedBtn.BackColor = Color.FromArgb(13, 7, 10)
        NoneBtn.BackColor = Color.FromArgb(127, 69, 100)
        HoldMOPBtn.BackColor = Color.FromArgb(13, 7, 10)

        TaxSummaryBtn_Click(sender, e)

        TabControl1.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' Saves the voucher with no payment. Old records are deleted and the voucher number is chosen
    ''' before anything is posted. Stock quantities are updated before the main voucher and item
    ''' rows are written.
    ''' </summary>
    Private Sub NoneSaveBtn_Click(sender As Object, e As EventArgs) Handles NoneSaveBtn.Click

        ' The reference is copied into the main field before any posting reads it.
        ReferMain.Text = Referance2txt.Text
        Me.Cursor = Cursors.WaitCursor

        ' Disabled to block a second save while posting runs; it is re-enabled only when
        ' validation fails.
        NoneSaveBtn.Enabled = False
        If Alter.Checked = False Then
            ' New vouchers are stamped with the current time; altered ones keep their stored time.
            TimePicMain.Value = Date.Now

        End If
        ' The QR code is built before validation, and only when enabled on MdiMainFrm.
        If MdiMainFrm.ComTransactionQRcodeTextBox.Text = "Enabled" Then
            QrBtn_Click(sender, e)
        End If
        ' A False result means nothing has been written yet, so the cursor and button are restored
        ' and the save stops.
        If TryCollectingInfo() = False Then
            Me.Cursor = Cursors.Default
            NoneSaveBtn.Enabled = True
            Exit Sub
        End If
        DeleteReccords()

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
        OpeningLedPosting()

        ' Production vouchers rebuild ItemGroupTbl. The loop keeps the code and quantity of the
        ' last row whose cell 14 is 1, and those rows for that code are deleted. Each other row is
        ' then inserted as a component of it.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
            Dim RCount As Integer = TransactionsTBLDataGridView.RowCount - 1
            Dim RawMaterialCode As String
            Dim RawMaterialQty As String
            Dim i As Integer
            For i = 0 To RCount

                If TransactionsTBLDataGridView.Rows(i).Cells(14).Value = 1 Then
                    RawMaterialCode = TransactionsTBLDataGridView.Rows(i).Cells(17).Value
                    RawMaterialQty = TransactionsTBLDataGridView.Rows(i).Cells(28).Value
                End If

            Next i
            delrawassigcon.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"

            If delrawassigcon.State = ConnectionState.Open Then
                delrawassigcon.Close()
            End If

            delrawassigcon.Open()
            delrawassigcmd = delrawassigcon.CreateCommand
            delrawassigcmd.CommandType = CommandType.Text
            delrawassigcmd.CommandText = "delete FROM ItemGroupTbl where BPMainItemCode = @BPMainItemCode"
            ' If no row is flagged, RawMaterialCode is Nothing and an empty string is sent as the
            ' parameter.
            delrawassigcmd.Parameters.AddWithValue("@BPMainItemCode", If(RawMaterialCode, ""))

            delrawassigcmd.ExecuteNonQuery()
            delrawassigcon.Close()

            ' The binding source is moved row by row so CurrentRow follows the loop. Because i2
            ' runs from 1 while below RowCount + 1, there is one pass per grid row.
            Dim RCount2 As Integer = TransactionsTBLDataGridView.RowCount + 1
            Dim i2 As Integer
            TransactionsTBLBindingSource.MoveFirst()
            i2 = 1
            While i2 < Val(RCount2)
                If TransactionsTBLDataGridView.CurrentRow.Cells(14).Value <> 1 Then



                    Dim cmd3 As New SqlCommand("insert into ItemGroupTbl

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
                    Dim ComQty As String
                    ComQty = TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
                    ' Minus signs are stripped so quantities are stored as positive. A component
                    ' quantity of -10 with a main quantity of 5 gives GPQty 10 / 5 = 2. With rate
                    ' 3, TotalRate is 3 × 2 = 6.
                    ComQty = ComQty.Replace("-", "")
                    cmd3.Parameters.Add("@GGPItemName", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value

                    cmd3.Parameters.Add("@GGPItemCode", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
                    cmd3.Parameters.Add("@GGPQty", SqlDbType.Money).Value = Val(ComQty) / Val(RawMaterialQty)
                    cmd3.Parameters.Add("@GGPUnit", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(20).Value
                    cmd3.Parameters.Add("@GGPRate", SqlDbType.Money).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value


                    cmd3.Parameters.Add("@GBPMainItemCode", SqlDbType.VarChar).Value = RawMaterialCode
                    cmd3.Parameters.Add("@GTotalRate", SqlDbType.Money).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) * (Val(ComQty) / Val(RawMaterialQty))


                    ' The shared connection is reopened for each insert and closed after it.
                    If conassignraw.State = ConnectionState.Open Then
                        conassignraw.Close()
                    End If

                    conassignraw.Open()

                    Dim reg1 As Integer = cmd3.ExecuteNonQuery
                    ' Any affected-row count other than one shows "Error", but the loop carries on
                    ' with the next row.
                    If reg1 = 1 Then
                    Else
                        MsgBox("Error")
                    End If

                    conassignraw.Close()
                End If
                TransactionsTBLBindingSource.MoveNext()
                i2 += 1
            End While
            ' Rewinds the binding source so the grid's current row returns to the first.
            TransactionsTBLBindingSource.MoveFirst()
        End If



        UpdatePricelistPosting()

        ' A new voucher writes VcNoTxt into both LastVcNoB and LastINVNo for this voucher name and
        ' branch. An altered voucher updates only LastINVNo.
        If Alter.Checked = False Then
            con15.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con15.State = ConnectionState.Open Then
                con15.Close()
            End If
            con15.Open()
            cmd15 = con15.CreateCommand
            cmd15.CommandType = CommandType.Text
            cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @LastVcNoB where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
            cmd15.Parameters.AddWithValue("@LastVcNoB", VcNoTxt.Text)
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


        ' The party balance is refreshed and the cursor restored before Multi_KOT and printing.
        PartyBal_Click(sender, e)
        Me.Cursor = Cursors.Default
        Multi_KOT()



        ' An empty PrintTypeTxt lets the stored print mode text choose the output; otherwise the
        ' radio buttons decide.
        If PrintTypeTxt.Text = "" Then
            ' Any error jumps to L0, skipping the remaining print modes, and is shown. The
            ' payment group is still hidden afterwards.
            On Error GoTo L0

            ' The preview and quick window forms get the voucher type, name, number, project
            ' reference, party and stock location, then start their own timer.
            If PrintModeTextBox1.Text = "Show Print Preview" Then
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
            If PrintModeTextBox1.Text = "Quick Window Print" Then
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
            ' Both roll templates use RollPrint, which is told the template name and given "1" in
            ' Label1.
            If PrintModeTextBox1.Text = "Quick Roll Invoice 01" Or PrintModeTextBox1.Text = "Quick Roll Invoice BH" Then

                RollPrint.TopMost = True
                RollPrint.Show()
                RollPrint.TemplateTxt.Text = PrintModeTextBox1.Text
                RollPrint.Label1.Text = "1"
            End If
            ' When Alter is visible, this form closes and MenueFrm's timer is started; otherwise
            ' VoucherChaingeTimer is enabled on this form.
            If PrintModeTextBox1.Text = "Save Without Print" Then
                If Alter.Visible = True Then
                    Me.Close()
                    SqlConnection.ClearAllPools()
                    MenueFrm.Timer1.Enabled = True
                Else
                    SqlConnection.ClearAllPools()
                    VoucherChaingeTimer.Enabled = True
                End If
            End If
L0:
            If Err.Number <> 0 Then MsgBox(Err.Description)

        Else
            ' Any error jumps to L1, skipping the remaining choices, and is shown.
            On Error GoTo L1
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
            ' Quick print only shows InvQuickPrintFrm; no voucher fields are passed to it here.
            If RadioQuickPrint.Checked = True Then
                InvQuickPrintFrm.Show()
                InvQuickPrintFrm.TopMost = True
            End If

L1:
            If Err.Number <> 0 Then MsgBox(Err.Description)
        End If
        ' The payment group is hidden on every print path.
        GrpMOP.Visible = False

    End Sub

End Class
