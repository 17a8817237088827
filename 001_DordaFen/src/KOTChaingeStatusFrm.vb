''' <summary>
''' Lists KOT status rows for editing and saving, and copies the selected status into the current
''' order row of KOTfrm, then saves that order and closes.
''' </summary>
Public Class KOTChaingeStatusFrm
    Private Sub KOTStatusTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles KOTStatusTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.KOTStatusTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub KOTChaingeStatusFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is taken from the text of Form1.DTConText and must be set before
        ' Fill runs.
        Me.KOTStatusTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.KOTStatusTBLTableAdapter.Fill(Me.DordaFenDBDataSet.KOTStatusTBL)

    End Sub


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub KOTChaingeStatusFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        KOTStatus.ShowDialog()
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click

        ' Copies the first cell of the selected status row into cell index 3 of KOTfrm's current
        ' order row.
        KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(3).Value = KOTStatusTBLDataGridView.CurrentRow.Cells(0).Value
        KOTfrm.Validate()
        KOTfrm.OrderMgmtBindingSource.EndEdit()
        ' Only the order table is saved here; status edits are saved through the navigator's save
        ' button.
        KOTfrm.OrderMgmtTableAdapter.Update(KOTfrm.DordaFenDBDataSet)
        Me.Close()
    End Sub

End Class
