' Seeds two lookup tables with a fixed list of rows: VAT categories in the tax category table,
' then currencies in the currency table, and then passes on to the account-group setup. Each entry
' follows one pattern: set the binding source filter to the entry's name and read the bound text
' box to see whether a row matched. Only if the box is empty does it add a row through the binding
' source, fill the grid's current row by column position, commit the edit and save through the
' table adapter. Both tables live in the shared DordaFenDBDataSet, and each adapter's Update
' writes that table's pending rows to the database one entry at a time. The tax handler calls the
' currency handler at its end, and the currency handler calls AccGroupBtn_Click, so these calls
' fix the order of the setup.
Partial Public Class Update2Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its Filter is replaced before every tax check, and its AddNew creates each missing category
    ''' row. The existence test assumes the tax text box follows this source's current row.
    ''' </summary>
    Friend WithEvents TaxCategoryHeadBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Update is called with the whole dataset right after each category is added, sending that
    ''' table's pending new row to the database.
    ''' </summary>
    Friend WithEvents TaxCategoryHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TaxCategoryHeadTableAdapter
    ''' <summary>
    ''' Besides being passed to SelectNewRow, this grid is used only through CurrentRow, whose cells
    ''' get each new category's values by index. The grid's column order therefore decides which
    ''' fields are filled.
    ''' </summary>
    Friend WithEvents TaxCategoryHeadDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Nothing in this code writes to this box. It is read only as a yes or no test of whether the
    ''' current filter matched a tax row.
    ''' </summary>
    Friend WithEvents TAXCatShorNameTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Used for currencies the way the tax source is used for categories: Filter is set per
    ''' currency name, and AddNew is called for each missing one.
    ''' </summary>
    Friend WithEvents CurrencyHeadBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Saves the currency rows held in DordaFenDBDataSet after each add, at the same point in the
    ''' steps as the tax adapter.
    ''' </summary>
    Friend WithEvents CurrencyHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.CurrencyHeadTableAdapter
    ''' <summary>
    ''' After each add, index 1 of its CurrentRow gets the currency text and index 2 gets "0" or
    ''' "1".
    ''' </summary>
    Friend WithEvents CurrencyHeadDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Only read here. Empty text after a filter change is taken to mean that currency is absent.
    ''' </summary>
    Friend WithEvents CurrencyTextBox As System.Windows.Forms.TextBox

    'Tax Category ----------------------------------------------------------
    Private Sub TaxCategBtn_Click(sender As Object, e As EventArgs)

        ' Adds each standard VAT category that is not yet stored, then runs the currency setup.
        ' Every block checks the name and adds the row only if the check finds nothing, so running
        ' this again adds nothing for names already present.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Standard Rated Sales'"
        ' An empty text box is the only existence test. It reads empty when the filter above
        ' leaves no row to show, so a blank name stored in a matching row would also count as
        ' missing.
        If TAXCatShorNameTextBox.Text = "" Then
            ' AddNew makes the new row the current one, so CurrentRow in the lines below is that
            ' new row and not an existing category.
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            ' Cells are set by position, not by name. Reordering or inserting grid columns changes
            ' which fields get these values. Column 0 is never set here and keeps whatever default
            ' the new row gets.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Standard Rated Sales"
            ' Column 2 receives the same text as column 1 in every tax block, so both hold the
            ' full category name.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Standard Rated Sales"
            ' The group text is written exactly as "OUTPUT", "INPUT", "Payment" or "Total", with
            ' the same spelling and case in every block of this method.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "OUTPUT"
            ' Every tax block writes "Bahrain" to column 4. No block writes any other value there.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            ' Column 5 gets a number written as text. Across the blocks the values rise from 1 to
            ' 25 in the order the blocks run, but not one step at a time: the block after "10"
            ' writes "12".
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "1"
            ' Validate pushes the grid's pending cell edits into the bound row before the add is
            ' ended.
            Me.Validate()
            ' EndEdit ends the pending AddNew. Until then the row is not yet part of the table, so
            ' Update would not see it.
            TaxCategoryHeadBindingSource.EndEdit()
            ' Each category is saved as soon as it is added. If Update throws, the remaining
            ' categories, the currency setup and the account-group step are not reached.
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' Every block repeats the same steps, and only the name, group and number change. The name
        ' sits inside single quotes in the filter expression, so any name containing a quote must
        ' have it doubled ('') there.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Sales To Registered Tax Payers In Other GCC States'"
        ' On a first run no row has this name, so the box is empty and the row is added with
        ' number "2". On a later run the saved row passes the filter, the box shows text and the
        ' whole block is skipped.
        If TAXCatShorNameTextBox.Text = "" Then
            ' The object AddNew returns is passed along with the grid to SelectNewRow. The cell
            ' writes that follow use CurrentRow, so they depend on that new row being current.
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Sales To Registered Tax Payers In Other GCC States"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Sales To Registered Tax Payers In Other GCC States"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "OUTPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "2"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            ' The save happens before the filter moves to the next name, so a failure in a later
            ' block leaves this category already stored.
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' A later run skips this block only if a stored row's TAXCatShorName equals this filter
        ' text exactly, so the name written below has to reach that field unchanged.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Sales Subject To Domestic Reverse Charge Mechanism'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Sales Subject To Domestic Reverse Charge Mechanism"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Sales Subject To Domestic Reverse Charge Mechanism"
            ' Still the "OUTPUT" group, which the first six categories share.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "OUTPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "3"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' The name appears three times in each block: in the filter and in columns 1 and 2.
        ' Editing the filter text alone means the next run no longer finds the stored row and adds
        ' another.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Zero Rated Domestic Sales'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Zero Rated Domestic Sales"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Zero Rated Domestic Sales"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "OUTPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            ' Number "4" follows the "3" of the block before. The OUTPUT blocks here take 1 to 6,
            ' and one more OUTPUT block near the end takes 25.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "4"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' Only the name is checked. If an "Exports" row already exists with other values in its
        ' other columns, the filter shows it and this block adds nothing.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Exports'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Exports"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Exports"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "OUTPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "5"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' Setting Filter replaces the previous expression rather than adding to it, so at this
        ' point only "Exempt Sales" limits the view.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Exempt Sales'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Exempt Sales"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Exempt Sales"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "OUTPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            ' Number "6" ends the first run of OUTPUT categories.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "6"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' From here the categories are written with the "INPUT" group.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Standard Rated Domestic Purchases'"
        ' Same check and save as the OUTPUT blocks. From here on, only the group text and the
        ' numbers differ.
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Standard Rated Domestic Purchases"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Standard Rated Domestic Purchases"
            ' Column 3 gets "INPUT" for this category and for the six that follow.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "INPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            ' Numbering continues from the OUTPUT blocks at 7 rather than starting again at 1.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "7"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' These long names contain no single quote, so they sit inside the filter's quotes exactly
        ' as written.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Imports Subject To VAT Either Paid At Customs Or Deferred'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Imports Subject To VAT Either Paid At Customs Or Deferred"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Imports Subject To VAT Either Paid At Customs Or Deferred"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "INPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "8"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            ' As in each block, this save is not reached when the filter found the category
            ' already stored.
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' A stored row with this name but a different group or number is left as it is, and no
        ' second row is added.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Imports Subject To VAT Accounted For Through Reverse Charge Mechanism"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Imports Subject To VAT Accounted For Through Reverse Charge Mechanism"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "INPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "9"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Purchases Subject To Domestic Reverse Charge Mechanism'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Purchases Subject To Domestic Reverse Charge Mechanism"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Purchases Subject To Domestic Reverse Charge Mechanism"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "INPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "10"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Zero Rated Purchases'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Zero Rated Purchases"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Zero Rated Purchases"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "INPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            ' Each number is a literal in its own block and is not worked out from the block's
            ' position, so moving a block does not renumber it.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "12"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Exempt Purchases'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Exempt Purchases"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Exempt Purchases"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "INPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            ' Number "13" sits between "12" above and "14" below.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "13"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' Last "INPUT" category, number 14. The next block starts the Payment group at 15.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Purchases From Non Registered Supplier'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Purchases From Non Registered Supplier"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Purchases From Non Registered Supplier"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "INPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "14"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' From here the categories are written with the "Payment" group.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Out Of Scope'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Out of Scope"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Out of Scope"
            ' Column 3 holds "Payment" for this block and the five after it, which take the
            ' numbers 15 to 20.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "Payment"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "15"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Standard Rated Domestic'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Standard Rated Domestic"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Standard Rated Domestic"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "Payment"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "16"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' Every If stands alone and nothing returns early, so each block's check still runs when
        ' earlier blocks were skipped.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Standard Rated Import'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Standard Rated Import"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Standard Rated Import"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "Payment"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "17"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' The filter and both cells use this spelling exactly, so the name is matched as it
        ' stands.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Zero Rated Demestic'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Zero Rated Demestic"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Zero Rated Demestic"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "Payment"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "18"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Zero Rated Import'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Zero Rated Import"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Zero Rated Import"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "Payment"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "19"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' The filter tests equality, so "Exempt Sales" and "Exempt Purchases" do not match
        ' "Exempted". Each of the three is checked and added separately.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Exempted'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Exempted"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Exempted"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "Payment"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "20"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' From here the categories are written with the "Total" group.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Total VAT Due For Current Period'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Total VAT Due For Current Period"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Total VAT Due For Current Period"
            ' Column 3 holds "Total" for four categories, numbered 21 to 24.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "Total"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "21"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Corrections From Previous Period'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Corrections From Previous Period"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Corrections From Previous Period"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "Total"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "22"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'VAT Credit Carried Forward From Previous Periods'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "VAT Credit Carried Forward From Previous Periods"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "VAT Credit Carried Forward From Previous Periods"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "Total"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "23"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Net VAT Due Or Reclaimed'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Net VAT Due Or Reclaimed"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Net VAT Due Or Reclaimed"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "Total"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "24"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' This category comes after the totals but is written with the "OUTPUT" group.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Profit Margin Scheme'"
        If TAXCatShorNameTextBox.Text = "" Then
            SelectNewRow(TaxCategoryHeadDataGridView, TaxCategoryHeadBindingSource.AddNew())
            TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = "Profit Margin Scheme"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "Profit Margin Scheme"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = "OUTPUT"
            TaxCategoryHeadDataGridView.CurrentRow.Cells(4).Value = "Bahrain"
            ' Number "25" is the highest written. This block runs last, so on an empty table this
            ' is the last category saved before the currency step.
            TaxCategoryHeadDataGridView.CurrentRow.Cells(5).Value = "25"
            Me.Validate()
            TaxCategoryHeadBindingSource.EndEdit()
            ' This is the final tax save. After it, the filter left on the tax source is "Profit
            ' Margin Scheme".
            TaxCategoryHeadTableAdapter.Update(DordaFenDBDataSet)
        End If
        ' The currency step runs next with the same sender and e, so one call here runs the tax,
        ' currency and account-group setup in that order.
        CurrencyBTN_Click(sender, e)
    End Sub

    'Currency Head-------------------------------------------------------------
    Private Sub CurrencyBTN_Click(sender As Object, e As EventArgs)
        ' Adds each listed currency that is not yet stored, using the same check, add and save
        ' steps as the tax categories. It can also be run on its own, and it adds nothing for
        ' names already present.
        CurrencyHeadBindingSource.Filter = "Currency = 'AED-Emirati Dirham'"
        ' An empty box means the filter above matched no currency row.
        If CurrencyTextBox.Text = "" Then
            ' The currency blocks use only the currency grid and source and do not touch the tax
            ' objects, so the tax filter set last stays as it was.
            SelectNewRow(CurrencyHeadDataGridView, CurrencyHeadBindingSource.AddNew())
            ' Each currency is written as a code, a hyphen and a name. The filter compares the
            ' Currency field with this same text, so any difference in spacing or spelling makes
            ' the next run add a second row.
            CurrencyHeadDataGridView.CurrentRow.Cells(1).Value = "AED-Emirati Dirham"
            ' Column 2 gets "0" for every currency in this method except "Home Currency".
            CurrencyHeadDataGridView.CurrentRow.Cells(2).Value = "0"
            Me.Validate()
            CurrencyHeadBindingSource.EndEdit()
            ' The save happens right away for each currency. If it throws, later currencies and
            ' the account-group step are skipped.
            CurrencyHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' Every currency block has the same form. Only the text in the filter and in column 1
        ' changes.
        CurrencyHeadBindingSource.Filter = "Currency = 'USD-US Dollar'"
        If CurrencyTextBox.Text = "" Then
            SelectNewRow(CurrencyHeadDataGridView, CurrencyHeadBindingSource.AddNew())
            CurrencyHeadDataGridView.CurrentRow.Cells(1).Value = "USD-US Dollar"
            CurrencyHeadDataGridView.CurrentRow.Cells(2).Value = "0"
            Me.Validate()
            CurrencyHeadBindingSource.EndEdit()
            CurrencyHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        CurrencyHeadBindingSource.Filter = "Currency = 'SAR-Saudi Arabian Riyal'"
        If CurrencyTextBox.Text = "" Then
            SelectNewRow(CurrencyHeadDataGridView, CurrencyHeadBindingSource.AddNew())
            CurrencyHeadDataGridView.CurrentRow.Cells(1).Value = "SAR-Saudi Arabian Riyal"
            CurrencyHeadDataGridView.CurrentRow.Cells(2).Value = "0"
            Me.Validate()
            CurrencyHeadBindingSource.EndEdit()
            CurrencyHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' A Qatari entry stored under different text, for example the code alone, would not match
        ' this filter, so this block would still add its own row.
        CurrencyHeadBindingSource.Filter = "Currency = 'QAR-Qatari Riyal'"
        If CurrencyTextBox.Text = "" Then
            SelectNewRow(CurrencyHeadDataGridView, CurrencyHeadBindingSource.AddNew())
            CurrencyHeadDataGridView.CurrentRow.Cells(1).Value = "QAR-Qatari Riyal"
            CurrencyHeadDataGridView.CurrentRow.Cells(2).Value = "0"
            Me.Validate()
            CurrencyHeadBindingSource.EndEdit()
            CurrencyHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        CurrencyHeadBindingSource.Filter = "Currency = 'OMR-Omani Rial'"
        If CurrencyTextBox.Text = "" Then
            SelectNewRow(CurrencyHeadDataGridView, CurrencyHeadBindingSource.AddNew())
            CurrencyHeadDataGridView.CurrentRow.Cells(1).Value = "OMR-Omani Rial"
            CurrencyHeadDataGridView.CurrentRow.Cells(2).Value = "0"
            Me.Validate()
            CurrencyHeadBindingSource.EndEdit()
            CurrencyHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        CurrencyHeadBindingSource.Filter = "Currency = 'BHD-Bahraini Dinar'"
        If CurrencyTextBox.Text = "" Then
            SelectNewRow(CurrencyHeadDataGridView, CurrencyHeadBindingSource.AddNew())
            CurrencyHeadDataGridView.CurrentRow.Cells(1).Value = "BHD-Bahraini Dinar"
            CurrencyHeadDataGridView.CurrentRow.Cells(2).Value = "0"
            Me.Validate()
            CurrencyHeadBindingSource.EndEdit()
            CurrencyHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        CurrencyHeadBindingSource.Filter = "Currency = 'KWD-Kuwaiti Dinar'"
        If CurrencyTextBox.Text = "" Then
            SelectNewRow(CurrencyHeadDataGridView, CurrencyHeadBindingSource.AddNew())
            CurrencyHeadDataGridView.CurrentRow.Cells(1).Value = "KWD-Kuwaiti Dinar"
            CurrencyHeadDataGridView.CurrentRow.Cells(2).Value = "0"
            Me.Validate()
            CurrencyHeadBindingSource.EndEdit()
            CurrencyHeadTableAdapter.Update(DordaFenDBDataSet)
        End If

        ' "EUR-Euro" is the last currency given "0". On an empty table, rows are added in the
        ' order these blocks appear.
        CurrencyHeadBindingSource.Filter = "Currency = 'EUR-Euro'"
        If CurrencyTextBox.Text = "" Then
            SelectNewRow(CurrencyHeadDataGridView, CurrencyHeadBindingSource.AddNew())
            CurrencyHeadDataGridView.CurrentRow.Cells(1).Value = "EUR-Euro"
            CurrencyHeadDataGridView.CurrentRow.Cells(2).Value = "0"
            Me.Validate()
            CurrencyHeadBindingSource.EndEdit()
            CurrencyHeadTableAdapter.Update(DordaFenDBDataSet)
        End If


        ' "Home Currency" is the only entry in this method written with "1" in column 2.
        CurrencyHeadBindingSource.Filter = "Currency = 'Home Currency'"
        ' If "Home Currency" already exists, its stored column 2 value is left unchanged, whatever
        ' it holds.
        If CurrencyTextBox.Text = "" Then
            SelectNewRow(CurrencyHeadDataGridView, CurrencyHeadBindingSource.AddNew())
            CurrencyHeadDataGridView.CurrentRow.Cells(1).Value = "Home Currency"
            CurrencyHeadDataGridView.CurrentRow.Cells(2).Value = "1"
            Me.Validate()
            CurrencyHeadBindingSource.EndEdit()
            ' This save comes last among the currencies, after all eight coded currencies above.
            CurrencyHeadTableAdapter.Update(DordaFenDBDataSet)
        End If
        ' The account-group step runs after all currencies, again with the same sender and e. The
        ' last filters set above stay on both binding sources after this returns.
        AccGroupBtn_Click(sender, e)
    End Sub


End Class
