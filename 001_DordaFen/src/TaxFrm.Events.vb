' Shows the purchase context menu at the cursor when a ViewP cell is clicked, and silently
' swallows any exception.
Partial Class TaxFrm

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            ' The column is matched by its Name, so renaming the column silently disables the
            ' menu.
            If DataGridView1.Columns(e.ColumnIndex).Name = "ViewP" Then
                PurchaseContextMenu.Show(Control.MousePosition.X, Control.MousePosition.Y)
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
