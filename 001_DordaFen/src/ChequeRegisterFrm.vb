' Keeps a draggable cheque register form that lists ledger vouchers for cash-or-bank accounts. On
' load, the ledger and branch adapters take their connection string from Form1.DTConText and are
' filled. The account list is narrowed to CashOrBank ledgers, the branch defaults to the main
' form's branch label and the status defaults to "UnVerified". ShowBtn chooses one of four adapter
' queries from CheckBox1 (ignore branch) and RadioButton1 or RadioButton2 (payment or receipt),
' applies a matching binding-source filter, narrows Panel1 and sorts the grid. Edits go back to
' the database through TableAdapterManager.UpdateAll.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Public Class ChequeRegisterFrm
    ''' <summary>
    ''' Set True on Panel2 mouse down and False on mouse up; only while it is True do mouse moves
    ''' reposition the form.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' The cursor's offset from the form's left and top edges, captured at mouse down, so the
    ''' grabbed point stays under the cursor.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' For example, pressing at screen X 500 with Left 300 stores mousex 200; moving the
            ' cursor to X 650 then puts Left at 450.
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Left
        mousey = Windows.Forms.Cursor.Position.Y - Top
    End Sub
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        ' Repaints the form once dragging stops.
        Refresh()
    End Sub
    Private Sub ChequeRegisterFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection strings must be set before Fill, because Fill opens the adapter's
        ' connection with whatever string it currently holds.
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        LedgerHeadTblTableAdapter.Fill(DordaFenDBDataSet.LedgerHeadTbl)
        BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)
        ' Only ledger rows whose LedAccountSpecific equals 'CashOrBank' stay visible through this
        ' binding source.
        LedgerHeadTblBindingSource.Filter = "LedAccountSpecific = 'CashOrBank'"

        BranchCmb.Text = MdiMainFrm.branchlbl.Text
        StatusCmb.Text = "UnVerified"
    End Sub

    Private Sub LedgerVoucherTBLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerVoucherTBLBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's edit and EndEdit pushes the current row into the
        ' table; UpdateAll only sees changes made before these calls.
        Me.Validate()
        Me.LedgerVoucherTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton.Click
        Try
            ' Runs the receipt query with the toolstrip text boxes as parameters; any error is
            ' shown as a message and the table keeps its previous rows.
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPT(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSinBranchToolStripTextBox.Text, LedSinVoucherTypeToolStripTextBox.Text, LedSinDebitLedgerToolStripTextBox.Text, LedPaymentStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton.Click
        Try
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENT(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSinBranchToolStripTextBox1.Text, LedSinVoucherTypeToolStripTextBox1.Text, LedSinCreditLedgerToolStripTextBox.Text, LedPaymentStatusToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same validate, end-edit and update order as the navigator save item, then confirms
    ''' once UpdateAll returns.
    ''' </summary>
    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Me.Validate()
        Me.LedgerVoucherTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")
    End Sub

    Private Sub FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton.Click
        Try
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENT(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSinVoucherTypeToolStripTextBox2.Text, LedSinCreditLedgerToolStripTextBox1.Text, LedPaymentStatusToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton.Click
        Try
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPT(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSinVoucherTypeToolStripTextBox3.Text, LedSinDebitLedgerToolStripTextBox1.Text, LedPaymentStatusToolStripTextBox3.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The two radio checks are independent Ifs, so if neither radio button is checked the grid is
    ''' left as it was.
    ''' </summary>
    Private Sub ShowBtn_Click(sender As Object, e As EventArgs) Handles ShowBtn.Click

        If CheckBox1.Checked = False Then
            If RadioButton1.Checked = True Then

                ' The connection string is reapplied on every Show before the query runs.
                LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                LedgerVoucherTBLTableAdapter.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENT(DordaFenDBDataSet.LedgerVoucherTBL, BranchCmb.Text, "Payment", AccountCmb.Text, StatusCmb.Text)
                ' Repeats the query's conditions on the in-memory view, doubling any single quote
                ' in user text so that a value such as O'Neil becomes 'O''Neil' inside the filter
                ' expression.
                LedgerVoucherTBLBindingSource.Filter = "LedSinBranch = '" & BranchCmb.Text.Replace("'", "''") & "'" & "and LedSinVoucherType ='" & "Payment" & "'" & "and LedSinCreditLedger ='" & AccountCmb.Text.Replace("'", "''") & "'" & "and LedPaymentStatus ='" & StatusCmb.Text.Replace("'", "''") & "'"
                ' Collapses Panel1 to 70 pixels; Button94 widens it again.
                Panel1.Width = 70
                ' Sorts ascending on the grid's fourth column (index 3) after each load.
                LedgerVoucherTBLDataGridView.Sort(LedgerVoucherTBLDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)

            End If
            ' Receipts match the account against the debit ledger, while payments match it against
            ' the credit ledger.
            If RadioButton2.Checked = True Then

                LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                LedgerVoucherTBLTableAdapter.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPT(DordaFenDBDataSet.LedgerVoucherTBL, BranchCmb.Text, "Receipt", AccountCmb.Text, StatusCmb.Text)
                LedgerVoucherTBLBindingSource.Filter = "LedSinBranch = '" & BranchCmb.Text.Replace("'", "''") & "'" & "and LedSinVoucherType ='" & "Receipt" & "'" & "and LedSinDebitLedger ='" & AccountCmb.Text.Replace("'", "''") & "'" & "and LedPaymentStatus ='" & StatusCmb.Text.Replace("'", "''") & "'"
                Panel1.Width = 70
                LedgerVoucherTBLDataGridView.Sort(LedgerVoucherTBLDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)

            End If
        End If

        ' With CheckBox1 checked, the branch condition is dropped from both the query and the
        ' filter, so rows from every branch are shown; BranchCmb is disabled in this state.
        If CheckBox1.Checked = True Then
            If RadioButton1.Checked = True Then
                LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                LedgerVoucherTBLTableAdapter.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENT(DordaFenDBDataSet.LedgerVoucherTBL, "Payment", AccountCmb.Text, StatusCmb.Text)
                LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherType ='" & "Payment" & "'" & "and LedSinCreditLedger ='" & AccountCmb.Text.Replace("'", "''") & "'" & "and LedPaymentStatus ='" & StatusCmb.Text.Replace("'", "''") & "'"
                Panel1.Width = 70
                LedgerVoucherTBLDataGridView.Sort(LedgerVoucherTBLDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
            End If
            If RadioButton2.Checked = True Then

                LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                LedgerVoucherTBLTableAdapter.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPT(DordaFenDBDataSet.LedgerVoucherTBL, "Receipt", AccountCmb.Text, StatusCmb.Text)
                LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherType ='" & "Receipt" & "'" & "and LedSinDebitLedger ='" & AccountCmb.Text.Replace("'", "''") & "'" & "and LedPaymentStatus ='" & StatusCmb.Text.Replace("'", "''") & "'"
                Panel1.Width = 70
                LedgerVoucherTBLDataGridView.Sort(LedgerVoucherTBLDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Stretches RectangleShape2 from the origin to the form's current size each time the form is
    ''' activated.
    ''' </summary>
    Private Sub ChequeRegisterFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Restores Panel1 to its wide 1237-pixel layout.
    ''' </summary>
    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.Click
        Panel1.Width = 1237
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles B.Click

    End Sub

    ''' <summary>
    ''' Keeps BranchCmb usable only while the branch still takes part in ShowBtn's query.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            BranchCmb.Enabled = False
        Else
            BranchCmb.Enabled = True
        End If
    End Sub
End Class
