' A journal voucher entry form that collects one debit/credit pair at a time and appends it as a
' row of a bound grid. Load points the table adapters at the main form's connection, re-attaches
' the bindings of GroupBox1's controls, fills the voucher setting, ledger head and permission
' tables, and may preset the dates. The three title-bar mouse handlers share drag, mousex and
' mousey so the borderless window can be dragged. AddBtn checks the statement locks, the
' opening-voucher rules and the ledger match. It then writes the new row from this form's fields
' and MdiMainFrm's labels, re-totals the amount column into BillAmountNet, and can show an admin
' message at the end.
Partial Public Class Journalfrm3
    Inherits System.Windows.Forms.Form

    Friend WithEvents LedStatementLockStatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedStatementLockDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LedStatementLockStatusTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LedStatementLockDateDateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LedgerHeadTblBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedSinSno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedSingGroupLed2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedSingUnderLed2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedSingChqNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedSinEmployee As System.Windows.Forms.DataGridViewTextBoxColumn

   Dim drag As Boolean
   Dim mousex As Integer
   Dim mousey As Integer
    Private Sub Journalfrm3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The adapters take their connection string from the main form's text box; these
        ' assignments must come before the Fill calls below, or the fills would run against
        ' whatever connection the adapters already carried.
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        LedgerHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        UsrPrmissTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text

        ' Mono binds a control only if a binding context reaches it when the binding is added; the
        ' boxes of GroupBox1 got their bindings inside the group before it joined the form, so
        ' they are added again here.
        For Each c As Control In GroupBox1.Controls
            ' ToList copies the bindings into a separate list first, so they survive the Clear on
            ' the next line and can be re-added one by one.
            Dim bindings = c.DataBindings.Cast(Of Binding)().ToList()
            c.DataBindings.Clear()
            bindings.ForEach(AddressOf c.DataBindings.Add)
        Next

        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.UsrPrmissTableAdapter.Fill(Me.DordaFenDBDataSet.UsrPrmiss)

        ' Only when the main form's date selection reads exactly "Login Date" are both voucher and
        ' posting dates set to the main form's transaction date; otherwise they keep their current
        ' values.
        If MdiMainFrm.TrdtSelectTXT.Text = "Login Date" Then
            VCDate.Value = MdiMainFrm.TransactionsDate.Value
            PostingDate.Value = MdiMainFrm.TransactionsDate.Value
        End If

        ' Limits the second ledger binding source to rows whose ledger type is Employee, so
        ' controls bound to it list only employee ledgers.
        LedgerHeadTblBindingSource2.Filter = ("LedLedgerType = 'Employee'")

        ' The timer is switched on only after all three tables have been filled.
        Timer1.Enabled = True
    End Sub

    Private Sub TittleHead_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TittleHead.MouseMove
        If drag Then
            ' The form's corner follows the cursor minus the offset stored on MouseDown; e.g.
            ' cursor X 500 with Left 300 gives mousex 200, and moving the cursor to 550 sets Left
            ' to 350.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub TittleHead_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TittleHead.MouseDown
        ' Saving the cursor's offset from the form's corner keeps the grab point under the
        ' pointer, so the window does not jump when the drag starts.
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub TittleHead_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TittleHead.MouseUp
        ' Clearing the flag stops MouseMove from moving the form; the refresh repaints after the
        ' drag.
        drag = False
        Me.Refresh()
    End Sub

    Private Sub AddBtn_Click(sender As System.Object, e As System.EventArgs) Handles AddBtn.Click
        ' A blank description is filled with "Being" before any check, so an entry is never
        ' refused below for an empty description.
        If DescriptionTxt.Text = "" Then
            DescriptionTxt.Text = "Being"
        End If

        ' An entry is refused when the first ledger is locked and the posting date falls on or
        ' before its lock date; e.g. with a lock date of 31 March, posting on 31 March is refused
        ' while 1 April passes.
        If LedStatementLockStatusTextBox.Text = "Locked" And PostingDate.Value.Date <= LedStatementLockDateDateTimePicker.Value.Date Then
            MsgBox("Cant add on this date, Statement locked on this account.")

        ElseIf LedStatementLockStatusTextBox1.Text = "Locked" And PostingDate.Value.Date <= LedStatementLockDateDateTimePicker1.Value.Date Then
            MsgBox("Cant add on this date, Statement locked on this account.")
        Else
            ' An opening voucher holds at most one line: once the grid has any row, adding is
            ' refused.
            If VoucherTypeLabel1.Text = "Opening" And LedgerVoucherTBLDataGridView.RowCount > "0" Then
                MsgBox("Opening voucher allowed one entry.")
            Else

                'Opening
                If VoucherTypeLabel1.Text = "Opening" Then
                    ' For an opening voucher, at least one of the two sides must be the ledger
                    ' named exactly "Opening".
                    If PayFromCombo.Text = "Opening" Or LedgerCombo.Text = "Opening" Then

                        ' A side is accepted only when its combo text equals the name held in its
                        ' matching ledger text box; a mismatch paints the combo pink, and that
                        ' colour is the very value tested a few lines down.
                        If LedNameTextBox.Text = PayFromCombo.Text Then
                            PayFromCombo.BackColor = Color.White
                        Else
                            PayFromCombo.BackColor = Color.LightPink
                        End If

                        If LedNameTextBox1.Text = LedgerCombo.Text Then
                            LedgerCombo.BackColor = Color.White
                        Else
                            LedgerCombo.BackColor = Color.LightPink
                        End If

                        ' The back colours set just above act as the validation result: either
                        ' pink side stops the entry.
                        If PayFromCombo.BackColor = Color.LightPink Or LedgerCombo.BackColor = Color.LightPink Then
                            MsgBox("Please Select Proper Ledger")
                        Else
                            ' Empty ledgers or amount, or the same ledger on both sides, are
                            ' rejected here before any row is created.
                            If PayFromCombo.Text = "" Or LedgerCombo.Text = "" Or AmountTxt.Text = "" Or PayFromCombo.Text = LedgerCombo.Text Or DescriptionTxt.Text = "" Then
                                MsgBox("Error , Please verify entry")
                            Else
                                If PayFromCombo.Text = LedgerCombo.Text Then
                                    MsgBox("Error , Dr and Cr are same.")
                                Else
                                    ' The cell writes that follow all go through CurrentRow, so
                                    ' they fill the new record only if SelectNewRow leaves the row
                                    ' returned by AddNew as the current one.
                                    RebuildRows(LedgerVoucherTBLDataGridView)
                                    SelectNewRow(LedgerVoucherTBLDataGridView, LedgerVoucherTBLBindingSource.AddNew())

                                    ' Columns 1 to 6 take the form title, the main form's voucher
                                    ' type and branch, the voucher number and both dates.
                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value = TittleHead.Text

                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = MdiMainFrm.VoucherTypeTextBox.Text
                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text

                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value = VcNoTxt.Text
                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value = VCDate.Value
                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = PostingDate.Value
                                    Dim ab As Integer
                                    ' Every row is renumbered in column 7 from 1 upward on each
                                    ' add; with three rows the serials become 1, 2 and 3.
                                    For ab = 0 To LedgerVoucherTBLDataGridView.RowCount - 1 Step 1
                                        LedgerVoucherTBLDataGridView.Rows(ab).Cells(7).Value = ab + 1
                                    Next
                                    ' Sorting on the fresh serials keeps the grid in entry order;
                                    ' only the opening branch does this.
                                    LedgerVoucherTBLDataGridView.Sort(LedgerVoucherTBLDataGridView.Columns(7), System.ComponentModel.ListSortDirection.Ascending)

                                    ' Columns 8 and 9 take the two sides; 10 and 11 take the first
                                    ' ledger's type and under-group, while 16 and 17 take the
                                    ' second ledger's.
                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = PayFromCombo.Text
                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = LedgerCombo.Text

                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = LedLedgerTypeTextBox.Text

                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = LedgerUnderTextBox.Text

                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = DescriptionTxt.Text


                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = AmountTxt.Text

                                    ' The amount-in-words column gets a fixed placeholder text
                                    ' instead of a computed value.
                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value = "InWords Not Generated"

                                    ' Column 15 records the user name shown on the main form.
                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = MdiMainFrm.UserLBL.Text

                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = LedLedgerTypeTextBox1.Text

                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value = LedgerUnderTextBox1.Text

                                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value = ChqNoTxt.Text

                                    Dim totalwght As String
                                    totalwght = 0
                                    Dim i As Integer
                                    ' Every row's column 13 amount, the new row included, is
                                    ' folded into totalwght, which then feeds the net amount box.
                                    For i = 0 To LedgerVoucherTBLDataGridView.RowCount - 1 Step 1
                                        totalwght = totalwght + LedgerVoucherTBLDataGridView.Rows(i).Cells(13).Value
                                    Next

                                    BillAmountNet.Text = totalwght

                                    'money format start
                                    Dim cc As String
                                    ' The format pattern is assembled from the main form's decimal
                                    ' setting; e.g. with "N2" the total 1234.5 becomes "1,234.50",
                                    ' and the Replace on the next lines strips the comma to leave
                                    ' "1234.50".
                                    cc = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                                    ' CDbl needs BillAmountNet to hold numeric text at this point,
                                    ' or the conversion throws.
                                    BillAmountNet.Text = String.Format(cc, CDbl(BillAmountNet.Text))
                                    BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

                                End If
                            End If

                            ' This clearing runs whenever both ledger checks pass, including after
                            ' the "verify entry" message, so amount and description are emptied
                            ' even when no row was added.
                            DescriptionTxt.Text = ""
                            AmountTxt.Text = ""

                            ' Focus returns to the first side's combo, ready for the next line.
                            PayFromCombo.Focus()
                        End If
                    Else
                        MsgBox("Debit Side Or Credit Side Must Be Opening Ledger")

                    End If
                End If

                'Other
                If VoucherTypeLabel1.Text <> "Opening" Then
                    If LedNameTextBox.Text = PayFromCombo.Text Then
                        PayFromCombo.BackColor = Color.White
                    Else
                        PayFromCombo.BackColor = Color.LightPink
                    End If

                    If LedNameTextBox1.Text = LedgerCombo.Text Then
                        LedgerCombo.BackColor = Color.White
                    Else
                        LedgerCombo.BackColor = Color.LightPink
                    End If

                    If PayFromCombo.BackColor = Color.LightPink Or LedgerCombo.BackColor = Color.LightPink Then
                        MsgBox("Please Select Proper Ledger")
                    Else
                        If PayFromCombo.Text = "" Or LedgerCombo.Text = "" Or AmountTxt.Text = "" Or PayFromCombo.Text = LedgerCombo.Text Or DescriptionTxt.Text = "" Then
                            MsgBox("Error , Please verify entry")
                        Else
                            If PayFromCombo.Text = LedgerCombo.Text Then
                                MsgBox("Error , Dr and Cr are same.")
                            Else
                                RebuildRows(LedgerVoucherTBLDataGridView)
                                SelectNewRow(LedgerVoucherTBLDataGridView, LedgerVoucherTBLBindingSource.AddNew())

                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value = TittleHead.Text

                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = MdiMainFrm.VoucherTypeTextBox.Text
                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text

                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value = VcNoTxt.Text
                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value = VCDate.Value
                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = PostingDate.Value
                                ' Renumbering runs here as well, but no sort follows it in this
                                ' branch.
                                Dim ab As Integer
                                For ab = 0 To LedgerVoucherTBLDataGridView.RowCount - 1 Step 1
                                    LedgerVoucherTBLDataGridView.Rows(ab).Cells(7).Value = ab + 1
                                Next

                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = PayFromCombo.Text
                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = LedgerCombo.Text
                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = LedLedgerTypeTextBox.Text
                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = LedgerUnderTextBox.Text

                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = DescriptionTxt.Text


                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = AmountTxt.Text

                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value = "InWords Not Generated"

                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = MdiMainFrm.UserLBL.Text

                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = LedLedgerTypeTextBox1.Text

                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value = LedgerUnderTextBox1.Text
                                LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value = ChqNoTxt.Text


                                Dim totalwght As String
                                totalwght = 0
                                Dim i As Integer
                                ' The same total over column 13 as in the opening branch,
                                ' formatted the same way below.
                                For i = 0 To LedgerVoucherTBLDataGridView.RowCount - 1 Step 1
                                    totalwght = totalwght + LedgerVoucherTBLDataGridView.Rows(i).Cells(13).Value
                                Next

                                BillAmountNet.Text = totalwght
                                'money format start
                                Dim cc As String
                                cc = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                                BillAmountNet.Text = String.Format(cc, CDbl(BillAmountNet.Text))
                                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

                            End If
                        End If

                        ' Reached whenever both ledger checks pass, whether or not a row was
                        ' added.
                        DescriptionTxt.Text = ""
                        AmountTxt.Text = ""

                        PayFromCombo.Focus()
                    End If


                End If
            End If
        End If

        ' Runs after every click, whatever the outcome above. Val reads non-numeric text as 0, so
        ' the modal admin message opens only when the main form's seconds label holds a positive
        ' number; its message and seconds are copied onto the dialog first.
        If Val(MdiMainFrm.distseclbl.Text) > 0 Then
            AdminMsgFrm.msglbl.Text = MdiMainFrm.msglbl.Text
            AdminMsgFrm.WaitSec.Text = MdiMainFrm.distseclbl.Text
            AdminMsgFrm.ShowDialog()
        End If

    End Sub
End Class
