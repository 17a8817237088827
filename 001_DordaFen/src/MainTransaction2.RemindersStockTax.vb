' Records a voucher's follow-up data in SQL Server and sets per-line stock movement on the
' transaction grid. SaveReminders inserts Reminder rows for enabled lines of Sales vouchers,
' PostActivityMonitor logs one ActivityMonitor2 row summarising the voucher, and PostTAXSummary
' copies each tax summary grid row into TaxSummaryTBL. UpdateStockQty walks the transaction
' binding source and fills cells 29 and 30 from the voucher type and item type, and
' ChooseLastVoucherNo reloads voucher settings to set the next voucher number. All database work
' uses the connection string in MdiMainFrm.DTConText, the voucher type comes from column 1 of the
' current VoucherSettingTBLDataGridView row, and every function returns Nothing.
Imports System.Data.SqlClient

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only when the voucher type is "Sales" and a party is entered. One parameterised command
    ''' is built once and re-run for each qualifying grid line, with only the date and note changing
    ''' between runs; the branch label fills both ReminderBranch and RemBranch.
    ''' </summary>
    Private Function SaveReminders() As String

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then
            If PartyMain.Text <> "" Then

                Using Conn As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                    Conn.Open()

                    Dim cmd As New SqlClient.SqlCommand("INSERT INTO Reminder
(RemDate,
RemStatus,
RemNote,
ReminderBranch,
RemUser,
RemBranch,
RemDescription,
RemVoucher,
RemVoucherNumber,
RemParty)

VALUES

(@RRemDate,
@RRemStatus,
@RRemNote,
@RReminderBranch,
@RRemUser,
@RRemBranch,
@RRemDescription,
@RRemVoucher,
@RRemVoucherNumber,
@RRemParty)", Conn)
                    ' Define parameters
                    cmd.Parameters.Add("@RRemDate", SqlDbType.Date)
                    ' Every reminder is created with status "Pending".
                    cmd.Parameters.Add("@RRemStatus", SqlDbType.VarChar).Value = "Pending"
                    cmd.Parameters.Add("@RRemNote", SqlDbType.VarChar) ' Set later per row
                    cmd.Parameters.Add("@RReminderBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                    cmd.Parameters.Add("@RRemUser", SqlDbType.VarChar).Value = UserLbL.Text
                    cmd.Parameters.Add("@RRemBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                    cmd.Parameters.Add("@RRemDescription", SqlDbType.VarChar).Value = ""
                    cmd.Parameters.Add("@RRemVoucher", SqlDbType.VarChar).Value = TittleHead.Text
                    cmd.Parameters.Add("@RRemVoucherNumber", SqlDbType.VarChar).Value = VcNoTxt.Text
                    cmd.Parameters.Add("@RRemParty", SqlDbType.VarChar).Value = PartyMain.Text


                    For Each row As DataGridViewRow In TransactionsTBLDataGridView.Rows
                        If row.IsNewRow Then Continue For ' Skip empty last row

                        ' Column 103 switches a line's reminder on; with the null-conditional, an
                        ' empty cell yields Nothing, does not match "Enabled", and the line is
                        ' skipped.
                        If row.Cells(103).Value?.ToString() = "Enabled" Then
                            ' Column 105 holds the reminder date. A value that cannot convert
                            ' raises here, outside the Try below, so the per-row message does not
                            ' catch it.
                            Dim reminderDate As Date = Convert.ToDateTime(row.Cells(105).Value)
                            ' The note joins the column 106 text, the item from column 15 and the
                            ' voucher date formatted yyyy-MM-dd, separated by ", Item : " and ",
                            ' Bill Date : ".
                            Dim reminderNote As String = $"{row.Cells(106).Value}, Item : {row.Cells(15).Value}, Bill Date : {DatePicMain.Value:yyyy-MM-dd}"
                            cmd.Parameters("@RRemDate").Value = reminderDate
                            cmd.Parameters("@RRemNote").Value = reminderNote
                            ' Each insert has its own Try, so a failed row shows a message and the
                            ' loop carries on with the remaining rows.
                            Try
                                cmd.ExecuteNonQuery()
                            Catch ex As Exception
                                MsgBox("Error: " & ex.Message)
                            End Try
                        End If
                    Next

                    If Conn.State = ConnectionState.Open Then Conn.Close()
                End Using

            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Rows are visited by moving TransactionsTBLBindingSource and reading the grid's CurrentRow,
    ''' so the grid's current row must follow the binding source position. Cell 29 receives the
    ''' inward quantity and cell 30 the outward quantity; the position starts and ends on the first
    ''' row.
    ''' </summary>
    Private Function UpdateStockQty()

        Dim i1 As Integer
        Dim RowNum = TransactionsTBLDataGridView.RowCount
        TransactionsTBLBindingSource.MoveFirst()
        For i1 = 0 To RowNum - 1

            Dim vchType As String = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            Dim itemType As String = TransactionsTBLDataGridView.CurrentRow.Cells(19).Value
            Dim conversionStatus As String = TransactionsTBLDataGridView.CurrentRow.Cells(59).Value
            Dim itemBarcode As String = TransactionsTBLDataGridView.CurrentRow.Cells(18).Value
            Dim qty As Decimal = Convert.ToDecimal(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value)
            Dim altqty As Decimal = Convert.ToDecimal(TransactionsTBLDataGridView.CurrentRow.Cells(111).Value)
            ' Main quantity (column 28) plus alternate quantity (column 111); for example 5 and 2
            ' give 7.
            Dim totalQty As Decimal = qty + altqty

            ' Flags
            Dim isStockIn = {"Purchase", "Receipt Note", "Stock Adjustment IN", "Opening Stock", "Production", "Sales Return", "Physical Stock"}.Contains(vchType)
            ' A voucher type in neither list falls to the final Else, which zeroes both cells.
            Dim isStockOut = {"Sales", "Job Card", "Stock Adjustment OUT", "Delivery Note", "Purchase Return", "Stock Transfer", "Location Transfer"}.Contains(vchType)
            Dim isGoodsType = {"GOODS", "FINISHED GOODS"}.Contains(itemType)
            ' An item type in neither list matches no branch below, so cells 29 and 30 keep
            ' whatever they held.
            Dim isServiceType = {"SERVICES", "PROPERTY", "GROUP ITEMS", "FIXED ASSET", "CONSUMABLES", "LEDGER"}.Contains(itemType)

            ' Handling stock in
            If isStockIn Then
                If isGoodsType Then
                    ' With conversion on, the quantity is multiplied by Val of ConvtedUnitTextBox
                    ' after the UnitConvertionHead binding source is filtered to this barcode; 7
                    ' with "12" gives 84, and empty text gives 0.
                    If conversionStatus = "Conversion Enabled" Then
                        ' Set adapter filter based on heavy item list
                        If HeavyItemListTxt.Text = "Manage Heavy Item List" Then
                            UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
                            UnitConvertionHeadTableAdapter.FillByConvBarcode(DordaFenDBDataSet.UnitConvertionHead, itemBarcode)
                            UnitConvertionHeadBindingSource.Filter = $"ConvBarcode = '{itemBarcode}'"
                        Else
                            UnitConvertionHeadBindingSource.Filter = $"ConvBarcode = '{itemBarcode}'"
                        End If
                        ' Stock increases
                        TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = Convert.ToDouble(totalQty) * Val(ConvtedUnitTextBox.Text)
                        ' The opposite direction is set to "0", so a line never carries both an in
                        ' and an out quantity.
                        TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = "0"
                    Else
                        TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = totalQty
                        TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = "0"
                    End If
                ElseIf isServiceType Then
                    TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = "0"
                    TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = "0"
                End If
                ' Handling stock out
            ElseIf isStockOut Then
                If isGoodsType Then
                    ' Same conversion handling as the stock-in branch, but the result goes to cell
                    ' 30.
                    If conversionStatus = "Conversion Enabled" Then
                        ' Set adapter filter based on heavy item list
                        If HeavyItemListTxt.Text = "Manage Heavy Item List" Then
                            UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
                            UnitConvertionHeadTableAdapter.FillByConvBarcode(DordaFenDBDataSet.UnitConvertionHead, itemBarcode)
                            UnitConvertionHeadBindingSource.Filter = $"ConvBarcode = '{itemBarcode}'"
                        Else
                            UnitConvertionHeadBindingSource.Filter = $"ConvBarcode = '{itemBarcode}'"
                        End If
                        ' Stock decreases
                        TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = "0"
                        TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = Convert.ToDouble(totalQty) * Val(ConvtedUnitTextBox.Text)
                    Else
                        TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = "0"
                        TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = totalQty
                    End If
                ElseIf isServiceType Then
                    TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = "0"
                    TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = "0"
                End If
            Else
                ' Not a recognized stock movement voucher
                TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = "0"
                TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = "0"
            End If

            ' Advances to the next line; the loop count comes from the grid's RowCount taken
            ' before the loop.
            TransactionsTBLBindingSource.MoveNext()
        Next
        ' Leaves the binding source on the first row for whatever runs next.
        TransactionsTBLBindingSource.MoveFirst()
        Return Nothing
    End Function
    ''' <summary>
    ''' Acts only for new vouchers (Alter unchecked), so an edited voucher keeps its number. Voucher
    ''' settings are reloaded and filtered to this voucher name and branch, and the next number is
    ''' Val(LastVcNoBLabel1) plus one: "41" becomes "42", and an empty label gives "1".
    ''' </summary>
    Private Function ChooseLastVoucherNo() As String

        Dim Filterstring As String

        'LOADING DATASETS AND FILLING WITH SELECTION...
        If Alter.Checked = False Then
            With VoucherSettingTBLTableAdapter
                .Connection.ConnectionString = MdiMainFrm.DTConText.Text
                .Fill(DordaFenDBDataSet.VoucherSettingTBL)
            End With

            Filterstring = String.Format("VoucherName = '{0}' AND VoucherBranch = '{1}'",
             TittleHead.Text,
             MdiMainFrm.branchlbl.Text)
            VoucherSettingTBLBindingSource.Filter = Filterstring
            VcNoTxt.Text = (Val(LastVcNoBLabel1.Text) + 1).ToString
        End If

        Return Nothing

    End Function
    ''' <summary>
    ''' The main form's date and time controls are stamped first because AMDateTime is built from
    ''' their Text. AMDate instead takes the voucher date, and a mismatch in inserted row count
    ''' shows "Error".
    ''' </summary>
    Private Function PostActivityMonitor() As String
        ' Get current date/time
        Dim dateTimeNow As Date = Date.Now
        ' Set main form fields
        MdiMainFrm.MainDate.Value = dateTimeNow
        MdiMainFrm.MainTime.Value = dateTimeNow

        ' Main connection
        Using conn As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
        If conn.State = ConnectionState.Open Then conn.Close()
        conn.Open()

        ' Use a single command object for all inserts
        Using cmd As New SqlClient.SqlCommand("
  INSERT INTO ActivityMonitor2 (
      AMDate, AMDateTime, AMPCName, AMUser, AMAction,
      AMBranch, AMVCType, AMVCName, AMVCNo, AMNotes
  )
  VALUES (
      @AMDate, @AMDateTime, @AMPCName, @AMUser, @AMAction,
      @AMBranch, @AMVCType, @AMVCName, @AMVCNo, @AMNotes
  )", conn)

            With cmd.Parameters
                .Add("@AMDate", SqlDbType.Date).Value = DatePicMain.Value
                ' Text is stored as the two controls' display strings joined by " - ", so its
                ' format follows their display settings.
                .Add("@AMDateTime", SqlDbType.VarChar).Value = $"{MdiMainFrm.MainDate.Text} - {MdiMainFrm.MainTime.Text}"
                .Add("@AMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
                .Add("@AMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                ' The action records "Edit" when Alter is checked and "New" otherwise.
                .Add("@AMAction", SqlDbType.VarChar).Value = If(Alter.Checked, "Edit", "New")
                .Add("@AMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                .Add("@AMVCType", SqlDbType.VarChar).Value = CStr(VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value)
                .Add("@AMVCName", SqlDbType.VarChar).Value = TittleHead.Text
                .Add("@AMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text

                ' Notes (joined string, built once)
                Dim notesField As String
                ' The notes capture the voucher totals, rounding sign and amount, payment mode and
                ' party as one comma-separated string.
                notesField = $"Gross Amt: {TotalBillAmt.Text}, " &
                 $"Trax Total: {TotalTaxTxt.Text}, " &
                 $"Discount Total: {PurBillDiscountTextBox.Text}, " &
                 $"Round: {RndSymbol.Text}{RoundTxtBox.Text}, " &
                 $"Net Amount: {BillAmountNet.Text}, " &
                 $"Mode Of Payment: {MSModeOfPaymentComboBox.Text}, " &
                 $"Party: {PartyMain.Text}"
                .Add("@AMNotes", SqlDbType.VarChar).Value = notesField
            End With

            Dim RowsEffected = cmd.ExecuteNonQuery
            ' The insert has no WHERE or trigger shown, so anything other than exactly one row is
            ' treated as a failure.
            If RowsEffected <> 1 Then
                MsgBox("Error")
            End If

            conn.Close()
        End Using ' cmd
        End Using ' conn

        Return Nothing
    End Function
    ''' <summary>
    ''' Only real rows are sent; the grid's new-row placeholder is filtered out, and with no rows no
    ''' connection is opened. Each row gets its own command, and grid cells map to parameters by
    ''' position, so grid column 0 is never sent and columns 1 to 31 must stay in the order of
    ''' columnNames.
    ''' </summary>
    Private Function PostTAXSummary() As String


        ' Work with RowCollection
        Dim rows As List(Of DataGridViewRow) = TaxSummaryTBLDataGridView.Rows.
        Cast(Of DataGridViewRow)().
        Where(Function(r) Not r.IsNewRow).
        ToList()

        ' An empty summary grid skips the database entirely.
        If rows.Count <> 0 Then

            Using conn As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                If conn.State = ConnectionState.Open Then conn.Close()
                conn.Open()

                For Each row As DataGridViewRow In rows

                    ' Prepare insert command
                    Using cmd As New SqlClient.SqlCommand("
            INSERT INTO TaxSummaryTBL (
                TSBranch, TSVoucherName, TSVoucherType, TSVoucherNo, TSParty,
                TSTaxNo, TSState, TSReference, TSTaxClass, TSGrossAmt,
                TSDiscount, TSTaxable, TSVatPer, TSVatAmt, TSSGSTPer,
                TSSGSTAmt, TSCGSTPer, TSCGSTAmt, TSIGSTPer, TSIGSTAmt,
                TSCEssPer, TSCessAmt, TSProfitMargin, TSProfitMarginVAT, TSTAXTotal,
                TSTransactionType, TSBusinessType, TSDate, TSTaxRate, TSQty, TSUnit
            ) VALUES (
                @Branch, @VoucherName, @VoucherType, @VoucherNo, @Party,
                @TaxNo, @State, @Reference, @TaxClass, @GrossAmt,
                @Discount, @Taxable, @VatPer, @VatAmt, @SGSTPer,
                @SGSTAmt, @CGSTPer, @CGSTAmt, @IGSTPer, @IGSTAmt,
                @CEssPer, @CessAmt, @ProfitMargin, @ProfitMarginVAT, @TAXTotal,
                @TransactionType, @BusinessType, @Date, @TaxRate, @Qty, @Unit
            )", conn)

                        ' Add all parameters in order
                        Dim columnNames = {
            "Branch", "VoucherName", "VoucherType", "VoucherNo", "Party",
            "TaxNo", "State", "Reference", "TaxClass", "GrossAmt",
            "Discount", "Taxable", "VatPer", "VatAmt", "SGSTPer",
            "SGSTAmt", "CGSTPer", "CGSTAmt", "IGSTPer", "IGSTAmt",
            "CEssPer", "CessAmt", "ProfitMargin", "ProfitMarginVAT", "TAXTotal",
            "TransactionType", "BusinessType", "Date", "TaxRate", "Qty", "Unit"
        }
                        Dim i As Integer
                        For i = 0 To columnNames.Length - 1
                            ' Cell i+1 feeds columnNames(i): i = 0 takes cell 1 into @Branch, and
                            ' i = 30 takes cell 31 into @Unit.
                            Dim val = row.Cells(i + 1).Value
                            ' Null or DBNull cells are sent as DBNull; AddWithValue infers each
                            ' SQL type from the cell's .NET value.
                            cmd.Parameters.AddWithValue("@" & columnNames(i), If(IsDBNull(val) OrElse val Is Nothing, DBNull.Value, val))
                        Next

                        ' Execute insert
                        Dim rowsAffected As Integer = cmd.ExecuteNonQuery()
                        ' The message shows a 1-based row number, so grid index 0 reports as row
                        ' 1.
                        If rowsAffected <> 1 Then
                            MsgBox("Error saving record at row " & (row.Index + 1).ToString())
                        End If
                    End Using
                Next

            End Using ' Connection

        End If
        Return Nothing
    End Function

End Class
