' Recomputes the cost of each line on an inward voucher and writes cost, sale, wholesale and MRP
' rates back to the item master, batch and unit conversion tables. UpdatePricelistPosting works
' through the form's grids. The selected row of VoucherSettingTBLDataGridView picks the voucher
' type and costing mode. TransactionsTBLBindingSource is stepped from the first row so that
' TransactionsTBLDataGridView.CurrentRow follows it. Cell 115 of each transaction row holds the
' cost that is posted, so each pass that fills it has to finish before the pass that reads it.
' Database work shares the form's con/cmd and avgcon/avgcmd fields, opening and closing a
' connection around each statement.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports QRCoder
Imports zxing
Imports zxing.common
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only when the current voucher setting row names one of four inward voucher types. For
    ''' those it fills cell 115 according to the costing mode in cell 44, then posts rates row by
    ''' row. Each loop ends by moving the transaction binding source back to its first row.
    ''' </summary>
    Private Function UpdatePricelistPosting() As String
        Dim dbttot As String
        Dim voucherNoCount As String

        ' Cell 1 of the selected voucher setting row is the voucher type; any other type skips
        ' straight to the return.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
            ' An empty updatePriceTXT counts the same as "Update". Any other text skips the cost
            ' write-back in this block, although the Average Costing block below still runs.
            If updatePriceTXT.Text = "" Or updatePriceTXT.Text = "Update" Then
                ' In this mode the new cost is the rate on the voucher line itself. It is stored
                ' in cell 115 before the write-back loop further down reads that cell.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(44).Value = "Auto Update As New Cost" Then
                    ' A Purchase with a non-zero extra account amount takes its cost from cells 83
                    ' and 82 instead of 31 and 45. Val turns a blank or non-numeric text box into
                    ' 0, which sends the voucher to the Else branch.
                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" And Val(ExtraAcAmt.Text) <> 0 Then
                        ' RowCount plus one, looped from 1 to that count minus one, gives exactly
                        ' RowCount passes; MoveFirst makes the first pass start at the top row.
                        Dim countrows As Integer = TransactionsTBLDataGridView.RowCount + 1
                        TransactionsTBLBindingSource.MoveFirst()
                        For i As Integer = 1 To Val(countrows) - 1
                            ' Cell 59 marks whether the item uses unit conversion; a row with any
                            ' other text there keeps its existing cell 115.
                            If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Disabled" Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = TransactionsTBLDataGridView.CurrentRow.Cells(83).Value
                            End If
                            If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Enabled" Then
                                ' For converted items the cost per base unit is the line value
                                ' divided by cell 29. Example: 1200 in cell 82 and 12 in cell 29
                                ' put 100 into cell 115. A blank or zero cell 29 makes Val return
                                ' 0, and the Double division then gives infinity or NaN rather
                                ' than raising an error.
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(82).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                            End If
                            ' Moving the binding source is what moves CurrentRow; without this
                            ' step every pass would work on the same row.
                            TransactionsTBLBindingSource.MoveNext()
                        Next
                        TransactionsTBLBindingSource.MoveFirst()
                    Else
                        ' Same pass for other voucher types and for Purchases without an extra
                        ' amount, reading the plain rate in cell 31 and the value in cell 45.
                        Dim countrows As Integer = TransactionsTBLDataGridView.RowCount + 1
                        TransactionsTBLBindingSource.MoveFirst()
                        For i As Integer = 1 To Val(countrows) - 1
                            If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Disabled" Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                            End If
                            If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Enabled" Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                            End If
                            TransactionsTBLBindingSource.MoveNext()
                        Next
                        TransactionsTBLBindingSource.MoveFirst()
                    End If
                End If

                ' Write-back pass. It runs for every costing mode while the update flag allows it,
                ' and posts whatever cell 115 holds at this moment. Under Average Costing cell 115
                ' still has its earlier value here. The Average Costing block later writes item
                ' and batch cost again, and that later write is the one that stays.
                Dim countrows1 As Integer = TransactionsTBLDataGridView.RowCount + 1
                TransactionsTBLBindingSource.MoveFirst()
                For i As Integer = 1 To Val(countrows1) - 1
                    If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Enabled" Then
                        ' With the heavy item list setting, conversion rows for this item alone
                        ' are loaded from the database before filtering. Otherwise the filter
                        ' works on the UnitConvertionHead rows already held in the dataset.
                        If HeavyItemListTxt.Text = "Manage Heavy Item List" Then
                            Me.UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
                            ' The table adapter gets the plain connection text, without the
                            ' Persist Security Info suffix that the con field adds.
                            Me.UnitConvertionHeadTableAdapter.FillByConvItemCode(Me.DordaFenDBDataSet.UnitConvertionHead, TransactionsTBLDataGridView.CurrentRow.Cells(17).Value)
                            ' The filter limits the conversion grid to rows whose ConvItemCode
                            ' matches the item code in cell 17, so the inner loop touches only
                            ' this item's units.
                            UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"
                        Else
                            UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"
                        End If

                        ' The per-unit price is recomputed from the line rather than read from
                        ' cell 115. It uses the same cells as the new-cost pass: 82 for a Purchase
                        ' with an extra amount, 45 otherwise.
                        Dim perunitprice As String
                        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" And Val(ExtraAcAmt.Text) <> 0 Then
                            perunitprice = Val(TransactionsTBLDataGridView.CurrentRow.Cells(82).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                        Else
                            perunitprice = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                        End If

                        ' Each filtered conversion row gets a cost equal to the base price times
                        ' its multiplier in cell 9. Example: a per-unit price of 100 and a cell 9
                        ' of 6 store "600" as ConvCostPrice for that unit.
                        Dim countrows3 As Integer = UnitConvertionHeadDataGridView.RowCount + 1
                        UnitConvertionHeadBindingSource.MoveFirst()
                        For j As Integer = 1 To Val(countrows3) - 1
                            Dim newvalue As String = Val(perunitprice) * Val(UnitConvertionHeadDataGridView.CurrentRow.Cells(9).Value)
                            ' The connection string is rebuilt from the main form's connection
                            ' text for each statement. The connection is closed first if it was
                            ' left open, because Open on an already open SqlConnection throws.
                            con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                            If con.State = ConnectionState.Open Then
                                con.Close()
                            End If
                            con.Open()
                            cmd = con.CreateCommand
                            cmd.CommandType = CommandType.Text
                            ' The row is matched on both item code (cell 1) and main unit (cell
                            ' 4), so each conversion unit of the item gets its own cost.
                            cmd.CommandText = "UPDATE UnitConvertionHead SET ConvCostPrice = @ConvCostPrice WHERE ConvItemCode = @ConvItemCode AND ConvMainUnit = @ConvMainUnit"
                            cmd.Parameters.AddWithValue("@ConvCostPrice", CStr(Val(newvalue)))
                            cmd.Parameters.AddWithValue("@ConvItemCode", Convert.ToString(UnitConvertionHeadDataGridView.CurrentRow.Cells(1).Value))
                            cmd.Parameters.AddWithValue("@ConvMainUnit", Convert.ToString(UnitConvertionHeadDataGridView.CurrentRow.Cells(4).Value))
                            cmd.ExecuteNonQuery()
                            con.Close()
                            UnitConvertionHeadBindingSource.MoveNext()
                        Next
                        ' Returning the conversion binding source to its first row leaves that
                        ' grid in a known position for the next transaction row.
                        UnitConvertionHeadBindingSource.MoveFirst()
                    End If
                    ' This runs for every transaction row, converted or not, so rows with neither
                    ' value in cell 59 still have their current cell 115 posted.
                    con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If
                    con.Open()
                    cmd = con.CreateCommand
                    cmd.CommandType = CommandType.Text
                    ' The item master cost is keyed by the item code in cell 17. When several
                    ' voucher lines share an item, each writes in turn and the last one decides
                    ' the stored value.
                    cmd.CommandText = "Update ItemHeadTbl SET ItemCostRate = @ItemCostRate where ItemCode = @ItemCode"
                    cmd.Parameters.AddWithValue("@ItemCostRate", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(115).Value))
                    cmd.Parameters.AddWithValue("@ItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                    cmd.ExecuteNonQuery()
                    con.Close()

                    con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If
                    con.Open()
                    cmd = con.CreateCommand
                    cmd.CommandType = CommandType.Text
                    ' The batch cost is keyed by the batch code in cell 24, so the same cost is
                    ' also stored on the batch record.
                    cmd.CommandText = "Update BatchHead SET BatchCost = @BatchCost where BatchCode = @BatchCode"
                    cmd.Parameters.AddWithValue("@BatchCost", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(115).Value))
                    cmd.Parameters.AddWithValue("@BatchCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(24).Value))
                    cmd.ExecuteNonQuery()
                    con.Close()
                    ' The sale rate in cell 97 is posted to item and batch only while that grid
                    ' column is visible. Hiding the column in the voucher layout turns this
                    ' posting off.
                    If TransactionsTBLDataGridView.CurrentRow.Cells(97).Visible Then
                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update ItemHeadTbl SET ItemSaleRate = @ItemSaleRate where ItemCode = @ItemCode"
                        cmd.Parameters.AddWithValue("@ItemSaleRate", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(97).Value))
                        cmd.Parameters.AddWithValue("@ItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()

                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update BatchHead SET BatchRetail = @BatchRetail where BatchCode = @BatchCode"
                        cmd.Parameters.AddWithValue("@BatchRetail", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(97).Value))
                        cmd.Parameters.AddWithValue("@BatchCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(24).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()
                    End If
                    ' The wholesale rate in cell 99 follows the same rule as the sale rate, keyed
                    ' by item code and then by batch code.
                    If TransactionsTBLDataGridView.CurrentRow.Cells(99).Visible Then
                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update ItemHeadTbl SET ItemWholesaleRate = @ItemWholesaleRate where ItemCode = @ItemCode"
                        cmd.Parameters.AddWithValue("@ItemWholesaleRate", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(99).Value))
                        cmd.Parameters.AddWithValue("@ItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()

                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update BatchHead SET BatchWholsale = @BatchWholsale where BatchCode = @BatchCode"
                        cmd.Parameters.AddWithValue("@BatchWholsale", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(99).Value))
                        cmd.Parameters.AddWithValue("@BatchCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(24).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()
                    End If
                    ' The MRP in cell 101 follows the same rule, updating ItemMRPRate on the item
                    ' and BatchMRP on the batch.
                    If TransactionsTBLDataGridView.CurrentRow.Cells(101).Visible Then
                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update ItemHeadTbl SET ItemMRPRate = @ItemMRPRate where ItemCode = @ItemCode"
                        cmd.Parameters.AddWithValue("@ItemMRPRate", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(101).Value))
                        cmd.Parameters.AddWithValue("@ItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()

                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update BatchHead SET BatchMRP = @BatchMRP where BatchCode = @BatchCode"
                        cmd.Parameters.AddWithValue("@BatchMRP", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(101).Value))
                        cmd.Parameters.AddWithValue("@BatchCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(24).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()
                    End If
                    TransactionsTBLBindingSource.MoveNext()
                Next
                ' Resetting the position here lets the Average Costing block, and whatever runs
                ' after this method, start from the first transaction row.
                TransactionsTBLBindingSource.MoveFirst()
            End If

            ' Average Costing replaces the voucher rate with an average of earlier inward rates
            ' for the item in this branch. It does so only while stock remains after this line.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(44).Value = "Average Costing" Then
                'Checking Average Costing if there is no stock in IN Side than Current Rate is pasted
                Dim countrows As Integer = TransactionsTBLDataGridView.RowCount + 1
                TransactionsTBLBindingSource.MoveFirst()
                For i As Integer = 1 To Val(countrows) - 1
                    con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If
                    con.Open()
                    cmd = con.CreateCommand
                    cmd.CommandType = CommandType.Text
                    ' Totals the quantity received for this item in the current branch, across all
                    ' voucher types.
                    cmd.CommandText = "SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MBranch = @MBranch and MItemCode = @MItemCode"
                    cmd.Parameters.AddWithValue("@MBranch", MdiMainFrm.branchlbl.Text)
                    cmd.Parameters.AddWithValue("@MItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                    cmd.ExecuteNonQuery()
                    Dim dr6 As SqlDataReader
                    dr6 = cmd.ExecuteReader
                    If dr6.Read Then
                        ' An aggregate without GROUP BY returns one row, so Read succeeds even for
                        ' an item with no history. A NULL sum becomes an empty string here, and
                        ' Val later reads it as 0.
                        voucherNoCount = dr6.Item(0).ToString
                    End If
                    con.Close()

                    'checking of OUT
                    Dim voucherOutCount As String
                    ' Totals the quantity issued for the same branch and item; the result is
                    ' handled the same way as the received total.
                    con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If
                    con.Open()
                    cmd = con.CreateCommand
                    cmd.CommandType = CommandType.Text
                    cmd.CommandText = "SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MBranch = @MBranch and MItemCode = @MItemCode"
                    cmd.Parameters.AddWithValue("@MBranch", MdiMainFrm.branchlbl.Text)
                    cmd.Parameters.AddWithValue("@MItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                    cmd.ExecuteNonQuery()
                    Dim drOut As SqlDataReader
                    drOut = cmd.ExecuteReader
                    If drOut.Read Then
                        voucherOutCount = drOut.Item(0).ToString
                    End If
                    con.Close()

                    ' Stock on hand is received minus issued, and the quantity in cell 28 of this
                    ' line is then taken off. Example: 50 in, 20 out and 10 on the line leave 20.
                    ' 10 in, 0 out and 10 on the line leave 0, which sends the row to the current
                    ' rate below.
                    Dim CountofItems As String = Val(voucherNoCount) - Val(voucherOutCount)
                    Dim BatchCount As String = TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
                    Dim Availablecount As String = Val(CountofItems) - Val(BatchCount)

                    ' The averages use the separate avgcon connection, whose connection string is
                    ' not set in this method.
                    If avgcon.State = ConnectionState.Open Then
                        avgcon.Close()
                    End If

                    avgcon.Open()
                    avgcmd = avgcon.CreateCommand
                    avgcmd.CommandType = CommandType.Text
                    ' The average covers only earlier lines with the same voucher type as the
                    ' current voucher, again limited to this branch and item.
                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Then
                        avgcmd.CommandText = "SELECT AVG(MRate) FROM TransactionsTBL WHERE MVoucherType = 'Purchase' and MBranch = @MBranch and MItemCode = @MItemCode"
                    End If
                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Then
                        avgcmd.CommandText = "SELECT AVG(MRate) FROM TransactionsTBL WHERE MVoucherType = 'Receipt Note' and MBranch = @MBranch and MItemCode = @MItemCode"
                    End If
                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Then
                        avgcmd.CommandText = "SELECT AVG(MRate) FROM TransactionsTBL WHERE MVoucherType = 'Opening Stock' and MBranch = @MBranch and MItemCode = @MItemCode"
                    End If
                    avgcmd.Parameters.AddWithValue("@MBranch", MdiMainFrm.branchlbl.Text)
                    avgcmd.Parameters.AddWithValue("@MItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))

                    avgcmd.ExecuteNonQuery()
                    Dim dravg As SqlDataReader
                    Dim voucheravgCount As String
                    dravg = avgcmd.ExecuteReader
                    ' AVG also returns one row. With no matching lines the result is NULL, so
                    ' voucheravgCount becomes empty and counts as 0 below.
                    If dravg.Read Then
                        voucheravgCount = dravg.Item(0).ToString
                    End If
                    avgcon.Close()

                    If avgcon.State = ConnectionState.Open Then
                        avgcon.Close()
                    End If

                    avgcon.Open()
                    avgcmd = avgcon.CreateCommand
                    avgcmd.CommandType = CommandType.Text
                    ' The second average uses the landing cost per unit instead of the plain rate.
                    ' It feeds the Purchase-with-extra-amount case, matching cells 83 and 82 in
                    ' the new-cost pass.
                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Then
                        avgcmd.CommandText = "SELECT AVG(MLandingCostPerUnit) FROM TransactionsTBL WHERE MVoucherType = 'Purchase' and MBranch = @MBranch and MItemCode = @MItemCode"
                    End If
                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Then
                        avgcmd.CommandText = "SELECT AVG(MLandingCostPerUnit) FROM TransactionsTBL WHERE MVoucherType = 'Receipt Note' and MBranch = @MBranch and MItemCode = @MItemCode"
                    End If
                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Then
                        avgcmd.CommandText = "SELECT AVG(MLandingCostPerUnit) FROM TransactionsTBL WHERE MVoucherType = 'Opening Stock' and MBranch = @MBranch and MItemCode = @MItemCode"
                    End If
                    avgcmd.Parameters.AddWithValue("@MBranch", MdiMainFrm.branchlbl.Text)
                    avgcmd.Parameters.AddWithValue("@MItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                    avgcmd.ExecuteNonQuery()
                    Dim dravgLanding As SqlDataReader
                    Dim voucheravgCountLanding As String
                    dravgLanding = avgcmd.ExecuteReader
                    If dravgLanding.Read Then
                        voucheravgCountLanding = dravgLanding.Item(0).ToString
                    End If
                    avgcon.Close()

                    ' Chooses the cost for this row. For items without conversion, the current
                    ' rate is kept when remaining stock is zero or negative, or when the average
                    ' is not positive; otherwise the average is used. Example: remaining stock 20
                    ' and an average landing cost of 95 put 95 in cell 115.
                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" And Val(ExtraAcAmt.Text) <> 0 Then
                        If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Disabled" Then
                            If Val(Availablecount) <= 0 Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = TransactionsTBLDataGridView.CurrentRow.Cells(83).Value
                            ElseIf Val(voucheravgCountLanding) <= 0 Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = TransactionsTBLDataGridView.CurrentRow.Cells(83).Value
                            Else
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = Val(voucheravgCountLanding)
                            End If
                        End If
                        ' For converted items the cost is the line value divided by cell 29,
                        ' whatever the stock count, as in the new-cost pass.
                        If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Enabled" Then
                            If Val(Availablecount) <= 0 Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(82).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                            Else
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(82).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                            End If
                        End If
                    Else
                        ' Without an extra amount, or for other voucher types, the plain rate in
                        ' cell 31 and the average MRate replace cell 83 and the landing average.
                        If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Disabled" Then
                            If Val(Availablecount) <= 0 Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                            ElseIf Val(voucheravgCount) <= 0 Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                            Else
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = Val(voucheravgCount)
                            End If
                        End If
                        If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Enabled" Then
                            If Val(Availablecount) <= 0 Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                            Else
                                TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                            End If
                        End If
                    End If
                    TransactionsTBLBindingSource.MoveNext()
                Next
                TransactionsTBLBindingSource.MoveFirst()

                ' Second write-back pass for Average Costing, reading cell 115 as just set by the
                ' loop above.
                Dim countrows1 As Integer = TransactionsTBLDataGridView.RowCount + 1
                TransactionsTBLBindingSource.MoveFirst()
                For i As Integer = 1 To Val(countrows1) - 1
                    ' Only the cost write-back (conversion units, item cost and batch cost)
                    ' depends on the update flag here. The sale, wholesale and MRP postings below
                    ' sit outside this check and run whenever their columns are visible.
                    If updatePriceTXT.Text = "" Or updatePriceTXT.Text = "Update" Then
                        If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Enabled" Then
                            If HeavyItemListTxt.Text = "Manage Heavy Item List" Then
                                Me.UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
                                Me.UnitConvertionHeadTableAdapter.FillByConvItemCode(Me.DordaFenDBDataSet.UnitConvertionHead, TransactionsTBLDataGridView.CurrentRow.Cells(17).Value)
                                UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"
                            Else
                                UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"
                            End If
                            ' Conversion unit costs come from the line's per-unit value, not from
                            ' the average in cell 115, so in this mode unit costs and the item
                            ' cost can differ.
                            Dim perunitprice As String

                            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" And Val(ExtraAcAmt.Text) <> 0 Then
                                perunitprice = Val(TransactionsTBLDataGridView.CurrentRow.Cells(82).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                            Else
                                perunitprice = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                            End If

                            Dim countrows3 As Integer = UnitConvertionHeadDataGridView.RowCount + 1
                            UnitConvertionHeadBindingSource.MoveFirst()
                            For j As Integer = 1 To Val(countrows3) - 1
                                Dim newvalue As String = Val(perunitprice) * Val(UnitConvertionHeadDataGridView.CurrentRow.Cells(9).Value)
                                con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                                If con.State = ConnectionState.Open Then
                                    con.Close()
                                End If
                                con.Open()
                                cmd = con.CreateCommand
                                cmd.CommandType = CommandType.Text
                                cmd.CommandText = "UPDATE UnitConvertionHead SET ConvCostPrice = @ConvCostPrice WHERE ConvItemCode = @ConvItemCode AND ConvMainUnit = @ConvMainUnit"
                                cmd.Parameters.AddWithValue("@ConvCostPrice", CStr(Val(newvalue)))
                                cmd.Parameters.AddWithValue("@ConvItemCode", Convert.ToString(UnitConvertionHeadDataGridView.CurrentRow.Cells(1).Value))
                                cmd.Parameters.AddWithValue("@ConvMainUnit", Convert.ToString(UnitConvertionHeadDataGridView.CurrentRow.Cells(4).Value))
                                cmd.ExecuteNonQuery()
                                con.Close()
                                UnitConvertionHeadBindingSource.MoveNext()
                            Next
                            UnitConvertionHeadBindingSource.MoveFirst()
                        End If
                        ' Posts the averaged cost from cell 115 to the item master and batch,
                        ' replacing what the first write-back pass stored.
                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update ItemHeadTbl SET ItemCostRate = @ItemCostRate where ItemCode = @ItemCode"
                        cmd.Parameters.AddWithValue("@ItemCostRate", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(115).Value))
                        cmd.Parameters.AddWithValue("@ItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()

                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update BatchHead SET BatchCost = @BatchCost where BatchCode = @BatchCode"
                        cmd.Parameters.AddWithValue("@BatchCost", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(115).Value))
                        cmd.Parameters.AddWithValue("@BatchCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(24).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()
                    End If
                    ' These rate postings work like those in the first write-back pass, but they
                    ' are not gated by updatePriceTXT.
                    If TransactionsTBLDataGridView.CurrentRow.Cells(97).Visible Then
                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update ItemHeadTbl SET ItemSaleRate = @ItemSaleRate where ItemCode = @ItemCode"
                        cmd.Parameters.AddWithValue("@ItemSaleRate", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(97).Value))
                        cmd.Parameters.AddWithValue("@ItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()

                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update BatchHead SET BatchRetail = @BatchRetail where BatchCode = @BatchCode"
                        cmd.Parameters.AddWithValue("@BatchRetail", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(97).Value))
                        cmd.Parameters.AddWithValue("@BatchCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(24).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()
                    End If
                    If TransactionsTBLDataGridView.CurrentRow.Cells(99).Visible Then
                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update ItemHeadTbl SET ItemWholesaleRate = @ItemWholesaleRate where ItemCode = @ItemCode"
                        cmd.Parameters.AddWithValue("@ItemWholesaleRate", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(99).Value))
                        cmd.Parameters.AddWithValue("@ItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()

                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update BatchHead SET BatchWholsale = @BatchWholsale where BatchCode = @BatchCode"
                        cmd.Parameters.AddWithValue("@BatchWholsale", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(99).Value))
                        cmd.Parameters.AddWithValue("@BatchCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(24).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()
                    End If
                    If TransactionsTBLDataGridView.CurrentRow.Cells(101).Visible Then
                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update ItemHeadTbl SET ItemMRPRate = @ItemMRPRate where ItemCode = @ItemCode"
                        cmd.Parameters.AddWithValue("@ItemMRPRate", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(101).Value))
                        cmd.Parameters.AddWithValue("@ItemCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()

                        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update BatchHead SET BatchMRP = @BatchMRP where BatchCode = @BatchCode"
                        cmd.Parameters.AddWithValue("@BatchMRP", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(101).Value))
                        cmd.Parameters.AddWithValue("@BatchCode", Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(24).Value))
                        cmd.ExecuteNonQuery()
                        con.Close()
                    End If
                    TransactionsTBLBindingSource.MoveNext()
                Next
                ' Puts the transaction grid back on its first row for whatever code runs after
                ' this method.
                TransactionsTBLBindingSource.MoveFirst()

            End If
        End If

        Return dbttot
    End Function

End Class
