' A Windows form that edits which columns the item-wise transaction report grids show, storing
' each choice as the text "Show" or "Hide" in the current row of the CLTraItmRpt settings table.
' Load fills that table using the connection string typed on Form1, then reads cells 0 to 56 of
' the grid's current row into checkboxes. Each CheckBoxN handler writes "Show" or "Hide" back into
' cell N-1 of that same row. If ItemWiseTransactionReport or ProfitItemWiseTransactionReport is
' visible, the handler also toggles column N-1 of that form's TransactionsTBLDataGridView. The
' save button commits the row so the choices persist, and every handler needs the grid to have a
' current row, which exists only after Fill has loaded one.
Partial Public Class ItemWiseTransactonsShow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Column objects of the settings grid; WithEvents lets Handles clauses on this class subscribe
    ''' to their events.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Further settings-grid columns, declared WithEvents like the numbered ones above.
    ''' </summary>
    Friend WithEvents iProfitPer As DataGridViewTextBoxColumn
    Friend WithEvents iNonTaxableAmt As DataGridViewTextBoxColumn
    Friend WithEvents iFreeQty As DataGridViewTextBoxColumn
    Friend WithEvents iFreeAmt As DataGridViewTextBoxColumn
    Friend WithEvents iStockInHand As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Persists the Show/Hide choices made in this form to the database through the shared dataset.
    ''' </summary>
    Private Sub CLTraItmRptBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles CLTraItmRptBindingNavigatorSaveItem.Click
        ' Validate first so an in-progress cell edit is committed to the grid before the binding
        ' source is closed off.
        Me.Validate()
        ' EndEdit pushes the binding source's pending row edit into the DataTable; without it
        ' UpdateAll could miss the latest checkbox change.
        Me.CLTraItmRptBindingSource.EndEdit()
        ' UpdateAll sends every changed table in the dataset to the database through its table
        ' adapter, so this must run after the two steps above.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub


    ''' <summary>
    ''' True only when the cell holds a non-DBNull value whose text is exactly "Show", compared
    ''' case-sensitively; "Hide", "show", an empty string or DBNull all give False, so anything
    ''' unrecognised loads as an unchecked box.
    ''' </summary>
    Private Function SafeCheck(value As Object) As Boolean
        Return Not IsDBNull(value) AndAlso value.ToString() = "Show"
    End Function

    ''' <summary>
    ''' Loads the settings row and mirrors it onto the checkboxes, so the form opens showing the
    ''' current column choices.
    ''' </summary>
    Private Sub ItemWiseTransactonsShow_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The connection string must be set before Fill, because Fill opens the adapter's
        ' connection with it.
        Me.CLTraItmRptTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Fill loads the settings rows; the grid bound to this table then gets a current row,
        ' which every later CurrentRow access assumes exists.
        Me.CLTraItmRptTableAdapter.Fill(Me.DordaFenDBDataSet.CLTraItmRpt)

        ' Array position i maps CheckBox(i+1) to cell i, the same offset each CheckedChanged
        ' handler uses (CheckBox1 to cell 0, CheckBox53 to cell 52).
        Dim checkBoxes() As CheckBox = {Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20, Me.CheckBox21, Me.CheckBox22, Me.CheckBox23, Me.CheckBox24, Me.CheckBox25, Me.CheckBox26, Me.CheckBox27, Me.CheckBox28, Me.CheckBox29, Me.CheckBox30, Me.CheckBox31, Me.CheckBox32, Me.CheckBox33, Me.CheckBox34, Me.CheckBox35, Me.CheckBox36, Me.CheckBox37, Me.CheckBox38, Me.CheckBox39, Me.CheckBox40, Me.CheckBox41, Me.CheckBox42, Me.CheckBox43, Me.CheckBox44, Me.CheckBox45, Me.CheckBox46, Me.CheckBox47, Me.CheckBox48, Me.CheckBox49, Me.CheckBox50, Me.CheckBox51, Me.CheckBox52, Me.CheckBox53}

        ' Runs 53 times, for indexes 0 to 52; cells 53 to 56 are handled separately below.
        For i As Integer = 0 To checkBoxes.Length - 1
            ' Reads from the row the grid marks current, the same row the handlers write to.
            Dim rawValue = Me.CLTraItmRptDataGridView.CurrentRow.Cells(i).Value
            ' Setting Checked to a new value raises CheckedChanged at once, so the matching
            ' handler runs during Load, writes "Show" or "Hide" into the cell, and updates any
            ' visible report grid.
            checkBoxes(i).Checked = SafeCheck(rawValue)
        Next

        ' True when ItemWiseTransactionReport is not visible, despite the name.
        Dim reportVisible As Boolean = Not ItemWiseTransactionReport.Visible

        ' CheckBox50 to CheckBox53, for cells 49 to 52, are offered only while
        ' ItemWiseTransactionReport is hidden; their Checked state is still loaded above either
        ' way.
        Me.CheckBox50.Visible = reportVisible
        Me.CheckBox51.Visible = reportVisible
        Me.CheckBox52.Visible = reportVisible
        Me.CheckBox53.Visible = reportVisible

        'code to set the checkbox value for non taxable column
        NonTaxableCmb.Checked = SafeCheck(Me.CLTraItmRptDataGridView.CurrentRow.Cells(53).Value)

        'code to set the checkbox value for free Qty column
        FreeQtyChk.Checked = SafeCheck(Me.CLTraItmRptDataGridView.CurrentRow.Cells(54).Value)

        'code to set the checkbox value for free Amount column
        FreeAmtChk.Checked = SafeCheck(Me.CLTraItmRptDataGridView.CurrentRow.Cells(55).Value)

        'code to set the checkbox value for StockInHand column
        StockinHandChk.Checked = SafeCheck(Me.CLTraItmRptDataGridView.CurrentRow.Cells(56).Value)

        ' Keeps this form above other windows, including the report forms whose columns it
        ' toggles.
        Me.TopMost = True

    End Sub

    ''' <summary>
    ''' Cell 0 and report column 0 belong to CheckBox1. Example: unchecking it writes "Hide" into
    ''' cell 0 and hides column 0 in each report form that is currently visible, while a report form
    ''' that is not visible is left unchanged. This assumes the report grids order their columns in
    ''' the same sequence as the settings table's cells.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' Writing into the bound grid cell changes the DataTable row, which the save button
            ' later sends to the database.
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(0).Value = "Show"

            ' The report form is touched only while visible, so hiding a column here has no effect
            ' on a closed or hidden report form.
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(0).Visible = True
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(0).Visible = True
            End If
        Else
            ' "Hide" is the stored opposite of "Show"; SafeCheck treats it, like any text other
            ' than "Show", as unchecked.
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(0).Value = "Hide"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(0).Visible = False
            End If
            ' The profit report is checked independently, so with both report forms open the same
            ' column index is toggled in both grids.
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(0).Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox1, for index 1: cell 1 of the settings row and column 1 of each
    ''' visible report grid.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(1).Value = "Show"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(1).Visible = True
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(1).Visible = True
            End If
        Else
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(1).Value = "Hide"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(1).Visible = False
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(1).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 2: cell 2 and report column 2.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(2).Value = "Show"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(2).Visible = True
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(2).Visible = True
            End If
        Else
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(2).Value = "Hide"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(2).Visible = False
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(2).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 3: cell 3 and report column 3.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(3).Value = "Show"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(3).Visible = True
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(3).Visible = True
            End If
        Else
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(3).Value = "Hide"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(3).Visible = False
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(3).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 4: cell 4 and report column 4.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(4).Value = "Show"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(4).Visible = True
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(4).Visible = True
            End If
        Else
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(4).Value = "Hide"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(4).Visible = False
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(4).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 5: cell 5 and report column 5.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked Then
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(5).Value = "Show"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(5).Visible = True
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(5).Visible = True
            End If
        Else
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(5).Value = "Hide"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(5).Visible = False
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(5).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 6: cell 6 and report column 6.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked Then
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(6).Value = "Show"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(6).Visible = True
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(6).Visible = True
            End If
        Else
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(6).Value = "Hide"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(6).Visible = False
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(6).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 7: cell 7 and report column 7.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked Then
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(7).Value = "Show"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(7).Visible = True
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(7).Visible = True
            End If
        Else
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(7).Value = "Hide"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(7).Visible = False
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(7).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 8: cell 8 and report column 8.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked Then
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(8).Value = "Show"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(8).Visible = True
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(8).Visible = True
            End If
        Else
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(8).Value = "Hide"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(8).Visible = False
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(8).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 9: cell 9 and report column 9. The same index-minus-one rule holds for every handler,
    ''' so adding or reordering report columns means changing the cell and column indexes together.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked Then
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(9).Value = "Show"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(9).Visible = True
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(9).Visible = True
            End If
        Else
            Me.CLTraItmRptDataGridView.CurrentRow.Cells(9).Value = "Hide"
            If DordaFen.ItemWiseTransactionReport.Visible = True Then
                ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(9).Visible = False
            End If
            If DordaFen.ProfitItemWiseTransactionReport.Visible = True Then
                ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns.Item(9).Visible = False
            End If
        End If
    End Sub


End Class
