' Copies the lines of a source voucher picked on this form into the transaction open on
' MainTransaction2, then records on the source voucher how much of it was imported. The click
' handler first walks TransactionsTBLDataGridView1 and sums stock per item with SQL queries,
' setting StkBlkTxt to "Block" if any checked line would take stock below zero. If StkBlkTxt stays
' empty, a second walk recalculates each source line's costs, discount, tax and totals, and counts
' Imported and Non Imported rows to set StatusTxt. A third walk adds each Imported white row to
' MainTransaction2's grid, and the header references and totals are then rebuilt over that whole
' grid before both source tables are saved. StkBlkTxt and StatusTxt carry each stage's result to
' the next, and every stage depends on CurrentRow following the binding source's position.
Imports System.Data.SqlClient
Partial Public Class ImportingFrm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' All the work happens in this one handler. It has no Exit Sub, so every early stop happens by
    ''' falling through the nested If blocks after a message box, and in those cases nothing is
    ''' copied or saved.
    ''' </summary>
    Private Sub ProcessBtn_Click(sender As Object, e As EventArgs) Handles ProcessBtn.Click

        ' MainTransaction2 supplies the target voucher type, its settings row, the stock location
        ' and the destination grid. When that form is hidden, the handler ends without touching
        ' either form.
        If MainTransaction2.Visible = True Then
            ' The flag is cleared first so that a block left by an earlier click cannot stop this
            ' run. Only a short line found by the stock test below sets it again, and it is the
            ' only value the import stage checks before it starts.
            Me.StkBlkTxt.Text = ""


            ' Cells(1) of the current voucher-setting row is the type of the voucher being
            ' entered, and ComboBox1 is the type being imported from. Seven pairs lead into the
            ' stock test: Sales or Delivery Note from Quotation, Sales Order or Proforma Invoice,
            ' and Sales Order from Proforma Invoice. Every other pair goes straight to the import
            ' stage with StkBlkTxt still empty.
            If (MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" And ComboBox1.Text = "Quotation") Or (MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" And ComboBox1.Text = "Sales Order") Or (MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" And ComboBox1.Text = "Quotation") Or (MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" And ComboBox1.Text = "Sales Order") Or (MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" And ComboBox1.Text = "Proforma Invoice") Or (MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" And ComboBox1.Text = "Proforma Invoice") Or (MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" And ComboBox1.Text = "Proforma Invoice") Then

                ' Cells(51) of the voucher setting holds the negative-stock rule. The check below
                ' runs only when it is "Reject".
                If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(51).Value = "Reject" Then


                    ' With Alter checked, the existing voucher is being edited and the stock check
                    ' is skipped entirely.
                    If MainTransaction2.Alter.Checked = False Then

                        ' Of the seven pairs allowed through above, only those whose target is
                        ' Sales or Delivery Note pass this test. A Sales Order built from a
                        ' Proforma Invoice therefore reaches the import with no stock test at all.
                        If (MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer") Then

                            If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(51).Value = "Reject" Then

                                Dim max As Integer

                                ' With an empty grid, RowCount is 0 and max is 1, so the loop runs
                                ' from 1 to 0 and does nothing. No query is sent, Status stays
                                ' unset, and the flag is cleared below, which lets the import
                                ' stage proceed.
                                max = Me.TransactionsTBLDataGridView1.RowCount + 1
                                ' The two sums are kept as text because the reader returns them
                                ' through ToString. A total that doesn't exist arrives as an empty
                                ' string, and Val reads it as 0 when the balance is worked out.
                                Dim Issum As String

                                Dim totIssum As String

                                Dim result As String
                                Dim result1 As String
                                Dim Status As String
                                ' The walk below only ever moves forward, so it has to start at
                                ' row 0. Without this call it would begin at whichever row the
                                ' user last selected and never test the rows above it.
                                Me.TransactionsTBLBindingSource.MoveFirst()
                                ' The binding source is walked with MoveFirst/MoveNext, and
                                ' CurrentRow follows its position. Every cell read inside the loop
                                ' therefore refers to the row being checked. The loop runs
                                ' RowCount times.
                                For i As Integer = 1 To Val(max) - 1


                                    ' The connection string comes from Form1.DTConText. The shared
                                    ' connection is closed if it was left open, then reopened for
                                    ' each query.
                                    con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                                    If con.State = ConnectionState.Open Then
                                        con.Close()
                                    End If
                                    con.Open()
                                    Dim r As SqlDataReader
                                    ' Each query gets a new command from CreateCommand, so its
                                    ' Parameters collection starts empty. The three AddWithValue
                                    ' calls below therefore never collide with the parameters of
                                    ' the previous query or the previous row.
                                    Me.cmd = con.CreateCommand
                                    cmd.CommandType = CommandType.Text
                                    ' Stock is summed over every TransactionsTBL row for this
                                    ' branch, item code (Cells(17)) and the stock location chosen
                                    ' on the main transaction form.
                                    cmd.CommandText = "SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MBranch = @Branch and MItemCode = @ItemCode and MStkLocation = @StkLocation"
                                    ' The branch comes from the label on MdiMainFrm, so only
                                    ' movements in the branch the user is working in count toward
                                    ' the stock figure.
                                    cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                                    ' Convert.ToString turns a null or DBNull item code into an
                                    ' empty string. A line with no code is then summed against
                                    ' rows whose item code is empty instead of raising an error.
                                    cmd.Parameters.AddWithValue("@ItemCode", Convert.ToString(TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value))
                                    ' This is the same combo box that the import stage later
                                    ' compares with MSStkLocationTextBox, so the stock tested here
                                    ' is at the location the lines will be imported into.
                                    cmd.Parameters.AddWithValue("@StkLocation", MainTransaction2.StkLocCombo.Text)
                                    cmd.ExecuteNonQuery()
                                    ' SUM with no GROUP BY always returns exactly one row, even
                                    ' when no transaction matches. Read therefore succeeds, and a
                                    ' missing total arrives as DBNull, whose ToString is an empty
                                    ' string.
                                    r = cmd.ExecuteReader
                                    If r.Read Then
                                        ' totIssum now holds the quantity that has come in at this
                                        ' branch and location, or an empty string when the item
                                        ' has never been received there.
                                        totIssum = r.Item(0).ToString
                                    End If
                                    con.Close()
                                    con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                                    If con.State = ConnectionState.Open Then
                                        con.Close()
                                    End If
                                    con.Open()
                                    Dim rd As SqlDataReader
                                    Me.cmd = con.CreateCommand
                                    cmd.CommandType = CommandType.Text
                                    ' This query uses the same three filters as the IN sum, so
                                    ' both totals cover exactly the same set of transaction rows.
                                    ' Changing one WHERE clause without the other would make the
                                    ' balance compare different row sets.
                                    cmd.CommandText = "SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MBranch = @Branch and MItemCode = @ItemCode and MStkLocation = @StkLocation"
                                    cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                                    cmd.Parameters.AddWithValue("@ItemCode", Convert.ToString(TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value))
                                    cmd.Parameters.AddWithValue("@StkLocation", MainTransaction2.StkLocCombo.Text)
                                    cmd.ExecuteNonQuery()
                                    rd = cmd.ExecuteReader
                                    If rd.Read Then
                                        ' Issum holds the quantity already issued. With no issues
                                        ' it is an empty string, which counts as 0 in the
                                        ' subtraction below.
                                        Issum = rd.Item(0).ToString
                                    End If
                                    con.Close()
                                    ' When an item has no history at this location, both sums are
                                    ' empty and result is 0. Any positive quantity on the line
                                    ' then makes the projected stock negative and blocks the
                                    ' import.
                                    result = Val(totIssum) - Val(Issum)
                                    ' Cells(28) is the line quantity. The amount formulas in the
                                    ' import stage also multiply by Cells(28), so the stock test
                                    ' and the line totals use the same figure.
                                    Dim Qty As String = TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                                    ' Projected stock is stock in minus stock out, minus this
                                    ' line's quantity. For example, IN 100, OUT 95 and quantity 8
                                    ' give 5 - 8 = -3, which blocks the import.
                                    result1 = Val(result) - Val(Qty)
                                    ' Both sums are fetched for every row before this test, but
                                    ' only rows whose Cells(62) reads exactly "Imported" can be
                                    ' blocked. A row marked Non Imported is never painted red and
                                    ' never stops the import.
                                    If TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Imported" Then
                                        If (TransactionsTBLDataGridView1.CurrentRow.Cells(19).Value) <> "GROUP ITEMS" Then
                                            ' Only rows marked Imported, not GROUP ITEMS, and
                                            ' typed GOODS or FINISHIED GOODS (spelled as stored)
                                            ' are checked. All other item types pass without a
                                            ' stock test.
                                            If (TransactionsTBLDataGridView1.CurrentRow.Cells(19).Value) = "GOODS" Or (TransactionsTBLDataGridView1.CurrentRow.Cells(19).Value) = "FINISHIED GOODS" Then
                                                ' The test is strictly below zero, so a line that
                                                ' uses up the stock exactly still passes. For
                                                ' example, IN 10, OUT 2 and quantity 8 give 0, which
                                                ' does not block.
                                                If (MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(51).Value) = "Reject" And Val(result1) < 0 Then
                                                    ' Once set, Status stays "Block" for the rest of the
                                                    ' loop, so one short row rejects the whole import.
                                                    ' Every short row is painted red so the user can see
                                                    ' which lines caused it.
                                                    Status = "Block"
                                                    ' Nothing in this handler sets the colour back to
                                                    ' White. The copy stage below takes only rows whose
                                                    ' default back colour is White.
                                                    TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.Red
                                                End If
                                            End If
                                        End If


                                    End If
                                    ' Moving the binding source changes which row CurrentRow
                                    ' points to, so the next pass reads the next line's item code,
                                    ' quantity and type.
                                    TransactionsTBLBindingSource.MoveNext()
                                Next
                                ' The position is reset so that the grid is left on its first row,
                                ' whatever the result of the check.
                                Me.TransactionsTBLBindingSource.MoveFirst()
                                ' Status is only assigned when a row is short. Otherwise it is
                                ' still unset here, which does not equal "Block", so the Else
                                ' branch runs.
                                If Status = "Block" Then
                                    ' Writing "Block" into the flag is what stops the import. The
                                    ' test after these nested blocks sees a non-empty flag, and
                                    ' the whole import stage is skipped without a further message.
                                    Me.StkBlkTxt.Text = "Block"
                                    MsgBox("Stock Zero Or Negative Qty Process Rejected")
                                Else

                                    Me.StkBlkTxt.Text = ""
                                End If
                            End If
                        End If
                    End If

                End If
            End If


            ' An empty flag means the stock check either passed or was never run for this voucher
            ' combination.
            If Me.StkBlkTxt.Text = "" Then
                ' Sales Return and Purchase Return vouchers are never filled from this screen.
                If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    ' Nothing is copied, recalculated or saved in this case, and the form stays
                    ' open, because the Close call lies inside the other branch.
                    MsgBox("Please add returned items manually")
                Else
                    ' The source voucher's stock location has to match the location chosen on the
                    ' transaction. Otherwise nothing is imported.
                    If MSStkLocationTextBox.Text <> MainTransaction2.StkLocCombo.Text Then
                        ' The two texts must match exactly for the import to go ahead. After this
                        ' message the handler ends with both grids and both tables unchanged.
                        MsgBox("Please Select Proper Stock Location")
                    Else
                        ' The currency and its amount come from the source voucher header.
                        ' Conversion is switched on for any currency other than "Home Currency".
                        MainTransaction2.CurrCMB.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(10).Value
                        ' Cells(10) and Cells(11) are read from the current row of
                        ' TransactionSingleTBLDataGridView, which is the source voucher header the
                        ' user picked. They overwrite whatever currency the target transaction
                        ' already showed.
                        MainTransaction2.CurrAmountTextBox.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(11).Value
                        ' The check box follows the currency name, so a voucher in any currency
                        ' other than "Home Currency" turns conversion on for the whole
                        ' transaction.
                        If MainTransaction2.CurrCMB.Text = "Home Currency" Then
                            MainTransaction2.CurrConvCheck.Checked = False
                        Else
                            MainTransaction2.CurrConvCheck.Checked = True
                        End If
                        ' The counters restart at zero on every run, because the status logic
                        ' below compares them with the row count.
                        importcountlbl.Text = 0
                        nonimportcountlbl.Text = 0


                        Dim max As Integer

                        ' This uses the same bound as the stock walk, so the loop runs once for
                        ' each row of the source grid.
                        max = Me.TransactionsTBLDataGridView1.RowCount + 1
                        Me.TransactionsTBLBindingSource.MoveFirst()

                        ' Every row is recalculated here, including rows marked Non Imported. The
                        ' new values are written into the source grid itself, and that grid is
                        ' saved back through TransactionsTBLTableAdapter at the end, so the stored
                        ' source lines change too.
                        For i As Integer = 1 To Val(max) - 1
                            ' Conversion-enabled items take their costs from the unit-conversion
                            ' record for the item code (Cells(17)) and main unit (Cells(20)). All
                            ' other items take them from the item master record.
                            If Me.TransactionsTBLDataGridView1.CurrentRow.Cells(59).Value = "Conversion Enabled" Then

                                ' The Conv cost text boxes are read straight after this filter is
                                ' set, and their values are what the four cost cells receive.
                                ' Whatever those boxes hold at that moment is passed through Val,
                                ' so an empty box gives 0.
                                Me.UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & Me.TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value & "'and ConvMainUnit ='" & Me.TransactionsTBLDataGridView1.CurrentRow.Cells(20).Value & "'"


                                ' Cells(50), (123), (125) and (127) get the cost rate, last cost,
                                ' average cost and landing cost, in that order, in both branches.
                                ' Cells(50) is later used for the margin and cost totals.
                                Me.TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value = Val(ConvCostPriceTextBox.Text)
                                Me.TransactionsTBLDataGridView1.CurrentRow.Cells(123).Value = Val(ConvLastCostTextBox.Text)
                                Me.TransactionsTBLDataGridView1.CurrentRow.Cells(125).Value = Val(ConvAverageCostTextBox.Text)
                                Me.TransactionsTBLDataGridView1.CurrentRow.Cells(127).Value = Val(ConvLandingCostTextBox.Text)


                            Else

                                ' This filter is on the item master by item code alone, without
                                ' the unit. The Item cost text boxes read next supply the same
                                ' four cost cells as the conversion branch.
                                Me.ItemHeadTblBindingSource.Filter = "ItemCode = '" & Me.TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value & "'"
                                Me.TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value = Val(ItemCostRateTextBox.Text)
                                Me.TransactionsTBLDataGridView1.CurrentRow.Cells(123).Value = Val(ItemLastCostTextBox.Text)
                                Me.TransactionsTBLDataGridView1.CurrentRow.Cells(125).Value = Val(ItemAverageCostTextBox.Text)
                                Me.TransactionsTBLDataGridView1.CurrentRow.Cells(127).Value = Val(ItemLandingCostTextBox.Text)


                            End If

                            ''Item Discount Calculation
                            If Me.TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value <> "0" Then
                                ' Discount per unit is rate × percent / 100. For example, 250 at
                                ' 10% gives 25. When the percent is "0", the stored discount
                                ' amount is kept as it is.
                                TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value) / 100
                            End If
                            ''Tax Amount Find Out
                            If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                                ' Cells(27) holds the VAT rate. The test compares it with the text
                                ' "0", and any other value, including an empty cell, leads to rate
                                ' minus discount.
                                If TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value = "0" Then
                                    ' A base of 0 makes the per-unit VAT, the taxable total in
                                    ' Cells(47) and the VAT part of the tax total all 0. The line
                                    ' then counts as non-taxable below.
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = "0"
                                Else
                                    ' Under VAT, the taxable base per unit is rate minus discount
                                    ' (250 - 25 = 225). Lines with a zero VAT rate get a base of
                                    ' 0.
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value)
                                End If
                            End If
                            ' This is a separate If, not an ElseIf. With a tax type other than VAT
                            ' or GST, neither block runs and Cells(34) keeps the value already in
                            ' the source line.
                            If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                                Dim TexTami As String
                                ' Cells(37), (39), (41) and (43) are the SGST, CGST, IGST and cess
                                ' rates used by the amount formulas below. Only their total
                                ' decides whether the line has a taxable base.
                                TexTami = TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value
                                ' Under GST, the base is zeroed when the four GST/cess rate cells
                                ' add up to zero. Otherwise it is rate minus discount, as for VAT.
                                If Val(TexTami) = "0" Then
                                    ' With the base at 0, every GST and cess amount below works
                                    ' out to 0 and Cells(47) becomes 0. That sends the line's net
                                    ' amount to the non-taxable total in Cells(107).
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = "0"
                                Else
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value)
                                End If
                            End If
                            ''Tax Amount Find Out
                            ''Total Vat Calculation
                            TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value) / 100
                            ' The VAT in Cells(35) is per unit, while the GST, SGST, IGST and cess
                            ' amounts that follow are already for the whole line (base × quantity
                            ' × rate / 100). For example, a taxable rate of 225 at 5% VAT gives
                            ' 11.25 per unit, and Cells(36) becomes 236.25. With quantity 4 at 9%
                            ' SGST, the SGST is 225 × 4 × 9 / 100 = 81.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(36).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value) + TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value
                            ''Sgst 
                            TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value = ((TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) * TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value) / 100
                            ''Cgst
                            TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value = ((TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) * TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value) / 100
                            ''Igst
                            TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value = ((TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) * TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value) / 100
                            ''Cess Amt
                            TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value = ((TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) * TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value) / 100
                            ''Total Amt
                            TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value)
                            ' The discount total is the per-unit discount times the quantity. A
                            ' discount of 25 on quantity 4 gives the 100 that the net amount
                            ' subtracts.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value)
                            ' The taxable total is the per-unit base times the quantity. For
                            ' example, 225 × 4 = 900, and it is 0 whenever the base was zeroed
                            ' above.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value)
                            ' Only the VAT part is multiplied by quantity here, because the GST
                            ' parts were computed as line totals above. Multiplying them again
                            ' would count the quantity twice.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value = ((TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) + (TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value) + (TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value) + (TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value) + (TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value))
                            ' Net line amount is gross minus discount plus tax. For example, 1000
                            ' - 100 + 81 = 981.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value) + (TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value)
                            ' The line counts as non-taxable only when its taxable total is zero.
                            ' In that case the full net amount goes to Cells(107); otherwise
                            ' Cells(107) is 0, so a line never lands in both totals.
                            If TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value = 0 Then
                                ' For example, a zero-rated line at rate 250 with quantity 4 and
                                ' no discount has a taxable total of 0, so Cells(107) gets its
                                ' whole net amount of 1000.
                                TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value
                            Else
                                ' Writing 0 here, rather than leaving the cell alone, clears any
                                ' non-taxable amount the source line carried. Otherwise a taxed
                                ' line could still add to the non-taxable header total.
                                TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value = 0
                            End If

                            ' The per-unit margin is rate minus cost minus discount. For example,
                            ' 250 - 180 - 25 = 45. It uses the cost just taken from the conversion
                            ' record or the item master.
                            Me.TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value)
                            ' The line margin is the per-unit margin times the quantity: 45 × 4 =
                            ' 180.
                            Me.TransactionsTBLDataGridView1.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                            ' The cost total uses the same quantity: a cost of 180 on 4 units
                            ' gives 720.
                            Me.TransactionsTBLDataGridView1.CurrentRow.Cells(79).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                            Dim import As String
                            import = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value
                            ' Only the exact strings "Imported" and "Non Imported" are counted. A
                            ' row with any other marker adds to neither label, but it still counts
                            ' in the RowCount compared below.
                            Select Case import
                                Case "Imported"
                                    importcountlbl.Text = Val(importcountlbl.Text) + 1
                                Case "Non Imported"
                                    nonimportcountlbl.Text = Val(nonimportcountlbl.Text) + 1
                            End Select
                            ' These three tests run on every pass, but only the value left after
                            ' the last row matters. For example, 3 of 5 rows Imported gives
                            ' Partially Imported, 5 of 5 gives Imported, and 0 gives STOPE.
                            If Val(importcountlbl.Text) > 0 Then
                                StatusTxt.Text = "Partially Imported"
                            End If
                            If Val(importcountlbl.Text) = 0 Then
                                StatusTxt.Text = "STOPE"
                            End If
                            Dim total As String
                            ' The row total includes Non Imported rows, so the status is only
                            ' Imported when every row in the grid is marked Imported.
                            total = TransactionsTBLDataGridView1.RowCount
                            If Val(total) = Val(importcountlbl.Text) Then
                                StatusTxt.Text = "Imported"
                            End If

                            ' This advances the binding source so that the next pass recalculates
                            ' the next line.
                            Me.TransactionsTBLBindingSource.MoveNext()
                        Next
                        ' STOPE means no row was marked Imported, so nothing is copied and the
                        ' source voucher is left unchanged.
                        If StatusTxt.Text = "STOPE" Then
                            ' In this case the recalculated amounts are left in the source grid
                            ' but not saved, because both table updates lie inside the branch
                            ' below.
                            MsgBox("Please Select Items.")
                        End If

                        If StatusTxt.Text <> "STOPE" Then
                            Dim max1 As Integer

                            ' The copy walk restarts at the first row with the same bound. It
                            ' tests each row separately, because Non Imported rows and rows that
                            ' are not white can sit between copied ones.
                            max1 = Me.TransactionsTBLDataGridView1.RowCount + 1
                            Me.TransactionsTBLBindingSource.MoveFirst()
                            For i As Integer = 1 To Val(max1) - 1
                                ' Only rows still marked Imported whose default back colour is
                                ' exactly White are copied. Any other back colour, including the
                                ' red set by the stock check, keeps the row out of the
                                ' transaction.
                                If TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Imported" And TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.White Then
                                    ' The new row is made current in the main grid, so every
                                    ' CurrentRow write below goes to that new row.
                                    SelectNewRow(MainTransaction2.TransactionsTBLDataGridView, MainTransaction2.TransactionsTBLBindingSource.AddNew())
                                    ' Cells(1) to (13) and Cells(76) come from the target
                                    ' transaction's header on MainTransaction2 and MdiMainFrm, not
                                    ' from the source line. The copied line therefore carries the
                                    ' new voucher's title, number, party, dates, branch and
                                    ' location.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MdiMainFrm.VoucherTypeTextBox.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
                                    ' The time is stored as 24-hour text, so 2:05 pm becomes
                                    ' "14:05".
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = MainTransaction2.StkLocCombo.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
                                    ' Every line created by this import is stamped with the
                                    ' literal "User" in Cells(12).
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = "User"
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text
                                    Dim J As Integer = 0
                                    ' The serial numbers in Cells(14) of every row in the main
                                    ' grid are rewritten 1..n on each add, so they stay continuous
                                    ' after the insert.
                                    For J = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                        ' For example, with three lines already present and one
                                        ' just added, the four rows are numbered 1 to 4.
                                        ' Renumbering after each add keeps the numbers continuous
                                        ' across several imports.
                                        MainTransaction2.TransactionsTBLDataGridView.Rows(J).Cells(14).Value = J + 1
                                    Next
                                    ' From here on, Cells(15) to (64) are copied straight from the
                                    ' source line. These include the item code and all the amounts
                                    ' recalculated in the previous walk, so the new line shows the
                                    ' same figures as the source grid.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(15).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(16).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(18).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(19).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(20).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(21).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(22).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(23).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(24).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(25).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(26).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(29).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(30).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(36).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(51).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(52).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(53).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(55).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(56).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(56).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(57).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(57).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(58).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(59).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(60).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(60).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(61).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(61).Value
                                    ' The Imported marker is copied too, so the new line in the
                                    ' target grid also carries "Imported" in Cells(62).
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(62).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(63).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(63).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(64).Value
                                    ' The line note is prefixed with the source reference "[type :
                                    ' prefix+number+suffix - date] ", followed by the source row's
                                    ' own note. Repeated imports of the same row add one such
                                    ' prefix each time.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(65).Value = " [" & TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value & " : " & PrefixTextBox.Text & TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value & SuffixTextBox.Text & " - " & TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value & "] " & TransactionsTBLDataGridView1.CurrentRow.Cells(65).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(66).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(66).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(67).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(67).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(68).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(69).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(69).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(70).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(70).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(71).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(71).Value
                                    ' Cells(72)–(75) keep the source voucher type, number,
                                    ' Cells(6) and date on the copied line, so the line can be
                                    ' traced back to its origin.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(72).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(73).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(74).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(6).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(75).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value
                                    ' Cells(76) was already set from the main form's stock
                                    ' location. Cells(77), (78) and (119) are not copied and keep
                                    ' whatever the new row held when it was added.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(79).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(79).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(80).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(80).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(81).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(81).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(82).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(82).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(83).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(83).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(84).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(84).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(85).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(85).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(86).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(86).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(87).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(87).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(88).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(88).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(89).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(89).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(90).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(90).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(91).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(91).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(92).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(92).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(93).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(93).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(94).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(94).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(95).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(95).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(96).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(96).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(97).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(98).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(98).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(99).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(100).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(100).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(101).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(102).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(103).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(104).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(105).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(106).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(107).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(108).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(108).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(109).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(109).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(110).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(110).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(111).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(112).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(113).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(114).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(115).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(116).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(116).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(117).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(117).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(118).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(120).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(121).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(122).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(123).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(124).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(124).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(125).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(126).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(126).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(127).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(128).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(128).Value
                                    ' These cells are zeroed only after the copy above has read
                                    ' them, so the new line keeps the source values. The source
                                    ' row keeps the zeros and is saved with them when the lines
                                    ' are updated at the end.
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(29).Value = "0"
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(30).Value = "0"
                                End If
                                ' Rows that were skipped still move the position on, so every
                                ' source row is visited exactly once.
                                Me.TransactionsTBLBindingSource.MoveNext()
                            Next

                            ' The source reference is appended, not assigned, so importing several
                            ' vouchers into one transaction lists all of them in ReferMain.
                            MainTransaction2.ReferMain.Text = MainTransaction2.ReferMain.Text & "[" & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & " : " & PrefixTextBox.Text & TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value & SuffixTextBox.Text & " - " & TransactionSingleTBLDataGridView.CurrentRow.Cells(0).Value & "]  "


                            ' If reading any reference or narration cell fails, execution jumps to
                            ' L0. The fields not yet copied keep their previous values, and the
                            ' import carries on.
                            On Error GoTo L0
                            ' Convert.ToString turns an empty header cell into an empty string.
                            ' Unlike ReferMain, the ten reference boxes are overwritten, so
                            ' importing a second voucher replaces the first voucher's references.
                            MainTransaction2.RefTxt1.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(12).Value)
                            MainTransaction2.RefTxt2.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(13).Value)
                            MainTransaction2.RefTxt3.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(14).Value)
                            MainTransaction2.RefTxt4.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(15).Value)
                            MainTransaction2.RefTxt5.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(16).Value)
                            MainTransaction2.RefTxt6.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(17).Value)
                            MainTransaction2.RefTxt7.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(18).Value)
                            MainTransaction2.RefTxt8.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(19).Value)
                            MainTransaction2.RefTxt9.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(20).Value)
                            MainTransaction2.RefTxt10.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(21).Value)
                            ' The narration is also replaced with Cells(24) of the source header,
                            ' not appended to.
                            MainTransaction2.NarrationTxt.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(24).Value)
L0:

                            ' This marker is set on the main form once at least one line has been
                            ' processed for import, before the totals are rebuilt.
                            MainTransaction2.ImportedFetchTXT.Text = "IMPORTED"

                            ' Eleven running sums follow, one for each header box. Cells(45) goes
                            ' to gross, 38 to SGST, 40 to CGST, 42 to IGST, 44 to cess, 46 to
                            ' discount, 47 to taxable, 107 to non-taxable, 48 to tax, 49 to net,
                            ' and 95 to other-currency net.
                            Dim StotalA As String
                            ' The totals are summed over every row in the main grid. That includes
                            ' rows that were there before this import, not just the newly copied
                            ' ones.
                            StotalA = 0

                            Dim JA As Integer = 0
                            For JA = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                                StotalA += MainTransaction2.TransactionsTBLDataGridView.Rows(JA).Cells(45).Value


                            Next
                            ' TotalBillAmt receives the gross of rate × quantity before discount
                            ' and tax. With one line of 250 × 4 it shows 1000.
                            MainTransaction2.TotalBillAmt.Text = StotalA


                            Dim StotalB As String
                            StotalB = 0

                            Dim JB As Integer = 0
                            For JB = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                                StotalB += MainTransaction2.TransactionsTBLDataGridView.Rows(JB).Cells(38).Value


                            Next
                            ' Together with the CGST, IGST and cess totals, this is a straight
                            ' column sum of line amounts already worked out per line, so no rate
                            ' is applied again at header level.
                            MainTransaction2.SGSTTotal.Text = StotalB


                            Dim StotalC As String
                            StotalC = 0

                            Dim JC As Integer = 0
                            For JC = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                                StotalC += MainTransaction2.TransactionsTBLDataGridView.Rows(JC).Cells(40).Value


                            Next
                            MainTransaction2.CGSTTotal.Text = StotalC


                            Dim StotalD As String
                            StotalD = 0

                            Dim JD As Integer = 0
                            For JD = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                                StotalD += MainTransaction2.TransactionsTBLDataGridView.Rows(JD).Cells(42).Value


                            Next
                            MainTransaction2.IGSTTotal.Text = StotalD


                            Dim StotalE As String
                            StotalE = 0

                            Dim JE As Integer = 0
                            For JE = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                                StotalE += MainTransaction2.TransactionsTBLDataGridView.Rows(JE).Cells(44).Value


                            Next
                            MainTransaction2.CessTotal.Text = StotalE


                            Dim StotalF As String
                            StotalF = 0

                            Dim JF As Integer = 0
                            For JF = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                                StotalF += MainTransaction2.TransactionsTBLDataGridView.Rows(JF).Cells(46).Value


                            Next
                            ' The summed line discounts go into PurBillDiscountTextBox, which is
                            ' the discount box this import fills whichever voucher type the target
                            ' is.
                            MainTransaction2.PurBillDiscountTextBox.Text = StotalF

                            Dim StotalG As String
                            StotalG = 0

                            Dim JG As Integer = 0
                            For JG = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                                StotalG += MainTransaction2.TransactionsTBLDataGridView.Rows(JG).Cells(47).Value


                            Next
                            MainTransaction2.TaxableTotalTXT.Text = StotalG

                            Dim StotalH As String
                            StotalH = 0

                            Dim JH As Integer = 0
                            For JH = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                                StotalH += MainTransaction2.TransactionsTBLDataGridView.Rows(JH).Cells(107).Value


                            Next
                            ' Because each line's Cells(107) is either its full net amount or 0,
                            ' this total is the net of the zero-rated lines only.
                            MainTransaction2.NonTaxableTxt.Text = StotalH

                            Dim StotalI As String
                            StotalI = 0

                            Dim JI As Integer = 0
                            For JI = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                                StotalI += MainTransaction2.TransactionsTBLDataGridView.Rows(JI).Cells(48).Value


                            Next
                            MainTransaction2.TotalTaxTxt.Text = StotalI


                            Dim StotalJ As String
                            StotalJ = 0

                            Dim JJ As Integer = 0
                            For JJ = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                                StotalJ += MainTransaction2.TransactionsTBLDataGridView.Rows(JJ).Cells(49).Value

                            Next
                            ' For example, a line of 981 that was already there plus a newly
                            ' imported line of 500 gives a BillAmountNet of 1481.
                            MainTransaction2.BillAmountNet.Text = StotalJ

                            Dim TotalCurr As String = 0
                            For L As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                ' Cells(95) is not recalculated by this handler. Its value is
                                ' whatever each line carried, and for imported lines that is the
                                ' value copied from the source.
                                TotalCurr += MainTransaction2.TransactionsTBLDataGridView.Rows(L).Cells(95).Value
                            Next
                            MainTransaction2.OtherCurrencyNetAmt.Text = TotalCurr
                            ' The format string is built from the decimal setting. If the box
                            ' holds N2, then 1234.5 becomes "1,234.50", and the next line removes
                            ' the comma to give "1234.50", so later CDbl and Val calls can parse
                            ' it.
                            Dim Rounds As String = "{0:" & MainTransaction2.CurrDecimalPlaceTextBox.Text & "}"
                            ' CDbl parses the summed text using the current culture, and the
                            ' format string taken from CurrDecimalPlaceTextBox then sets the
                            ' number of decimals shown.
                            MainTransaction2.OtherCurrencyNetAmt.Text = String.Format(Rounds, CDbl(MainTransaction2.OtherCurrencyNetAmt.Text))
                            MainTransaction2.OtherCurrencyNetAmt.Text = MainTransaction2.OtherCurrencyNetAmt.Text.Replace(",", String.Empty)
                            ''Digit Convert
                            Dim Billround As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                            Dim netamt As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                            ' The company-wide decimal setting on MdiMainFrm is used for the
                            ' home-currency totals. With N2, 1481 becomes "1481.00" once the comma
                            ' step has run.
                            MainTransaction2.BillAmountNet.Text = String.Format(netamt, CDbl(MainTransaction2.BillAmountNet.Text))
                            MainTransaction2.BillAmountNet.Text = MainTransaction2.BillAmountNet.Text.Replace(",", String.Empty)
                            ' Billround and netamt are built from the same setting, so every
                            ' home-currency total below is rounded the same way as the net amount.
                            MainTransaction2.PurBillDiscountTextBox.Text = String.Format(Billround, CDbl(MainTransaction2.PurBillDiscountTextBox.Text))
                            MainTransaction2.PurBillDiscountTextBox.Text = MainTransaction2.PurBillDiscountTextBox.Text.Replace(",", String.Empty)
                            MainTransaction2.TaxableTotalTXT.Text = String.Format(Billround, CDbl(MainTransaction2.TaxableTotalTXT.Text))
                            MainTransaction2.TaxableTotalTXT.Text = MainTransaction2.TaxableTotalTXT.Text.Replace(",", String.Empty)
                            MainTransaction2.NonTaxableTxt.Text = String.Format(Billround, CDbl(MainTransaction2.NonTaxableTxt.Text))
                            MainTransaction2.NonTaxableTxt.Text = MainTransaction2.NonTaxableTxt.Text.Replace(",", String.Empty)
                            MainTransaction2.TotalTaxTxt.Text = String.Format(Billround, CDbl(MainTransaction2.TotalTaxTxt.Text))
                            MainTransaction2.TotalTaxTxt.Text = MainTransaction2.TotalTaxTxt.Text.Replace(",", String.Empty)
                            MainTransaction2.TotalBillAmt.Text = String.Format(Billround, CDbl(MainTransaction2.TotalBillAmt.Text))
                            MainTransaction2.TotalBillAmt.Text = MainTransaction2.TotalBillAmt.Text.Replace(",", String.Empty)
                            MainTransaction2.SGSTTotal.Text = String.Format(Billround, CDbl(MainTransaction2.SGSTTotal.Text))
                            MainTransaction2.SGSTTotal.Text = MainTransaction2.SGSTTotal.Text.Replace(",", String.Empty)
                            MainTransaction2.CGSTTotal.Text = String.Format(Billround, CDbl(MainTransaction2.CGSTTotal.Text))
                            MainTransaction2.CGSTTotal.Text = MainTransaction2.CGSTTotal.Text.Replace(",", String.Empty)
                            MainTransaction2.IGSTTotal.Text = String.Format(Billround, CDbl(MainTransaction2.IGSTTotal.Text))
                            MainTransaction2.IGSTTotal.Text = MainTransaction2.IGSTTotal.Text.Replace(",", String.Empty)
                            MainTransaction2.CessTotal.Text = String.Format(Billround, CDbl(MainTransaction2.CessTotal.Text))
                            MainTransaction2.CessTotal.Text = MainTransaction2.CessTotal.Text.Replace(",", String.Empty)
                            ' The round symbol and amount in Cells(22) and (23) of the source
                            ' header are carried over unchanged. The timer enabled next picks them
                            ' up.
                            MainTransaction2.roundSymboltxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(22).Value
                            MainTransaction2.roundAmttxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(23).Value
                            ' The timer is enabled only after the source round symbol and amount
                            ' are placed in the text boxes, so it runs with this voucher's values.
                            MainTransaction2.importroundtimer.Enabled = True


                            ' The source header's Cells(5) is changed only for Partially Imported
                            ' or Imported. A STOPE run never reaches this point.
                            If StatusTxt.Text = "Partially Imported" Then
                                ' Cells(5) of the source header is the import status that is saved
                                ' below, so a partly used voucher can be told apart from a fully
                                ' used one.
                                TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Partially Imported"
                            End If
                            If StatusTxt.Text = "Imported" Then
                                TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Imported"
                            End If


                            ' The line table is saved before the header table. The two updates are
                            ' separate calls, so if the second one fails, the first stays saved.
                            Me.Validate()
                            ' EndEdit pushes the current row's pending changes into the dataset.
                            ' Without it, the last edited source line could be left out of the
                            ' update.
                            Me.TransactionsTBLBindingSource.EndEdit()
                            ' This writes back the source lines, including the recalculated costs,
                            ' taxes and totals and the Cells(29) and (30) zeros set during the
                            ' copy.
                            Me.TransactionsTBLTableAdapter.Update(Me.DordaFenDBDataSet)

                            Me.Validate()
                            Me.TransactionSingleTBLBindingSource.EndEdit()
                            ' The header update saves the new Cells(5) status, so the next time
                            ' this voucher is listed it shows as Imported or Partially Imported.
                            Me.TransactionSingleTBLTableAdapter.Update(Me.DordaFenDBDataSet)

                            ' With DontCloseChk ticked the form stays open, so another voucher can
                            ' be imported into the same transaction.
                            If DontCloseChk.Checked = False Then
                                ' Close runs only after both updates have finished, so a form that
                                ' closes has already written the source lines and header.
                                Close()
                            End If
                        End If
                    End If
                End If
            End If

        End If


    End Sub
End Class
