' Moves the form with the mouse while a button is held on Panel2, keeping the cursor's grab
' offset, and saves edited transaction rows to the database.
Namespace Global.DordaFen
Partial Public Class ImportingFrmV3
    Inherits System.Windows.Forms.Form

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        'drag form here
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        'check to see if form needs to be dragged
        drag = True
        ' Screen-coordinate offset of the cursor from the form's corner; cursor X=500 with
        ' Left=300 gives mousex=200, so the form keeps that point under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        'form does not need to be dragged
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the current row edit into the dataset so UpdateAll includes it.
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

End Class
End Namespace
