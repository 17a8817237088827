' Seeds default setup rows into several database tables through data-bound grids, and fills in
' missing ledger display names. The handlers form a chain in which each ends by calling the next.
' A click on AccGroupBtn therefore runs account groups, tax classes, ledgers, serial settings,
' item head settings and serial ledger settings in that order, and a click on a later button
' starts the chain from that point. For each named default the code filters the table's binding
' source, adds a row only when the matching text box is empty, fills cells by column position,
' then commits and saves through the table adapter. Filters set here are never cleared, so each
' name-keyed binding source stays filtered on the last name it checked.
Partial Public Class Update2Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each table is worked through a binding source, a table adapter and a grid. For the
    ''' name-keyed tables, a text box's Text is the emptiness test run before seeding. New values
    ''' are always written through the grid's CurrentRow rather than the binding source's current
    ''' item.
    ''' </summary>
    Friend WithEvents AccountGroupHeadBindingSource As BindingSource
    Friend WithEvents AccountGroupHeadTableAdapter As DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter
    Friend WithEvents AccountGroupHeadDataGridView As DataGridView
    Friend WithEvents GroupNameTextBox As TextBox
    Friend WithEvents TaxHeadTblBindingSource As BindingSource
    Friend WithEvents TaxHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter
    Friend WithEvents TaxHeadTblDataGridView As DataGridView
    Friend WithEvents TaxSpecifcIDTextBox As TextBox
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents LedgerHeadTblDataGridView As DataGridView
    Friend WithEvents LedDisplayNameTextBox As TextBox
    Friend WithEvents SerialsTBLBindingSource As BindingSource
    Friend WithEvents SerialsTBLTableAdapter As DordaFenDBDataSetTableAdapters.SerialsTBLTableAdapter
    Friend WithEvents SerialsTBLDataGridView As DataGridView
    Friend WithEvents ItemHeadSettingsBindingSource As BindingSource
    Friend WithEvents ItemHeadSettingsTableAdapter As DordaFenDBDataSetTableAdapters.ItemHeadSettingsTableAdapter
    Friend WithEvents ItemHeadSettingsDataGridView As DataGridView
    Friend WithEvents SerialsLedTBLBindingSource As BindingSource
    Friend WithEvents SerialsLedTBLTableAdapter As DordaFenDBDataSetTableAdapters.SerialsLedTBLTableAdapter
    Friend WithEvents SerialsLedTBLDataGridView As DataGridView

    ''' <summary>
    ''' Adds the three account groups below one at a time, each only when the check after its filter
    ''' finds GroupNameTextBox empty. Calling this again therefore adds no second copy of a group
    ''' whose name the check already sees.
    ''' </summary>
    Private Sub AccGroupBtn_Click(sender As Object, e As EventArgs) Handles AccGroupBtn.Click
        ' Setting Filter replaces any earlier filter on this binding source, so every check looks
        ' at one group name only.
        AccountGroupHeadBindingSource.Filter = "GroupName = 'Loan Receivables'"
        If GroupNameTextBox.Text = "" Then
            ' The writes that follow go to CurrentRow, so they reach the added row only if that
            ' row is current once SelectNewRow returns.
            SelectNewRow(AccountGroupHeadDataGridView, AccountGroupHeadBindingSource.AddNew())
            ' Cell positions are fixed: 1 is the group name, 2 the parent class, 3 the Dr/Cr side.
            ' Column 0 is never written here.
            AccountGroupHeadDataGridView.CurrentRow.Cells(1).Value = "Loan Receivables"
            AccountGroupHeadDataGridView.CurrentRow.Cells(2).Value = "Assets"
            AccountGroupHeadDataGridView.CurrentRow.Cells(3).Value = "Dr"
            ' The order matters. Validate commits pending control edits, and EndEdit ends the edit
            ' on the new row. Only after that does Update send the added row to the database;
            ' skipping EndEdit can leave the row in edit mode and unsaved.
            Me.Validate()
            AccountGroupHeadBindingSource.EndEdit()
            AccountGroupHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' The new filter hides the group just added, so this check is not affected by it.
        AccountGroupHeadBindingSource.Filter = "GroupName = 'Loan Payables'"
        If GroupNameTextBox.Text = "" Then
            SelectNewRow(AccountGroupHeadDataGridView, AccountGroupHeadBindingSource.AddNew())
            AccountGroupHeadDataGridView.CurrentRow.Cells(1).Value = "Loan Payables"
            AccountGroupHeadDataGridView.CurrentRow.Cells(2).Value = "Liabilities"
            AccountGroupHeadDataGridView.CurrentRow.Cells(3).Value = "Cr"
            Me.Validate()
            AccountGroupHeadBindingSource.EndEdit()
            AccountGroupHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        AccountGroupHeadBindingSource.Filter = "GroupName = 'Long Term Liabilities'"
        If GroupNameTextBox.Text = "" Then
            SelectNewRow(AccountGroupHeadDataGridView, AccountGroupHeadBindingSource.AddNew())
            AccountGroupHeadDataGridView.CurrentRow.Cells(1).Value = "Long Term Liabilities"
            AccountGroupHeadDataGridView.CurrentRow.Cells(2).Value = "Liabilities"
            AccountGroupHeadDataGridView.CurrentRow.Cells(3).Value = "Cr"
            Me.Validate()
            AccountGroupHeadBindingSource.EndEdit()
            AccountGroupHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' Always continues the chain, whether or not any group was added above.
        TaxClassBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Adds five tax classes under the same filter, check and save pattern, keyed on
    ''' TaxSpecifcIDTextBox. Each row has seven value cells, written as strings.
    ''' </summary>
    Private Sub TaxClassBtn_Click(sender As Object, e As EventArgs) Handles TaxClassBtn.Click
        TaxHeadTblBindingSource.Filter = "TaxSpecifcID = 'PROFIT MARGIN 21'"
        If TaxSpecifcIDTextBox.Text = "" Then
            SelectNewRow(TaxHeadTblDataGridView, TaxHeadTblBindingSource.AddNew())
            TaxHeadTblDataGridView.CurrentRow.Cells(1).Value = "PROFIT MARGIN 21"
            ' Both profit margin entries and EXEMPT get "0" in every cell from 2 to 7.
            TaxHeadTblDataGridView.CurrentRow.Cells(2).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(3).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(4).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(5).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(6).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(7).Value = "0"
            Me.Validate()
            TaxHeadTblBindingSource.EndEdit()
            TaxHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' In a binding source filter, '=' compares the whole string, so the '%' here is a literal
        ' character and not a wildcard.
        TaxHeadTblBindingSource.Filter = "TaxSpecifcID = 'PROFIT MARGIN 10%'"
        If TaxSpecifcIDTextBox.Text = "" Then
            SelectNewRow(TaxHeadTblDataGridView, TaxHeadTblBindingSource.AddNew())
            TaxHeadTblDataGridView.CurrentRow.Cells(1).Value = "PROFIT MARGIN 10%"
            TaxHeadTblDataGridView.CurrentRow.Cells(2).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(3).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(4).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(5).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(6).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(7).Value = "0"
            Me.Validate()
            TaxHeadTblBindingSource.EndEdit()
            TaxHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        TaxHeadTblBindingSource.Filter = "TaxSpecifcID = 'EXEMPT'"
        If TaxSpecifcIDTextBox.Text = "" Then
            SelectNewRow(TaxHeadTblDataGridView, TaxHeadTblBindingSource.AddNew())
            TaxHeadTblDataGridView.CurrentRow.Cells(1).Value = "EXEMPT"
            TaxHeadTblDataGridView.CurrentRow.Cells(2).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(3).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(4).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(5).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(6).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(7).Value = "0"
            Me.Validate()
            TaxHeadTblBindingSource.EndEdit()
            TaxHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        TaxHeadTblBindingSource.Filter = "TaxSpecifcID = 'VAT 10%'"
        If TaxSpecifcIDTextBox.Text = "" Then
            SelectNewRow(TaxHeadTblDataGridView, TaxHeadTblBindingSource.AddNew())
            TaxHeadTblDataGridView.CurrentRow.Cells(1).Value = "VAT 10%"
            ' The VAT rows differ from the others only in cells 2 and 3, which both carry the
            ' rate: "10" here and "15" in the next block. Cells 4 to 7 stay "0".
            TaxHeadTblDataGridView.CurrentRow.Cells(2).Value = "10"
            TaxHeadTblDataGridView.CurrentRow.Cells(3).Value = "10"
            TaxHeadTblDataGridView.CurrentRow.Cells(4).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(5).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(6).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(7).Value = "0"
            Me.Validate()
            TaxHeadTblBindingSource.EndEdit()
            TaxHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        TaxHeadTblBindingSource.Filter = "TaxSpecifcID = 'VAT 15%'"
        If TaxSpecifcIDTextBox.Text = "" Then
            SelectNewRow(TaxHeadTblDataGridView, TaxHeadTblBindingSource.AddNew())
            TaxHeadTblDataGridView.CurrentRow.Cells(1).Value = "VAT 15%"
            TaxHeadTblDataGridView.CurrentRow.Cells(2).Value = "15"
            TaxHeadTblDataGridView.CurrentRow.Cells(3).Value = "15"
            TaxHeadTblDataGridView.CurrentRow.Cells(4).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(5).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(6).Value = "0"
            TaxHeadTblDataGridView.CurrentRow.Cells(7).Value = "0"
            Me.Validate()
            TaxHeadTblBindingSource.EndEdit()
            TaxHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' Moves on to the ledger step after all five tax checks have run.
        LedDisplayName_Click(sender, e)
    End Sub

    ''' <summary>
    ''' First copies cell 1 into cell 2 on ledger rows, then adds five named ledgers that are
    ''' missing. The loop walks whatever rows the binding source exposes at that moment, which
    ''' includes any LedName filter left by an earlier run of this method.
    ''' </summary>
    Private Sub LedDisplayName_Click(sender As Object, e As EventArgs) Handles LedDisplayName.Click
        ' LedInt is RowCount plus one, and the loop runs to LedInt - 1. For example, a grid
        ' showing 4 rows gives LedInt 5 and a loop from 1 to 4, so there are 4 passes, one per
        ' row.
        Dim LedInt As Integer = LedgerHeadTblDataGridView.RowCount + 1
        ' Starts the walk at the first row, so each pass handles the row after the one before it.
        LedgerHeadTblBindingSource.MoveFirst()
        For n As Integer = 1 To Val(LedInt) - 1
            ' The copy is decided by LedDisplayNameTextBox, not by the grid cell. The row changes
            ' only if that text box is empty while the row is current.
            If LedDisplayNameTextBox.Text = "" Then
                LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
            End If
            ' On the last row MoveNext stays where it is, so the final pass leaves the position on
            ' the last row.
            LedgerHeadTblBindingSource.MoveNext()
        Next
        ' One commit and one save cover all the copies made in the loop.
        Me.Validate()
        LedgerHeadTblBindingSource.EndEdit()
        LedgerHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
        LedgerHeadTblBindingSource.MoveFirst()

        ' From here on, the emptiness check uses LedNameTextBox, not the display name text box
        ' used in the loop.
        LedgerHeadTblBindingSource.Filter = "LedName ='Discount Allowed'"
        If LedNameTextBox.Text = "" Then
            SelectNewRow(LedgerHeadTblDataGridView, LedgerHeadTblBindingSource.AddNew())
            ' Cells 1, 2 and 3 all get the same name, which matches what the loop above puts in
            ' cell 2. Cells 4 and 5 are the group and parent, 6 and 7 are fixed markers, and 8 is
            ' the Dr/Cr side.
            LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Discount Allowed"
            LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = "Discount Allowed"
            LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Discount Allowed"
            LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Expenses"
            LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value = "Indirect Expenses"
            LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Normal"
            LedgerHeadTblDataGridView.CurrentRow.Cells(7).Value = "NONE"
            LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value = "Dr"

            Me.Validate()
            LedgerHeadTblBindingSource.EndEdit()
            LedgerHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
            ' Returns to the first row after each save, before the next filter is applied.
            LedgerHeadTblBindingSource.MoveFirst()
        End If

        LedgerHeadTblBindingSource.Filter = "LedName ='Write Off'"
        If LedNameTextBox.Text = "" Then
            SelectNewRow(LedgerHeadTblDataGridView, LedgerHeadTblBindingSource.AddNew())
            LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Write Off"
            LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = "Write Off"
            LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Write Off"
            LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Expenses"
            LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value = "Indirect Expenses"
            LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Normal"
            LedgerHeadTblDataGridView.CurrentRow.Cells(7).Value = "NONE"
            LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value = "Dr"

            Me.Validate()
            LedgerHeadTblBindingSource.EndEdit()
            LedgerHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
            LedgerHeadTblBindingSource.MoveFirst()
        End If

        LedgerHeadTblBindingSource.Filter = "LedName ='Discount Received'"
        If LedNameTextBox.Text = "" Then
            SelectNewRow(LedgerHeadTblDataGridView, LedgerHeadTblBindingSource.AddNew())
            LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Discount Received"
            LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = "Discount Received"
            LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Discount Received"
            ' Discount Received is the only ledger in this set placed under income with a Cr side.
            ' The others are expense or asset ledgers on the Dr side.
            LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Income"
            LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value = "Indirect Income"
            LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Normal"
            LedgerHeadTblDataGridView.CurrentRow.Cells(7).Value = "NONE"
            LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value = "Cr"

            Me.Validate()
            LedgerHeadTblBindingSource.EndEdit()
            LedgerHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
            LedgerHeadTblBindingSource.MoveFirst()
        End If

        LedgerHeadTblBindingSource.Filter = "LedName ='Inventory'"
        If LedNameTextBox.Text = "" Then
            SelectNewRow(LedgerHeadTblDataGridView, LedgerHeadTblBindingSource.AddNew())
            LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Inventory"
            LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = "Inventory"
            LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Inventory"
            LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Current Assets"
            LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value = "Assets"
            LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Normal"
            LedgerHeadTblDataGridView.CurrentRow.Cells(7).Value = "NONE"
            LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value = "Dr"

            Me.Validate()
            LedgerHeadTblBindingSource.EndEdit()
            LedgerHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)

            LedgerHeadTblBindingSource.MoveFirst()
        End If

        LedgerHeadTblBindingSource.Filter = "LedName ='Customs Duty'"
        If LedNameTextBox.Text = "" Then
            SelectNewRow(LedgerHeadTblDataGridView, LedgerHeadTblBindingSource.AddNew())
            LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Customs Duty"
            LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = "Customs Duty"
            LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value = "Customs Duty"
            LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Direct Expenses"
            LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value = "Direct Expenses"
            LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value = "Normal"
            LedgerHeadTblDataGridView.CurrentRow.Cells(7).Value = "NONE"
            LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value = "Dr"

            Me.Validate()
            LedgerHeadTblBindingSource.EndEdit()
            LedgerHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)

            LedgerHeadTblBindingSource.MoveFirst()
        End If

        ' The chain goes on to the serial settings, which are checked by row count instead of by
        ' name.
        SerialsBTN_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Adds a single settings row, and only when the serials grid shows no rows. Any existing row,
    ''' whatever its contents, stops the seeding.
    ''' </summary>
    Private Sub SerialsBTN_Click(sender As Object, e As EventArgs) Handles SerialsBTN.Click
        ' RowCount is an Integer compared with the string "0". Visual Basic converts the string
        ' for the comparison, so this is true only for a count of zero.
        If SerialsTBLDataGridView.RowCount = "0" Then
            SelectNewRow(SerialsTBLDataGridView, SerialsTBLBindingSource.AddNew())
            SerialsTBLDataGridView.CurrentRow.Cells(1).Value = "Disable"
            ' Cells 2 and 3 are not set, so they keep whatever AddNew gave the new row.
            SerialsTBLDataGridView.CurrentRow.Cells(4).Value = "Reject Special Characters"
            SerialsTBLDataGridView.CurrentRow.Cells(5).Value = "Disable"
            Me.Validate()
            SerialsTBLBindingSource.EndEdit()
            SerialsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        PricePercent_Click(sender, e)
    End Sub

    Private Sub PricePercent_Click(sender As Object, e As EventArgs) Handles PricePercent.Click
        ' Follows the same single-row rule as the serials step, here for item head settings.
        If ItemHeadSettingsDataGridView.RowCount = "0" Then
            SelectNewRow(ItemHeadSettingsDataGridView, ItemHeadSettingsBindingSource.AddNew())
            ' This table gets numeric zeros in cells 1 to 5, while the tax table above gets the
            ' string "0".
            ItemHeadSettingsDataGridView.CurrentRow.Cells(1).Value = 0
            ItemHeadSettingsDataGridView.CurrentRow.Cells(2).Value = 0
            ItemHeadSettingsDataGridView.CurrentRow.Cells(3).Value = 0
            ItemHeadSettingsDataGridView.CurrentRow.Cells(4).Value = 0
            ItemHeadSettingsDataGridView.CurrentRow.Cells(5).Value = 0
            Me.Validate()
            ItemHeadSettingsBindingSource.EndEdit()
            ItemHeadSettingsTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        SerialLedBtn_Click(sender, e)
    End Sub

    Private Sub SerialLedBtn_Click(sender As Object, e As EventArgs) Handles SerialLedBtn.Click
        ' Adds one serial ledger settings row, and only when its grid is empty. Only cell 1 is
        ' set.
        If SerialsLedTBLDataGridView.RowCount = "0" Then
            SelectNewRow(SerialsLedTBLDataGridView, SerialsLedTBLBindingSource.AddNew())
            SerialsLedTBLDataGridView.CurrentRow.Cells(1).Value = "Disable"
            Me.Validate()
            SerialsLedTBLBindingSource.EndEdit()
            SerialsLedTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Hands control to the voucher names step, which is the next link in the chain.
        VoucherNamesBtn_Click(sender, e)

    End Sub

End Class
