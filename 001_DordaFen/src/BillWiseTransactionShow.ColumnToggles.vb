' Keeps a row of per-column Show/Hide settings in step with the columns of two report grids. Each
' handler reacts to one box and writes "Show" or "Hide" into its own cell of
' CLTraSingleRptDataGridView.CurrentRow. It then sets the matching column's Visible on
' BillWiseTransactionReport and ProfitBillWiseTransactionReport, but only on the reports that are
' visible at that moment. The settings row is shared by every handler and changes only in memory
' until Button35 ends the edit, calls UpdateAll and closes the form. From CheckBox21 to
' FreeAmtTotal, every handler maps cell N to column N - 1. CheckBox42 alone leaves the bill-wise
' report untouched.
Partial Public Class BillWiseTransactionShow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one of a run of column settings that all follow one rule. Cell N of the current
    ''' settings row holds "Show" or "Hide", and report column N - 1 is shown or hidden to match.
    ''' Here cell 21 drives column 20, and CheckBox40 later writes cell 40 and drives column 39. Any
    ''' column added to either side must keep this offset of one.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox21.CheckedChanged
        ' CheckedChanged fires whenever Checked changes, including when code sets it. Any
        ' programmatic change to this box therefore also writes into the current settings row and
        ' updates the open reports.
        If CheckBox21.Checked = True Then
            ' The settings grid must have a current row before any box changes, since every
            ' handler writes through CurrentRow.
            CLTraSingleRptDataGridView.CurrentRow.Cells(21).Value = "Show"
            ' Only a report that is visible right now is updated. A report that is not visible is
            ' left as it is by this handler.
            If BillWiseTransactionReport.Visible = True Then
                ' Both reports are addressed with the same column index. Their grids must keep the
                ' same column order for one setting to mean the same column in each.
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(20).Visible = True
            End If
            ' The profit report is checked on its own, not in an Else, so both reports are updated
            ' when both are open.
            If ProfitBillWiseTransactionReport.Visible = True Then
                ' Visible is read on the report form, not on its grid. A report that is minimized
                ' keeps Visible True, so its column is still changed.
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(20).Visible = True
            End If
        Else
            ' The only two values these handlers ever write into a settings cell are exactly
            ' "Show" and "Hide".
            CLTraSingleRptDataGridView.CurrentRow.Cells(21).Value = "Hide"
            ' Unticking mirrors the ticked branch exactly: it writes "Hide" and clears Visible on
            ' each report that is showing. The cell and column numbers in the two branches must
            ' always be changed together.
            If BillWiseTransactionReport.Visible = True Then
                ' Hiding a column does not remove it, so the column indices used by all the later
                ' settings stay valid.
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(20).Visible = False
            End If
            ' Referring to a form by its class name uses its Visual Basic default instance, so a
            ' second report instance created with New would not be updated here.
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(20).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cell 22 holds the setting for report column 21. A tick writes "Show" and shows that column;
    ''' clearing the tick writes "Hide" and hides it.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox22.CheckedChanged
        If CheckBox22.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(22).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(21).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(21).Visible = True
            End If
        Else
            ' The setting is written before either report is touched. So even with no report open,
            ' the row still records "Hide" and Button35 can save it.
            CLTraSingleRptDataGridView.CurrentRow.Cells(22).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(21).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(21).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' For CheckBox23 the pair is cell 23 and column 22, one lower, as with the other boxes in this
    ''' run.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox23.CheckedChanged
        If CheckBox23.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(23).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                ' Columns(22) needs at least 23 columns in the bill-wise grid. On a smaller grid
                ' this line throws, and the profit report below is then not updated.
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(22).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(22).Visible = True
            End If
        Else
            CLTraSingleRptDataGridView.CurrentRow.Cells(23).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(22).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(22).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cell 24 of the current settings row pairs with column 23 of both report grids.
    ''' </summary>
    Private Sub CheckBox24_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox24.CheckedChanged
        If CheckBox24.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(24).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(23).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(23).Visible = True
            End If
        Else
            ' Only the current row is written. If another row is selected in the settings grid,
            ' later ticks change that row instead.
            CLTraSingleRptDataGridView.CurrentRow.Cells(24).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(23).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(23).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox25 stores its choice in cell 25 and applies it to column 24.
    ''' </summary>
    Private Sub CheckBox25_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox25.CheckedChanged
        If CheckBox25.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(25).Value = "Show"
            ' The report's own grid column is changed directly, so the column appears or
            ' disappears at once and no data is reloaded for it.
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(24).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(24).Visible = True
            End If
        Else
            CLTraSingleRptDataGridView.CurrentRow.Cells(25).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(24).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(24).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cell 26 drives column 25, and both report grids are handled the same way.
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox26.CheckedChanged
        If CheckBox26.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(26).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(25).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(25).Visible = True
            End If
        Else
            ' Setting Visible to False on a column that is already hidden changes nothing further,
            ' so repeated unticks leave the grids as they are.
            CLTraSingleRptDataGridView.CurrentRow.Cells(26).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(25).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(25).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox27 writes cell 27 and drives column 26.
    ''' </summary>
    Private Sub CheckBox27_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox27.CheckedChanged
        If CheckBox27.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(27).Value = "Show"
            ' If the bill-wise report is visible but the profit report is not, only the bill-wise
            ' grid changes here. The profit grid keeps its earlier column state.
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(26).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(26).Visible = True
            End If
        Else
            CLTraSingleRptDataGridView.CurrentRow.Cells(27).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(26).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(26).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cell 28 holds the setting for column 27 in each report.
    ''' </summary>
    Private Sub CheckBox28_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox28.CheckedChanged
        If CheckBox28.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(28).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(27).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(27).Visible = True
            End If
        Else
            ' For example, unticking CheckBox28 with both reports open writes "Hide" to cell 28
            ' and hides column 27 in each grid.
            CLTraSingleRptDataGridView.CurrentRow.Cells(28).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(27).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(27).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cell 29 of the settings row pairs with column 28.
    ''' </summary>
    Private Sub CheckBox29_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox29.CheckedChanged
        If CheckBox29.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(29).Value = "Show"
            ' Both reports receive the same index, 28. If a column moved in only one grid, this
            ' box would show or hide different data in each report.
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(28).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(28).Visible = True
            End If
        Else
            CLTraSingleRptDataGridView.CurrentRow.Cells(29).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(28).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(28).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox30 stores its state in cell 30 and applies it to column 29.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(30).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(29).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(29).Visible = True
            End If
        Else
            ' The value is written as a String, so cell 30 must belong to a column that accepts
            ' text.
            CLTraSingleRptDataGridView.CurrentRow.Cells(30).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(29).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(29).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cell 31 drives column 30 in both reports.
    ''' </summary>
    Private Sub CheckBox31_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox31.CheckedChanged
        If CheckBox31.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(31).Value = "Show"
            ' Each report is checked on its own, so this order decides only which grid changes
            ' first. Both grids end with column 30 in the same state.
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(30).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(30).Visible = True
            End If
        Else
            CLTraSingleRptDataGridView.CurrentRow.Cells(31).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(30).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(30).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox32 writes cell 32 and drives column 31.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox32.CheckedChanged
        If CheckBox32.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(32).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(31).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(31).Visible = True
            End If
        Else
            ' For example, with only the profit report open, unticking writes "Hide" to cell 32
            ' and hides only the profit grid's column 31.
            CLTraSingleRptDataGridView.CurrentRow.Cells(32).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(31).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(31).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 33 holds the setting for report column 32.
    ''' </summary>
    Private Sub CheckBox33_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox33.CheckedChanged
        If CheckBox33.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(33).Value = "Show"
            ' Columns(32) requires at least 33 columns in any report grid that is visible when
            ' this box changes.
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(32).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(32).Visible = True
            End If
        Else
            ' The Hide branch writes the same cell, 33, as the Show branch, so a box and its cell
            ' always agree after each change.
            CLTraSingleRptDataGridView.CurrentRow.Cells(33).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(32).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(32).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox34 writes cell 34 and drives column 33.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox34.CheckedChanged
        If CheckBox34.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(34).Value = "Show"
            ' The grid is reached through the report's TransactionSingleTBLDataGridView. That is
            ' the same grid the Excel export reads, so a column hidden here is also left out of an
            ' export.
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(33).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(33).Visible = True
            End If
        Else
            ' For example, with only the bill-wise report open, unticking writes "Hide" to cell 34
            ' and hides column 33 there alone.
            CLTraSingleRptDataGridView.CurrentRow.Cells(34).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(33).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(33).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 35 pairs with column 34 in both reports.
    ''' </summary>
    Private Sub CheckBox35_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox35.CheckedChanged
        If CheckBox35.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(35).Value = "Show"
            ' Settings row and report grids are changed in the same handler, so a visible report
            ' stays in step with the box after each change.
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(34).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(34).Visible = True
            End If
        Else
            CLTraSingleRptDataGridView.CurrentRow.Cells(35).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(34).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(34).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox36 stores its state in cell 36 and applies it to column 35.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox36.CheckedChanged
        If CheckBox36.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(36).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(35).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(35).Visible = True
            End If
        Else
            ' An exception in the cell write stops the handler before any report column is
            ' changed.
            CLTraSingleRptDataGridView.CurrentRow.Cells(36).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(35).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(35).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cell 37 drives column 36 in each visible report.
    ''' </summary>
    Private Sub CheckBox37_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox37.CheckedChanged
        If CheckBox37.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(37).Value = "Show"
            ' Hidden and shown columns keep their positions in the grid, so column 36 refers to
            ' the same data after any number of toggles.
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(36).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(36).Visible = True
            End If
        Else
            CLTraSingleRptDataGridView.CurrentRow.Cells(37).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(36).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(36).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox38 writes cell 38 and drives column 37.
    ''' </summary>
    Private Sub CheckBox38_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox38.CheckedChanged
        If CheckBox38.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(38).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(37).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(37).Visible = True
            End If
        Else
            ' For example, clearing CheckBox38 while no report is open only writes "Hide" into
            ' cell 38.
            CLTraSingleRptDataGridView.CurrentRow.Cells(38).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(37).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(37).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cell 39 holds the setting for column 38.
    ''' </summary>
    Private Sub CheckBox39_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox39.CheckedChanged
        If CheckBox39.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(39).Value = "Show"
            ' Columns(38) requires at least 39 columns in a visible bill-wise grid.
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(38).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(38).Visible = True
            End If
        Else
            CLTraSingleRptDataGridView.CurrentRow.Cells(39).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(38).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(38).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox40 writes cell 40 and drives column 39, the last pair in the run of numbered boxes
    ''' that matches its cell number.
    ''' </summary>
    Private Sub CheckBox40_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox40.CheckedChanged
        If CheckBox40.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(40).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(39).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(39).Visible = True
            End If
        Else
            ' Unticking writes "Hide" to cell 40 and hides column 39 in each report that is
            ' showing.
            CLTraSingleRptDataGridView.CurrentRow.Cells(40).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(39).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(39).Visible = False
            End If
        End If

    End Sub
    ''' <summary>
    ''' CheckBox41 writes cell 41, and in the profit report it shows or hides column 40, keeping the
    ''' offset of one.
    ''' </summary>
    Private Sub CheckBox41_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox41.CheckedChanged
        ' Ticking and unticking follow the same paths as the handlers above, with cell 41 and
        ' column 40.
        If CheckBox41.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(41).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                ' The bill-wise grid is changed at column 40 as well, so it needs at least 41
                ' columns while it is visible.
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(40).Visible = True
            End If
            ' The profit report's column 40 follows the ticked state.
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(40).Visible = True
            End If
        Else
            CLTraSingleRptDataGridView.CurrentRow.Cells(41).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(40).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(40).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves the settings and closes the form. The checkbox handlers only change the row in memory;
    ''' in this form, this is the step that writes the settings to the database.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        ' Validate commits the value of the control that has focus before the row edit is ended.
        Validate()
        ' EndEdit pushes the pending edit of the current settings row into the dataset. Without
        ' it, UpdateAll would not see the last Show/Hide change.
        Me.CLTraSingleRptBindingSource.EndEdit()
        ' UpdateAll writes the changes of every table that the manager has an adapter for, not
        ' only the settings table. If it throws, Close below is not reached and the form stays
        ' open with the changes still in memory.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        ' Close is reached only after the save has returned.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Empty handler; Panel2 is drawn only by its default painting.
    ''' </summary>
    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub
    ''' <summary>
    ''' Empty handler; Panel1 is drawn only by its default painting.
    ''' </summary>
    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
    ''' <summary>
    ''' Clicking Button1 runs no code in this handler.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub
    ''' <summary>
    ''' Unlike the other settings, this one affects only the profit report. Cell 42 drives its
    ''' column 41, and the bill-wise report grid is not touched here.
    ''' </summary>
    Private Sub CheckBox42_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox42.CheckedChanged

        ' With only the bill-wise report open, changing CheckBox42 updates the setting in cell 42
        ' and changes no grid.
        If CheckBox42.Checked = True Then
            CLTraSingleRptDataGridView.CurrentRow.Cells(42).Value = "Show"

            If ProfitBillWiseTransactionReport.Visible = True Then
                ' Index 41 exists only if the profit grid has at least 42 columns.
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(41).Visible = True
            End If
        Else
            CLTraSingleRptDataGridView.CurrentRow.Cells(42).Value = "Hide"

            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(41).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' The name breaks the CheckBoxNN pattern, but the offset of one still holds. Cell 43 drives
    ''' column 42 in both reports.
    ''' </summary>
    Private Sub FreeQtyTotal_CheckedChanged(sender As Object, e As EventArgs) Handles FreeQtyTotal.CheckedChanged

        If FreeQtyTotal.Checked = True Then
            ' Writing cell 43 requires the settings row to have at least 44 cells.
            CLTraSingleRptDataGridView.CurrentRow.Cells(43).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(42).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(42).Visible = True
            End If
        Else
            ' Unticking writes "Hide" to cell 43 and hides column 42 in each visible report.
            CLTraSingleRptDataGridView.CurrentRow.Cells(43).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(42).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(42).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cell 44 drives column 43 in both reports. This is the highest index the form uses, so the
    ''' settings row needs at least 45 cells. Each report grid needs at least 44 columns whenever it
    ''' is visible.
    ''' </summary>
    Private Sub FreeAmtTotal_CheckedChanged(sender As Object, e As EventArgs) Handles FreeAmtTotal.CheckedChanged

        If FreeAmtTotal.Checked = True Then
            ' For example, ticking FreeAmtTotal with both reports open writes "Show" to cell 44
            ' and shows column 43 in both grids.
            CLTraSingleRptDataGridView.CurrentRow.Cells(44).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(43).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(43).Visible = True
            End If
        Else
            ' Unticking clears column 43 in each report that is showing and records "Hide" for the
            ' next save.
            CLTraSingleRptDataGridView.CurrentRow.Cells(44).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(43).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(43).Visible = False
            End If
        End If

    End Sub

End Class
