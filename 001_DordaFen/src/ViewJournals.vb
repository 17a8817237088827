' Lists ledger voucher rows filtered by project reference, voucher type and branch, and shows
' their total. The form can be dragged by a label. A timer tick does the automatic load: when the
' label reads Payment or Receipt it refills the table, taking the connection string, project
' number and branch from other forms. It then sums column 16 into a formatted total and turns
' itself off. Double-clicking a row opens the receipt/payment form for that voucher, and the
' navigator save button writes edits back through the table adapter manager.
Imports System.Data.OleDb
Public Class ViewJournals
    ''' <summary>
    ''' While drag is True, mousex and mousey hold the cursor's offset from the form's top-left
    ''' corner, captured at mouse down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Keeps the grab point under the cursor: if Left is 100 and the cursor is at 130 on
            ' mouse down, mousex is 30, and moving the cursor to 200 gives a Left of 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub ViewJournals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub ViewJournals_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Resized on every activation so the rectangle still covers the whole form after its size
        ' changes.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub LedgerVoucherTBLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerVoucherTBLBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the edit still open in the grid to the binding source;
        ' without them UpdateAll would miss that last change.
        Me.Validate()
        Me.LedgerVoucherTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub FillByLedSingProjectRefLedSinVoucherTypeLedSinBranchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByLedSingProjectRefLedSinVoucherTypeLedSinBranchToolStripButton.Click
        Try
            Me.LedgerVoucherTBLTableAdapter.FillByLedSingProjectRefLedSinVoucherTypeLedSinBranch(Me.DordaFenDBDataSet.LedgerVoucherTBL, Me.LedSingProjectRefToolStripTextBox.Text, Me.LedSinVoucherTypeToolStripTextBox.Text, Me.LedSinBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If MoveLbl.Text = "Payment" Then
            ' The connection string is reassigned before each fill, so the current value in Form1
            ' is used.
            Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerVoucherTBLTableAdapter.FillByLedSingProjectRefLedSinVoucherTypeLedSinBranch(Me.DordaFenDBDataSet.LedgerVoucherTBL, ProjectDashboard.ProjVcNoTextBox.Text, "Payment", MdiMainFrm.branchlbl.Text)
        End If
        If MoveLbl.Text = "Receipt" Then
            Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerVoucherTBLTableAdapter.FillByLedSingProjectRefLedSinVoucherTypeLedSinBranch(Me.DordaFenDBDataSet.LedgerVoucherTBL, ProjectDashboard.ProjVcNoTextBox.Text, "Receipt", MdiMainFrm.branchlbl.Text)
        End If
        Dim TotAmt As String
        TotAmt = 0

        ' Each + converts numerically and stores the result back as a string: "0" plus a cell
        ' value of 12.5 gives "12.5".
        For i = 0 To LedgerVoucherTBLDataGridView.RowCount - 1 Step 1
            TotAmt = TotAmt + LedgerVoucherTBLDataGridView.Rows(i).Cells(16).Value
        Next
        TotalAmt.Text = TotAmt
        Dim Dpoint, CurDpoint As String
        ' The pattern comes from the company decimal setting: "N2" gives "{0:N2}", which turns
        ' 1234.5 into "1,234.50", and the next lines strip the comma to "1234.50".
        Dpoint = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        CurDpoint = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        TotalAmt.Text = String.Format(CurDpoint, CDbl(TotalAmt.Text))
        TotalAmt.Text = TotalAmt.Text.Replace(",", String.Empty)
        ' Turning the timer off makes the load run once; the timer has to be enabled again to
        ' refresh.
        Timer1.Enabled = False

    End Sub

    Private Sub LedgerVoucherTBLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellContentClick

    End Sub

    Private Sub LedgerVoucherTBLDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellDoubleClick
        ' Without a selected row there is no voucher to open.
        If Me.LedgerVoucherTBLDataGridView.CurrentRow Is Nothing Then Exit Sub
        RecPayFrm.MdiParent = MdiMainFrm
        RecPayFrm.Show()
        ' Cell 1 supplies the title and cell 4 supplies the voucher number, set after the form is
        ' shown.
        RecPayFrm.TittleHead.Text = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value
        RecPayFrm.TempVcno.Text = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value
    End Sub
End Class
