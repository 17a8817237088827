' Event handlers for the transaction form: menu items that switch the entry mode, pickers for
' parties and employees, a KOT column toggle, ledger tick totals, and grid cell handlers that open
' dialogs by column index and load item pictures. Cell 1 of the current row in
' VoucherSettingTBLDataGridView holds the voucher type, and it decides whether the party pickers
' open in the supplier role or the customer role. Each opened form is told its role through a
' label or field set before Show, such as MoveLbl, ChoseLBL or MdiMainFrm.VCTemp.
' TransactionsTBLDataGridView is shared throughout: its row count blocks mode changes, and its
' current cell drives the dialog chosen in CellEnter.
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the form to stock adjustment in. It sets the title and enables Timer1. Unlike the
    ''' OUT and physical-stock handlers, it does not call RefreshItems.
    ''' </summary>
    Private Sub StockAdjustmentINToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StockAdjustmentINToolStripMenuItem.Click
        ' Any existing grid row blocks the switch, so lines already entered stay under the mode
        ' they were entered in. RowCount is an Integer, and VB converts the string "0" to compare
        ' it.
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        TittleHead.Text = "Stock Adjustment IN"

        Timer1.Enabled = True

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Uses the same guard, title change and Timer1 start as the IN handler, then reloads items
    ''' through RefreshItems before the cursor is restored.
    ''' </summary>
    Private Sub StockAdjustmentOUTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StockAdjustmentOUTToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        TittleHead.Text = "Stock Adjustment OUT"

        Timer1.Enabled = True

        RefreshItems()
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Switches to physical stock entry, with the same guard and steps as the OUT handler.
    ''' </summary>
    Private Sub PhysicalStockToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PhysicalStockToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        TittleHead.Text = "Physical Stock"

        Timer1.Enabled = True

        RefreshItems()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows column 119 when checked and hides it when unchecked, then saves the state as the
    ''' single line "Enable" or "Disable" in MultiKOT.dll in the application folder.
    ''' </summary>
    Private Sub KOTChk_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles KOTChk.CheckedChanged
        If KOTChk.Checked Then
            TransactionsTBLDataGridView.Columns(119).Visible = True

            ' The error trap is set after the visibility change. If the file cannot be written,
            ' the column still changes and only the saved state is skipped.
            On Error GoTo L0

            Dim filename As String
            Dim odir = My.Application.Info.DirectoryPath
            filename = odir & "\MultiKOT.dll"
            Dim filenames = filename

            ' The writer opens in append mode, so the old file is deleted first. Without the
            ' delete, each toggle would add a line, for example "Enable", "Disable", "Enable".
            If System.IO.File.Exists(filenames) Then
                System.IO.File.Delete(filenames)
            End If
            Dim swFromFile = My.Computer.FileSystem.OpenTextFileWriter(filename, True)
            swFromFile.WriteLine("Enable")
            swFromFile.Close()

L0:
        Else
            TransactionsTBLDataGridView.Columns(119).Visible = False


            ' Same write as the checked branch, with its own label because each branch needs its
            ' own jump target.
            On Error GoTo L1

            Dim filename As String
            Dim odir = My.Application.Info.DirectoryPath
            filename = odir & "\MultiKOT.dll"
            Dim filenames = filename

            If System.IO.File.Exists(filenames) Then
                System.IO.File.Delete(filenames)
            End If
            Dim swFromFile = My.Computer.FileSystem.OpenTextFileWriter(filename, True)
            swFromFile.WriteLine("Disable")
            swFromFile.Close()

L1:
        End If
    End Sub

    ''' <summary>
    ''' The five purchase-side voucher types open PartySelection as "Supplier", and the ten
    ''' sales-side types open it as "Customer". Any other type opens nothing. A current
    ''' voucher-setting row must exist, or reading Cells(1) fails.
    ''' </summary>
    Private Sub SelectPartyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectPartyToolStripMenuItem.Click
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or
             VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Local Purchase" Then

            PartySelection.MoveLbl.Text = "Supplier"
            PartySelection.Show()
            PartySelection.TopMost = True
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Cash Memo" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Service Register" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "POS" Then
            PartySelection.MoveLbl.Text = "Customer"

            PartySelection.Show()
            PartySelection.TopMost = True
        End If

    End Sub

    ''' <summary>
    ''' Clears the party name and resets ParOtstLbl to "0" before the party list opens, so nothing
    ''' from the previous party remains.
    ''' </summary>
    Private Sub WalkinCustomersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WalkinCustomersToolStripMenuItem.Click
        PartyMain.Text = ""
        ParOtstLbl.Text = "0"
        PartyList.Show()
        PartyList.TopMost = True
    End Sub

    ''' <summary>
    ''' Opens the party context strip at the cursor's screen position, not at the button.
    ''' </summary>
    Private Sub PartyMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PartyMenu.Click
        PartyContextStrip.Show(System.Windows.Forms.Control.MousePosition.X, System.Windows.Forms.Control.MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Uses the same voucher-type split as SelectParty, but stores "Suppliers" or "Customers" in
    ''' MdiMainFrm.VCTemp before NewPartyHead is shown.
    ''' </summary>
    Private Sub CreateNewPartyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CreateNewPartyToolStripMenuItem.Click
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or
             VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Local Purchase" Then
            MdiMainFrm.VCTemp.Text = "Suppliers"
            NewPartyHead.Show()
            NewPartyHead.TopMost = True
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Cash Memo" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Service Register" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "POS" Then

            MdiMainFrm.VCTemp.Text = "Customers"
            NewPartyHead.Show()
            NewPartyHead.TopMost = True
        End If

    End Sub

    ''' <summary>
    ''' Opens the picker as "Customer" whatever the voucher type, unlike SelectParty.
    ''' </summary>
    Private Sub SelectCustomerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectCustomerToolStripMenuItem.Click
        PartySelection.MoveLbl.Text = "Customer"

        PartySelection.Show()
        PartySelection.TopMost = True
    End Sub

    ''' <summary>
    ''' Opens the picker as "Supplier" whatever the voucher type.
    ''' </summary>
    Private Sub SelectSupplierToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectSupplierToolStripMenuItem.Click
        PartySelection.MoveLbl.Text = "Supplier"
        PartySelection.Show()
        PartySelection.TopMost = True
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached with AddHandler. Because And does not
    ''' short-circuit, PartyMain.Focus() runs on every key press. The picker opens only when
    ''' PartyMain has text, focus succeeds, and the new-party form is hidden.
    ''' </summary>
    Private Sub PartyMain_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        If PartyMain.Text <> "" And PartyMain.Focus() = True And NewPartyHead.Visible = False Then
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or
             VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Local Purchase" Then

                PartySelection.MoveLbl.Text = "Supplier"
                ' Point.Empty is PartyMain's own top-left corner. Converting it to screen
                ' coordinates places the picker over the box: a box whose corner sits at screen
                ' (420, 96) puts the picker at (420, 96).
                Dim tempctrls As Point = PartyMain.PointToScreen(Point.Empty)
                PartySelection.StartPosition = FormStartPosition.Manual
                PartySelection.Location = tempctrls
                PartySelection.Show()
                PartySelection.TopMost = True
            End If

            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Cash Memo" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Service Register" Or
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "POS" Then
                PartySelection.MoveLbl.Text = "Customer"
                Dim tempctrls As Point = PartyMain.PointToScreen(Point.Empty)
                PartySelection.StartPosition = FormStartPosition.Manual
                PartySelection.Location = tempctrls
                PartySelection.Show()
                PartySelection.TopMost = True
            End If

        End If

    End Sub

    Private Sub EmployeeTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    ''' <summary>
    ''' Follows the PartyMain_KeyDown pattern and is also unattached here. "Main" tells
    ''' EmployeeSelection it was opened from this box, while CellEnter passes "Grid" for column 10.
    ''' </summary>
    Private Sub EmployeeTxt_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        If EmployeeTxt.Text <> "" And EmployeeTxt.Focus() = True And NewLedgerFrm.Visible = False Then
            EmployeeSelection.ChoseLBL.Text = "Main"
            EmployeeSelection.Show()
            EmployeeSelection.TopMost = True
        End If
    End Sub

    ''' <summary>
    ''' Reloads LedgerHeadTbl filtered by the toolbar text. Any failure is shown as a message, and
    ''' the table is left as the adapter left it.
    ''' </summary>
    Private Sub FillByLedAccountSpecificToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FillByLedAccountSpecificToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByLedAccountSpecific(Me.DordaFenDBDataSet.LedgerHeadTbl, LedAccountSpecificToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Totals column 13 separately for rows whose column 19 is "YES" and rows where it is "NO".
    ''' Rows with any other value in column 19 count toward neither total.
    ''' </summary>
    Private Sub CalxVL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CalxVL.Click

        Dim ticked As String = 0
        For i = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
            If LedgerVoucherTBLDataGridView.Rows(i).Cells(19).Value = "YES" Then
                ticked = ticked + LedgerVoucherTBLDataGridView.Rows(i).Cells(13).Value
            End If
        Next i
        tickvalue.Text = ticked
        ' Builds the format from the company decimal setting. With "N2", 1234.5 becomes
        ' "1,234.50", and removing commas gives "1234.50". This assumes a culture where the comma
        ' is the group separator.
        Dim Tax As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        tickvalue.Text = String.Format(Tax, CType(tickvalue.Text, Double))
        tickvalue.Text = tickvalue.Text.Replace(",", String.Empty)

        ' The second pass repeats the first for "NO" rows, with the same formatting steps.
        Dim unticked As String = 0
        For a = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
            If LedgerVoucherTBLDataGridView.Rows(a).Cells(19).Value = "NO" Then
                unticked = unticked + LedgerVoucherTBLDataGridView.Rows(a).Cells(13).Value
            End If
        Next a
        untickvalue.Text = unticked
        Dim Taxx As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        untickvalue.Text = String.Format(Taxx, CType(untickvalue.Text, Double))
        untickvalue.Text = untickvalue.Text.Replace(",", String.Empty)
    End Sub

    ''' <summary>
    ''' Reuses the menu handler, so the button follows the same voucher-type split.
    ''' </summary>
    Private Sub NewParty_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewParty.Click
        CreateNewPartyToolStripMenuItem_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Opens EmployeeSelection in "Main" mode, the same as the key handler but with no text or
    ''' focus check.
    ''' </summary>
    Private Sub EmployeeBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EmployeeBtn.Click
        EmployeeSelection.ChoseLBL.Text = "Main"
        EmployeeSelection.Show()
        EmployeeSelection.TopMost = True
    End Sub
    ''' <summary>
    ''' Darkens the five other payment-mode buttons and highlights Hold, then records "Hold" as the
    ''' mode. Tab 5 is selected after TaxSummaryBtn_Click runs, so it wins over any tab that handler
    ''' selects.
    ''' </summary>
    Private Sub HoldMOPBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HoldMOPBtn.Click
        MOPCashBtn.BackColor = Color.FromArgb(13, 7, 10)
        BankBtn.BackColor = Color.FromArgb(13, 7, 10)
        CreditBtn.BackColor = Color.FromArgb(13, 7, 10)
        MixedBtn.BackColor = Color.FromArgb(13, 7, 10)
        NoneBtn.BackColor = Color.FromArgb(13, 7, 10)
        HoldMOPBtn.BackColor = Color.FromArgb(127, 69, 100)
        MSModeOfPaymentComboBox.Text = "Hold"
        TabControl1.Visible = True
        TaxSummaryBtn_Click(sender, e)
        TabControl1.SelectedIndex = 5
    End Sub
    Private Sub SearchVoucherBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SearchVoucherBtn.Click
        SearchVoucherFrm.Show()
        SearchVoucherFrm.TopMost = True
    End Sub
    Private Sub ExcelImportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExcelImportToolStripMenuItem.Click
        ExcelImportFrm.Show()
        ExcelImportFrm.TopMost = True
    End Sub
    Private Sub TransactionsTBLDataGridView_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick

    End Sub
    ''' <summary>
    ''' Stores the entered column index as text, and each branch compares against that text. Column
    ''' 32 opens the discount dialog for a percentage, and column 33 opens it for an amount. In both
    ''' cases the dialog's radio buttons are hidden.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView_CellEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellEnter

        CellNoTxt.Text = TransactionsTBLDataGridView.CurrentCell.ColumnIndex

        If CellNoTxt.Text = "32" Then

            DiscountPOSFrm.Show()
            DiscountPOSFrm.TopMost = True
            DiscountPOSFrm.ComboBox2.Text = "Discount on Item"
            DiscountPOSFrm.ComboBox1.Text = "Discount %"
            DiscountPOSFrm.RadioButton1.Visible = False
            DiscountPOSFrm.RadioButton2.Visible = False
        End If

        If CellNoTxt.Text = "33" Then

            DiscountPOSFrm.Show()
            DiscountPOSFrm.TopMost = True
            DiscountPOSFrm.ComboBox2.Text = "Discount on Item"
            DiscountPOSFrm.ComboBox1.Text = "Discount Amt"
            DiscountPOSFrm.RadioButton1.Visible = False
            DiscountPOSFrm.RadioButton2.Visible = False
        End If

        ' Column 10 opens the employee picker in "Grid" mode, so it can tell a grid pick from the
        ' header box.
        If CellNoTxt.Text = "10" Then
            EmployeeSelection.ChoseLBL.Text = "Grid"
            EmployeeSelection.TopMost = True
            EmployeeSelection.Show()
        End If

        ' Column 56 opens the line-description editor prefilled with the cell's text. A DBNull
        ' cell gives an empty box, because calling ToString on DBNull would not give an empty box.
        If CellNoTxt.Text = "56" Then
            DescriptionsFrm.TopMost = True
            DescriptionsFrm.Show()
            DescriptionsFrm.MoveLbl.Text = "Line Description"
            If Not IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(56).Value) Then

                DescriptionsFrm.TextBox1.Text = TransactionsTBLDataGridView.CurrentRow.Cells(56).Value.ToString()
            Else
                DescriptionsFrm.TextBox1.Text = ""
            End If
            DescriptionsFrm.TextBox1.Focus()
        End If

        ' The batch picker opens only when it is not already visible and the cell is column 24 or
        ' 114. Column 58 must read "Enabled", and Convert.ToString turns DBNull into an empty
        ' string, so such rows are skipped. The item code passed to the picker comes from column
        ' 17.
        If BatchSelectionFrm.Visible = False Then

            If (CellNoTxt.Text = "24" Or CellNoTxt.Text = "114") Then
                If TransactionsTBLDataGridView.CurrentRow IsNot Nothing Then

                    If Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(58).Value) = "Enabled" Then
                        BatchSelectionFrm.ItemCodeLbl.Text = Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value)
                        BatchSelectionFrm.TopMost = True
                        BatchSelectionFrm.Show()
                    End If

                End If
            End If
        End If

        ' Picture Sharing
        On Error GoTo L0

        ' The picture is cleared first, so a missing file leaves the box empty rather than showing
        ' the previous item. Any failure, such as no current row or no file, jumps to L0.
        ' Only the picture read from a file is disposed: the box's binding reuses its null picture.
        ItemImagePictureBox1.Image = Nothing
        If ItemFileImage IsNot Nothing Then ItemFileImage.Dispose()
        ItemFileImage = Nothing

        ' The picture path joins the data path, "\Items\", the item code and ".jpg". Code "A100"
        ' under data path "D:\Data" loads "D:\Data\Items\A100.jpg".
        Dim ImageA As String = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value + ".jpg"
        Dim dir As String = MdiMainFrm.PathTxt.Text & "\Items\"
        ' Image.FromFile keeps the file locked until the image is disposed. That is why the
        ' previous file image is disposed before the next one loads.
        ItemFileImage = System.Drawing.Image.FromFile(dir + ImageA)
        ItemImagePictureBox1.Image = ItemFileImage

