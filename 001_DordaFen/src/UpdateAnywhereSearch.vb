''' <summary>
''' Loads item header rows over the connection text held on Form1, and saves grid edits through the
''' navigator's save button; the update button walks the rows from the first, writes the four text
''' box values, joined by spaces, into cell 4 of each current row, then commits and saves everything
''' and closes.
''' </summary>
Public Class UpdateAnywhereSearch

    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub UpdateAnywhereSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill opens the connection.
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
    End Sub


    Private Sub UpdateBtn_Click(sender As Object, e As EventArgs) Handles UpdateBtn.Click
        Cursor = Cursors.WaitCursor
        UpdateBtn.Enabled = False
        Dim totstats = ItemHeadTblDataGridView.RowCount + 1
        Me.ItemHeadTblBindingSource.MoveFirst()
        ' The loop runs RowCount times: with 5 rows, totstats is 6 and j goes from 1 to 5.
        For j As Integer = 1 To Val(totstats) - 1

            Dim AUpd As String
            AUpd = ItemNameTextBox.Text + " " + ItemCodeTextBox.Text + " " + ItemBarcodeTextBox.Text + " " + ItemDescriptionTextBox.Text

            ItemHeadTblDataGridView.CurrentRow.Cells(4).Value = AUpd
            Me.ItemHeadTblBindingSource.MoveNext()
        Next
        Me.Validate()
        ' EndEdit commits the pending row edit so UpdateAll sees it.
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.Cursor = Cursors.Default
        MsgBox("Updated")
        UpdateBtn.Enabled = True
        Me.Close()

    End Sub
End Class
