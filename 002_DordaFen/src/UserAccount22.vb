' Builds the default permission records for a new user group on this form, and then rebuilds and
' reloads the form. CreateVoucherData first walks the voucher grid through its binding source and
' adds a full-rights record for each voucher or journal row. It then adds a long fixed list of
' named entries, each filed under a type text. Records are written through one repeated cycle on
' the shared permission binding source: AddNew, fill the bound text boxes, Validate,
' WriteBoundBoxes, EndEdit, then the table adapter's Update against the shared data set. The group
' name in GroupNameTxt is the key written into every record, so it has to be filled before the
' call.
Namespace Global.DordaFen
Partial Public Class UserAccount2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the default permission set for the group named in GroupNameTxt. It adds one
    ''' full-rights record per voucher or journal row of the grid, then a fixed list of view-only,
    ''' head and blocked records, each entered through the bound detail text boxes and saved at
    ''' once. Afterwards the whole form is rebuilt and reloaded. Nothing here checks for records
    ''' already stored under this group name, so a second run inserts a second full set. Each save
    ''' is its own database call with no transaction around them. If one throws, the records saved
    ''' before it stay in the database, and the method leaves before the cursor and buttons are
    ''' reset at the end.
    ''' </summary>
    Private Function CreateVoucherData()
        ' The cursor is the form's own property, and the rebuild at the end disposes only the
        ' child controls. So the Default set near the end is the value that remains once the form
        ' has reloaded.
        Me.Cursor = Cursors.WaitCursor
        ' GroupSaveBtn is disabled while the records are written. The step near the end enables
        ' SvBtn, which is a different control, so this button's state afterwards comes from the
        ' rebuilt controls and the load handler.
        GroupSaveBtn.Enabled = False
        ' Both variables are declared without As, so they hold Object and start as Nothing.
        ' Neither is assigned anywhere below.
        Dim rsp, dd
        ' The loop runs exactly RowCount times, because ct is RowCount plus one and the upper
        ' bound subtracts that one again. With 5 grid rows, ct is 6 and i runs from 1 to 5. An
        ' empty grid gives no passes, so CurrentRow is never read while there is no row.
        Dim ct As Integer = VoucherNamesTBLDataGridView.RowCount + 1
        ' The loop reads CurrentRow instead of indexing rows by i, so it depends on the grid
        ' following this binding source. Starting at the first row and calling MoveNext at the end
        ' of every pass keeps the two in step.
        VoucherNamesTBLBindingSource.MoveFirst()
        ' Val turns ct into a Double before the subtraction, so the upper bound is a Double
        ' compared with the Integer counter. For a whole row count this gives the same passes as
        ' ct - 1: 6 becomes 6.0, minus one is 5.0, and i runs from 1 to 5.
        For i As Integer = 1 To Val(ct) - 1
            ' Column 1 holds the row's category, and only the exact texts "Vouchers" and "Journal"
            ' produce a record; any other category is skipped. Under the default binary compare
            ' the match is case-sensitive.
            If VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Vouchers" Then
                ' AddNew appends a blank row to the permission source and makes it current, so the
                ' bound text boxes below now edit the new row. It must come before any Text
                ' assignment, or the values would land on the row that was current before.
                Me.UsrPrmissBindingSource.AddNew()
                ' Every record is keyed by the group name exactly as it stands in the text box at
                ' the time of the call.
                Me.PerUserNameTextBox.Text = GroupNameTxt.Text
                ' Column 0 holds the voucher name, which is stored in the record's voucher field.
                Me.PVoucherTextBox.Text = VoucherNamesTBLDataGridView.CurrentRow.Cells(0).Value
                ' Voucher and journal records get all seventeen right columns set to Allow, from
                ' View through BillDiscPer.
                Me.PViewTextBox.Text = "Allow"
                ' New, Edit and Delete are the three rights that the head permission records
                ' further down also set. The rest of this run of Allow values is given only to
                ' voucher and journal records.
                Me.PNewTextBox.Text = "Allow"
                Me.PEditTextBox.Text = "Allow"
                Me.PDeleteTextBox.Text = "Allow"
                ' ViewPrevious through Attach are the next five rights. Each box is bound to its
                ' own column, so a box left out here would leave that column at the new row's
                ' default.
                Me.PViewPreviousTextBox.Text = "Allow"
                Me.PPrintTextBox.Text = "Allow"
                Me.POptionsTextBox.Text = "Allow"
                Me.PImportTextBox.Text = "Allow"
                Me.PAttachTextBox.Text = "Allow"
                ' ExtraAcc, ShowProfit and BillWiseSettle are set only in the two branches of this
                ' loop. No fixed entry further down writes them.
                Me.PExtraAccTextBox.Text = "Allow"
                Me.PShowProfitTextBox.Text = "Allow"
                Me.PBillWiseSettleTextBox.Text = "Allow"
                ' DateEdit and the four discount rights end the run. Item discount and bill
                ' discount each have separate amount and percentage boxes, so four columns are
                ' written.
                Me.PDateEditTextBox.Text = "Allow"
                Me.PItemDiscPerTextBox.Text = "Allow"
                Me.PItemDiscAmtTextBox.Text = "Allow"
                Me.PBillDiscAmtTextBox.Text = "Allow"
                Me.PBillDiscPerTextBox.Text = "Allow"
                ' The type is written last but is saved with the rest, because nothing reaches the
                ' row until Validate runs.
                Me.PerTypeTextBox.Text = "Vouchers"
                ' Assigning Text only changes the controls. Validate pushes the bound text box
                ' values into the current row, EndEdit commits that row to the table, and Update
                ' writes the pending insert to the database. If these three are reordered or one
                ' is dropped, the values stay in the controls or a half-filled row is saved.
                ' Mono's EndEdit does not pull the bound boxes into the row, as .NET's does.
                Me.Validate()
                ' WriteBoundBoxes receives the form and the permission binding source after
                ' Validate and before EndEdit. Whatever it does with the current row is therefore
                ' done before that row is committed.
                WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
                Me.UsrPrmissBindingSource.EndEdit()
                ' Update sends every pending change of the permission table, not only the row just
                ' added.
                Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
            End If

            ' This is a separate If rather than ElseIf. A row cannot match both texts, so at most
            ' one record is added per grid row.
            If VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value = "Journal" Then

                ' AddNew moves the binding to a blank row, so the boxes are refilled from that
                ' row. Values left over from a record saved earlier in this pass do not carry over
                ' into the journal record.
                Me.UsrPrmissBindingSource.AddNew()
                Me.PerUserNameTextBox.Text = GroupNameTxt.Text
                ' In either branch, the voucher name goes in unchanged. A null name cell would
                ' fail the implicit conversion to String and throw, leaving every record saved so
                ' far in the database.
                Me.PVoucherTextBox.Text = VoucherNamesTBLDataGridView.CurrentRow.Cells(0).Value
                ' All seventeen rights are set again here, box by box. The two branches keep
                ' separate copies of this list, so a right added to one branch must also be added
                ' to the other.
                Me.PViewTextBox.Text = "Allow"
                Me.PNewTextBox.Text = "Allow"
                Me.PEditTextBox.Text = "Allow"
                Me.PDeleteTextBox.Text = "Allow"
                Me.PViewPreviousTextBox.Text = "Allow"
                Me.PPrintTextBox.Text = "Allow"
                Me.POptionsTextBox.Text = "Allow"
                Me.PImportTextBox.Text = "Allow"
                Me.PAttachTextBox.Text = "Allow"
                Me.PExtraAccTextBox.Text = "Allow"
                Me.PShowProfitTextBox.Text = "Allow"
                Me.PBillWiseSettleTextBox.Text = "Allow"
                Me.PDateEditTextBox.Text = "Allow"
                Me.PItemDiscPerTextBox.Text = "Allow"
                Me.PItemDiscAmtTextBox.Text = "Allow"
                Me.PBillDiscAmtTextBox.Text = "Allow"
                Me.PBillDiscPerTextBox.Text = "Allow"
                ' The rights are the same as in the Vouchers branch. Only the type text differs,
                ' and that is what keeps journal records apart from voucher records.
                Me.PerTypeTextBox.Text = "Journal"
                ' A journal row therefore produces exactly one record, saved with its own Update
                ' call, just as a voucher row does. With three voucher rows and two journal rows,
                ' the loop makes five database calls.
                Me.Validate()
                WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
                Me.UsrPrmissBindingSource.EndEdit()
                Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

            End If

            ' Advance on every pass, including rows that matched neither text, or the next pass
            ' would read the same row again.
            VoucherNamesTBLBindingSource.MoveNext()
        Next
        ' Leaves the grid on its first row once all rows are processed.
        VoucherNamesTBLBindingSource.MoveFirst()


        'THIRD PERMISSION ADDING

        Me.UsrPrmissBindingSource.AddNew()
        ' Dashboard entries. Only View is set, and the other right columns of these rows keep
        ' whatever the new row starts with. There are fourteen of them, ending with the two branch
        ' summary entries.
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' The fixed list starting here has 154 entries: 14 dashboard, 10 other-permission, 23
        ' report, 3 analysis, 1 tax report, 4 account, 19 tool, 3 app, 24 head, 44 project, 5 net
        ' profit and 4 supervisory. With three voucher and two journal rows in the grid, one call
        ' adds 5 + 154 = 159 records.
        Me.PVoucherTextBox.Text = "Cash On Hand"
        ' Only View is written for dashboard entries. Because AddNew has just moved the binding to
        ' a blank row, the other right boxes show that row's values and do not keep the Allow
        ' texts of the last voucher or journal record.
        Me.PViewTextBox.Text = "Allow"
        ' The type text DashBoard, with a capital B, is stored exactly as written. All fourteen
        ' dashboard entries use this same spelling.
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        ' If this first fixed Update throws, the grid's voucher and journal records are already in
        ' the database, and no fixed entry is.
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Entry 2 of the fixed list. Each dashboard entry differs from the one before only in its
        ' voucher text, so adding a new entry means copying the whole block, Update included.
        Me.PVoucherTextBox.Text = "Cash On Bank"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Stock Value is a dashboard record of its own. The Stock Report and Stock Query entries
        ' further down are separate records under other types.
        Me.PVoucherTextBox.Text = "Stock Value"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Receivables here and Payables next are dashboard entries. Loan Receivables and Loan
        ' Payables under Head Permissions are different voucher texts and do not match them.
        Me.PVoucherTextBox.Text = "Receivables"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Payables"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Fixed Assets"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' The four Today entries, for sales, purchase, receipts and payments, are four separate
        ' records: entries 7 to 10 of the fixed list.
        Me.PVoucherTextBox.Text = "Today Sales"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Today Purchase"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Today Receipts"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        ' After this Update the first nine dashboard records of the fixed list are saved. An
        ' exception in any later block leaves them in place.
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Today Payments"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' The label is stored exactly as written. Changing its spelling here changes the stored
        ' text of this dashboard entry.
        Me.PVoucherTextBox.Text = "UnCleard Deals"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' "Reminders" under DashBoard is a separate record from "Reminder" under Tools further
        ' down.
        Me.PVoucherTextBox.Text = "Reminders"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Entry 13. This entry and the next keep only View, like the rest of the dashboard, even
        ' though the next one's text speaks of profit. The ShowProfit column itself stays at the
        ' new row's default for both.
        Me.PVoucherTextBox.Text = "Access All Branch Transactions Summary"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' At 42 characters, this is the longest voucher text in the fixed list, so the voucher
        ' column has to accept at least that many characters to hold it whole.
        Me.PVoucherTextBox.Text = "Show Profit On Branch Transactions Summary"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "DashBoard"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        ' After this Update all fourteen dashboard records are saved. The type text changes to
        ' Other Permissions with the next block.
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        'the childs of Other permissions
        Me.UsrPrmissBindingSource.AddNew()
        ' Price visibility options, filed under "Other Permissions" with View set to Allow.
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Cost Price"

        Me.PViewTextBox.Text = "Allow"
        ' Entries 15 to 19 of the fixed list. Other Permissions is also the type of four entries
        ' further down and of one near the end, ten rows in all, added in three separate runs.
        Me.PerTypeTextBox.Text = "Other Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Each price option is its own row under the same group name. A later change to one of
        ' these rows therefore leaves the other price rows as they were.
        Me.PVoucherTextBox.Text = "Show Retail Price"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Other Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Wholesale Price"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Other Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show MRP"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Other Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' The voucher text names a key combination, Ctrl G. It is stored as plain text like the
        ' others, and nothing in this method binds that key.
        Me.PVoucherTextBox.Text = "Show Hidden Cost Price On Ctrl G"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Other Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        ' Entry 19 closes the first run of Other Permissions entries, and all five in it are
        ' Allow.
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        'the child s of reports

        Me.UsrPrmissBindingSource.AddNew()
        ' Twenty-two report entries, all view-only and filed under "Reports". "Day Summary"
        ' further down is filed under the same type.
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Most report voucher texts end in Report, but Statement Of Accounts does not. The type
        ' text Reports, not the wording of the name, is what these rows have in common.
        Me.PVoucherTextBox.Text = "Statement Of Accounts"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Stock Report under Reports and Stock Query under Tools are different voucher texts and
        ' become different rows.
        Me.PVoucherTextBox.Text = "Stock Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Sales Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' The order of the blocks is the order of the inserts, so rows reach the table in the
        ' sequence written here, one Update at a time.
        Me.PVoucherTextBox.Text = "Cash Memo Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Service Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "POS Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Sales Return Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Purchase Report and Local Purchase Report are two rows with different voucher texts,
        ' entries 27 and 28 of the fixed list.
        Me.PVoucherTextBox.Text = "Purchase Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Local Purchase Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Purchase Return Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Stock Transfer Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Quotation Report here and the Add Quotation and View Quotation entries under Project
        ' Management are three separate rows under two different types.
        Me.PVoucherTextBox.Text = "Quotation Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Delivery Note Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Receipt Note Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Jobcard is stored as one word with a lowercase c, exactly as written here.
        Me.PVoucherTextBox.Text = "Jobcard Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Sales Order Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Purchase Order Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Opening Stock Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' IN and OUT are in capitals in these two voucher texts and are stored that way.
        Me.PVoucherTextBox.Text = "Stock Adjustment IN Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Stock Adjustment OUT Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Expiry Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Entry 41, the last report in this run. One more report entry, Day Summary, is added near
        ' the end, which brings the Reports type to twenty-three rows per call.
        Me.PVoucherTextBox.Text = "Collection Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Reports"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        'childs of analysis
        Me.UsrPrmissBindingSource.AddNew()
        ' "Net Profit Analysis" here is a record name under the "Analysis" type. Further down, the
        ' same text is used as the type of five child entries, so the two must keep the same
        ' spelling.
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Sales Profit Analysis here and Show Sales Profit under Net Profit Analysis are different
        ' voucher texts under different types.
        Me.PVoucherTextBox.Text = "Sales Profit Analysis"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Analysis"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' The match with the later type text is character for character, including spaces and
        ' capitals. Under a binary comparison, a lowercase variant of this name would not match.
        Me.PVoucherTextBox.Text = "Net Profit Analysis"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Analysis"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' The Tax Report entry uses its own name as its type, not "Reports" or "Analysis".
        Me.PVoucherTextBox.Text = "Tax Report"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tax Report"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        'childs of accounts
        Me.UsrPrmissBindingSource.AddNew()
        ' Account statements, view-only, filed under "Accounts".
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Entries 45 to 48 make up the Accounts type. Each gets only View, like the report rows
        ' before it.
        Me.PVoucherTextBox.Text = "Trial Balance"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Accounts"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Profit And Loss Account"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Accounts"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Balance Sheet"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Accounts"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Day Book under Accounts and Day Summary under Reports are separate rows with different
        ' types.
        Me.PVoucherTextBox.Text = "Day Book"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Accounts"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        'child of Tools

        Me.UsrPrmissBindingSource.AddNew()
        ' Nineteen tool entries, view-only, filed under "Tools".
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Entry 49, the first of a tool run that ends at entry 67 with Ledger Tracking.
        Me.PVoucherTextBox.Text = "Price Updater"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Attach Document is a Tools row. The Attach column set for voucher and journal records
        ' and the Attach Project Documents entry are separate things stored in separate places.
        Me.PVoucherTextBox.Text = "Attach Document"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' The slash and the spaces around it are part of the stored voucher text.
        Me.PVoucherTextBox.Text = "Data Backup / Restore"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Reminder"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Advance Voucher Search"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' The Import column given to voucher and journal records is a right column on those rows.
        ' This is a separate Tools row with its own voucher text.
        Me.PVoucherTextBox.Text = "Stock Import From Excel"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Item Grouping"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Barcode Manager and, further down, Barcode Auto Generation Settings are two separate
        ' Tools rows.
        Me.PVoucherTextBox.Text = "Barcode Manager"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Business Notes"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Assign Raw Materials"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Branch Stock and Location Stock are adjacent Tools rows. Branches and Stock Locations Or
        ' Stores under Head Permissions are different voucher texts.
        Me.PVoucherTextBox.Text = "Branch Stock"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Location Stock"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Quick Item Search"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Stock Query"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Inventory Tracking"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Barcode Auto Generation Settings"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Item Code Auto Generation Settings follows Barcode Auto Generation Settings. The two
        ' texts differ only in their first words, so both have to be kept exact.
        Me.PVoucherTextBox.Text = "Item Code Auto Generation Settings"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Price Percentage Settings"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Ledger Tracking, entry 67, ends the tool run. Ledgers under Head Permissions is a
        ' different row.
        Me.PVoucherTextBox.Text = "Ledger Tracking"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Tools"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        ' With an empty grid, 67 records have been saved once this Update returns.
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        'child of Analysis

        Me.UsrPrmissBindingSource.AddNew()
        ' Filed under "Analysis", the same type as the two profit analysis entries above.
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Insert order does not group rows by type. This Analysis row comes 25 entries after the
        ' other two, at entry 68 against entry 43.
        Me.PVoucherTextBox.Text = "Activity Monitor"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Analysis"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        'child of apps
        Me.UsrPrmissBindingSource.AddNew()
        ' App entries, view-only, filed under "Apps".
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Entries 69 to 71 make up the Apps type, and each voucher text is stored exactly as
        ' written.
        Me.PVoucherTextBox.Text = "DordaFen ERP"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Apps"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Trading POS"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Apps"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' CEO Dashboard is an Apps row, not one of the DashBoard type rows. The type text, not the
        ' wording of the name, decides which group a row belongs to.
        Me.PVoucherTextBox.Text = "CEO Dashboard"

        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Apps"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        'CHILDS OF OTHER PERMISSIONS 1
        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Stored as Allow, unlike the three compulsory options that follow under the same type.
        Me.PVoucherTextBox.Text = "Voucher Date Selecton - Login"

        ' Entry 72. The stored text reads Selecton, exactly as spelled here, so a lookup that
        ' spells it differently would not find this row.
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Other Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' The three compulsory options are stored with View set to Block, so a new group starts
        ' with them off while the entries around them are allowed.
        Me.PVoucherTextBox.Text = "Compulsory Tender"

        Me.PViewTextBox.Text = "Block"
        Me.PerTypeTextBox.Text = "Other Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Compulsory Shift"

        ' Entry 74. Block is the only value this method writes into View besides Allow, and only
        ' four rows in the whole run get it.
        Me.PViewTextBox.Text = "Block"
        Me.PerTypeTextBox.Text = "Other Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Compulsory WIP"

        ' After this Update, 75 fixed records exist. The head permission entries, with four rights
        ' each, start with the next block.
        Me.PViewTextBox.Text = "Block"
        Me.PerTypeTextBox.Text = "Other Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        'Head permissions in dordafen
        Me.UsrPrmissBindingSource.AddNew()
        ' Master data entries get View, New, Edit and Delete set to Allow, four rights instead of
        ' the single View right of the entries above. The remaining right columns keep the new
        ' row's defaults. There are twenty-four of them, all filed under "Head Permissions".
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Items Or Products"

        Me.PViewTextBox.Text = "Allow"
        ' Entry 76. These are the same three boxes set to Allow in the voucher branch, but here
        ' they are set without the thirteen rights that follow them there: seventeen minus View,
        ' New, Edit and Delete.
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Category Of Items"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Unit Of Measurement"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Unit Conversion"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Rack Or Product Location and, further down, Stock Locations Or Stores are different head
        ' rows. Location Stock is a Tools row.
        Me.PVoucherTextBox.Text = "Rack Or Product Location"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Manufacturers Of Products"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Or is written with a capital O in these head voucher texts and is stored that way.
        Me.PVoucherTextBox.Text = "Batch Or Expiry Of Products"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Suppliers"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Customers"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Expenses here and Incomes further down are head rows with four rights. Show Expenses and
        ' Show Incomes near the end are view-only Net Profit Analysis rows.
        Me.PVoucherTextBox.Text = "Expenses"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Employees is a head row like the others in this run. No right beyond View, New, Edit and
        ' Delete is written for any head row.
        Me.PVoucherTextBox.Text = "Employees"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Incomes"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Cash Accounts and Bank Accounts are head rows. Cash On Hand and Cash On Bank are the
        ' separate dashboard rows.
        Me.PVoucherTextBox.Text = "Cash Accounts"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Bank Accounts"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Ledgers"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Accounts Groups is a head row. The Accounts type, which groups Trial Balance and the
        ' other three statements, does not include it.
        Me.PVoucherTextBox.Text = "Accounts Groups"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Tax Classifications is a head row, while Tax Report has its own type.
        Me.PVoucherTextBox.Text = "Tax Classifications"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Branches is a head row with four rights, while the two branch summary dashboard rows
        ' have only View.
        Me.PVoucherTextBox.Text = "Branches"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Additional Vouchers is a fixed head row. It is not taken from the voucher grid, which
        ' drives only the loop at the top.
        Me.PVoucherTextBox.Text = "Additional Vouchers"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Stock Locations Or Stores"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Capital"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' "Fixed Asset" here is a different record from the "Fixed Assets" dashboard entry.
        Me.PVoucherTextBox.Text = "Fixed Asset"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Loan Receivables"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Entry 99, the last head row. After this Update, 99 fixed records have been saved.
        Me.PVoucherTextBox.Text = "Loan Payables"

        Me.PViewTextBox.Text = "Allow"
        Me.PNewTextBox.Text = "Allow"
        Me.PEditTextBox.Text = "Allow"
        Me.PDeleteTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Head Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        'Project Management
        Me.UsrPrmissBindingSource.AddNew()
        ' Project entries set the type before View. The order of the Text assignments does not
        ' matter, because Validate reads all bound boxes together. Every project entry, including
        ' the add, update and delete actions, stores only View as Allow; the other right columns
        ' keep the new row's defaults.
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "View Project Management"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Entries 101 to 106 are the project status views: pending, in progress, completed, on
        ' hold and returned, then Show All Projects.
        Me.PVoucherTextBox.Text = "Show Pending Projects"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show In Progress Projects"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Completed Projects"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show On Hold Projects"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Returned Projects"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show All Projects"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Project Search is a view-only project row. Quick Item Search and Advance Voucher Search
        ' are Tools rows with a different type.
        Me.PVoucherTextBox.Text = "Project Search"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Entries 108 to 110. The action lies in the voucher text, and the New, Edit and Delete
        ' columns are not written for these rows.
        Me.PVoucherTextBox.Text = "New Project"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Update Project"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Delete Project"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Notes, attachments and printing for projects are three separate rows, entries 111 to
        ' 113. Business Notes under Tools belongs to a different type.
        Me.PVoucherTextBox.Text = "Project Notes"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Attach Project Documents"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Project Print"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Add and View rows come in pairs for quotations, inventory, payments, invoices and
        ' receipts, entries 114 to 123. Each member of a pair is a row of its own.
        Me.PVoucherTextBox.Text = "Add Quotation"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "View Quotation"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Add Inventory here is a Project Management row, unrelated by type to the Inventory
        ' Tracking row under Tools.
        Me.PVoucherTextBox.Text = "Add Inventory"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "View Inventory"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Add Payment"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "View Payment"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Invoices is plural in both Add Invoices and View Invoices, unlike Add Quotation and Add
        ' Payment, and is stored that way.
        Me.PVoucherTextBox.Text = "Add Invoices"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "View Invoices"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Add Receipts"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "View Receipts"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Show and Update rows pair up for the finished percentage, the actual finished date, the
        ' estimated amount and the status. Each member of a pair is a separate row.
        Me.PVoucherTextBox.Text = "Show Finished Percentage"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Update Finished Percentage"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Show Project Cost and Show Project Profit are project rows. Show Cost Price is an Other
        ' Permissions row, and Show Net Profit is a Net Profit Analysis row.
        Me.PVoucherTextBox.Text = "Show Project Cost"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Customer Address"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Invoiced Amount"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Project Profit"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Collected Amount"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Balance Amount"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Show Start Date and Show End Date are entries 132 and 133 of the fixed list.
        Me.PVoucherTextBox.Text = "Show Start Date"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show End Date"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Actual Finished Date"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Update Actual Finished Date"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Estimated Amount"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Update Estimated Amount"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Show Supervisor is a project row. Day Closing and the other Supervisory Permissions rows
        ' near the end have a different type.
        Me.PVoucherTextBox.Text = "Show Supervisor"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Assigned Persons"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Project Location"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Reference"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Status"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Entry 143, the last of the 44 project rows.
        Me.PVoucherTextBox.Text = "Update Status"
        Me.PerTypeTextBox.Text = "Project Management"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        ' These five entries use "Net Profit Analysis" as their type, which places them under the
        ' analysis record of that name added earlier.
        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Entries 144 to 148. These rows are view-only, like the Analysis row whose name they
        ' carry as their type.
        Me.PVoucherTextBox.Text = "Show Sales Profit"
        Me.PerTypeTextBox.Text = "Net Profit Analysis"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Sales Return Profit"
        Me.PerTypeTextBox.Text = "Net Profit Analysis"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Incomes"
        Me.PerTypeTextBox.Text = "Net Profit Analysis"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Show Expenses"
        Me.PerTypeTextBox.Text = "Net Profit Analysis"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Show Net Profit is the last of the five. With an empty grid, 148 records exist after
        ' this Update.
        Me.PVoucherTextBox.Text = "Show Net Profit"
        Me.PerTypeTextBox.Text = "Net Profit Analysis"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        ' Filed under "Reports" with the report entries above, although it is added after the
        ' profit entries.
        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Day Summary"
        Me.PerTypeTextBox.Text = "Reports"
        Me.PViewTextBox.Text = "Allow"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        'Other permissions
        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Stored with View set to Block. It is the only entry after the three compulsory options
        ' that starts blocked.
        Me.PVoucherTextBox.Text = "Show Fake Cost Instead of Cost Price"
        Me.PViewTextBox.Text = "Block"
        Me.PerTypeTextBox.Text = "Other Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' Supervisory actions, all allowed by default for a new group.
        Me.PVoucherTextBox.Text = "Day Closing"
        Me.PViewTextBox.Text = "Allow"
        ' Entries 151 to 154 use the type Supervisory Permissions, which appears nowhere else in
        ' this method.
        Me.PerTypeTextBox.Text = "Supervisory Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)


        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "Delete Transaction Line"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Supervisory Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        ' KOT is stored in capitals, as written. The two KOT entries are adjacent but separate
        ' rows.
        Me.PVoucherTextBox.Text = "KOT Table Shifting"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Supervisory Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.UsrPrmissBindingSource.AddNew()
        Me.PerUserNameTextBox.Text = GroupNameTxt.Text
        Me.PVoucherTextBox.Text = "KOT Cancel Order"
        Me.PViewTextBox.Text = "Allow"
        Me.PerTypeTextBox.Text = "Supervisory Permissions"
        Me.Validate()
        WriteBoundBoxes(Me, Me.UsrPrmissBindingSource)
        Me.UsrPrmissBindingSource.EndEdit()
        ' This is the 154th and last fixed insert. In the grid example with five matching rows,
        ' the call has added 159 records by this point.
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        ' Reached only when every insert above has completed without an exception.
        Me.Cursor = Cursors.Default
        SvBtn.Enabled = True

        ' Clearing the controls and running InitializeComponent again rebuilds every designer
        ' control and its data bindings from scratch, including the text boxes used above.
        ' Anything set earlier on the old controls, such as cursor or button states, is not
        ' carried over to the new ones. State that must hold after the reload has to be set after
        ' this call.
        For idx As Integer = Me.Controls.Count - 1 To 0 Step -1
            ' Disposing a child control removes it from Me.Controls, so the loop counts down to
            ' keep the remaining indexes valid. With three controls, idx runs 2, 1, 0. Counting
            ' upward would skip every other control.
            Me.Controls(idx).Dispose()
        Next
        ' Clear empties whatever is left in the collection, so InitializeComponent adds its
        ' controls to an empty form.
        Me.Controls.Clear()
        InitializeComponent()
        ' The load handler is called directly to refill the rebuilt form. dd is never assigned, so
        ' both sender and e arrive as Nothing, and the handler must not rely on either.
        UserAccount2_Load(dd, dd)
        ' Stretches the background shape from the top-left corner over the whole form at its
        ' current size, which may differ from its size in the designer.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        ' Width and Height are the form's outer size, border and title bar included, so the shape
        ' reaches past the client area on the right and at the bottom.
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0

        ' rsp is never assigned, so each call that reaches this line returns Nothing.
        Return rsp
    End Function

End Class
End Namespace
