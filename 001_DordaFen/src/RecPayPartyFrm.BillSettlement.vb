' Runs bill-by-bill settlement on the receipt and payment form. Ledger entries load into
' LedgerMainTBLDataGridView. Clicking a Paid, Partially or Delete cell there adds or removes rows
' in the BVSettle grid and updates that ledger row's settled amount, outstanding amount and
' status. After each Paid, Delete or partial settle, the same recalculation runs: settlement rows
' are summed into SettledTot and into the current voucher row, that row's percentage cell is
' recomputed, voucher rows are summed into BillAmountNet, ledger outstanding amounts are summed
' into Outstanding2LBL, and the ledger row is recoloured by status. Partial settlement takes two
' steps: the Partially cell opens Panel2, and BtnSettle applies the amount typed into PartialTxt.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Net.Mail
Imports System.IO.Ports
Imports System.Text.RegularExpressions.Regex


Partial Public Class RecPayPartyFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only moves keyboard focus to SearchText2.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs)
        SearchText2.Focus()
    End Sub

    ''' <summary>
    ''' Loads the ledger rows for the account named in Accounts and narrows them to the chosen dates
    ''' and the current branch. It then writes the column 1 total minus the column 2 total of
    ''' LedgerMainTBLDataGridView1 onto Button13.
    ''' </summary>
    Private Sub BalanceBtn_Click(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor

        ' The connection string is copied from the main form's text box before every fill, so the
        ' query uses whatever connection the main form holds at that moment.
        LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, Accounts.Text)
        ' The filter is applied on the binding source after the fill, so it only narrows rows
        ' already loaded in memory. Single quotes in the ledger and branch names are doubled so
        ' they stay inside the quoted literals. The dates are inserted as the pickers display
        ' them, so the comparison depends on that text.
        LedgerMainTBLBindingSource.Filter = "LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'and LedLedgerName ='" & Accounts.Text.Replace("'", "''") & "'and LedBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        Dim TotalTextD As String
        Dim TotalD As String
        ' Totals are held as Strings. Each + with a numeric cell converts the text back to a
        ' number, adds, and stores text again, so "0" + 150 gives "150", then "150" + 25.5 gives
        ' "175.5".
        TotalD = 0
        For i As Integer = 0 To LedgerMainTBLDataGridView1.RowCount - 1 Step +1
            TotalD = TotalD + LedgerMainTBLDataGridView1.Rows(i).Cells(1).Value
        Next
        TotalTextD = TotalD

        Dim TotalText As String
        Dim TotalC As String
        TotalC = 0
        For i As Integer = 0 To LedgerMainTBLDataGridView1.RowCount - 1 Step +1
            TotalC = TotalC + LedgerMainTBLDataGridView1.Rows(i).Cells(2).Value
        Next
        TotalText = TotalC
        ' Val reads each total back from its text, so totals of 1000 and 350 put 650 on the
        ' button.
        Button13.Text = Val(TotalTextD) - Val(TotalText)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reloads the ledger table for the name typed in the tool-strip box; if the query fails, only
    ''' the exception message is shown.
    ''' </summary>
    Private Sub FillByLedLedgerNameToolStripButton_Click(sender As Object, e As EventArgs)
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form, clears every SqlClient connection pool, and then re-enables the menu form's
    ''' timer.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Me.Close()
        SqlConnection.ClearAllPools()
        MenueFrm.Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Context is a bit mask and several flags can be set together, so each set flag produces its
    ''' own message box. Only a ConstraintException is marked on the grid and suppressed; for other
    ''' exceptions ThrowException is left as it was.
    ''' </summary>
    Private Sub LedgerVoucherTBLDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles LedgerVoucherTBLDataGridView.DataError
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
            MessageBox.Show("Commit error")
        End If
        If (e.Context And DataGridViewDataErrorContexts.CurrentCellChange) <> 0 Then
            MessageBox.Show("Cell change")
        End If
        If (e.Context And DataGridViewDataErrorContexts.Parsing) <> 0 Then
            MessageBox.Show("parsing error")
        End If
        If (e.Context And DataGridViewDataErrorContexts.LeaveControl) <> 0 Then
            MessageBox.Show("leave control error")
        End If

        ' For a constraint violation, error text is put on both the row and the cell, and the
        ' shared MsgForm is shown non-modally on top. ThrowException is cleared so the grid does
        ' not rethrow.
        If TypeOf (e.Exception) Is ConstraintException Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"


            MsgForm.MsgLabel.Text = "error"
            MsgForm.Show()
            MsgForm.TopMost = True
            e.ThrowException = False
        End If

    End Sub

    ''' <summary>
    ''' A non-empty voucher number starts loadclktimer instead of loading at once; clearing the box
    ''' does nothing.
    ''' </summary>
    Private Sub VcNoTxt_TextChanged(sender As Object, e As EventArgs) Handles VcNoTxt.TextChanged
        If VcNoTxt.Text = "" Then
        Else
            loadclktimer.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Works as a one-shot delay: the first tick runs LoadBtn_Click and then stops the timer.
    ''' Keystrokes made before that tick only re-enable an already running timer, so together they
    ''' trigger one load.
    ''' </summary>
    Private Sub loadclktimer_Tick(sender As Object, e As EventArgs)

        LoadBtn_Click(sender, e)
        loadclktimer.Enabled = False

    End Sub

    ''' <summary>
    ''' Passes ledger name, branch, five voucher types and a status, each from its own tool-strip
    ''' box in this order, which must match the adapter query's parameter order.
    ''' </summary>
    Private Sub AllNonSettledToolStripButton_Click(sender As Object, e As EventArgs) Handles AllNonSettledToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.AllNonSettled(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox1.Text, LedBranchToolStripTextBox.Text, LedVoucherTypeToolStripTextBox.Text, LedVoucherType2ToolStripTextBox.Text, LedVoucherType3ToolStripTextBox.Text, LedVoucherType4ToolStripTextBox.Text, LedVoucherType5ToolStripTextBox.Text, LedStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Dispatches on the clicked column's name: Paid settles the current ledger row in full, Delete
    ''' reverses the current settlement row, and Partially opens the amount panel. In this code,
    ''' ledger column 14 holds the amount settled so far, 15 the outstanding amount and 16 the
    ''' status text. Outstanding is computed from column 7 for receipts and column 8 for payments.
    ''' </summary>
    Private Sub LedgerMainTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
        ' Any exception is caught and its message is shown. Cell changes made before the failing
        ' step stay in place.
        Try
            If LedgerMainTBLDataGridView.Columns(e.ColumnIndex).Name = "Paid" Then

                ' A zero outstanding amount marks the row as already settled, so it gets no new
                ' settlement row.
                If LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value <> 0 Then

                    ' AddNew makes the new settlement row current, so the CurrentRow writes below
                    ' fill that row.
                    BVSettleBindingSource.AddNew()

                    ' Cells 6 and 3 receive ledger columns 1 and 5; the Delete branch later
                    ' compares exactly these pairs to confirm that a settlement row belongs to the
                    ' ledger row. Cell 4 receives the whole outstanding amount.
                    BVSettleDataGridView.CurrentRow.Cells(0).Value = TittleHead.Text
                    BVSettleDataGridView.CurrentRow.Cells(1).Value = VcNoTxt.Text
                    BVSettleDataGridView.CurrentRow.Cells(2).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value
                    BVSettleDataGridView.CurrentRow.Cells(3).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
                    BVSettleDataGridView.CurrentRow.Cells(4).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value
                    BVSettleDataGridView.CurrentRow.Cells(5).Value = MdiMainFrm.branchlbl.Text
                    BVSettleDataGridView.CurrentRow.Cells(6).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
                    BVSettleDataGridView.CurrentRow.Cells(7).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(19).Value
                    BVSettleDataGridView.CurrentRow.Cells(8).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(4).Value

                    ' Column 14 is set to the whole base amount. Example: receipt base 1000,
                    ' settled 300, outstanding 700 gives a settlement row of 700, column 14 of
                    ' 1000 and column 15 of 0. For any other voucher type label, column 14 is left
                    ' unchanged, but columns 15 and 16 are still overwritten below.
                    If VoucherTypeLabel1.Text = "Receipt (Customers)" Then
                        LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value
                    End If

                    If VoucherTypeLabel1.Text = "Payment (Suppliers)" Then
                        LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                    End If

                    LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = 0
                    LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled"
                    Dim SettledAmount As String
                    SettledAmount = 0
                    ' Cell 4 is summed over every settlement row, so SettledTot covers all listed
                    ' allocations, not just this one. The same total is stored in cell 16 of the
                    ' current voucher row.
                    For i As Integer = 0 To BVSettleDataGridView.RowCount - 1 Step +1
                        SettledAmount = SettledAmount + BVSettleDataGridView.Rows(i).Cells(4).Value
                    Next
                    SettledTot.Text = SettledAmount
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = SettledAmount
                    ' The format specifier comes from the main form's decimal-places box. If it
                    ' held N2, 1234.5 would format as "1,234.50", and removing the comma leaves
                    ' "1234.50".
                    Dim SettlepreC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                    SettledTot.Text = String.Format(SettlepreC, CDbl(SettledTot.Text))
                    SettledTot.Text = SettledTot.Text.Replace(",", String.Empty)

                    ' Cell 15 of the voucher row becomes cell 13 percent of cell 14; 5 and 2000
                    ' give 100.
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value * LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value / 100

                    Dim Total As String
                    Total = 0
                    ' BillAmountNet sums cell 16 over all voucher rows, so totals already stored
                    ' on other voucher rows are included.
                    For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                        Total = Total + LedgerVoucherTBLDataGridView.Rows(i).Cells(16).Value
                    Next
                    BillAmountNet.Text = Total
                    BillAmountNet.Text = String.Format(SettlepreC, CDbl(BillAmountNet.Text))
                    BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

                    ' Colours come from the BackColor of the SettledColor and nonsettledcolor
                    ' controls. Paid has just set the status to "Settled", so the settled colour
                    ' applies here.
                    If LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled" Then
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = SettledColor.BackColor
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.SelectionForeColor = SettledColor.BackColor
                    Else
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = nonsettledcolor.BackColor
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.SelectionForeColor = nonsettledcolor.BackColor

                    End If

                    Dim TotalO As String
                    TotalO = 0
                    ' Sums column 15 over every ledger row, including the zero just written.
                    For i As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1 Step +1
                        TotalO = TotalO + LedgerMainTBLDataGridView.Rows(i).Cells(15).Value
                    Next
                    Outstanding2LBL.Text = TotalO
                    Dim OutstandingpreC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                    Outstanding2LBL.Text = String.Format(OutstandingpreC, CDbl(Outstanding2LBL.Text))
                    ' SettledTot and BillAmountNet strip only commas, but this label strips the
                    ' current culture's group separator.
                    Outstanding2LBL.Text = Outstanding2LBL.Text.Replace(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

                Else
                    MsgForm.MsgLabel.Text = "This voucher already settled."
                    MsgForm.Show()
                    MsgForm.TopMost = True

                End If

            End If

            ' Reversal acts on whichever settlement row is current in BVSettleDataGridView. It
            ' only proceeds when that row's cells 6 and 3 match columns 1 and 5 of the current
            ' ledger row.
            If LedgerMainTBLDataGridView.Columns(e.ColumnIndex).Name = "Delete" Then
                If LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value = BVSettleDataGridView.CurrentRow.Cells(6).Value And LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value = BVSettleDataGridView.CurrentRow.Cells(3).Value Then
                    ' The amount must be read before RemoveCurrent, because after removal a
                    ' different settlement row becomes current. Example: base 1000, settled 1000,
                    ' settlement row 700 gives settled 300 and outstanding 700.
                    LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value - BVSettleDataGridView.CurrentRow.Cells(4).Value

                    If VoucherTypeLabel1.Text = "Receipt (Customers)" Then
                        LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value - LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value
                    End If

                    If VoucherTypeLabel1.Text = "Payment (Suppliers)" Then
                        LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value - LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value
                    End If

                    ' Once the row is removed, the sums below no longer include its amount.
                    BVSettleBindingSource.RemoveCurrent()
                    ' The status becomes "Non Settled" even when other settlement rows remain for
                    ' the same ledger entry.
                    LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Non Settled"
                    Dim SettledAmount As String
                    SettledAmount = 0
                    For i As Integer = 0 To BVSettleDataGridView.RowCount - 1 Step +1
                        SettledAmount = SettledAmount + BVSettleDataGridView.Rows(i).Cells(4).Value
                    Next
                    SettledTot.Text = SettledAmount
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = SettledAmount
                    Dim SettlepreC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                    SettledTot.Text = String.Format(SettlepreC, CDbl(SettledTot.Text))
                    SettledTot.Text = SettledTot.Text.Replace(",", String.Empty)

                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value * LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value / 100

                    Dim Total As String
                    Total = 0
                    For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                        Total = Total + LedgerVoucherTBLDataGridView.Rows(i).Cells(16).Value
                    Next
                    BillAmountNet.Text = Total
                    BillAmountNet.Text = String.Format(SettlepreC, CDbl(BillAmountNet.Text))
                    BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
                    ' The status was just written as "Non Settled", so the comparison fails and
                    ' the non-settled colour is used.
                    If LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled" Then
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = SettledColor.BackColor
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.SelectionForeColor = SettledColor.BackColor
                    Else
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = nonsettledcolor.BackColor
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.SelectionForeColor = nonsettledcolor.BackColor
                    End If

                    Dim TotalO As String
                    TotalO = 0
                    For i As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1 Step +1
                        TotalO = TotalO + LedgerMainTBLDataGridView.Rows(i).Cells(15).Value
                    Next
                    Outstanding2LBL.Text = TotalO
                    Dim OutstandingpreC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                    Outstanding2LBL.Text = String.Format(OutstandingpreC, CDbl(Outstanding2LBL.Text))
                    Outstanding2LBL.Text = Outstanding2LBL.Text.Replace(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)


                Else
                    MsgForm.MsgLabel.Text = "Please select same voucher"
                    MsgForm.Show()
                    MsgForm.TopMost = True

                End If

            End If
            ' Changes no amounts. It lays Panel2 exactly over the ledger grid and resets
            ' PartialTxt, leaving BtnSettle to apply the amount to the current ledger row.
            If LedgerMainTBLDataGridView.Columns(e.ColumnIndex).Name = "Partially" Then

                If LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value <> 0 Then

                    Panel2.Left = LedgerMainTBLDataGridView.Left
                    Panel2.Top = LedgerMainTBLDataGridView.Top
                    Panel2.Width = LedgerMainTBLDataGridView.Width
                    Panel2.Height = LedgerMainTBLDataGridView.Height
                    Panel2.Visible = True
                    PartialTxt.Text = "0"

                    ' Refreshes the row colour from its existing status text.
                    If LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled" Then
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = SettledColor.BackColor
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.SelectionForeColor = SettledColor.BackColor
                    Else
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = nonsettledcolor.BackColor
                        LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.SelectionForeColor = nonsettledcolor.BackColor

                    End If
                Else
                    MsgForm.MsgLabel.Text = "This voucher already settled."
                    MsgForm.Show()
                    MsgForm.TopMost = True

                End If

            End If

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Passes ledger name, branch and seven voucher types from the second set of tool-strip boxes,
    ''' in this order; a failure only shows its message.
    ''' </summary>
    Private Sub FillByAllToolStripButton1_Click(sender As Object, e As EventArgs) Handles FillByAllToolStripButton1.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByAll(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox3.Text, LedBranchToolStripTextBox2.Text, LedVoucherTypeToolStripTextBox2.Text, LedVoucherType2ToolStripTextBox2.Text, LedVoucherType3ToolStripTextBox2.Text, LedVoucherType4ToolStripTextBox2.Text, LedVoucherType5ToolStripTextBox2.Text, LedVoucherType6ToolStripTextBox.Text, LedVoucherType7ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Accepts only amounts strictly between zero and the value in LedBalanceAmtTextBox. Val reads
    ''' the leading number of the text, so input that does not start with a number counts as 0 and
    ''' is rejected. With a balance of 500, an entry of 500 is rejected and 200 is accepted.
    ''' </summary>
    Private Sub BtnSettle_Click(sender As Object, e As EventArgs) Handles BtnSettle.Click

        If Val(PartialTxt.Text) >= Val(LedBalanceAmtTextBox.Text) Or Val(PartialTxt.Text) <= 0 Then
            MsgForm.MsgLabel.Text = "Please settle lessthan balance Amount"
            MsgForm.Show()
            MsgForm.TopMost = True

        Else
            ' Applies the same zero-outstanding rule as the Paid branch before any settlement row
            ' is added.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value <> 0 Then

                BVSettleBindingSource.AddNew()

                BVSettleDataGridView.CurrentRow.Cells(0).Value = TittleHead.Text
                BVSettleDataGridView.CurrentRow.Cells(1).Value = VcNoTxt.Text
                BVSettleDataGridView.CurrentRow.Cells(2).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value
                BVSettleDataGridView.CurrentRow.Cells(3).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
                ' Unlike a full payment, the settlement row records the typed amount, not the
                ' outstanding amount.
                BVSettleDataGridView.CurrentRow.Cells(4).Value = Val(PartialTxt.Text)
                BVSettleDataGridView.CurrentRow.Cells(5).Value = MdiMainFrm.branchlbl.Text
                BVSettleDataGridView.CurrentRow.Cells(6).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
                BVSettleDataGridView.CurrentRow.Cells(7).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(19).Value
                BVSettleDataGridView.CurrentRow.Cells(8).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(4).Value

                If VoucherTypeLabel1.Text = "Receipt (Customers)" Then
                    ' The typed amount is added to the settled amount and outstanding is
                    ' recomputed from it. A receipt with base 1000, settled 0 and partial 200 ends
                    ' with settled 200 and outstanding 800.
                    LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value + Val(PartialTxt.Text)
                    LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value - LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value
                End If

                If VoucherTypeLabel1.Text = "Payment (Suppliers)" Then
                    LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value + Val(PartialTxt.Text)
                    LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value - LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value
                End If

                ' Set to "Non Settled" because any amount equal to or above the balance was
                ' already rejected.
                LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Non Settled"
                Dim SettledAmount As String
                SettledAmount = 0
                For i As Integer = 0 To BVSettleDataGridView.RowCount - 1 Step +1
                    SettledAmount = SettledAmount + BVSettleDataGridView.Rows(i).Cells(4).Value
                Next
                SettledTot.Text = SettledAmount
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = SettledAmount
                Dim SettlepreC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                SettledTot.Text = String.Format(SettlepreC, CDbl(SettledTot.Text))
                SettledTot.Text = SettledTot.Text.Replace(",", String.Empty)

                LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value * LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value / 100

                Dim Total As String
                Total = 0
                For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                    Total = Total + LedgerVoucherTBLDataGridView.Rows(i).Cells(16).Value
                Next
                BillAmountNet.Text = Total
                BillAmountNet.Text = String.Format(SettlepreC, CDbl(BillAmountNet.Text))
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

                If LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled" Then
                    LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = SettledColor.BackColor
                    LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.SelectionForeColor = SettledColor.BackColor
                Else
                    LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = nonsettledcolor.BackColor
                    LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.SelectionForeColor = nonsettledcolor.BackColor

                End If

                Dim TotalO As String
                TotalO = 0
                For i As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1 Step +1
                    TotalO = TotalO + LedgerMainTBLDataGridView.Rows(i).Cells(15).Value
                Next
                Outstanding2LBL.Text = TotalO
                Dim OutstandingpreC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Outstanding2LBL.Text = String.Format(OutstandingpreC, CDbl(Outstanding2LBL.Text))
                Outstanding2LBL.Text = Outstanding2LBL.Text.Replace(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
                ' The panel is hidden and the amount reset only after a settle succeeds; after
                ' either message box the panel stays open.
                Panel2.Visible = False
                PartialTxt.Text = "0"
            Else
                MsgForm.MsgLabel.Text = "This voucher already settled."
                MsgForm.Show()
                MsgForm.TopMost = True

            End If
        End If

    End Sub

    ''' <summary>
    ''' Keeps the selected row's text in its status colour when a cell is entered, using the same
    ''' status test as the click handlers. Only the selection colour is changed here.
    ''' </summary>
    Private Sub LedgerMainTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs)

        If LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled" Then
            LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.SelectionForeColor = SettledColor.BackColor
        Else
            LedgerMainTBLDataGridView.CurrentRow.DefaultCellStyle.SelectionForeColor = nonsettledcolor.BackColor
        End If
    End Sub
End Class
