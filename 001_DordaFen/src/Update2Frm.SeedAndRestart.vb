' Fills empty setup tables in DordaFenDBDataSet with default rows, then records fixed version
' values, starts a new elevated copy of DordaFen.exe and ends the running process. The click
' handlers form one chain. Each one seeds its own table and then calls the next: sections, project
' labels, voucher reference headers, the three report-column tables, inquiry statuses and batch
' generation, down to EndBtn_Click and RestartBtn_Click. Every seeding step keeps the same order:
' add a row through SelectNewRow, write values into the grid's current row by cell index, call
' Validate, call EndEdit on the binding source, then call Update on the table adapter. Control
' always falls through to the end of the chain, so clicking any of these buttons also runs every
' later step and closes the process. The steps share the one dataset and change the Filter of
' VCRefHeadBindingSource and InquiryStatusTblBindingSource, which stays set after their methods
' return.
Partial Public Class Update2Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is the first link of the chain. A section row named "&lt;Default&gt;" is written only
    ''' when the sections grid has no rows, so running the chain again on a seeded database adds
    ''' nothing here and moves straight on.
    ''' </summary>
    Private Sub SectionBTN_Click(sender As Object, e As EventArgs) Handles SectionBTN.Click
        ' RowCount is an Integer compared with the string "0". Visual Basic converts the string to
        ' a number, so the test just means the grid shows zero rows.
        If SectionsTBLDataGridView.RowCount = "0" Then
            ' AddNew creates the row and SelectNewRow receives it with the grid. The lines after
            ' this write through CurrentRow, so they depend on the new row being the grid's
            ' current row when SelectNewRow returns.
            SelectNewRow(SectionsTBLDataGridView, SectionsTBLBindingSource.AddNew())
            ' Cell index 1 follows the grid's column order, not a field name. Reordering or
            ' inserting grid columns changes which field receives "<Default>"; cell 0 is not
            ' written here.
            SectionsTBLDataGridView.CurrentRow.Cells(1).Value = "<Default>"
            ' Validate runs validation for the control that last had focus. EndEdit then ends the
            ' pending add so the row joins its DataTable, and only after that does Update see it
            ' as an insert. Without EndEdit the added row would not be saved.
            Me.Validate()
            Me.SectionsTBLBindingSource.EndEdit()
            ' Update sends only this table's changes. Other tables in DordaFenDBDataSet are saved
            ' by their own adapters in later steps, and UpdateAll runs at the end of the chain.
            Me.SectionsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' The same sender and e are passed on, so the chain continues the same way whether it
        ' started here or at an earlier link.
        ProjectLBLBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Seeds one project label named "Custom 01" when the labels grid is empty, then hands on to
    ''' the voucher reference step.
    ''' </summary>
    Private Sub ProjectLBLBtn_Click(sender As Object, e As EventArgs) Handles ProjectLBLBtn.Click
        If ProjectLabelsTBLDataGridView.RowCount = "0" Then
            SelectNewRow(ProjectLabelsTBLDataGridView, ProjectLabelsTBLBindingSource.AddNew())
            ProjectLabelsTBLDataGridView.CurrentRow.Cells(1).Value = "Custom 01"
            Me.Validate()
            Me.ProjectLabelsTBLBindingSource.EndEdit()
            Me.ProjectLabelsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        VCcusRef_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Works in two parts. First it writes one header row of reference captions, but only when the
    ''' grid is empty. Then it adds one row per voucher type, each only when no row with that
    ''' RefVoucher value is found. The voucher name is written to cell 11 and also used as the
    ''' filter value, so both spellings must stay identical.
    ''' </summary>
    Private Sub VCcusRef_Click(sender As Object, e As EventArgs) Handles VCcusRef.Click
        ' If a Filter is still set on VCRefHeadBindingSource from an earlier run of this method,
        ' this count covers only the rows that Filter lets through.
        If VCRefHeadDataGridView.RowCount = "0" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            ' Cells 1 to 10 receive "Reference1" to "Reference10" in order. Cell 11 is not written
            ' on this row; the voucher-type rows are added separately below.
            VCRefHeadDataGridView.CurrentRow.Cells(1).Value = "Reference1"
            VCRefHeadDataGridView.CurrentRow.Cells(2).Value = "Reference2"
            VCRefHeadDataGridView.CurrentRow.Cells(3).Value = "Reference3"
            VCRefHeadDataGridView.CurrentRow.Cells(4).Value = "Reference4"
            VCRefHeadDataGridView.CurrentRow.Cells(5).Value = "Reference5"
            VCRefHeadDataGridView.CurrentRow.Cells(6).Value = "Reference6"
            VCRefHeadDataGridView.CurrentRow.Cells(7).Value = "Reference7"
            VCRefHeadDataGridView.CurrentRow.Cells(8).Value = "Reference8"
            VCRefHeadDataGridView.CurrentRow.Cells(9).Value = "Reference9"
            VCRefHeadDataGridView.CurrentRow.Cells(10).Value = "Reference10"

            ' Same commit order as every seeding block: validate, end the pending add, then write
            ' the VCRefHead changes to the database.
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' The filter narrows the binding source to rows of a single voucher type. For example, if
        ' rows for "Sales" and "Purchase" are already saved, this filter leaves one row and
        ' nothing is added; for a type with no saved row, the filter leaves none.
        VCRefHeadBindingSource.Filter = "RefVoucher = 'Sales'"
        ' An empty RefVoucherTextBox is read as "no row of this type exists". Nothing in this
        ' method writes to that box, so the test holds only while the box follows the current row
        ' of VCRefHeadBindingSource.
        If RefVoucherTextBox.Text = "" Then
            ' AddNew under an active filter still adds to the underlying table. The row gets its
            ' RefVoucher value in cell 11 before it is saved, so the next run finds it and skips
            ' this type.
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            ' Only cell 11 is written on voucher-type rows; the caption cells stay as AddNew left
            ' them.
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Sales"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            ' Each type is saved as soon as it is added. If a later Update throws, the rows
            ' already written stay in the database.
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Each following block repeats the Sales pattern with another voucher name. Adding a type
        ' means adding one more block that uses the same string in both the Filter and cell 11.
        VCRefHeadBindingSource.Filter = "RefVoucher = 'Sales Return'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Sales Return"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Purchase'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Purchase"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Purchase Return'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Purchase Return"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Stock Transfer'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Stock Transfer"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Quotation'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Quotation"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Delivery Note'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Delivery Note"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Receipt Note'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Receipt Note"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Job Card'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Job Card"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Sales Order'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Sales Order"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Purchase Order'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Purchase Order"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Opening Stock'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Opening Stock"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Stock Adjustment IN'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Stock Adjustment IN"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Stock Adjustment OUT'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Stock Adjustment OUT"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Production'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Production"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Physical Stock'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Physical Stock"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Proforma Invoice'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Proforma Invoice"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VCRefHeadBindingSource.Filter = "RefVoucher = 'Location Transfer'"
        If RefVoucherTextBox.Text = "" Then
            SelectNewRow(VCRefHeadDataGridView, VCRefHeadBindingSource.AddNew())
            VCRefHeadDataGridView.CurrentRow.Cells(11).Value = "Location Transfer"
            Me.Validate()
            Me.VCRefHeadBindingSource.EndEdit()
            Me.VCRefHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' VCRefHeadBindingSource keeps its last filter, 'Location Transfer', from here on.
        ' Anything that reads it later sees only that type until the Filter is changed.
        TRSingleShow_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Seeds one row of single-transaction report settings, with cells 1 to 41 set to "Show", when
    ''' its grid is empty.
    ''' </summary>
    Private Sub TRSingleShow_Click(sender As Object, e As EventArgs) Handles TRSingleShow.Click
        ' Same empty-grid test as the other steps. Once any row exists here the defaults are not
        ' written again, so settings changed later survive further runs.
        If CLTraSingleRptDataGridView.RowCount = "0" Then
            SelectNewRow(CLTraSingleRptDataGridView, CLTraSingleRptBindingSource.AddNew())
            ' Writing to a cell index past the grid's last column throws, so these indices have to
            ' match the columns this grid actually has.
            CLTraSingleRptDataGridView.CurrentRow.Cells(1).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(2).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(3).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(4).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(5).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(6).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(7).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(8).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(9).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(10).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(11).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(12).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(13).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(14).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(15).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(16).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(17).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(18).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(19).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(20).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(21).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(22).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(23).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(24).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(25).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(26).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(27).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(28).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(29).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(30).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(31).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(32).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(33).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(34).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(35).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(36).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(37).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(38).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(39).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(40).Value = "Show"
            CLTraSingleRptDataGridView.CurrentRow.Cells(41).Value = "Show"


            ' The row is saved once, after all 41 values are set, so a single insert carries every
            ' column.
            Me.Validate()
            Me.CLTraSingleRptBindingSource.EndEdit()
            Me.CLTraSingleRptTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' Moves on to the item report step whether or not a row was added.
        TransactionShowBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Seeds the item report settings row when its grid is empty, then passes on to the stock
    ''' report step.
    ''' </summary>
    Private Sub TransactionShowBtn_Click(sender As Object, e As EventArgs) Handles TransactionShowBtn.Click

        ' The item report row covers columns 1 to 57, all set to "Show".
        If CLTraItmRptDataGridView.RowCount = "0" Then
            ' As in the other report steps, cell 0 is not written; values start at index 1.
            SelectNewRow(CLTraItmRptDataGridView, CLTraItmRptBindingSource.AddNew())
            CLTraItmRptDataGridView.CurrentRow.Cells(1).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(2).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(3).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(4).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(5).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(6).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(7).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(8).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(9).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(10).Value = "Show"

            CLTraItmRptDataGridView.CurrentRow.Cells(11).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(12).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(13).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(14).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(15).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(16).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(17).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(18).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(19).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(20).Value = "Show"

            CLTraItmRptDataGridView.CurrentRow.Cells(21).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(22).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(23).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(24).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(25).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(26).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(27).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(28).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(29).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(30).Value = "Show"

            CLTraItmRptDataGridView.CurrentRow.Cells(31).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(32).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(33).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(34).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(35).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(36).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(37).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(38).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(39).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(40).Value = "Show"

            CLTraItmRptDataGridView.CurrentRow.Cells(41).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(42).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(43).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(44).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(45).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(46).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(47).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(48).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(49).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(50).Value = "Show"

            CLTraItmRptDataGridView.CurrentRow.Cells(51).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(52).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(53).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(54).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(55).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(56).Value = "Show"
            CLTraItmRptDataGridView.CurrentRow.Cells(57).Value = "Show"

            Me.Validate()
            Me.CLTraItmRptBindingSource.EndEdit()
            Me.CLTraItmRptTableAdapter.Update(Me.DordaFenDBDataSet)

        End If
        ' Control continues to the stock report step on every run.
        StkReptShow_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same seeding pattern for the stock report table, with cells 1 to 21 set to "Show".
    ''' </summary>
    Private Sub StkReptShow_Click(sender As Object, e As EventArgs) Handles StkReptShow.Click
        If StkRptWidthRpDataGridView.RowCount = "0" Then
            SelectNewRow(StkRptWidthRpDataGridView, StkRptWidthRpBindingSource.AddNew())
            StkRptWidthRpDataGridView.CurrentRow.Cells(1).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(2).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(3).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(4).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(5).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(6).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(7).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(8).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(9).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(10).Value = "Show"


            StkRptWidthRpDataGridView.CurrentRow.Cells(11).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(12).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(13).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(14).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(15).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(16).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(17).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(18).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(19).Value = "Show"
            StkRptWidthRpDataGridView.CurrentRow.Cells(20).Value = "Show"


            StkRptWidthRpDataGridView.CurrentRow.Cells(21).Value = "Show"


            ' Commits and saves the stock report row before the chain moves on.
            Me.Validate()
            Me.StkRptWidthRpBindingSource.EndEdit()
            Me.StkRptWidthRpTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' Moves on to the inquiry status step whether or not a row was added.
        inquiryStatus_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Makes sure a row exists for each inquiry title. It checks each title through a filter on
    ''' inqTittle, the same way the voucher step checks RefVoucher, and writes the title into cell
    ''' 1.
    ''' </summary>
    Private Sub inquiryStatus_Click(sender As Object, e As EventArgs) Handles inquiryStatus.Click

        InquiryStatusTblBindingSource.Filter = "inqTittle = 'Inquiries'"
        ' As with the voucher types, an empty InqTittleTextBox is taken to mean the filter found
        ' no row with this title.
        If InqTittleTextBox.Text = "" Then
            SelectNewRow(InquiryStatusTblDataGridView, InquiryStatusTblBindingSource.AddNew())
            ' The title in cell 1 must match the filter string exactly. Otherwise the next run
            ' will not find the row and will add it again.
            InquiryStatusTblDataGridView.CurrentRow.Cells(1).Value = "Inquiries"
            Me.Validate()
            Me.InquiryStatusTblBindingSource.EndEdit()
            Me.InquiryStatusTblTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        InquiryStatusTblBindingSource.Filter = "inqTittle = 'In Progress'"
        If InqTittleTextBox.Text = "" Then
            SelectNewRow(InquiryStatusTblDataGridView, InquiryStatusTblBindingSource.AddNew())
            InquiryStatusTblDataGridView.CurrentRow.Cells(1).Value = "In Progress"
            Me.Validate()
            Me.InquiryStatusTblBindingSource.EndEdit()
            Me.InquiryStatusTblTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        InquiryStatusTblBindingSource.Filter = "inqTittle = 'In Progress'"
        If InqTittleTextBox.Text = "" Then
            SelectNewRow(InquiryStatusTblDataGridView, InquiryStatusTblBindingSource.AddNew())
            InquiryStatusTblDataGridView.CurrentRow.Cells(1).Value = "In Progress"
            Me.Validate()
            Me.InquiryStatusTblBindingSource.EndEdit()
            Me.InquiryStatusTblTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        InquiryStatusTblBindingSource.Filter = "inqTittle = 'Delivered'"
        If InqTittleTextBox.Text = "" Then
            SelectNewRow(InquiryStatusTblDataGridView, InquiryStatusTblBindingSource.AddNew())
            InquiryStatusTblDataGridView.CurrentRow.Cells(1).Value = "Delivered"
            Me.Validate()
            Me.InquiryStatusTblBindingSource.EndEdit()
            Me.InquiryStatusTblTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        InquiryStatusTblBindingSource.Filter = "inqTittle = 'Cancelled'"
        If InqTittleTextBox.Text = "" Then
            SelectNewRow(InquiryStatusTblDataGridView, InquiryStatusTblBindingSource.AddNew())
            InquiryStatusTblDataGridView.CurrentRow.Cells(1).Value = "Cancelled"
            Me.Validate()
            Me.InquiryStatusTblBindingSource.EndEdit()
            Me.InquiryStatusTblTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' InquiryStatusTblBindingSource is still filtered to 'Cancelled' when control moves on.
        BatchAutoGenBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Writes one batch generation settings row when the grid is empty: "Disable" in cell 1 and
    ''' empty strings in cells 2 and 3.
    ''' </summary>
    Private Sub BatchAutoGenBtn_Click(sender As Object, e As EventArgs) Handles BatchAutoGenBtn.Click

        If BatchAutoGenDataGridView.RowCount = "0" Then
            SelectNewRow(BatchAutoGenDataGridView, BatchAutoGenBindingSource.AddNew())
            BatchAutoGenDataGridView.CurrentRow.Cells(1).Value = "Disable"
            BatchAutoGenDataGridView.CurrentRow.Cells(2).Value = ""
            BatchAutoGenDataGridView.CurrentRow.Cells(3).Value = ""

            Me.Validate()
            Me.BatchAutoGenBindingSource.EndEdit()
            Me.BatchAutoGenTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' After the last seeding step, control goes to EndBtn_Click, which saves everything and
        ' ends the process.
        EndBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when called, here at the end of the seeding chain. It
    ''' writes fixed values into the version text boxes and saves every pending dataset change. It
    ''' then restores the cursor, starts a new copy of the program and ends this one.
    ''' </summary>
    Private Sub EndBtn_Click(sender As Object, e As EventArgs)


        ' These values are set before the save steps below, because the save steps are what carry
        ' them to the database.
        DBVerTextBox.Text = "1265"
        DBLastUpdTextBox.Text = "789"
        DBUpdStatusTextBox.Text = "Updated"
        ' Validate, WriteBoundBoxes and EndEdit run before UpdateAll so that the text box values
        ' are included in the changes being saved.
        Me.Validate()
        WriteBoundBoxes(Me, Me.DBverTBLBindingSource)
        Me.DBverTBLBindingSource.EndEdit()
        ' UpdateAll writes every pending change in DordaFenDBDataSet for the tables the manager
        ' has adapters for, including the version row edited just above.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.Cursor = Cursors.Default
        ' The new process starts before End. End stops this process at once, without running
        ' further code or closing the form normally, so all saving must be finished by this point.
        ' If Process.Start throws, for example when the elevation prompt is declined, End is not
        ' reached and the exception leaves this method.
        RestartBtn_Click(sender, e)
        End
    End Sub

    ''' <summary>
    ''' Starts DordaFen.exe from the running program's folder as a new process with an elevation
    ''' request. Has no Handles clause; only EndBtn_Click calls it, and that method ends the current
    ''' process right after this returns.
    ''' </summary>
    Private Sub RestartBtn_Click(sender As Object, e As EventArgs)
            ' Path.Combine joins them with the system's separator: Mono starts the exe with
            ' itself, and a backslash in the path would leave the new program without its folder.
            Dim dirpath As String = My.Application.Info.DirectoryPath
            Dim filename As String = "DordaFen.exe"
            Dim startInfo As New ProcessStartInfo
            Dim oProcess As New Process
            With startInfo
                ' The "runas" verb works only through the shell, so UseShellExecute has to stay
                ' True for the elevation request to be made.
                .UseShellExecute = True
                .WindowStyle = ProcessWindowStyle.Normal
                .Verb = "runas"
                .FileName = IO.Path.Combine(dirpath, filename)
            End With
            ' The started process is not waited for. Control returns to EndBtn_Click at once, so
            ' the new copy and the ending one briefly run side by side.
            oProcess = Process.Start(startInfo)
    End Sub

End Class