L0:
    End Sub

    ''' <summary>
    ''' Each finished cell edit reruns CalculateValues, so totals follow every change.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellEndEdit
        CalculateValues()
    End Sub

    ''' <summary>
    ''' A right-click shows ContextMenuStrip2 at the cursor. This handler does not change the
    ''' current cell or row.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles TransactionsTBLDataGridView.CellMouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ContextMenuStrip2.Show(System.Windows.Forms.Control.MousePosition.X, System.Windows.Forms.Control.MousePosition.Y)
        End If
    End Sub

    ''' <summary>
    ''' Context is a set of flags, so one error can match several of them and show several message
    ''' boxes in turn.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TransactionsTBLDataGridView.DataError
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then MessageBox.Show("Commit error")
        If (e.Context And DataGridViewDataErrorContexts.CurrentCellChange) <> 0 Then MessageBox.Show("Cell change")
        If (e.Context And DataGridViewDataErrorContexts.Parsing) <> 0 Then MessageBox.Show("parsing error")
        If (e.Context And DataGridViewDataErrorContexts.LeaveControl) <> 0 Then MessageBox.Show("leave control error")

        ' For a constraint violation, the error text is set on both the row and the cell, and the
        ' exception is not rethrown. Other exceptions leave ThrowException untouched.
        If TypeOf (e.Exception) Is ConstraintException Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            MsgBox("error")
            e.ThrowException = False
        End If
    End Sub

End Class
