' Lets the user drag the form by Panel2 and loads and saves its order data. Mouse-down stores the
' cursor's offset from the form's corner, mouse-move applies that offset while the shared drag
' flag is set, and mouse-up clears the flag.
Imports System.Data.OleDb
Partial Public Class OrderProcessingFrm
    Inherits System.Windows.Forms.Form

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag = True Then
            ' Subtracting the stored offset keeps the grab point under the cursor: if the form was
            ' grabbed 40 px right of its left edge, Left becomes cursor X minus 40.
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As System.EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending grid edit so that UpdateAll includes it in the save.
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub ImportingFrm_Load(sender As Object, e As EventArgs)

        ' Every adapter must point at Form1's connection string before the fills below run.
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        AreaPartyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Only ledger heads of type Customer are loaded.
        Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, "Customer")
        Me.AreaPartyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.AreaPartyTBL)
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        TransactionSingleTBLDataGridView.Visible = False
        TransactionsTBLDataGridView1.Visible = False
        ProcessBtn.Enabled = False
        ItemSearchModeComboBox.Text = "Search By Name"
    End Sub

End Class
