' Creates a user account from the entry boxes, then gives that user a default set of permission
' rows, writing them one at a time, and finally rebuilds the form. The account row goes in through
' the user grid and TableAdapterManager. Every permission row goes in through
' UsrPrmissBindingSource: its bound text boxes are filled, copied into the new row, and the row is
' written by UsrPrmissTableAdapter. Voucher and journal rows come from the voucher names list. The
' rest use fixed names grouped by PerType values, which the category filters in the load partial
' select on. The controls are then recreated and the load handler runs again to refill every grid.
Partial Public Class UserAccount2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both exits restore the wait cursor and the disabled button: the end of the save path and the
    ''' Else branch. Any new early exit added to this handler must restore them too, or the form
    ''' stays busy with its save button unusable. All the work below runs on the UI thread in one
    ''' call, so the form does not repaint or respond until the last permission row is written and
    ''' the form is rebuilt.
    ''' </summary>
    Private Sub SvBtn_Click(sender As Object, e As EventArgs) Handles SvBtn.Click
        Me.Cursor = Cursors.WaitCursor
        SvBtn.Enabled = False


        ' Five boxes must be non-empty: user name, password, branch, role and pin. PcnameTXT,
        ' BranchAccCmb and UserGroupLBL may be empty and are stored as they stand. The test
        ' compares raw Text, so a name made only of spaces passes, though the account row then
        ' stores it trimmed. And evaluates every operand rather than stopping at the first empty
        ' box, which makes no difference here because reading Text has no side effects. If any box
        ' is empty, control goes straight to the Else branch and nothing is written.
        If UnameTxt.Text <> "" And PassTxt.Text <> "" And BranchTxt.Text <> "" And RollTxt.Text <> "" And pintxt.Text <> "" Then
            ' Every write that follows goes through CurrentRow, so the values reach the new
            ' account only when the grid's current row is the row that AddNew returned. That row
            ' is handed to SelectNewRow for this. If the current row were still an existing
            ' account, these assignments would overwrite that account's cells instead of filling
            ' the new one.
            SelectNewRow(UserAcc2DataGridView, UserAcc2BindingSource.AddNew())
            ' Cell 0 holds the user name. The category filters in the load partial read this same
            ' cell to choose whose permission rows to show, so the name column must stay first in
            ' the grid. This is the only value that is trimmed before it is stored.
            UserAcc2DataGridView.CurrentRow.Cells(0).Value = UnameTxt.Text.Trim
            ' The indexes are column positions in UserAcc2DataGridView, not field names. If the
            ' grid's columns are reordered or a column is inserted, each text lands in a different
            ' field without any error being raised.
            UserAcc2DataGridView.CurrentRow.Cells(1).Value = PassTxt.Text
            UserAcc2DataGridView.CurrentRow.Cells(2).Value = RollTxt.Text
            UserAcc2DataGridView.CurrentRow.Cells(3).Value = BranchTxt.Text
            ' Cells 4 and 5 take the PC name box and the branch combo's text. Neither is checked
            ' above, so an empty string is stored when they are blank.
            UserAcc2DataGridView.CurrentRow.Cells(4).Value = PcnameTXT.Text
            UserAcc2DataGridView.CurrentRow.Cells(5).Value = BranchAccCmb.Text
            UserAcc2DataGridView.CurrentRow.Cells(6).Value = pintxt.Text
            ' Cell 7 is never assigned, so that column keeps whatever the new row starts with.
            ' Cell 8 takes the group label's text, which may also be empty.
            UserAcc2DataGridView.CurrentRow.Cells(8).Value = UserGroupLBL.Text
            ' Here the entire new account row is the pending edit. Validate and EndEdit must
            ' therefore both run before the DataSet is written, or the row would not yet be a
            ' finished Added row when the write happens.
            Me.Validate()
            ' Once EndEdit has run, the account row is complete in UserAcc2. The UpdateAll that
            ' follows writes it, along with any other pending change in DordaFenDBDataSet, before
            ' any permission row exists. If that write throws, none of the permission rows below
            ' are created. Nothing here checks whether the name is already in use, so a repeated
            ' name is handled only by whatever the database itself enforces.
            UserAcc2BindingSource.EndEdit()

            ''SAVE THE USER ACCOUNT
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

            ''VOCHER NAMES
            ''LOOP THROUGHE THE VOUCHER NAMES TO INSERT
            Dim I As Integer
            ' RowCount plus one sets the loop bound. With O starting at 1 and the test O < I, the
            ' body runs exactly RowCount times. For example, a voucher list of 12 rows gives I =
            ' 13, and O takes the values 1 through 12, one pass per row. An empty list gives I =
            ' 1, so the loop body never runs and no voucher or journal rows are added.
            I = VoucherNamesTBLDataGridView.RowCount + 1
            ' The loop reads the voucher grid's CurrentRow, which follows
            ' VoucherNamesTBLBindingSource. The source is therefore placed on its first row here
            ' and advanced with MoveNext at the end of each pass. Without this reset, the passes
            ' would start wherever the list was last positioned, and some rows would be read twice
            ' or skipped.
            VoucherNamesTBLBindingSource.MoveFirst()

            ' O only counts passes. It never selects a row; the binding source's position does
            ' that, so the loop depends on nothing else moving that position while it runs.
            Dim O As Integer = 1
            While O < Val(I)
                ' Cell 1 of the voucher list holds its type. Only "Vouchers" and "Journal" produce
                ' a permission row. Any other type is passed over, but the position still advances
                ' at the bottom of the pass, so every row is visited once.
                If VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Vouchers" Then
                    ' AddNew makes the new UsrPrmiss row current, so the text boxes bound to
                    ' UsrPrmissBindingSource now show that row. The assignments below must come
                    ' after AddNew; done before it, they would change the previous row instead.
                    UsrPrmissBindingSource.AddNew()
                    ' PerUserName takes UnameTxt.Text as typed, without the Trim that cell 0 of
                    ' the account row received. This is the value the load partial's filter
                    ' compares with the account grid's name cell.
                    PerUserNameTextBox.Text = UnameTxt.Text
                    ' Cell 0 of the current voucher row supplies the name stored in PVoucher. Each
                    ' voucher or journal name therefore gets exactly one permission row for the
                    ' new user.
                    PVoucherTextBox.Text = VoucherNamesTBLDataGridView.CurrentRow.Cells(0).Value
                    ' Voucher rows set all seventeen action flags, from view through bill discount
                    ' percent, to "Allow". If another action column is added to the table, it
                    ' stays as the new row starts it unless a matching line is added both here and
                    ' in the journal branch.
                    PViewTextBox.Text = "Allow"
                    PNewTextBox.Text = "Allow"
                    PEditTextBox.Text = "Allow"
                    PDeleteTextBox.Text = "Allow"
                    PViewPreviousTextBox.Text = "Allow"
                    PPrintTextBox.Text = "Allow"
                    POptionsTextBox.Text = "Allow"
                    PImportTextBox.Text = "Allow"
                    PAttachTextBox.Text = "Allow"
                    PExtraAccTextBox.Text = "Allow"
                    PShowProfitTextBox.Text = "Allow"
                    PBillWiseSettleTextBox.Text = "Allow"
                    PDateEditTextBox.Text = "Allow"
                    PItemDiscPerTextBox.Text = "Allow"
                    PItemDiscAmtTextBox.Text = "Allow"
                    PBillDiscAmtTextBox.Text = "Allow"
                    PBillDiscPerTextBox.Text = "Allow"
                    ' PerType decides which category shows the row. The Voucher Permissions
                    ' category filters UsrPrmissBindingSource on "Vouchers", so a different
                    ' spelling here would hide these rows from that tab.
                    PerTypeTextBox.Text = "Vouchers"
                    ' Validate runs for each row because focus may still sit in one of the bound
                    ' boxes. This makes its text reach the binding before the row is ended.
                    Me.Validate()
                    ' Mono's EndEdit does not pull the bound boxes into the row, as .NET's does.
                    WriteBoundBoxes(Me, UsrPrmissBindingSource)
                    ' EndEdit closes the new row so it becomes an Added row in UsrPrmiss. Until
                    ' then the row is still being edited, and the Update that follows would not
                    ' send it.
                    UsrPrmissBindingSource.EndEdit()
                    ' The adapter writes every UsrPrmiss change held in the DataSet, so each pass
                    ' sends its own new row as soon as the row is complete. Each Update runs on
                    ' its own. If one throws, the account and the rows already written stay in the
                    ' database, and the remaining rows are never added.
                    UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
                End If

                'INSERT INTO JOURNAL VOUCHER PERMISSIONS
                If VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Journal" Then
                    ' Journal rows go through UsrPrmissBindingSource in the same way as voucher
                    ' rows and get the same seventeen "Allow" flags. They are kept apart from
                    ' voucher rows only by their PerType, which the Journal Permissions category
                    ' filters on with source 1.
                    UsrPrmissBindingSource.AddNew()
                    PerUserNameTextBox.Text = UnameTxt.Text
                    PVoucherTextBox.Text = VoucherNamesTBLDataGridView.CurrentRow.Cells(0).Value
                    PViewTextBox.Text = "Allow"
                    PNewTextBox.Text = "Allow"
                    PEditTextBox.Text = "Allow"
                    PDeleteTextBox.Text = "Allow"
                    PViewPreviousTextBox.Text = "Allow"
                    PPrintTextBox.Text = "Allow"
                    POptionsTextBox.Text = "Allow"
                    PImportTextBox.Text = "Allow"
                    PAttachTextBox.Text = "Allow"
                    PExtraAccTextBox.Text = "Allow"
                    PShowProfitTextBox.Text = "Allow"
                    PBillWiseSettleTextBox.Text = "Allow"
                    PDateEditTextBox.Text = "Allow"
                    PItemDiscPerTextBox.Text = "Allow"
                    PItemDiscAmtTextBox.Text = "Allow"
                    PBillDiscAmtTextBox.Text = "Allow"
                    PBillDiscPerTextBox.Text = "Allow"
                    ' "Journal" must match the literal used by the Journal Permissions filter
                    ' exactly, or these rows would exist in the table but never appear on the
                    ' Journals tab.
                    PerTypeTextBox.Text = "Journal"
                    Me.Validate()
                    WriteBoundBoxes(Me, UsrPrmissBindingSource)
                    UsrPrmissBindingSource.EndEdit()
                    ' This Update runs inside the Journal branch, so a pass whose type is neither
                    ' "Vouchers" nor "Journal" makes no database call at all.
                    UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
                End If
                ' MoveNext puts the next voucher name under CurrentRow for the next pass. On the
                ' last row the position stays where it is, which does no harm because O ends the
                ' loop on that same pass.
                VoucherNamesTBLBindingSource.MoveNext()
                ' O advances on every pass, whether or not a row was added, so the number of
                ' passes always equals the list's row count taken before the loop.
                O += 1
            End While

            'end of loop

            'INSERT DASH BOARD PERMISSIONS
            ''MOVE TO FIRSTROW 
            VoucherNamesTBLBindingSource.MoveFirst()

            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            ' From here on every row uses a fixed name. Each block repeats the same steps as the
            ' loop: AddNew, fill the boxes, Validate, WriteBoundBoxes, EndEdit, then Update.
            ' Dashboard rows set only PView. The other flag columns are left as the new row starts
            ' them, so each row carries a single view permission.
            PerUserNameTextBox.Text = UnameTxt.Text
            ' PVoucher holds the item name shown in the permission grid. Fourteen DashBoard rows
            ' follow in this sequence, ending with the two branch-summary rows.
            PVoucherTextBox.Text = "Cash On Hand"
            PViewTextBox.Text = "Allow"
            ' "DashBoard", with a capital B, is the exact literal the DashBoard Permissions
            ' category filters on. It is shown on the shared tab through source 2.
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            ' The order is fixed: the boxes are copied into the row before EndEdit ends the edit,
            ' and Update runs only once the row is ended. Swapping any two of these steps would
            ' leave the row without its values or leave it unsent.
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            ' Because each dashboard row is saved as soon as it is ended, a failure partway
            ' through leaves the account with only the rows written so far.
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' Every dashboard block is identical except for the PVoucher text. Adding another
            ' dashboard item means copying a whole block, including its Update, so that the new
            ' row is written.
            PVoucherTextBox.Text = "Cash On Bank"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Stock Value"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Receivables"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Payables"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Fixed Assets"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The four "Today" rows are separate permissions with the same type. Each can later be
            ' changed on its own in the DashBoard grid.
            PVoucherTextBox.Text = "Today Sales"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Today Purchase"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Today Receipts"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Today Payments"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The name is stored as spelled here. Any lookup that matches this row by name must
            ' use the same text.
            PVoucherTextBox.Text = "UnCleard Deals"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' "Reminders" under DashBoard is a different row from "Reminder" under Tools later on,
            ' so the two can be set independently.
            PVoucherTextBox.Text = "Reminders"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The two branch-summary rows share the DashBoard type, so they are listed with the
            ' dashboard items even though their names refer to a summary view.
            PVoucherTextBox.Text = "Access All Branch Transactions Summary"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'PERMI TO SEE CASH BOARD
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Profit On Branch Transactions Summary"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "DashBoard"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'PERMI TO SHOW COSTPRICE
            UsrPrmissBindingSource.AddNew()
            ' "Other Permissions" rows begin here with five price-display rows set to Allow. Later
            ' in this method, four more rows of this type start as Block instead.
            PerUserNameTextBox.Text = UnameTxt.Text
            ' Each price shown (cost, retail, wholesale, MRP) is its own row. This allows any one
            ' of them to be blocked for a user without affecting the others.
            PVoucherTextBox.Text = "Show Cost Price"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Other Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'PERMI TO SHOW RETAIL PRICE IN NEW BILL
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Retail Price"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Other Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'PERMI TO SHOW WHOLESALE PRICE IN NEW BILL
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Wholesale Price"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Other Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'PERMI TO SHOW MRP
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show MRP"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Other Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'PERMI TO SHOW Hidden Cost Price On Ctrl G
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The hidden cost row is also under Other Permissions, so it appears on the shared tab
            ' beside the price rows.
            PVoucherTextBox.Text = "Show Hidden Cost Price On Ctrl G"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Other Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            '''INSERT REPORT PERMISSIONS
            'Statement of A/C
            UsrPrmissBindingSource.AddNew()
            ' The report rows begin here: twenty-two in a row, all with the type "Reports" and
            ' only PView set. One more report row, Day Summary, is added near the end of the
            ' method.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Statement Of Accounts"
            PViewTextBox.Text = "Allow"
            ' Every report row uses the same plural type value. A report row given any other
            ' PerType would fall under a different category or under none.
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'Stock REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The report names are plain text with no link to the screens they describe. Renaming
            ' a report elsewhere does not update existing rows.
            PVoucherTextBox.Text = "Stock Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'Sales REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Sales Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'cash memo REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Cash Memo Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'service REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Service Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'POS REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "POS Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Sales return REPORT 
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Sales Return Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'purchase REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Purchase Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'local purchase REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' Local purchase has its own row, separate from the general purchase report row, so
            ' the two can be allowed separately.
            PVoucherTextBox.Text = "Local Purchase Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Purchase Return REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Purchase Return Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'STOCK TRANSFER REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Stock Transfer Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Quotation REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Quotation Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Delivery note REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Delivery Note Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Receipt note REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Receipt Note Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Jobcard REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' "Jobcard Report" is stored as one word, exactly as written here.
            PVoucherTextBox.Text = "Jobcard Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'sales order REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Sales Order Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'purchase order REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Purchase Order Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'opening stock REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Opening Stock Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'stock adjustment IN REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Stock Adjustment IN Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'stock adjustment out REPORT
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Stock Adjustment OUT Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'expiry report
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The expiry and collection reports close the main run of report rows. The analysis
            ' rows follow.
            PVoucherTextBox.Text = "Expiry Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Collection
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Collection Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Reports"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'END OF REPORTS
            ''''INSERT Analysis PERMISSIONS
            UsrPrmissBindingSource.AddNew()
            ' Two "Analysis" rows start here. Activity Monitor, added among the tools, uses
            ' "Analysis" as well. Together they form the Analysis Permissions category.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Sales Profit Analysis"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Analysis"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' This row's PVoucher is "Net Profit Analysis", but its type is "Analysis". It is a
            ' different row from the later rows whose PerType is "Net Profit Analysis", which
            ' belong to a separate category.
            PVoucherTextBox.Text = "Net Profit Analysis"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Analysis"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'end of analysis
            ''INSERT Tax Report PERMISSIONS
            UsrPrmissBindingSource.AddNew()
            ' Tax Report is a single row, with "Tax Report" as both its name and its type. Its
            ' type is the exact literal the Tax Report Permissions filter uses.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Tax Report"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tax Report"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            '' accounts permissions
            UsrPrmissBindingSource.AddNew()
            ' Four rows of type "Accounts" follow: trial balance, profit and loss, balance sheet
            ' and day book. The Accounts Report Permissions category selects them by this value.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Trial Balance"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Accounts"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            'accounts p/l
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Profit And Loss Account"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Accounts"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'accounts BS
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Balance Sheet"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Accounts"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'accounts day book
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Day Book"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Accounts"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            ''PERMI TO PRICE UPDATER
            UsrPrmissBindingSource.AddNew()
            ' Nineteen rows of type "Tools" start here, each with only PView set. Activity Monitor
            ' sits right after them in the code but is not one of them.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Price Updater"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            ''permi to attach
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' Document attachment appears here as a Tools row. It is separate from the PAttach
            ' flag that voucher rows carry.
            PVoucherTextBox.Text = "Attach Document"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            ''PERMISSION TO DATABASE BACKU AND RESTORE
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Data Backup / Restore"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            ''''Permissiom to Reminders
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' "Reminder", in the singular, is the Tools row. It does not affect the "Reminders"
            ' dashboard row.
            PVoucherTextBox.Text = "Reminder"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            '''Permissiom to Advance Voucher Search
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Advance Voucher Search"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'PRIMI TO IMPORT STOCK FROM EXCEL
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The Excel import permission is only a name string. Nothing here connects it to the
            ' import code.
            PVoucherTextBox.Text = "Stock Import From Excel"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'PERMI TO GROUP ITEMS
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Item Grouping"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Permissiom to Barcode Manager
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Barcode Manager"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'PERMI TO Business Notes
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Business Notes"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Permi to Assign Raw Materials
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Assign Raw Materials"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            '''Permissiom to Branch Stock
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Branch Stock"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            '''Permissiom to Location Stock
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Location Stock"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Permission for Quick Item Search
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Quick Item Search"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'Permissiom to Stock Query
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Stock Query"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'Permission for Inventory Tracking
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Inventory Tracking"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'PERMI TO Barcode Auto Generation Settings
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The two auto-generation settings rows for barcodes and item codes are independent
            ' Tools rows.
            PVoucherTextBox.Text = "Barcode Auto Generation Settings"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'PERMI To Item Code Auto Generation Settings
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Item Code Auto Generation Settings"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'PERMI TO Price Percentage Settings
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Price Percentage Settings"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Permission for Ledger Tracking
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Ledger Tracking"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Tools"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            ''PERMISSION FOR activity monitor
            UsrPrmissBindingSource.AddNew()
            ' Although it sits after the Tools rows, Activity Monitor is stored with PerType
            ' "Analysis", so it is shown under Analysis Permissions and not under Tools.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Activity Monitor"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Analysis"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            ''PERMISSION FOR Apps
            UsrPrmissBindingSource.AddNew()
            ' Three "Apps" rows start here. Their PVoucher texts are the names of the apps as
            ' listed in the permission grid.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "DordaFen ERP"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Apps"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            ''PERMISSION FOR Trading POS
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Trading POS"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Apps"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            ''PERMISSION FOR CEO DashBoard
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' "CEO Dashboard" is an Apps row. It has nothing to do with the DashBoard type used by
            ' the dashboard rows above.
            PVoucherTextBox.Text = "CEO Dashboard"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Apps"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'PERMI To Voucher Date Selection Permissions
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The name is stored with the spelling "Selecton". Any lookup of this permission must
            ' use the same text.
            PVoucherTextBox.Text = "Voucher Date Selecton - Login"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Other Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Compulsory Tender
            UsrPrmissBindingSource.AddNew()
            ' The three Compulsory rows start as Block, unlike the Allow default of almost every
            ' other row. A new user therefore starts with these three, and the fake cost row, in
            ' the opposite check box state.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Compulsory Tender"
            PViewTextBox.Text = "Block"
            PerTypeTextBox.Text = "Other Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Compulsory Shift
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Compulsory Shift"
            PViewTextBox.Text = "Block"
            PerTypeTextBox.Text = "Other Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Compulsory WIP
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Compulsory WIP"
            PViewTextBox.Text = "Block"
            PerTypeTextBox.Text = "Other Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'PEERMI FOR Head Permissions
            UsrPrmissBindingSource.AddNew()
            ' Twenty-four head rows start here, each with four flags set to Allow: view, new, edit
            ' and delete. Their other flag columns are left as the new row starts them.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Items Or Products"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            ' "Head Permissions" is the only type shown on the Heads tab through source 3. There
            ' the four action columns can be set per row.
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Category Of Items
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Category Of Items"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Unit Of Measurement
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Unit Of Measurement"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'Unit Conversion
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Unit Conversion"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'Rack Or Product Location
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Rack Or Product Location"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'Manufacturers Of Products
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Manufacturers Of Products"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Batch Or Expiry Of Products
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Batch Or Expiry Of Products"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Suppliers
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Suppliers"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Customers
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Customers"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Expenses
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Expenses"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Employees
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Employees"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Incomes
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Incomes"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Cash Accounts
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Cash Accounts"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Bank Accounts
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Bank Accounts"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'Ledgers
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Ledgers"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Accounts Groups
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Accounts Groups"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Tax Classifications
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Tax Classifications"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Branches
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Branches"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'Vouchers Namess
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The head row for voucher names is stored as "Additional Vouchers". That stored text,
            ' not the comment above it, is what the grid shows.
            PVoucherTextBox.Text = "Additional Vouchers"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Stock Locations Or Stores
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Stock Locations Or Stores"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Permi to Capital
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Capital"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Permi to Fixed Asset
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' "Fixed Asset", in the singular, is the head row. It is separate from the "Fixed
            ' Assets" dashboard row.
            PVoucherTextBox.Text = "Fixed Asset"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Permi to Loan Receivables
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Loan Receivables"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Permi to Loan Payables
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Loan Payables"
            PViewTextBox.Text = "Allow"
            PNewTextBox.Text = "Allow"
            PEditTextBox.Text = "Allow"
            PDeleteTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Head Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            ''PERMISSIONS FOR PROJECT MANAGEMENT
            UsrPrmissBindingSource.AddNew()
            ' The project management rows start here. Each sets only PView, so an action such as
            ' new, update or delete is expressed by a separate row name and not by PNew, PEdit or
            ' PDelete.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "View Project Management"
            ' PerType is assigned before PView in these blocks. The order of the box assignments
            ' does not matter, because all boxes are copied into the row together before EndEdit.
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Pending Projects"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show In Progress Projects"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Completed Projects"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show On Hold Projects"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Returned Projects"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show All Projects"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Project Search"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' New, Update and Delete Project are three separate rows, each allowed by its own
            ' PView, so each can be blocked on its own.
            PVoucherTextBox.Text = "New Project"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Update Project"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Delete Project"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Project Notes"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Attach Project Documents"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Project Print"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The add and view rows for quotations, inventory, payments, invoices and receipts
            ' come in pairs. This lets a user be allowed to see an item but not add it.
            PVoucherTextBox.Text = "Add Quotation"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "View Quotation"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Add Inventory"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "View Inventory"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Add Payment"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "View Payment"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Add Invoices"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "View Invoices"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Add Receipts"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "View Receipts"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' The show and update rows for finished percentage, actual finished date and estimated
            ' amount are likewise separate rows.
            PVoucherTextBox.Text = "Show Finished Percentage"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Update Finished Percentage"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Project Cost"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Customer Address"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Invoiced Amount"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Project Profit"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Collected Amount"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Balance Amount"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Start Date"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show End Date"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Actual Finished Date"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            ' This block ends its row without an Update of its own. The row therefore stays in the
            ' DataSet as an Added row for now.
            Me.Validate()


            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            ' AddNew here follows the previous row's EndEdit with no write in between. Both rows
            ' are still pending, and the Update that closes this block writes them together,
            ' because the adapter sends every Added row in UsrPrmiss.
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Update Actual Finished Date"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            ' After this Update, no row of the previous block or this one is left unsent.
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Estimated Amount"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Update Estimated Amount"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Supervisor"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Assigned Persons"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Project Location"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Reference"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Status"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Update Status"
            PerTypeTextBox.Text = "Project Management"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            '' ANALYSIS PERMISSIONS
            'Sales
            UsrPrmissBindingSource.AddNew()
            ' Five rows with the PerType "Net Profit Analysis" follow. They form the Net Profit
            ' Analysis category, separate from the "Analysis" rows.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Sales Profit"
            ' This value must match the Net Profit Analysis filter literal exactly, or the rows
            ' would not appear under that category.
            PerTypeTextBox.Text = "Net Profit Analysis"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Sales Return Profit"
            PerTypeTextBox.Text = "Net Profit Analysis"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Incomes"
            PerTypeTextBox.Text = "Net Profit Analysis"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Expenses"
            PerTypeTextBox.Text = "Net Profit Analysis"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Net Profit"
            PerTypeTextBox.Text = "Net Profit Analysis"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            ' Day Summary is placed after the net profit rows, but its type is "Reports", so it is
            ' listed with the other reports.
            PVoucherTextBox.Text = "Day Summary"
            PerTypeTextBox.Text = "Reports"
            PViewTextBox.Text = "Allow"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


            'PERMI TO SHOW fake COST INSTEAD OF REAL COST PRICE
            UsrPrmissBindingSource.AddNew()
            ' The fake cost row is an Other Permissions row and starts as Block, like the three
            ' Compulsory rows.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Show Fake Cost Instead of Cost Price"
            ' Block is the only default besides Allow used in this method, so a new user starts
            ' with exactly four rows set to Block.
            PViewTextBox.Text = "Block"
            PerTypeTextBox.Text = "Other Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'DAY CLOSING PERMISSION
            UsrPrmissBindingSource.AddNew()
            ' Four "Supervisory Permissions" rows start here, all set to Allow: day closing,
            ' deleting a transaction line, and the two KOT rows.
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Day Closing"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Supervisory Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'Delete Transaction line
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "Delete Transaction Line"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Supervisory Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'KOT TABLE SHIFTING
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "KOT Table Shifting"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Supervisory Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            'KOT CANCEL ORDERR
            UsrPrmissBindingSource.AddNew()
            PerUserNameTextBox.Text = UnameTxt.Text
            PVoucherTextBox.Text = "KOT Cancel Order"
            PViewTextBox.Text = "Allow"
            PerTypeTextBox.Text = "Supervisory Permissions"
            Me.Validate()
            WriteBoundBoxes(Me, UsrPrmissBindingSource)
            UsrPrmissBindingSource.EndEdit()
            UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            ' The cursor and the save button are restored before the form is rebuilt. The rebuilt
            ' button also comes from InitializeComponent with its designer state.
            Me.Cursor = Cursors.Default
            SvBtn.Enabled = True
            ' Disposing a control removes it from Controls, which shifts the index of every
            ' control after it. Walking from the last index down to 0 keeps each remaining index
            ' valid. A forward loop would skip every other control.
            For idx As Integer = Me.Controls.Count - 1 To 0 Step -1
                Me.Controls(idx).Dispose()
            Next
            ' Clear empties whatever is left in the collection, so InitializeComponent adds its
            ' new controls to an empty form rather than beside old ones.
            Me.Controls.Clear()
            InitializeComponent()
            ' The load handler runs directly because rebuilding the controls does not raise Load
            ' again. The shown handler reads neither argument, so passing e as sender makes no
            ' difference. It refills the data, selects the first category and applies its filter,
            ' and the entry boxes come back empty for the next user.
            UserAccount2_Load(e, e)

            ''CONTROL BOX
            RectangleShape2.Width = Me.Width
            ' Rebuilding the controls does not activate the form again, so the Activated handler
            ' does not run. The rectangle is therefore sized here in the same way, to cover the
            ' whole form.
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0
        Else
            ' Nothing has been written on this path. The entry boxes keep what was typed, so the
            ' user can fill in the missing fields and press save again.
            MsgBox("Please Fill Compleatly")
            Me.Cursor = Cursors.Default
            SvBtn.Enabled = True
        End If

    End Sub


End Class
