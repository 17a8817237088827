' Deletes a batch header row from the database, but only when the shown code finds no transaction
' for it. SaveBtn2 sets both table adapters to the connection string in Form1's text box and
' reloads both tables. It then filters them to the typed batch name, checks for linked
' transactions, asks for confirmation and writes the removal back. Dragging MoveLbl moves the
' borderless window: MouseDown records the grip offset, MouseMove applies it while drag is set,
' and MouseUp clears it.
Imports System.Data.SqlClient
Public Class Delete_Batch
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True 
        ' Records the cursor's offset from the form's corner so the window keeps the same grip
        ' point. For example, cursor X 500 with Left 300 gives 200, and a later cursor X 520 puts
        ' Left at 320.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending control edits into the dataset before UpdateAll writes
        ' the changed tables.
        Me.Validate()
        Me.TransactionsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub Delete_Batch_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        Me.Cursor = Cursors.WaitCursor
        ' Both connection strings must be set before the Fill calls below, or the fills use the
        ' adapters' existing connection.
        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BatchHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BatchHeadTableAdapter.Fill(Me.DordaFenDBDataSet.BatchHead)
        Me.TransactionsTBLTableAdapter.FillByMBatchCode(Me.DordaFenDBDataSet.TransactionsTBL, BatchName.Text)
        Me.Cursor = Cursors.Default
        ' Doubling single quotes keeps a name like O'Neil from ending the quoted literal in the
        ' filter expression.
        Dim filterValue As String = BatchName.Text.Replace("'", "''")
        Me.TransactionsTBLBindingSource.Filter = "MBatchCode = " + "'" + filterValue + "'"
        Me.BatchHeadBindingSource.Filter = "BatchCode = " + "'" + filterValue + "'"

        ' A non-empty value here is treated as a linked transaction and blocks the delete.
        If MBatchCodeTextBox.Text <> "" Then
            MsgBox("This Batch connected with transaction. Cant delete.")
        ElseIf Me.BatchHeadBindingSource.Count = 0 Then
            MsgBox("Batch not found.")
        Else
            Select Case MsgBox("Do You Want To Delete ?", MsgBoxStyle.YesNoCancel, "Message")
                Case MsgBoxResult.Yes
                    ' RemoveCurrent only marks the filtered header row deleted; the Update call
                    ' sends that delete to the database.
                    Me.BatchHeadBindingSource.RemoveCurrent()
                    Me.Validate()
                    Me.BatchHeadBindingSource.EndEdit()
                    Me.BatchHeadTableAdapter.Update(Me.DordaFenDBDataSet)
                    MsgBox("Successfully Deleted")
                    Me.Close()
                ' Cancel and No both leave the data unchanged.
                Case MsgBoxResult.Cancel
                Case MsgBoxResult.No
            End Select
        End If
    End Sub
    Private Sub Delete_Batch_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        ' Each activation stretches the border shape to the form's current size.
        RectangleShape2.Width = Me.Width - 0
        RectangleShape2.Height = Me.Height - 0
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub FillByMBatchCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMBatchCodeToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMBatchCode(Me.DordaFenDBDataSet.TransactionsTBL, Me.MBatchCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
