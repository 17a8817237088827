' Keeps a Show/Hide flag in the settings grid and the column visibility of two report grids in
' step with 24 check boxes, CheckBox11 through CheckBox34. Box N owns index N minus 1, from 10 up
' to 33. On every change its handler writes "Show" or "Hide" into that cell of the current row of
' CLTraItmRptDataGridView. It then sets Columns(N−1).Visible on the TransactionsTBLDataGridView of
' ItemWiseTransactionReport and of ProfitItemWiseTransactionReport, but only for a report form
' that is visible at that moment. Every handler needs a current row with enough cells, and each
' visible report grid needs enough columns for its index.
Partial Public Class ItemWiseTransactonsShow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the CurrentRow of this grid is used. Cells 10 through 33 of that row take the
    ''' "Show"/"Hide" text, so whichever row is selected when a box changes is the row that gets
    ''' written.
    ''' </summary>
    Friend WithEvents CLTraItmRptDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Each box number is one more than the cell and column index it controls. CheckBox11 drives
    ''' index 10 and CheckBox34 drives index 33, with no gaps between.
    ''' </summary>
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This is the last toggle. A column beyond index 33 would need its own box and handler
    ''' following the same N minus one rule.
    ''' </summary>
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' This runs whenever Checked changes, whether from a click or from code assigning Checked.
    ''' Setting the box in code therefore also writes into whichever settings row is current at that
    ''' moment.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked = True Then
            ' The flag is written before either report is touched. If CurrentRow is Nothing, or
            ' the row has fewer than 11 cells, the exception ends the handler and no report column
            ' changes.
            CLTraItmRptDataGridView.CurrentRow.Cells(10).Value = "Show"
            ' A hidden or never-shown report keeps its earlier column state; only the stored flag
            ' reflects this change.
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(10).Visible = True
            End If
            ' This is tested separately from the first report. With both forms open, one tick
            ' shows column 10 in both grids; with only this form open, only its grid changes.
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(10).Visible = True
            End If
        Else
            ' This branch mirrors the checked one at the same index 10, with "Hide" and False in
            ' place of "Show" and True.
            CLTraItmRptDataGridView.CurrentRow.Cells(10).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(10).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(10).Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' sender is ignored and CheckBox12 is read by name, so this method only fits the box listed in
    ''' its Handles clause.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then
            ' Index 11 follows the N minus one rule: ticking CheckBox12 stores "Show" in the
            ' twelfth cell of the current row.
            CLTraItmRptDataGridView.CurrentRow.Cells(11).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(11).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(11).Visible = True
            End If
        Else
            ' The cell's previous content is overwritten without being read, so the box state
            ' alone decides the stored text.
            CLTraItmRptDataGridView.CurrentRow.Cells(11).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(11).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(11).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox13 owns index 12, both in the settings row and in the two report grids.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(12).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(12).Visible = True
            End If
            ' Example: with only the profit report open, ticking CheckBox13 shows its column 12,
            ' while the hidden ItemWiseTransactionReport is left as it was.
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(12).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(12).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(12).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(12).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        ' If ThreeState is on, the indeterminate state also reports Checked as True, so it is
        ' treated as Show for column 13.
        If CheckBox14.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(13).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ' Columns(13) is found by its position in the column collection, not by display
                ' order. Dragging columns around on screen does not change which column CheckBox14
                ' controls.
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(13).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(13).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(13).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(13).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(13).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        ' CheckBox15 maps to 15 − 1 = 14, both for the settings cell and for the report columns.
        If CheckBox15.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(14).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(14).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(14).Visible = True
            End If
        Else
            ' Cell 14 is written even when neither report is visible, so the stored "Hide" is the
            ' only lasting trace of the choice.
            CLTraItmRptDataGridView.CurrentRow.Cells(14).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(14).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(14).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(15).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ' If a report form is shown after CheckBox16 was ticked, this line never ran for
                ' that form. Column 15 there only follows the box on the box's next change.
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(15).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(15).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(15).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(15).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ' Only the exact text "Hide" (here) or "Show" (in the other branch) ever reaches
                ' cell 15 from this handler.
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(15).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked = True Then
            ' If the user has moved to another row of the settings grid, this writes cell 16 of
            ' that row, not of the row that was current when CheckBox17 last changed.
            CLTraItmRptDataGridView.CurrentRow.Cells(16).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(16).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(16).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(16).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ' CheckBox17 never affects any column other than 16, in either report.
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(16).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(16).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(17).Value = "Show"
            ' Both reports use index 17 for CheckBox18. Column positions in each
            ' TransactionsTBLDataGridView must line up with the settings row's cell positions for
            ' one box to act on matching places.
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(17).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(17).Visible = True
            End If
        Else
            ' Unticking CheckBox18 after ticking it returns cell 17 to "Hide" and hides column 17
            ' in each visible report, so the end state follows the last change.
            CLTraItmRptDataGridView.CurrentRow.Cells(17).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(17).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(17).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = True Then
            ' If the settings row has fewer than 19 cells, Cells(18) throws
            ' ArgumentOutOfRangeException here and no report column is updated.
            CLTraItmRptDataGridView.CurrentRow.Cells(18).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(18).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ' The profit grid needs at least 19 columns, but only while its form is visible,
                ' since Columns(18) is read only in that case.
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(18).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(18).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(18).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(18).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        ' Each branch repeats both Visible tests, so the hide path for CheckBox20 skips closed
        ' forms exactly as the show path does.
        If CheckBox20.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(19).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(19).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(19).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(19).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(19).Visible = False
            End If
            ' With both report forms hidden, an untick of CheckBox20 changes only cell 19 of the
            ' settings row.
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(19).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox21_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox21.CheckedChanged
        If CheckBox21.Checked = True Then
            ' Example for CheckBox21, index 21 − 1 = 20: ticking it with both reports open stores
            ' "Show" in cell 20 and shows column 20 in both grids.
            CLTraItmRptDataGridView.CurrentRow.Cells(20).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(20).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(20).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(20).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(20).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(20).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox22_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox22.CheckedChanged
        ' The steps run in a fixed order: the settings cell, then ItemWiseTransactionReport, then
        ' the profit report. A failure at any step leaves the later steps undone.
        If CheckBox22.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(21).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(21).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(21).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(21).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(21).Visible = False
            End If
            ' The profit report's column 21 is hidden only if that form is visible at the moment
            ' CheckBox22 is cleared.
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(21).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox23_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox23.CheckedChanged
        If CheckBox23.Checked = True Then
            ' Ticking CheckBox23 while no report form is visible stores "Show" in cell 22 and does
            ' nothing else.
            CLTraItmRptDataGridView.CurrentRow.Cells(22).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(22).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(22).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(22).Value = "Hide"
            ' Clearing CheckBox23 sets cell 22 to "Hide" even if it already held that text; the
            ' assignment is unconditional.
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(22).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(22).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox24_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox24.CheckedChanged
        If CheckBox24.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(23).Value = "Show"
            ' The test reads the form's own Visible, not the grid's. A visible form whose grid is
            ' itself hidden still has its column 23 changed.
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(23).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(23).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(23).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(23).Visible = False
            End If
            ' This is the same index 23 as the line above, so both report grids must have at least
            ' 24 columns when open.
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(23).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox25_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox25.CheckedChanged
        If CheckBox25.Checked = True Then
            ' CheckBox25 stores its flag in cell 24, the fifteenth flag cell counted from cell 10
            ' (24 − 10 + 1 = 15).
            CLTraItmRptDataGridView.CurrentRow.Cells(24).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(24).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(24).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(24).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(24).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ' Hiding column 24 only affects the profit grid when that form is visible;
                ' otherwise the change waits for the next toggle.
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(24).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox26_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox26.CheckedChanged
        ' Comparing Checked with True is the same as testing Checked alone. Any change to
        ' unchecked lands in the Hide branch and writes cell 25.
        If CheckBox26.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(25).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(25).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ' Example: both reports visible, CheckBox26 ticked, so column 25 becomes visible
                ' in ItemWiseTransactionReport first and then here.
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(25).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(25).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(25).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(25).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox27_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox27.CheckedChanged
        If CheckBox27.Checked = True Then
            ' CheckBox27 → 27 − 1 = 26; the same number indexes the settings cell and both report
            ' columns.
            CLTraItmRptDataGridView.CurrentRow.Cells(26).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(26).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(26).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(26).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ' If ItemWiseTransactionReport is visible but its grid has fewer than 27 columns,
                ' this line throws and the profit report below is not reached.
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(26).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(26).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox28_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox28.CheckedChanged
        If CheckBox28.Checked = True Then
            ' CheckBox28 controls index 27; the value written here is a plain string rather than a
            ' Boolean.
            CLTraItmRptDataGridView.CurrentRow.Cells(27).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(27).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(27).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(27).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(27).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ' Every visible report is updated directly from the box state, independent of what
                ' its column showed before.
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(27).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox29_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox29.CheckedChanged
        If CheckBox29.Checked = True Then
            ' CheckBox29 → index 28. Cells(28) requires at least 29 cells in the current settings
            ' row.
            CLTraItmRptDataGridView.CurrentRow.Cells(28).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(28).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(28).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(28).Value = "Hide"
            ' Unticking CheckBox29 writes "Hide" to cell 28 whether or not either report is open.
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(28).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(28).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox30_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked = True Then
            ' CheckBox30 owns index 29, the twentieth flag cell (29 − 10 + 1 = 20).
            CLTraItmRptDataGridView.CurrentRow.Cells(29).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(29).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(29).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(29).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(29).Visible = False
            End If
            ' With only the profit form visible, only its column 29 is hidden; the other report
            ' keeps its column as it was.
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(29).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox31_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox31.CheckedChanged
        If CheckBox31.Checked = True Then
            ' CheckBox31 → 31 − 1 = 30. A setting made by code also runs this line, writing to the
            ' current row at that time.
            CLTraItmRptDataGridView.CurrentRow.Cells(30).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(30).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(30).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(30).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ' The first report is handled before the profit report, so an error here stops the
                ' update of column 30 in the profit grid.
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(30).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(30).Visible = False
            End If
        End If

    End Sub

    Private Sub CheckBox32_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox32.CheckedChanged
        If CheckBox32.Checked = True Then
            ' CheckBox32 → index 31, again used for both the settings cell and the report columns.
            CLTraItmRptDataGridView.CurrentRow.Cells(31).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(31).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(31).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(31).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ' Column 31 is hidden in ItemWiseTransactionReport only while that form is
                ' visible.
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(31).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(31).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox33_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox33.CheckedChanged
        If CheckBox33.Checked = True Then
            ' CheckBox33 writes cell 32. This needs a current row; with none selected, CurrentRow
            ' is Nothing and nothing below runs.
            CLTraItmRptDataGridView.CurrentRow.Cells(32).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(32).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(32).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(32).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ' Unticking CheckBox33 hides column 32 in each visible report; closed reports are
                ' skipped.
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(32).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(32).Visible = False
            End If
        End If
    End Sub

    Private Sub CheckBox34_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox34.CheckedChanged
        If CheckBox34.Checked = True Then
            ' This is the highest index. Cells(33) needs a row of at least 34 cells, and each
            ' visible report grid needs at least 34 columns for this handler to finish.
            CLTraItmRptDataGridView.CurrentRow.Cells(33).Value = "Show"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(33).Visible = True
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(33).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(33).Value = "Hide"
            If ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(33).Visible = False
            End If
            If ProfitItemWiseTransactionReport.Visible = True Then
                ' This is the final step for CheckBox34: after it, the cell and every visible
                ' report agree on the state of column 33.
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(33).Visible = False
            End If
        End If
    End Sub

End Class
