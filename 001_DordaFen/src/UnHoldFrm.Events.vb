' Lists the held vouchers for the open voucher type and branch, previews the lines of a selected
' one, and hands its voucher number back to MainTransaction2. Load points both table adapters at
' Form1's connection string and fills the voucher grid. UnHoldBtn fills the line grid for the
' current row, and Button1 writes that row's number and "Unhold" into MainTransaction2, enables
' its LoadClickTimer and closes. The three Panel2 mouse handlers share drag, mousex and mousey to
' move the form.
Partial Class UnHoldFrm

    ''' <summary>
    ''' True only between a MouseDown and a MouseUp on Panel2, so MouseMove moves the form only
    ''' while the button is held.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If MainTransaction2 is hidden or no row is selected, nothing happens and the form stays
        ' open.
        If MainTransaction2.Visible AndAlso TransactionSingleTBLDataGridView.CurrentRow IsNot Nothing Then
            MainTransaction2.VcNoTxt.Text = CStr(TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value)
            MainTransaction2.HoldTempTxt.Text = "Unhold"
            MainTransaction2.LoadClickTimer.Enabled = True
            Close()
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub

    Private Sub UnHoldFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so the rectangle always matches the form's current size.
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Example: cursor X 500 with Left 420 stores 80, and MouseMove sets Left to the cursor X
        ' minus 80, keeping the grab point under the cursor.
        mousex = System.Convert.ToInt32(Cursor.Position.X - Left)
        mousey = System.Convert.ToInt32(Cursor.Position.Y - Top)
    End Sub

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellContentClick
    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellEnter
    End Sub

    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
    End Sub

    Private Sub UnHoldFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lists the held vouchers (mode of payment "Hold") of the open voucher and branch.
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Both connection strings are set before the fill below runs.
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranch(DordaFenDBDataSet.TransactionSingleTBL, MainTransaction2.TittleHead.Text, MdiMainFrm.branchlbl.Text)
        ' The filter works on the rows already loaded, so only Hold vouchers show.
        TransactionSingleTBLBindingSource.Filter = "MSModeOfPayment = 'Hold'"
    End Sub

    Private Sub UnHoldBtn_Click(sender As Object, e As EventArgs) Handles UnHoldBtn.Click
        ' Shows the lines of the selected held voucher; column 3 is its voucher number.
        If TransactionSingleTBLDataGridView.CurrentRow IsNot Nothing Then
            ' CInt throws if the voucher number cell is not numeric.
            TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(DordaFenDBDataSet.TransactionsTBL, MainTransaction2.TittleHead.Text, CInt(TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value), MdiMainFrm.branchlbl.Text)
        End If
    End Sub
End Class
