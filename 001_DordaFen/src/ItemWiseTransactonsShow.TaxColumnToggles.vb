' Stores per-column Show/Hide choices for the item-wise transaction reports and applies them at
' once to any report grid that is open. Each CheckedChanged handler writes "Show" or "Hide" into
' one cell of the current row of CLTraItmRptDataGridView. The index is one less than the checkbox
' number for CheckBox35 to CheckBox53, and 53 to 56 for the four named boxes. When
' ItemWiseTransactionReport or ProfitItemWiseTransactionReport is visible, the handler also sets
' the column with that same index in its TransactionsTBLDataGridView. Inserting or reordering a
' column in any of these grids therefore changes which checkbox controls which column. Button35
' commits the edited row to the database through the dataset and its table adapters, then closes
' the form.
Partial Public Class ItemWiseTransactonsShow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the tables that Button35 saves back through TableAdapterManager.UpdateAll.
    ''' </summary>
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    ''' <summary>
    ''' Button35 calls EndEdit on this binding source so the row's pending Show/Hide edits are
    ''' committed to the dataset before the update runs.
    ''' </summary>
    Friend WithEvents CLTraItmRptBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Writes every changed table of DordaFenDBDataSet in one UpdateAll call, which Button35 uses
    ''' when it saves.
    ''' </summary>
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' CheckBox35 through CheckBox53 each map to cell and column index N minus 1, so CheckBox35
    ''' maps to index 34 and CheckBox53 to index 52.
    ''' </summary>
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' FreeAmtChk maps to index 55 and FreeQtyChk to index 54. They follow the numbered boxes even
    ''' though they are declared first here.
    ''' </summary>
    Friend WithEvents FreeAmtChk As System.Windows.Forms.CheckBox
    Friend WithEvents FreeQtyChk As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' NonTaxableCmb is a CheckBox despite its suffix and maps to index 53. StockinHandChk maps to
    ''' index 56, the highest index any handler touches.
    ''' </summary>
    Friend WithEvents NonTaxableCmb As System.Windows.Forms.CheckBox
    Friend WithEvents StockinHandChk As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' CheckBox35 controls index 34, both in the settings row and in each open report grid.
    ''' </summary>
    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        ' Checked stores Show and unhides the column; unchecked stores Hide and hides it.
        ' CheckedChanged also fires when code assigns Checked, so loading saved state into the box
        ' rewrites the cell with the same value.
        If CheckBox35.Checked = True Then
            ' CurrentRow must exist. If the settings grid has no current row, this assignment
            ' throws before either report is updated.
            CLTraItmRptDataGridView.CurrentRow.Cells(34).Value = "Show"

            ' My.Forms returns the project's default instance and creates one if none exists. A
            ' new instance is not Visible, so a report that is not open is left untouched and only
            ' the stored cell keeps the choice.
            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(34).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(34).Visible = True
            End If
        Else
            ' The Hide value is stored even when no report is open, so the choice still exists
            ' after Button35 saves.
            CLTraItmRptDataGridView.CurrentRow.Cells(34).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(34).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(34).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox36 maps to index 35 (36 minus 1) in all three grids.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        If CheckBox36.Checked = True Then
            ' Written to whichever row is current, so changing the selected row before toggling
            ' changes which record is edited.
            CLTraItmRptDataGridView.CurrentRow.Cells(35).Value = "Show"

            ' The two report checks are independent, so both reports are updated when both are
            ' open.
            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(35).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(35).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(35).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(35).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(35).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox37 maps to index 36. It follows the same store-then-apply order as the other
    ''' handlers.
    ''' </summary>
    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        If CheckBox37.Checked = True Then
            ' The cell is written first, so the stored value is set even if applying it to a
            ' report fails later.
            CLTraItmRptDataGridView.CurrentRow.Cells(36).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(36).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(36).Visible = True
            End If
        Else
            ' On uncheck, Hide goes into cell 36 and column 36 is hidden in whichever reports are
            ' visible.
            CLTraItmRptDataGridView.CurrentRow.Cells(36).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(36).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(36).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox38 maps to index 37 in both the settings row and the report grids.
    ''' </summary>
    Private Sub CheckBox38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox38.CheckedChanged
        If CheckBox38.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(37).Value = "Show"

            ' Columns(37) indexes by position, so the report grids need at least 38 columns or
            ' this line throws.
            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(37).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(37).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(37).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(37).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(37).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox39 maps to index 38. Toggling it twice restores both the stored value and the
    ''' column's visibility.
    ''' </summary>
    Private Sub CheckBox39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox39.CheckedChanged
        If CheckBox39.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(38).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(38).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(38).Visible = True
            End If
        Else
            ' Writing Hide does not check the old value, so a repeated uncheck simply stores Hide
            ' again.
            CLTraItmRptDataGridView.CurrentRow.Cells(38).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(38).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(38).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox40 maps to index 39, for example checking it stores Show in Cells(39) and makes
    ''' Columns(39) visible.
    ''' </summary>
    Private Sub CheckBox40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox40.CheckedChanged
        If CheckBox40.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(39).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(39).Visible = True
            End If
            ' Profit report column 39 is changed only while that form is visible; a closed report
            ' picks up nothing from here.
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(39).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(39).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(39).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(39).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox41 maps to index 40 in the current settings row and in both report grids.
    ''' </summary>
    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        If CheckBox41.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(40).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(40).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(40).Visible = True
            End If
        Else
            ' Unchecking stores Hide in cell 40; reports that are not visible keep whatever state
            ' their column already had.
            CLTraItmRptDataGridView.CurrentRow.Cells(40).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(40).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(40).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox42 maps to index 41, with the same show and hide branches as CheckBox35.
    ''' </summary>
    Private Sub CheckBox42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox42.CheckedChanged
        If CheckBox42.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(41).Value = "Show"

            ' Each report is checked separately, so with only the profit report open, only its
            ' column 41 changes.
            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(41).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(41).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(41).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(41).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(41).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox43 maps to index 42, both in the stored row and in the report columns.
    ''' </summary>
    Private Sub CheckBox43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox43.CheckedChanged
        If CheckBox43.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(42).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(42).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(42).Visible = True
            End If
        Else
            ' Hide is the only other value these handlers write; each stored cell holds either
            ' Show or Hide after a toggle.
            CLTraItmRptDataGridView.CurrentRow.Cells(42).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(42).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(42).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox44 maps to index 43 in all three grids.
    ''' </summary>
    Private Sub CheckBox44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox44.CheckedChanged
        If CheckBox44.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(43).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(43).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(43).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(43).Value = "Hide"

            ' Column 43 of the item-wise report is hidden only if that form is currently visible.
            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(43).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(43).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox45 maps to index 44; the index offset is fixed at one below the checkbox number.
    ''' </summary>
    Private Sub CheckBox45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox45.CheckedChanged
        If CheckBox45.Checked = True Then
            ' The assignment goes straight to the grid cell; Button35's EndEdit and UpdateAll are
            ' what carry it into the database.
            CLTraItmRptDataGridView.CurrentRow.Cells(44).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(44).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(44).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(44).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(44).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(44).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox46 maps to index 45 in both the settings row and the report grids.
    ''' </summary>
    Private Sub CheckBox46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox46.CheckedChanged
        If CheckBox46.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(45).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(45).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(45).Visible = True
            End If
        Else
            ' Unchecking stores Hide in cell 45 and hides column 45 in each visible report.
            CLTraItmRptDataGridView.CurrentRow.Cells(45).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(45).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(45).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox47 maps to index 46 and is handled like the other numbered boxes.
    ''' </summary>
    Private Sub CheckBox47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox47.CheckedChanged
        If CheckBox47.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(46).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(46).Visible = True
            End If
            ' The profit report is updated regardless of the item-wise report's state, because the
            ' two Visible tests are separate.
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(46).Visible = True
            End If
        Else
            CLTraItmRptDataGridView.CurrentRow.Cells(46).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(46).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(46).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox48 maps to index 47, for both the stored cell and the report columns.
    ''' </summary>
    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox48.CheckedChanged
        If CheckBox48.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(47).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(47).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(47).Visible = True
            End If
        Else
            ' If the settings row has no current row, this line throws in the uncheck branch as
            ' well.
            CLTraItmRptDataGridView.CurrentRow.Cells(47).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(47).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(47).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox49 maps to index 48 in the current settings row and in both reports.
    ''' </summary>
    Private Sub CheckBox49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox49.CheckedChanged
        If CheckBox49.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(48).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(48).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(48).Visible = True
            End If
        Else
            ' Unchecking stores Hide and hides column 48 in whichever report forms are visible.
            CLTraItmRptDataGridView.CurrentRow.Cells(48).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(48).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(48).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox50 maps to index 49.
    ''' </summary>
    Private Sub CheckBox50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox50.CheckedChanged
        If CheckBox50.Checked = True Then
            ' Show is stored in cell 49 of the current row whenever the box becomes checked.
            CLTraItmRptDataGridView.CurrentRow.Cells(49).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(49).Visible = False
            End If
            ' When checked, column 49 of the profit report is made visible if that form is open.
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(49).Visible = True
            End If
        Else
            ' Unchecking stores Hide and hides column 49 in both open reports.
            CLTraItmRptDataGridView.CurrentRow.Cells(49).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(49).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(49).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox51 maps to index 50.
    ''' </summary>
    Private Sub CheckBox51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox51.CheckedChanged
        If CheckBox51.Checked = True Then
            ' Show is stored in cell 50 when the box is checked.
            CLTraItmRptDataGridView.CurrentRow.Cells(50).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(50).Visible = False
            End If
            ' When checked, column 50 of the profit report is made visible if that form is open.
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(50).Visible = True
            End If
        Else
            ' Unchecking stores Hide in cell 50 and hides column 50 in both open reports.
            CLTraItmRptDataGridView.CurrentRow.Cells(50).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(50).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(50).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox52 maps to index 51.
    ''' </summary>
    Private Sub CheckBox52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox52.CheckedChanged
        If CheckBox52.Checked = True Then
            ' Show is stored in cell 51 when the box is checked.
            CLTraItmRptDataGridView.CurrentRow.Cells(51).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(51).Visible = False
            End If
            ' When checked, column 51 of the profit report is made visible if that form is open.
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(51).Visible = True
            End If
        Else
            ' Unchecking stores Hide in cell 51 and hides column 51 in both open reports.
            CLTraItmRptDataGridView.CurrentRow.Cells(51).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(51).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(51).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the current settings row and closes the form. The order matters: each step must finish
    ''' before the next so the last toggle is included in the write.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Validate commits any value still being edited in a control, such as an open grid cell,
        ' so it is not lost before saving.
        Me.Validate()
        ' EndEdit pushes the current item's pending edit into the underlying DataTable. Without
        ' it, UpdateAll could run before the row changes are in the dataset.
        Me.CLTraItmRptBindingSource.EndEdit()
        ' UpdateAll sends inserts, updates and deletes for every changed table in the dataset. If
        ' it throws, Close is not reached and the form stays open.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.Close()
    End Sub

    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    ''' <summary>
    ''' CheckBox53 maps to index 52, the last of the numbered boxes.
    ''' </summary>
    Private Sub CheckBox53_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox53.CheckedChanged
        If CheckBox53.Checked = True Then
            ' Show is stored in cell 52 when the box is checked.
            CLTraItmRptDataGridView.CurrentRow.Cells(52).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(52).Visible = False
            End If
            ' When checked, column 52 of the profit report is made visible if that form is open.
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(52).Visible = True
            End If
        Else
            ' Unchecking stores Hide in cell 52 and hides column 52 in both open reports.
            CLTraItmRptDataGridView.CurrentRow.Cells(52).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(52).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(52).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' NonTaxableCmb continues the sequence at index 53, straight after CheckBox53's index 52.
    ''' </summary>
    Private Sub NonTaxableCmb_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NonTaxableCmb.CheckedChanged
        If NonTaxableCmb.Checked = True Then
            ' Show in cell 53 makes column 53 visible in each open report.
            CLTraItmRptDataGridView.CurrentRow.Cells(53).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(53).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(53).Visible = True
            End If
        Else
            ' Hide in cell 53 hides column 53 in each open report.
            CLTraItmRptDataGridView.CurrentRow.Cells(53).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(53).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(53).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' FreeQtyChk maps to index 54 in the settings row and both report grids.
    ''' </summary>
    Private Sub FreeQtyChk_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FreeQtyChk.CheckedChanged
        If FreeQtyChk.Checked = True Then
            CLTraItmRptDataGridView.CurrentRow.Cells(54).Value = "Show"

            ' Column 54 becomes visible in the item-wise report only while that form is shown.
            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(54).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(54).Visible = True
            End If
        Else
            ' Unchecking stores Hide in cell 54 and hides column 54 in each visible report.
            CLTraItmRptDataGridView.CurrentRow.Cells(54).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(54).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(54).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' FreeAmtChk maps to index 55, one above FreeQtyChk.
    ''' </summary>
    Private Sub FreeAmtChk_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FreeAmtChk.CheckedChanged
        If FreeAmtChk.Checked = True Then
            ' Show in cell 55 makes column 55 visible in each open report.
            CLTraItmRptDataGridView.CurrentRow.Cells(55).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(55).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(55).Visible = True
            End If
        Else
            ' Hide in cell 55 hides column 55 in each open report.
            CLTraItmRptDataGridView.CurrentRow.Cells(55).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(55).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(55).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' StockinHandChk maps to index 56, the highest index used. The settings row and both report
    ''' grids need at least 57 columns or these lines throw.
    ''' </summary>
    Private Sub StockinHandChk_CheckedChanged(sender As Object, e As EventArgs) Handles StockinHandChk.CheckedChanged
        If StockinHandChk.Checked = True Then
            ' Show in cell 56 makes column 56 visible in each open report.
            CLTraItmRptDataGridView.CurrentRow.Cells(56).Value = "Show"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(56).Visible = True
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(56).Visible = True
            End If
        Else
            ' Hide in cell 56 hides column 56 in each open report; closed reports are not
            ' affected.
            CLTraItmRptDataGridView.CurrentRow.Cells(56).Value = "Hide"

            If (My.Forms.ItemWiseTransactionReport.Visible = True) Then
                My.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(56).Visible = False
            End If
            If (My.Forms.ProfitItemWiseTransactionReport.Visible = True) Then
                My.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns(56).Visible = False
            End If
        End If
    End Sub
End Class
