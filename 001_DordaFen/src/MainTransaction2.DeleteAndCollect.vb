' Deletes a saved voucher's records from the transaction, ledger, profit margin, tax summary and
' reminder tables. It also copies purchase-side costs from the transaction grid back into item,
' batch and unit-conversion records, and fills each grid row with header data and computed costs.
' Every query keys on the voucher number text box, the branch label of the main MDI form and the
' voucher title, and builds its connection string from connection text held on a main form.
' CollectingInfo writes the cost cells 123 to 128 that UpdatePriceList2 reads, so those cells only
' hold fresh costs after CollectingInfo has run. The grid is addressed by column index throughout,
' and UpdatePriceList2 walks rows by moving binding-source positions so that CurrentRow follows
' them.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports Microsoft.Reporting.WinForms
Imports QRCoder
Imports System.IO.Compression

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets these grid columns be wired to handlers with Handles clauses; the methods
    ''' below read grid cells by index, not through these fields.
    ''' </summary>
    Friend WithEvents ItemLastCost As DataGridViewTextBoxColumn
    Friend WithEvents ItemAverageCost As DataGridViewTextBoxColumn
    Friend WithEvents ItemLandingCost As DataGridViewTextBoxColumn
    Friend WithEvents MTransactionBranch As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Removes every stored record of the voucher being edited, and only when the Alter check box
    ''' is ticked; otherwise nothing is deleted. Each table is cleared by voucher number, branch and
    ''' voucher name on its own connection, with no enclosing transaction. A failure part-way
    ''' therefore leaves the earlier tables already emptied and the later ones intact. No value is
    ''' returned, so the caller gets Nothing.
    ''' </summary>
    Private Function DeleteReccords() As String
        If Alter.Checked = True Then


            ' The voucher type is column 1 of the selected voucher-settings row. For a stock
            ' transfer, the current branch label is matched against MTransactionBranch rather than
            ' MBranch as in the other case.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then

                ' Called before the delete, so it runs while this voucher's rows are still in
                ' TransactionsTBL.
                InventoryLedgerOnDestinationBranch()

                Using conn As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

                    conn.Open()

                    Using cmd As New SqlClient.SqlCommand("
        DELETE FROM TransactionsTBL
        WHERE MInvNo = @MInvNo
          AND MTransactionBranch = @Branch
          AND MVoucherName = @VoucherName", conn)

                        cmd.Parameters.AddWithValue("@MInvNo", VcNoTxt.Text.Trim())
                        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                        cmd.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                        cmd.ExecuteNonQuery()

                    End Using ' cmd disposed here

                End Using

            Else

                ' Reuses the form's shared connection and command fields. Closing first lets Open
                ' succeed if an earlier step left the shared connection open, and CreateCommand
                ' gives a fresh command, so parameters from earlier uses do not carry over.
                con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then con.Close()
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "delete FROM TransactionsTBL where MInvNo = @MInvNo and MBranch = @Branch and MVoucherName = @VoucherName"
                cmd.Parameters.AddWithValue("@MInvNo", VcNoTxt.Text)
                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
                cmd.ExecuteNonQuery()
                con.Close()

            End If

            ' The remaining deletes run for every voucher type, each keyed by the same three
            ' values as the transaction delete.
            Using conn As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                Using cmd As New SqlClient.SqlCommand("
            DELETE FROM TransactionSingleTBL
            WHERE MSInvNo = @InvNo
              AND MSBranch = @Branch
              AND MSVoucherName = @VoucherName", conn)

                    ' Typed VarChar parameters here, whereas the AddWithValue calls elsewhere send
                    ' .NET strings as NVarChar.
                    cmd.Parameters.Add("@InvNo", SqlDbType.VarChar).Value = VcNoTxt.Text.Trim()
                    cmd.Parameters.Add("@Branch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text.Trim()
                    cmd.Parameters.Add("@VoucherName", SqlDbType.VarChar).Value = TittleHead.Text.Trim()

                    conn.Open()
                    cmd.ExecuteNonQuery()

                End Using
            End Using


            Using conn As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

                Dim removeLedgerMain = "DELETE FROM LedgerMainTBL WHERE LedVoucherNumber = @VoucherNo AND LedBranch = @Branch AND LedVoucherName = @VoucherName"

                Using cmd As New SqlCommand(removeLedgerMain, conn)
                    cmd.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text.Trim())
                    cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                    cmd.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                    conn.Open()
                    cmd.ExecuteNonQuery()
                End Using

            End Using

            Using conn As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

                Dim removeVoucher = "DELETE FROM LedgerVoucherTBL WHERE LedSinVoucherNo = @VoucherNo AND LedSinBranch = @Branch AND LedSinVoucherName = @VoucherName"

                Using cmd As New SqlCommand(removeVoucher, conn)
                    cmd.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text.Trim())
                    cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                    cmd.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                    conn.Open()
                    cmd.ExecuteNonQuery()
                End Using

            End Using


            ' Profit-margin rows use their own shared connection and command fields, following the
            ' same close-then-open pattern as con.
            connectionPMargin.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If connectionPMargin.State = ConnectionState.Open Then connectionPMargin.Close()
            connectionPMargin.Open()
            cmdPMargin = connectionPMargin.CreateCommand
            cmdPMargin.CommandType = CommandType.Text
            cmdPMargin.CommandText = "delete FROM ProfitMarginTBL where PMVcNo = @PMVcNo and PMBranch = @PMBranch and PMVcName = @PMVcName"
            cmdPMargin.Parameters.AddWithValue("@PMVcNo", VcNoTxt.Text)
            cmdPMargin.Parameters.AddWithValue("@PMBranch", MdiMainFrm.branchlbl.Text)
            cmdPMargin.Parameters.AddWithValue("@PMVcName", TittleHead.Text)
            cmdPMargin.ExecuteNonQuery()
            connectionPMargin.Close()

            Using conn As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

                Dim removeTaxSummary = "DELETE FROM TaxSummaryTBL WHERE TSVoucherNo = @VoucherNo AND TSBranch = @Branch AND TSVoucherName = @VoucherName"

                Using cmd As New SqlCommand(removeTaxSummary, conn)
                    cmd.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text.Trim())
                    cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                    cmd.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                    conn.Open()
                    cmd.ExecuteNonQuery()
                End Using

            End Using

            Using conn As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

                Dim removeReminder = "DELETE FROM Reminder WHERE RemVoucherNumber = @VoucherNo AND ReminderBranch = @Branch AND RemVoucher = @VoucherName"

                Using cmd As New SqlCommand(removeReminder, conn)
                    cmd.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text.Trim())
                    cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                    cmd.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                    conn.Open()
                    cmd.ExecuteNonQuery()
                End Using

            End Using

        End If

    End Function


    ''' <summary>
    ''' Copies the voucher's costs from the grid into item, batch and unit-conversion master
    ''' records. It acts only when updatePriceTXT is blank or reads "Update", and only for Purchase,
    ''' Receipt Note, Opening Stock and Production vouchers, the same types for which CollectingInfo
    ''' derives costs from the invoice. Column 59 decides per row whether the item is costed
    ''' directly or through its unit conversions.
    ''' </summary>
    Private Function UpdatePriceList2() As String

        If updatePriceTXT.Text = "" Or updatePriceTXT.Text = "Update" Then

            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then


                Dim ConvLastCostValue As Object
                Dim ConvAverageCostValue As Object
                Dim ConvLandingCostValue As Object

                ' RowCount + 1 followed by 1 To max - 1 gives exactly RowCount passes. The binding
                ' source is rewound first, and MoveNext at the end of each pass moves CurrentRow
                ' to the next row.
                Dim maxTransactionRow As Integer = TransactionsTBLDataGridView.RowCount + 1
                TransactionsTBLBindingSource.MoveFirst()

                For Transactionloop As Integer = 1 To Val(maxTransactionRow) - 1

                    ' Items without unit conversion get the unscaled last, average and landing
                    ' costs from cells 123, 125 and 127 copied straight onto the item head and
                    ' batch records.
                    If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Disabled" Then

                        Try

                            ' Errors in the item and batch updates are caught and reported, so one
                            ' failing line does not stop the rest. The outer Finally only makes
                            ' sure the shared connection is closed.
                            Try

                                con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                                If con.State = ConnectionState.Open Then con.Close()
                                con.Open()
                                cmd = con.CreateCommand
                                cmd.CommandType = CommandType.Text

                                cmd.CommandText = "UPDATE ItemHeadTbl SET 
                ItemLastCost = @LastCost, 
                ItemAverageCost = @AvgCost, 
                ItemLandingCost = @LandingCost 
                WHERE ItemCode = @ItemCode"

                                ' A DBNull cost is stored as 0 rather than NULL. A missing item
                                ' code in cell 17 makes ToString throw, and the Catch below
                                ' reports it.
                                cmd.Parameters.AddWithValue("@LastCost",
                    If(IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(123).Value), 0D,
                    TransactionsTBLDataGridView.CurrentRow.Cells(123).Value))

                                cmd.Parameters.AddWithValue("@AvgCost",
                    If(IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(125).Value), 0D,
                    TransactionsTBLDataGridView.CurrentRow.Cells(125).Value))

                                cmd.Parameters.AddWithValue("@LandingCost",
                    If(IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(127).Value), 0D,
                    TransactionsTBLDataGridView.CurrentRow.Cells(127).Value))

                                cmd.Parameters.AddWithValue("@ItemCode",
                    TransactionsTBLDataGridView.CurrentRow.Cells(17).Value.ToString())

                                cmd.ExecuteNonQuery()
                            Catch ex As Exception
                                ' The error is only shown, so one bad item does not stop the batch
                                ' update below or the remaining rows.
                                MessageBox.Show(Me, "Unable to update item costs." & vbCrLf &
                                    "Item code: " & Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value) & vbCrLf &
                                    ex.Message, "Item Cost Update Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End Try

                        Finally
                            If con.State = ConnectionState.Open Then con.Close()
                        End Try


                        Try

                            Try

                                con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                                If con.State = ConnectionState.Open Then con.Close()
                                con.Open()
                                cmd = con.CreateCommand
                                cmd.CommandType = CommandType.Text

                                ' Batch records take only last and landing cost, with the batch
                                ' matched on cell 24; average cost is written to the item head
                                ' alone.
                                cmd.CommandText = "UPDATE BatchHead SET 
                BatchLastCost = @LastCost, 
                BatchLandingCost = @LandingCost 
                WHERE BatchCode = @BatchCode"

                                cmd.Parameters.AddWithValue("@LastCost",
                    If(IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(123).Value), 0D,
                    TransactionsTBLDataGridView.CurrentRow.Cells(123).Value))

                                cmd.Parameters.AddWithValue("@LandingCost",
                    If(IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(127).Value), 0D,
                    TransactionsTBLDataGridView.CurrentRow.Cells(127).Value))

                                cmd.Parameters.AddWithValue("@BatchCode",
                    TransactionsTBLDataGridView.CurrentRow.Cells(24).Value.ToString())

                                cmd.ExecuteNonQuery()
                            Catch ex As Exception
                                MessageBox.Show(Me, "Unable to update batch costs." & vbCrLf &
                                    "Batch code: " & Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(24).Value) & vbCrLf &
                                    ex.Message, "Batch Cost Update Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End Try

                        Finally
                            If con.State = ConnectionState.Open Then con.Close()
                        End Try


                    End If


                    ' For items with unit conversion, the costs are reduced to one unit and then
                    ' rescaled for each of the item's conversion rows.
                    If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Enabled" Then


                        ' When HeavyItemListTxt reads "Manage Heavy Item List", the conversion
                        ' table is reloaded from the database for just this item before filtering.
                        ' Otherwise the filter applies to whatever UnitConvertionHead rows are
                        ' already loaded in the data set.
                        If HeavyItemListTxt.Text = "Manage Heavy Item List" Then

                            Me.UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
                            Me.UnitConvertionHeadTableAdapter.FillByConvItemCode(Me.DordaFenDBDataSet.UnitConvertionHead, TransactionsTBLDataGridView.CurrentRow.Cells(17).Value)

                            UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"

                        Else

                            UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"

                        End If

                        ' Cells 124, 126 and 128 hold cost times the conversion factor from cell
                        ' 28, as written by CollectingInfo; dividing by cell 29 gives a per-unit
                        ' figure. For example, cell 124 = 50 and cell 29 = 10 give 5. A blank or
                        ' zero cell 29 reads as 0 through Val, and the Double division then yields
                        ' infinity or NaN.
                        ConvLastCostValue = Val(TransactionsTBLDataGridView.CurrentRow.Cells(124).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                        ConvAverageCostValue = Val(TransactionsTBLDataGridView.CurrentRow.Cells(126).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)
                        ConvLandingCostValue = Val(TransactionsTBLDataGridView.CurrentRow.Cells(128).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(29).Value)

                        Dim maxUnitConversionRow As Integer = UnitConvertionHeadDataGridView.RowCount + 1
                        UnitConvertionHeadBindingSource.MoveFirst()

                        ' Walks the filtered conversion rows the same way as the outer loop,
                        ' moving the binding-source position once per row.
                        For Unitconvertionhead1 As Integer = 1 To Val(maxUnitConversionRow) - 1

                            ' Each conversion row scales the per-unit cost by its column 9;
                            ' continuing the example, 5 × 12 gives 60 as that unit's last cost.
                            Dim IUnitLastCost As Decimal = Val(ConvLastCostValue) * Val(UnitConvertionHeadDataGridView.CurrentRow.Cells(9).Value)
                            Dim IUnitAverageCost As Decimal = Val(ConvAverageCostValue) * Val(UnitConvertionHeadDataGridView.CurrentRow.Cells(9).Value)
                            Dim IUnitLandingCost As Decimal = Val(ConvLandingCostValue) * Val(UnitConvertionHeadDataGridView.CurrentRow.Cells(9).Value)

                            Dim ConvCode = UnitConvertionHeadDataGridView.CurrentRow.Cells(1).Value.ToString()
                            Dim MainUnit = UnitConvertionHeadDataGridView.CurrentRow.Cells(4).Value.ToString()

                            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                            If con.State = ConnectionState.Open Then con.Close()
                            con.Open()
                            cmd = con.CreateCommand
                            cmd.CommandType = CommandType.Text

                            ' The record is matched on the item code and main unit taken from the
                            ' conversion grid row (columns 1 and 4), not from the transaction row.
                            cmd.CommandText = "UPDATE UnitConvertionHead SET ConvLastCost = @LastCost, ConvAverageCost = @AvgCost, ConvLandingCost = @LandingCost WHERE ConvItemCode = @ItemCode AND ConvMainUnit = @MainUnit"

                            ' Clear previous parameters to avoid conflicts
                            cmd.Parameters.Clear()

                            ' Add parameters with the updated values
                            cmd.Parameters.AddWithValue("@LastCost", IUnitLastCost)
                            cmd.Parameters.AddWithValue("@AvgCost", IUnitAverageCost)
                            cmd.Parameters.AddWithValue("@LandingCost", IUnitLandingCost)
                            cmd.Parameters.AddWithValue("@ItemCode", ConvCode)
                            cmd.Parameters.AddWithValue("@MainUnit", MainUnit)

                            ' This path has no Try, so a failing update leaves the method and
                            ' skips the remaining rows and the final rewinds.
                            cmd.ExecuteNonQuery()
                            con.Close()

                            UnitConvertionHeadBindingSource.MoveNext()

                        Next
                        ' Rewinds the conversion list so the next filtered item starts from its
                        ' first row.
                        UnitConvertionHeadBindingSource.MoveFirst()

                    End If

                    TransactionsTBLBindingSource.MoveNext()

                Next
                ' Leaves the transaction grid positioned on its first row after the pass.
                TransactionsTBLBindingSource.MoveFirst()

            End If

        End If

    End Function

    ''' <summary>
    ''' Validates the voucher and stamps every entered grid row with the header fields and cost
    ''' figures used by the save. Any missing setting or bad numeric cell throws
    ''' InvalidOperationException at the first offending row, and rows processed before it keep the
    ''' values already written to their cells. Returns an empty string when all rows pass.
    ''' </summary>
    Private Function CollectingInfo() As String

        If VoucherSettingTBLDataGridView.CurrentRow Is Nothing Then
            Throw New InvalidOperationException("Voucher settings are missing.")
        End If

        Dim VoucherName As String = TittleHead.Text
        Dim VoucherType As String = Convert.ToString(VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value)

        If String.IsNullOrWhiteSpace(VoucherType) Then
            Throw New InvalidOperationException("Voucher type is missing.")
        End If

        Dim InvNo As String = VcNoTxt.Text
        Dim PartyName As String = PartyMain.Text
        Dim TaxNumber As String = TaxNoTXT.Text
        Dim ReferenceNo As String = ReferMain.Text
        Dim VcDate As Date = DatePicMain.Value
        Dim Pricelist As String = PricelistCombo.Text
        Dim Terms As String = MSModeOfPaymentComboBox.Text
        Dim User As String = UserLbL.Text
        Dim Branch As String = MdiMainFrm.branchlbl.Text
        Dim TransactionBranch As String = DestBranchCmb.Text
        Dim ProjectRef As String = ProjectRefLbl.Text
        Dim Area As String = AreaTxt.Text
        Dim SalesMan As String = ComboBox1.Text
        ' Prefix for each row's single-post code: branch B1, voucher Sales and number 42 give
        ' "B1_Sales_42_", and the row's column 14 value is appended further down.
        Dim SinglePostCode As String = Branch & "_" & VoucherName & "_" & InvNo & "_"

        For Each TransactionsrowCodeCollectingInfo As DataGridViewRow In TransactionsTBLDataGridView.Rows

            ' The placeholder row for new entries is skipped, so it is neither validated nor
            ' filled.
            If TransactionsrowCodeCollectingInfo.IsNewRow Then Continue For

            Dim ItemCode As String = Convert.ToString(TransactionsrowCodeCollectingInfo.Cells(17).Value)
            Dim ItemType As String = Convert.ToString(TransactionsrowCodeCollectingInfo.Cells(19).Value)

            ' Computed for every row but depends only on the voucher type.
            Dim EnableCostCalculationOnInvoice = VoucherType = "Purchase" OrElse VoucherType = "Receipt Note" OrElse VoucherType = "Opening Stock" OrElse VoucherType = "Production"
            ' The conversion factor is required on every row whatever the item type, so a blank or
            ' non-numeric cell 28 aborts the whole collection.
            Dim ConversionFactor As Decimal = GetRequiredDecimal(TransactionsrowCodeCollectingInfo, 28, "Conversion factor")

            Dim BillingLastCost As Decimal
            Dim BillingAverageCost As Decimal
            Dim BillingLandingCost As Decimal

            ' Only goods on cost-bearing vouchers get costs computed from the invoice. Other item
            ' types and all other voucher types must already carry valid costs in cells 123, 125
            ' and 127.
            If ItemType = "GOODS" AndAlso EnableCostCalculationOnInvoice Then

                Dim BillingRate As Decimal = GetRequiredDecimal(TransactionsrowCodeCollectingInfo, 31, "Rate")
                Dim BillingDiscount As Decimal = GetRequiredDecimal(TransactionsrowCodeCollectingInfo, 33, "Discount")
                ' Last cost is the rate less the discount; for example, rate 120 and discount 20
                ' give 100.
                BillingLastCost = Decimal.Subtract(BillingRate, BillingDiscount)

                Dim BillingLandingCostObj As Object = TransactionsrowCodeCollectingInfo.Cells(83).Value

                ' Cell 83 is used only when it has text, and a blank cell falls back to the last
                ' cost. Non-blank but non-numeric text throws through GetRequiredDecimal.
                If BillingLandingCostObj IsNot Nothing AndAlso Not IsDBNull(BillingLandingCostObj) AndAlso Not String.IsNullOrWhiteSpace(Convert.ToString(BillingLandingCostObj)) Then
                    BillingLandingCost = GetRequiredDecimal(TransactionsrowCodeCollectingInfo, 83, "Landing cost")
                Else
                    BillingLandingCost = BillingLastCost
                End If

                ' Checked after cost parsing but before the database query, so a row without an
                ' item code fails here.
                If String.IsNullOrWhiteSpace(ItemCode) Then
                    Throw New InvalidOperationException("Item code is missing at row " & (TransactionsrowCodeCollectingInfo.Index + 1).ToString() & ".")
                End If

                ' Default average, kept when no purchase history is found.
                BillingAverageCost = BillingLastCost

                Try
                    ' Averages MRate over this branch's Purchase, Receipt Note and Opening Stock
                    ' rows for the item dated within 365 days of the server's current date;
                    ' Production rows are not included. AVG returns NULL when no rows match, which
                    ' keeps the last-cost default. The connection string here comes from
                    ' Form1.DTConText rather than MdiMainFrm.
                    Using AverageConnectionPurchase As New SqlClient.SqlConnection(Form1.DTConText.Text + ";Persist Security Info=True")
                        Using AveragecommandPurchase As New SqlClient.SqlCommand("SELECT AVG(MRate) FROM TransactionsTBL WHERE MVoucherType IN ('Purchase', 'Receipt Note', 'Opening Stock') AND MBranch = @Branch AND MItemCode = @ItemCode AND MDate >= DATEADD(DAY, -365, GETDATE())", AverageConnectionPurchase)
                            AveragecommandPurchase.Parameters.AddWithValue("@Branch", Branch)
                            AveragecommandPurchase.Parameters.AddWithValue("@ItemCode", ItemCode)

                            AverageConnectionPurchase.Open()
                            Dim result = AveragecommandPurchase.ExecuteScalar()

                            If result IsNot Nothing AndAlso Not IsDBNull(result) Then
                                BillingAverageCost = Convert.ToDecimal(result)
                            End If
                        End Using
                    End Using
                Catch ex As Exception
                    ' Query errors are rethrown with the row and item code, keeping the original
                    ' as the inner exception so it appears in TryCollectingInfo's technical
                    ' details.
                    Throw New InvalidOperationException(
                        "Unable to calculate average cost." & vbCrLf &
                        "Row: " & (TransactionsrowCodeCollectingInfo.Index + 1).ToString() & vbCrLf &
                        "Item code: " & ItemCode & vbCrLf &
                        ex.Message, ex)
                End Try

            Else

                ' Costs already on the row are re-validated and kept unchanged.
                BillingLastCost = GetRequiredDecimal(TransactionsrowCodeCollectingInfo, 123, "Last cost")
                BillingAverageCost = GetRequiredDecimal(TransactionsrowCodeCollectingInfo, 125, "Average cost")
                BillingLandingCost = GetRequiredDecimal(TransactionsrowCodeCollectingInfo, 127, "Landing cost")

            End If

            '----------Setting the Cells Values----------
            TransactionsrowCodeCollectingInfo.Cells(1).Value = VoucherName
            TransactionsrowCodeCollectingInfo.Cells(2).Value = VoucherType
            TransactionsrowCodeCollectingInfo.Cells(3).Value = InvNo
            TransactionsrowCodeCollectingInfo.Cells(4).Value = PartyName
            TransactionsrowCodeCollectingInfo.Cells(5).Value = TaxNumber
            TransactionsrowCodeCollectingInfo.Cells(6).Value = ReferenceNo
            TransactionsrowCodeCollectingInfo.Cells(7).Value = VcDate
            TransactionsrowCodeCollectingInfo.Cells(9).Value = Pricelist
            TransactionsrowCodeCollectingInfo.Cells(11).Value = Terms
            TransactionsrowCodeCollectingInfo.Cells(12).Value = User
            TransactionsrowCodeCollectingInfo.Cells(13).Value = Branch
            ' Column 60 takes the destination branch from DestBranchCmb, and column 61 takes the
            ' current branch, which also goes to column 13.
            TransactionsrowCodeCollectingInfo.Cells(60).Value = TransactionBranch
            TransactionsrowCodeCollectingInfo.Cells(61).Value = Branch
            TransactionsrowCodeCollectingInfo.Cells(77).Value = ProjectRef
            TransactionsrowCodeCollectingInfo.Cells(78).Value = Area
            TransactionsrowCodeCollectingInfo.Cells(80).Value = SalesMan
            ' For example, prefix "B1_Sales_42_" plus a column 14 value of "3" gives
            ' "B1_Sales_42_3".
            TransactionsrowCodeCollectingInfo.Cells(131).Value = SinglePostCode & Convert.ToString(TransactionsrowCodeCollectingInfo.Cells(14).Value)

            ' Unscaled costs go in 123, 125 and 127, and each cost times the conversion factor
            ' goes in the next column. With last cost 100 and factor 12, cell 124 becomes 1200;
            ' UpdatePriceList2 reads both sets back.
            TransactionsrowCodeCollectingInfo.Cells(123).Value = BillingLastCost
            TransactionsrowCodeCollectingInfo.Cells(124).Value = Decimal.Multiply(BillingLastCost, ConversionFactor)

            TransactionsrowCodeCollectingInfo.Cells(125).Value = BillingAverageCost
            TransactionsrowCodeCollectingInfo.Cells(126).Value = Decimal.Multiply(BillingAverageCost, ConversionFactor)

            TransactionsrowCodeCollectingInfo.Cells(127).Value = BillingLandingCost
            TransactionsrowCodeCollectingInfo.Cells(128).Value = Decimal.Multiply(BillingLandingCost, ConversionFactor)

            ' Val reads leading digits and returns 0 for blank text, so empty receive cells never
            ' throw here.
            Dim receiveQty As Double = Val(Convert.ToString(TransactionsrowCodeCollectingInfo.Cells(50).Value))
            Dim receiveValue As Double = Val(Convert.ToString(TransactionsrowCodeCollectingInfo.Cells(54).Value))

            ' A zero quantity sets the percentage to 100 and avoids dividing by zero; otherwise a
            ' value of 30 over a quantity of 40 gives 75.
            If receiveQty = 0 Then
                TransactionsrowCodeCollectingInfo.Cells(110).Value = 100
            Else
                TransactionsrowCodeCollectingInfo.Cells(110).Value = (receiveValue / receiveQty) * 100
            End If

        Next

        Return String.Empty ' All info collected successfully
    End Function

    ''' <summary>
    ''' Returns the cell as Decimal, or throws with a message naming the 1-based row, the item code
    ''' from column 17, the field label and the cell index. Parsing goes through the cell's string
    ''' form with Decimal.TryParse, which follows the current culture's number format, so blank text
    ''' fails as well as Nothing and DBNull.
    ''' </summary>
    Private Function GetRequiredDecimal(row As DataGridViewRow, cellIndex As Integer, fieldName As String) As Decimal
        Dim value As Object = row.Cells(cellIndex).Value
        Dim result As Decimal

        If value Is Nothing OrElse IsDBNull(value) OrElse Not Decimal.TryParse(Convert.ToString(value), result) Then
            Throw New InvalidOperationException(
                "Missing or invalid numeric value." & vbCrLf &
                "Row: " & (row.Index + 1).ToString() & vbCrLf &
                "Item code: " & Convert.ToString(row.Cells(17).Value) & vbCrLf &
                "Field: " & fieldName & vbCrLf &
                "Cell index: " & cellIndex.ToString())
        End If

        Return result
    End Function


    ''' <summary>
    ''' Runs CollectingInfo and turns any exception into one error dialog, returning False so the
    ''' caller can stop the save; True means every row was filled. The dialog adds the voucher,
    ''' number, party and branch, then the exception message and its full ToString, which includes
    ''' the stack trace and any inner exception.
    ''' </summary>
    Private Function TryCollectingInfo() As Boolean

        Try
            CollectingInfo()
            Return True

        Catch ex As Exception

            Dim errorMessage As String =
            "Cannot save this voucher." & vbCrLf &
            "Please correct the following error." & vbCrLf & vbCrLf &
            "Voucher: " & TittleHead.Text & vbCrLf &
            "Voucher No: " & VcNoTxt.Text & vbCrLf &
            "Party: " & PartyMain.Text & vbCrLf &
            "Branch: " & MdiMainFrm.branchlbl.Text & vbCrLf & vbCrLf &
            "ERROR DETAILS:" & vbCrLf &
            ex.Message & vbCrLf & vbCrLf &
            "TECHNICAL DETAILS:" & vbCrLf &
            ex.ToString()

            MessageBox.Show(Me, errorMessage, "CollectingInfo - Save Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Return False

        End Try

    End Function

End Class
