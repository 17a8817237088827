Public Class BVsettileDisplayFrm
    Private Sub CClossBTN_Click(sender As Object, e As EventArgs) Handles CClossBTN.Click
        ' Closing first clears the text of MainTransaction2's Label5, then closes this form.
        MainTransaction2.Label5.Text = ""
        Me.Close()
    End Sub


    ''' <summary>
    ''' The three MovLbl mouse handlers share drag, mousex and mousey; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner, taken on MouseDown.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MovLbl_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MovLbl.MouseMove
        If drag Then
            ' This keeps that offset as the cursor moves: with Left 100 and the cursor at X 130 on
            ' MouseDown, mousex is 30, so a cursor at X 200 puts Left at 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MovLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MovLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MovLbl_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MovLbl.MouseUp
        ' Once drag is cleared, MouseMove stops repositioning the form.
        drag = False
        Me.Refresh()
    End Sub

    Private Sub BVSettleBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BVSettleBindingNavigatorSaveItem.Click

        ' Validate and EndEdit commit pending grid edits into the data set, so UpdateAll can then
        ' write them through the adapters.
        Me.Validate()
        Me.BVSettleBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
    Private Sub BVsettileDisplayFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim BVVoucher = ""
        ' The voucher type comes from cell index 1 of MainTransaction2's current grid row, and
        ' stays empty when there is no current row.
        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow IsNot Nothing Then
            BVVoucher = Convert.ToString(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value).Trim
        End If
        BVSettleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Return vouchers are looked up by master voucher and number, while Sales and Purchase are
        ' looked up by settled voucher; any other type leaves BVSettle unfilled.
        If BVVoucher = "Sales Return" Or BVVoucher = "Purchase Return" Then
            Me.BVSettleTableAdapter.FillByMasterVoucherMasterVCNoBranch(Me.DordaFenDBDataSet.BVSettle, MainTransaction2.TittleHead.Text, MainTransaction2.VcNoTxt.Text, MdiMainFrm.branchlbl.Text)
        ElseIf BVVoucher = "Sales" Or BVVoucher = "Purchase" Then
            Me.BVSettleTableAdapter.FillBy_SettledVCName_SettledVCNo_Branch(Me.DordaFenDBDataSet.BVSettle, MainTransaction2.TittleHead.Text, MainTransaction2.VcNoTxt.Text, MdiMainFrm.branchlbl.Text)
        End If
        ' Disabling the timer after the first tick makes the load run once each time the timer is
        ' enabled.
        Timer1.Enabled = False

    End Sub

    Private Sub FillBy_SettledVCName_SettledVCNo_BranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillBy_SettledVCName_SettledVCNo_BranchToolStripButton.Click
        Try
            ' This button fills from its own toolstrip text boxes, and any exception is shown in a
            ' message box.
            Me.BVSettleTableAdapter.FillBy_SettledVCName_SettledVCNo_Branch(Me.DordaFenDBDataSet.BVSettle, SettledVCNameToolStripTextBox.Text, SettledVCNoToolStripTextBox.Text, BranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub BVsettileDisplayFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Each activation stretches RectangleShape2 over the whole form from its top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub FillByMasterVoucherMasterVCNoBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMasterVoucherMasterVCNoBranchToolStripButton.Click
        Try
            Me.BVSettleTableAdapter.FillByMasterVoucherMasterVCNoBranch(Me.DordaFenDBDataSet.BVSettle, MasterVoucherToolStripTextBox.Text, MasterVCNoToolStripTextBox.Text, BranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
