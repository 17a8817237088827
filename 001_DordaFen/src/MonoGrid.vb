' Mono's DataGridView stays on its old row after BindingSource.AddNew, where .NET's moves to the
' new row. Screens that fill the new row through the grid's CurrentRow pass AddNew's row here.
Module MonoGrid
    Sub SelectNewRow(grid As DataGridView, row As Object)
        For Each r As DataGridViewRow In grid.Rows
            If r.DataBoundItem Is row Then
                grid.CurrentCell = r.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
                Exit For
            End If
        Next
    End Sub
End Module
