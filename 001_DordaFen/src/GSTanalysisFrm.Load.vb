' Lets the borderless-style window be dragged by its label, and loads branch and voucher-setting
' data through Form1's connection string on load. It filters four voucher binding sources by
' voucher type and by the branch shown on MdiMainFrm. It fills the tax summary for a typed date
' range, and saving commits edits back through the table adapter manager.
Partial Public Class GSTanalysisFrm
    Inherits System.Windows.Forms.Form

    Private Sub MoveLbl_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        ' Only moves while the button is held, since MouseDown sets drag and MouseUp clears it.
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's corner, e.g. cursor X=500 with Left=300 gives
        ' mousex=200, so a later cursor X of 520 sets Left to 320.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TaxSummaryTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TaxSummaryTBLBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending control edits into the dataset first; otherwise
        ' UpdateAll would miss the current row's changes.
        Me.Validate()
        Me.TaxSummaryTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub GSTanalysisFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is set before its Fill, so both fills use the
        ' connection text held in Form1.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)

        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        ' Each binding source shows one voucher type for the current branch.
        Me.VoucherSettingTBLBindingSource.Filter = "VoucherType = 'Sales'and VoucherBranch = '" & MdiMainFrm.branchlbl.Text & "'"
        Me.VoucherSettingTBLBindingSource1.Filter = "VoucherType = 'Sales Return'and VoucherBranch = '" & MdiMainFrm.branchlbl.Text & "'"
        Me.VoucherSettingTBLBindingSource2.Filter = "VoucherType = 'Purchase'and VoucherBranch = '" & MdiMainFrm.branchlbl.Text & "'"
        Me.VoucherSettingTBLBindingSource3.Filter = "VoucherType = 'Purchase Return'and VoucherBranch = '" & MdiMainFrm.branchlbl.Text & "'"
        BranchCmb.Text = MdiMainFrm.branchlbl.Text
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Me.Close()
    End Sub

    Private Sub FillByDateRngToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByDateRngToolStripButton.Click
        Try
            ' Any exception from the fill, such as from the typed date range, is shown in a
            ' message box rather than raised.
            Me.TaxSummaryTBLTableAdapter.FillByDateRng(Me.DordaFenDBDataSet.TaxSummaryTBL, TSDateToolStripTextBox.Text, TSDate2ToolStripTextBox.Text)

        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
