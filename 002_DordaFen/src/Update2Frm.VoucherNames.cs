/*
 * Creates any missing rows in the voucher-name table and fills in blank types on rows that already
 * exist. One click handler works through a fixed list of 31 voucher names twice. For each name it
 * narrows VoucherNamesTBLBindingSource with a Filter on VoucherName, then reads the name and type
 * text boxes to decide what to do. The first pass inserts a row for each name whose text box comes
 * back empty. The second pass writes a type into a found row whose type box is empty. Every change
 * is saved through Validate, EndEdit and the table adapter's Update before the next filter, and
 * the handler then passes control to SectionBTN_Click.
 */
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Update2Frm : Form
    {
        /// <summary>
        /// Runs two passes over the same 31 names, with the same name-to-type mapping in both. In
        /// the first pass, an empty name box means "no row for this name yet", so a row is appended
        /// with the name in column 1, the group ("Vouchers" or "Journal") in column 2 and the type
        /// in column 3. In the second pass, a non-empty name box with an empty type box means a row
        /// exists but has no type, so only column 3 is written. Each insert or edit is written to
        /// the database on its own, one call at a time.
        /// </summary>
        private void VoucherNamesBtn_Click(object sender, EventArgs e)
        {
            // The filter uses DataView row-filter syntax, with the name in single quotes. The name
            // box is only checked after the filter is set, so the check sees the filtered list.
            // Whether it reflects that list depends on the box following this binding source's
            // current row.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales'";
            // Operators.CompareString with binary comparison (false) returns 0 when the text
            // equals the empty string. Under Visual Basic string rules a null Text also counts as
            // empty. Whitespace does not count, so a name box holding only a space skips the
            // insert.
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                // AddNew appends a new item to the filtered list and makes it the binding source's
                // current item. The grid's CurrentRow, written to on the next lines, is expected
                // to be that new item.
                VoucherNamesTBLBindingSource.AddNew();
                // Column 1 receives exactly the literal used in the filter above. If the two
                // literals ever differ, the next click will find no row for the filtered name and
                // insert another one each time.
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Sales";
                // Column 2 holds the group. The first 23 names, Sales through Location Transfer,
                // get "Vouchers". The last 8, Receipt through Payment (Suppliers), get "Journal".
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                // Column 3 holds the type. For Sales the type equals the name, so the new row
                // reads Sales / Vouchers / Sales.
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                // The single & evaluates both comparisons before combining them, unlike &&. The
                // result is the same boolean. When the test holds, column 3 receives the same
                // value written just above, so the row ends up with the same type either way.
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                // Form.Validate runs validation on the control that last took focus, so pending
                // edits in it reach the binding first. It is called before EndEdit so those edits
                // are part of the row being committed.
                Validate();
                // EndEdit turns the pending new row into a real row of the underlying table. A row
                // still in the AddNew state is not yet in the table, so Update would not send it.
                VoucherNamesTBLBindingSource.EndEdit();
                // Update writes the changes in DordaFenDBDataSet for this table to the database.
                // If it throws, the exception leaves the handler: rows saved by earlier names stay
                // saved, later names are not processed, and SectionBTN_Click is not reached.
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Changing the filter moves the current item to whatever matches "Cash Memo". The
            // Sales row just saved drops out of view. Cash Memo is stored with type "Sales", not
            // its own name: Cash Memo / Vouchers / Sales.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Cash Memo'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Cash Memo";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Service Register is the third name that maps to type "Sales", giving Service
            // Register / Vouchers / Sales.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Service Register'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Service Register";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // POS also maps to type "Sales". After it, every remaining name in the Vouchers group
            // except Local Purchase uses its own name as its type.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'POS'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "POS";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // From Sales Return on, the type repeats the name: Sales Return / Vouchers / Sales
            // Return.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales Return'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Sales Return";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales Return";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales Return";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Purchase keeps its own name as type, giving Purchase / Vouchers / Purchase. Local
            // Purchase, next, reuses this type.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Purchase";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Local Purchase is the one non-sales name whose type differs from its name. It is
            // stored as Local Purchase / Vouchers / Purchase.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Local Purchase'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Local Purchase";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Purchase Return gets its own type rather than "Purchase", the same way Sales Return
            // keeps its own type rather than "Sales".
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase Return'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Purchase Return";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase Return";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase Return";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Each block keeps the same order: set the filter, test the name box, add the row,
            // write columns 1 to 3, save. Later blocks depend on the filter being changed first,
            // because the test reads the box after the filter change.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Transfer'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Stock Transfer";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Stock Transfer";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Stock Transfer";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Quotation is inserted as Quotation / Vouchers / Quotation when the filter finds no
            // row, that is, when the name box is empty.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Quotation'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Quotation";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Quotation";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Quotation";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // If the table already has a Delivery Note row, the name box is not empty, so this
            // block adds nothing and makes no database call.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Delivery Note'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Delivery Note";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Delivery Note";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Delivery Note";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Receipt Note is a separate name from Receipt, which comes later. The filter uses =,
            // not LIKE, so the two never match each other's rows.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt Note'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Receipt Note";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Receipt Note";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Receipt Note";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Job Card is stored with its own name as type, in the Vouchers group.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Job Card'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Job Card";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Job Card";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Job Card";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Sales Order and Purchase Order, next, each get their own type rather than "Sales" or
            // "Purchase".
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales Order'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Sales Order";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales Order";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales Order";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Purchase Order is written as Purchase Order / Vouchers / Purchase Order.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase Order'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Purchase Order";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase Order";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase Order";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Opening Stock is a different name from Opening in the Journal group. The exact-match
            // filter keeps their rows apart.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Opening Stock'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Opening Stock";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Opening Stock";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Opening Stock";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // The stock adjustment names differ only by their IN and OUT suffix. The comparison is
            // on the whole string, so the two rows are checked and inserted separately.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Adjustment IN'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Stock Adjustment IN";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Stock Adjustment IN";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Stock Adjustment IN";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Stock Adjustment OUT gets its own row and type, independent of the IN row checked
            // just before.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Adjustment OUT'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Stock Adjustment OUT";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Stock Adjustment OUT";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Stock Adjustment OUT";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Production is added only when the filter for 'Production' leaves the name box empty.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Production'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Production";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Production";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Production";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Physical Stock follows the same insert-and-save steps as the names before it.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Physical Stock'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Physical Stock";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Physical Stock";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Physical Stock";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Proforma Invoice is stored with its own name as type.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Proforma Invoice'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Proforma Invoice";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Proforma Invoice";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Proforma Invoice";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Project keeps its own name as type in the Vouchers group.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Project'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Project";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Project";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Project";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Location Transfer is the last name in the Vouchers group. Every block after it
            // writes "Journal" into column 2.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Location Transfer'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Location Transfer";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Vouchers";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Location Transfer";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Location Transfer";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Receipt starts the Journal group, written as Receipt / Journal / Receipt. Its filter
            // matches only the exact text, so Receipt Note and Receipt (Customers) rows do not
            // satisfy it.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Receipt";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Journal";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Receipt";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Receipt";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Payment is inserted as Payment / Journal / Payment. It is separate from Payment
            // (Suppliers), checked at the end of the pass.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Payment'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Payment";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Journal";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Payment";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Payment";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Journal is the one name whose name, group and type are all the same string: Journal
            // / Journal / Journal.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Journal'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Journal";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Journal";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Journal";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Journal";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Contra is written into the Journal group with its own name as type.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Contra'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Contra";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Journal";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Contra";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Contra";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Opening belongs to the Journal group and is distinct from Opening Stock in the
            // Vouchers group.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Opening'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Opening";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Journal";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Opening";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Opening";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // JournalAdv is a single word with no space, and the filter matches it exactly as
            // written.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'JournalAdv'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "JournalAdv";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Journal";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "JournalAdv";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "JournalAdv";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // The parentheses sit inside the quoted literal, so the row filter reads them as part
            // of the string, not as grouping.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt (Customers)'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Receipt (Customers)";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Journal";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Receipt (Customers)";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Receipt (Customers)";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // This is the last insert of the first pass. When it finishes, every name in the list
            // either had a row already or has just been added and saved.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Payment (Suppliers)'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLBindingSource.AddNew();
                VoucherNamesTBLDataGridView.CurrentRow.Cells[1].Value = "Payment (Suppliers)";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[2].Value = "Journal";
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Payment (Suppliers)";
                if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
                    VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Payment (Suppliers)";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // The second pass repeats the filter for each name. Here it acts when the name box has
            // text but the type box is empty, meaning a row exists without a type.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales'";
            // Both boxes are read after the filter change. For a row inserted in the first pass,
            // column 3 was already set, so this test is expected to find its type box filled and
            // leave the row alone.
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                // The grid's CurrentRow is written directly. This needs the filtered grid to have
                // a current row, which the non-empty name box suggests when the box follows this
                // binding source.
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                // The same Validate, EndEdit and Update sequence as the first pass commits this
                // single-cell change before the filter moves to the next name.
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // The second pass uses the first pass's mapping, so a typeless Cash Memo row is
            // repaired to type "Sales", not "Cash Memo".
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Cash Memo'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // A Service Register row with a blank type also receives "Sales".
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Service Register'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // POS is the last name repaired to "Sales". The blocks from Sales Return on write the
            // name itself, except Local Purchase.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'POS'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales Return'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales Return";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // A typeless Purchase row receives "Purchase".
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Local Purchase is repaired to "Purchase", matching the type its row would have been
            // given when inserted.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Local Purchase'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Purchase Return keeps a type of its own here too, the same as in the first pass.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase Return'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase Return";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Only column 3 is touched in this pass. The name in column 1 and the group in column
            // 2 of an existing row are left exactly as stored.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Transfer'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Stock Transfer";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Quotation'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Quotation";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Delivery Note'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Delivery Note";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt Note'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Receipt Note";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // A Job Card row whose type box is empty gets "Job Card" and is saved immediately.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Job Card'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Job Card";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Sales Order'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Sales Order";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Purchase Order'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Purchase Order";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Opening Stock'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Opening Stock";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // The IN and OUT adjustment rows are checked and repaired one at a time, each with its
            // own filter and save.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Adjustment IN'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Stock Adjustment IN";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Stock Adjustment OUT'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Stock Adjustment OUT";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Production'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Production";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Physical Stock'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Physical Stock";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // If the name box is empty here, there is still no Proforma Invoice row (for example
            // because the first-pass save failed for it), and this block skips it.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Proforma Invoice'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Proforma Invoice";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Project'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Project";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Location Transfer'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Location Transfer";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // Receipt opens the Journal group in the second pass. As in the first pass, the exact
            // filter excludes Receipt Note and Receipt (Customers).
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Receipt";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Payment'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Payment";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // A Journal row without a type is repaired to "Journal", the same string as its name
            // and group.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Journal'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Journal";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Contra'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Contra";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Opening'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Opening";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // A JournalAdv row with a blank type receives "JournalAdv".
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'JournalAdv'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "JournalAdv";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Receipt (Customers)'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Receipt (Customers)";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // This is the last repair block. After it, the binding source is still filtered on
            // 'Payment (Suppliers)', and that filter is still in place when control passes on.
            VoucherNamesTBLBindingSource.Filter = "VoucherName = 'Payment (Suppliers)'";
            if (Operators.CompareString(VoucherNameTextBox.Text, "", false) != 0 & Operators.CompareString(VoucherTypeVCTextBox.Text, "", false) == 0)
            {
                VoucherNamesTBLDataGridView.CurrentRow.Cells[3].Value = "Payment (Suppliers)";
                Validate();
                VoucherNamesTBLBindingSource.EndEdit();
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            // The handler forwards its own sender and event args to SectionBTN_Click, so both
            // steps run in one click. GetObjectValue returns a boxed value type as a copy and any
            // other object unchanged, so the sender reference passes through as is.
            SectionBTN_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
    }
}
