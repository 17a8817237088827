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

    ' Mono's grid shows a new row of its list twice once the row is committed (by the next AddNew or a
    ' move), the second copy unbound at the end. Screens that loop over the grid's rows call this
    ' before AddNew and before they save: the new row is committed and the rows built again from the list.
    Sub RebuildRows(grid As DataGridView)
        Dim source = CType(grid.DataSource, BindingSource)
        source.EndEdit()
        source.ResetBindings(False)
    End Sub

    ' Mono's EndEdit does not pull the bound boxes' text into the row, as .NET's does, so screens
    ' write the boxes bound to a source before they end its edit.
    Sub WriteBoundBoxes(form As Form, source As Object)
        For Each b As Binding In form.BindingContext(source).Bindings : b.WriteValue() : Next
    End Sub

    ' Mono's check box cell draws and toggles only Boolean values and writes True/False back, where
    ' .NET's maps its column's TrueValue/FalseValue (as "Allow"/"Block"); such columns take this cell
    ' before their grid makes its rows.
    Sub MapCheckBoxValues(grid As DataGridView)
        For Each c In grid.Columns.OfType(Of DataGridViewCheckBoxColumn)()
            c.CellTemplate = New MappedCheckBoxCell With {.TrueValue = c.TrueValue, .FalseValue = c.FalseValue}
        Next
    End Sub

    Class MappedCheckBoxCell
        Inherits DataGridViewCheckBoxCell
        Protected Overrides Function GetValue(rowIndex As Integer) As Object
            Dim v = MyBase.GetValue(rowIndex)
            Return If(Equals(v, TrueValue), True, If(Equals(v, FalseValue), False, v))
        End Function

        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As ComponentModel.TypeConverter, valueTypeConverter As ComponentModel.TypeConverter) As Object
            Return If(CBool(formattedValue), TrueValue, FalseValue)
        End Function
    End Class
End Module
