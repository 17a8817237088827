' Seeds and repairs the voucher-name table behind this form in two passes over one fixed list of
' names, then moves on to the admin step. The first pass looks up each name and, when none is
' found, adds a row with the name, a group ("Vouchers" or "Journal") and a voucher type, then
' saves it at once. The second pass looks up the same names again and writes the type into any
' found row whose type box is empty. Every lookup and write goes through one binding source, the
' grid's current row and the two bound text boxes, so they share one position that each new filter
' moves. Each change is saved through the table adapter into DordaFenDBDataSet before the next
' filter is set.
Imports System.Data.SqlClient
Partial Public Class Update2Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setup step that makes sure every standard voucher name has a row, then fills in a missing
    ''' voucher type on existing rows, then hands over to the admin account step. Every row is found by
    ''' filtering the binding source and reading the bound text boxes. The grid, both text boxes and
    ''' VoucherNamesTBLBindingSource must therefore all be bound to the same source. Running it
    ''' twice does no harm: a name that already has a row is never added again, and a row whose type
    ''' is set is never rewritten.
    ''' </summary>
    Private Sub VoucherNamesBtn_Click(sender As Object, e As EventArgs) Handles VoucherNamesBtn.Click
        ' A row is looked up by narrowing the binding source to one name: the bound text boxes
        ' then show the first matching row, or nothing when no row matches. Only that first match
        ' is read, so if two rows share a name the second is never checked. The name sits inside
        ' single quotes in the filter expression, so any name added later that contains an
        ' apostrophe must have it doubled, as the filter syntax requires.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales'"
        ' An empty name box means the filter left no rows, and that is the only test this method
        ' uses for a missing name. A row with a blank VoucherName could not pass a filter on a
        ' real name anyway.
        If VoucherNameTextBox.Text = "" Then

            ' AddNew appends a pending row to the binding source and returns it, and SelectNewRow
            ' receives the grid together with that row. All the writes below go through
            ' CurrentRow, so they land on the new row only when it is the grid's current row after
            ' this call.
            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            ' Cell 1 gets exactly the filtered name. That keeps the committed row inside the
            ' current filter, and it is the value a later run and the second pass look the row up
            ' by, so any other spelling here would make a rerun add the name again.
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Sales"
            ' Cell 2 holds the group: the names from Sales through Location Transfer get
            ' "Vouchers", and those from Receipt through Payment (Suppliers) get "Journal". Only
            ' this first pass writes the column, so a row that already existed keeps whatever
            ' group it had.
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            ' Cell 3 holds the voucher type, the column the second pass checks through
            ' VoucherTypeVCTextBox. For Sales the type is the name itself. The type written here
            ' for each name must stay the same as the one the second pass writes for that name, or
            ' a row added now and a row repaired later would get different types.
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            End If
            ' Validate pushes any value still being edited in the focused control into its
            ' binding, so nothing still held in an editing control is lost when the row is ended.
            Me.Validate()
            ' EndEdit commits the pending AddNew row into the DataTable; until then the adapter
            ' would not see it as an added row. Because cell 1 matches the filter, the committed
            ' row stays the one shown in the text boxes.
            VoucherNamesTBLBindingSource.EndEdit()
            ' Update sends the table's pending changes to the database right away, one name at a
            ' time. If it throws, the exception leaves this handler, the admin step is not
            ' reached, and the names already handled stay saved. Since missing names are found by
            ' lookup, running the step again adds only the ones still absent.
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Cash Memo is one of the names whose type differs from its name: it is added in the
        ' "Vouchers" group with type "Sales", as are Service Register and POS below.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Cash Memo'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Cash Memo"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Example trace on a fresh table: the filter finds nothing, the name box is empty, and the
        ' row Service Register / Vouchers / Sales is added and saved. On a second run the box
        ' shows "Service Register" and the whole block is skipped.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Service Register'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Service Register"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' POS is matched as the literal text inside the quotes. Whether case matters follows the
        ' DataTable's CaseSensitive setting, which this method does not change.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'POS'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "POS"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' From Sales Return on, most names get a type equal to their name. The only exceptions in
        ' this pass are the three names above that map to "Sales" and Local Purchase below.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales Return'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales Return"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales Return"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Setting Filter replaces the previous expression rather than adding to it, so the view is
        ' rebuilt for Purchase alone and the text boxes follow its first row, if there is one.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' Local Purchase maps to the type "Purchase", not to its own name. A fresh table gets the
        ' row Local Purchase / Vouchers / Purchase, and the second pass writes "Purchase" for it
        ' as well.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Local Purchase'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Local Purchase"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' The equality filter matches the whole string, so the earlier "Purchase" lookup never
        ' finds this row and this lookup never finds a Purchase row. Purchase Return gets its own
        ' type.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase Return'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase Return"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase Return"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Stock Transfer and Location Transfer further down are separate names with separate rows
        ' and types; neither lookup matches the other.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Transfer'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Stock Transfer"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Stock Transfer"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        ' Each block repeats the same four steps: filter, test, add and fill, commit and save. A
        ' new standard name needs its own block here and a matching block in the second pass.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Quotation'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Quotation"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Quotation"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Delivery Note'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Delivery Note"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Delivery Note"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Receipt Note is a different name from Receipt in the "Journal" part below. Because the
        ' match is exact, each gets its own row, group and type.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt Note'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Receipt Note"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Receipt Note"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Job Card'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Job Card"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Job Card"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Sales Order and Purchase Order each get a type equal to their name; neither is folded
        ' into "Sales" or "Purchase".
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales Order'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales Order"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales Order"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase Order'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase Order"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase Order"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Opening Stock'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Opening Stock"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Opening Stock"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Stock Adjustment IN and Stock Adjustment OUT are separate names, each typed with its own
        ' name, so a table holding only one of them still gets the other added here.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Adjustment IN'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Stock Adjustment IN"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Stock Adjustment IN"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Adjustment OUT'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Stock Adjustment OUT"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Stock Adjustment OUT"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        ' Example: if an older table already holds a Production row with an empty type, the name
        ' box shows "Production", nothing is added here, and the row is left for the second pass
        ' to repair.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Production'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Production"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Production"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Production"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Physical Stock'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Physical Stock"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Physical Stock"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' Proforma Invoice is found only by this exact spelling; a row named any other way counts
        ' as absent and a new row is added beside it.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Proforma Invoice'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Proforma Invoice"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Proforma Invoice"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Project'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Project"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Project"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Project"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' Location Transfer is the last name in the "Vouchers" group; every block after it puts
        ' its row in "Journal".
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Location Transfer'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Vouchers"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Location Transfer"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Location Transfer"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' From here cell 2 gets "Journal". The lookup still tests only the name, so an existing
        ' Receipt row counts as present whatever its group is, and no second Receipt row is added.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Journal"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Receipt"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Receipt"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Payment'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Payment"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Journal"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Payment"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Payment"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' The name, group and type are all "Journal" here; the group column and the type column
        ' are still separate values written to cells 2 and 3.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Journal'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Journal"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Journal"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Journal"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Journal"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Contra follows the same pattern: added in "Journal" with type "Contra" only when no
        ' Contra row is found.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Contra'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Contra"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Journal"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Contra"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Contra"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Opening and Opening Stock are separate names. The exact-match filter keeps an existing
        ' Opening Stock row from satisfying this lookup.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Opening'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Opening"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Journal"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Opening"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Opening"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        ' JournalAdv is written without a space and is matched exactly that way.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'JournalAdv'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "JournalAdv"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Journal"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "JournalAdv"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "JournalAdv"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' The parentheses sit inside the quoted value, so the filter treats them as plain text and
        ' matches only the whole name "Receipt (Customers)".
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt (Customers)'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt (Customers)"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Journal"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Receipt (Customers)"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Receipt (Customers)"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        ' This is the last name of the first pass. Once its block ends without an exception, every
        ' listed name has at least one saved row, either found or just added, and that is what the
        ' second pass works on.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Payment (Suppliers)'"
        If VoucherNameTextBox.Text = "" Then

            SelectNewRow(VoucherNamesTBLDataGridView, VoucherNamesTBLBindingSource.AddNew())
            VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Payment (Suppliers)"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(2).Value = "Journal"
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Payment (Suppliers)"
            If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
                VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Payment (Suppliers)"
            End If
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' The second pass goes over the same names in the same order. Rows added by the first pass
        ' already have a type, so here only rows that existed before the click and still have an
        ' empty type are changed.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales'"
        ' A found row shows its name, and an empty type box marks a missing type. A row whose type
        ' is set, even to something other than the value below, is left as it is.
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            ' The write goes through the grid's current row, so it depends on the grid having
            ' followed the binding source to the filtered row. The value is the same one the first
            ' pass uses for Sales.
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            ' Validate, EndEdit and Update commit and save this one repaired row before the filter
            ' moves on, so each repair is stored on its own.
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Cash Memo, Service Register and POS below are all repaired to "Sales", which matches the
        ' rows the first pass adds for them.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Cash Memo'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Service Register'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'POS'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales Return'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales Return"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Local Purchase is repaired to "Purchase", the same mapping as in the first pass.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Local Purchase'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        ' Example: an old Purchase Return row with an empty type shows "Purchase Return" in the
        ' name box and nothing in the type box, so the condition holds and the type becomes
        ' "Purchase Return". With type "Purchase" already set, the row is skipped.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase Return'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase Return"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Transfer'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Stock Transfer"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        ' When the Quotation row was just added by the first pass, its type box shows "Quotation"
        ' and this block does nothing.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Quotation'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Quotation"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Delivery Note'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Delivery Note"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt Note'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Receipt Note"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Job Card'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Job Card"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales Order'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Sales Order"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase Order'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Purchase Order"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Only the type column is written. A row that existed without a group keeps an empty group
        ' after this pass.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Opening Stock'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Opening Stock"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Adjustment IN'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Stock Adjustment IN"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Adjustment OUT'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Stock Adjustment OUT"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Production'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Production"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If



        ' Physical Stock is repaired to its own name, as in the first pass.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Physical Stock'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Physical Stock"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Proforma Invoice'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Proforma Invoice"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Project'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Project"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Location Transfer'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Location Transfer"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' From Receipt on come the "Journal" names. The repair still writes only the type and
        ' leaves cell 2 as it is.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Receipt"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Payment'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Payment"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Journal'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Journal"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Contra is repaired to "Contra" under the same rule: a found row, an empty type, then one
        ' save.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Contra'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Contra"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Opening'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Opening"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'JournalAdv'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "JournalAdv"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt (Customers)'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Receipt (Customers)"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' This is the last repair. If any Update before this point throws, the handler stops there
        ' and the admin step is not called; a later run skips every name already saved and repairs
        ' only what is still empty.
        VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Payment (Suppliers)'"
        If VoucherNameTextBox.Text <> "" And VoucherTypeVCTextBox.Text = "" Then
            VoucherNamesTBLDataGridView.CurrentRow.Cells(3).Value = "Payment (Suppliers)"
            Me.Validate()
            VoucherNamesTBLBindingSource.EndEdit()
            VoucherNamesTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If


        ' The filter is still set to Payment (Suppliers) when the next step starts, so
        ' VoucherNamesTBLBindingSource shows only that name until something resets it. The same
        ' sender and event args are passed on to the admin account step, which gives the rights on
        ' these names.
        AdminBtn_Click(sender, e)
    End Sub


End Class
