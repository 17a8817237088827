' Saves the company table and lets the user move the form by dragging MoveLbl. The three mouse
' handlers share drag, mousex and mousey: MouseDown records the cursor's offset from the form's
' corner, MouseMove keeps that offset while drag is set, and MouseUp clears it. Saving runs
' Validate, EndEdit and UpdateAll in that order.
Partial Class BatchCodeFrm4

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        Validate()
        ' Without EndEdit, the row still being edited stays pending in the binding source, and
        ' UpdateAll does not write it.
        CompanyTBLBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(DordaFenDBDataSet)
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' For example, with the cursor at X 500 and the form's Left at 300, mousex is 200, so
        ' moving the cursor to 600 sets Left to 400.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
    End Sub

    ' Mono's image cells cannot show a database null (no logo, no saved picture) as .NET does.
    Private Sub ImageGrids_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles CompanyTBLDataGridView.CellFormatting, ItemHeadTblDataGridView.CellFormatting, BarcodeImageTblDataGridView.CellFormatting
        If IsDBNull(e.Value) AndAlso TypeOf CType(sender, DataGridView).Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

End Class
