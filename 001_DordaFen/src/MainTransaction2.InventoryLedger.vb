' Posts the current voucher's inventory ledger rows into LedgerMainTBL and, for Sales vouchers,
' profit-margin VAT rows into ProfitMarginTBL with matching ledger rows. Each routine reads the
' voucher type from cell 1 of VoucherSettingTBLDataGridView's current row, line values from
' TransactionsTBLDataGridView, and header values from form controls. PostInventoryLedger inserts
' one source-branch "Inventory" row on connection3 and, for "Stock Transfer", calls
' PostInventoryLedgerDestBranchOnStockTransfer, which reopens connection3 to post the debit row
' for the destination branch. InventoryLedgerOnDestinationBranch deletes rows by voucher number,
' source branch and voucher name on its own connection. The form-level connections are opened just
' before each insert and closed right after it, so a routine does not depend on the state another
' one leaves behind.
Imports System.Data.SqlClient

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes ledger rows that match on voucher number, voucher name and SourceBranch. Of the
    ''' inserts in this file, only the destination-branch stock transfer row fills SourceBranch, so
    ''' this targets those rows and not the source-branch row.
    ''' </summary>
    Private Function InventoryLedgerOnDestinationBranch() As String
        ' Builds the connection string from the text in MdiMainFrm.DTConText. The Using blocks
        ' dispose the command and the connection even if the delete throws.
        Using conDest As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
            Using deleteCmd As New SqlCommand("
            DELETE FROM LedgerMainTBL
            WHERE LedVoucherNumber = @VoucherNo
              AND SourceBranch = @SourceBranch
              AND LedVoucherName = @VoucherName", conDest)

                ' Each key value is trimmed before matching, so stray spaces in the text boxes do
                ' not cause a miss.
                deleteCmd.Parameters.Add("@VoucherNo", SqlDbType.VarChar).Value = VcNoTxt.Text.Trim()
                deleteCmd.Parameters.Add("@SourceBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text.Trim()
                deleteCmd.Parameters.Add("@VoucherName", SqlDbType.VarChar).Value = TittleHead.Text.Trim()

                conDest.Open()
                ' The affected-row count is ignored, so matching no rows passes silently.
                deleteCmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs only when the main form's posting setting reads exactly "Enable". Voucher types outside
    ''' both lists post nothing.
    ''' </summary>
    Private Function PostInventoryLedger() As String

        If MdiMainFrm.InventoryLedgerPostingTextBox.Text = "Enable" Then
            ' Needs a selected row in the voucher settings grid with a value in cell 1. If the
            ' cell value is Nothing, ToString throws.
            Dim voucherType As String = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value.ToString()

            ' Define voucher types where inventory value is DR vs CR
            Dim drVoucherTypes As String() = {"Purchase", "Sales Return", "Stock Adjustment IN", "Opening Stock", "Physical Stock"}
            ' For "Stock Transfer" the source branch takes the credit here. The destination
            ' branch's debit is written later by PostInventoryLedgerDestBranchOnStockTransfer.
            Dim crVoucherTypes As String() = {"Sales", "Purchase Return", "Stock Adjustment OUT", "Stock Transfer"}

            ' Array.Contains matches whole strings exactly, so "sales" or "Sales " fall outside
            ' both lists.
            If drVoucherTypes.Contains(voucherType) Or crVoucherTypes.Contains(voucherType) Then

                ' Uses the shared connection3 field and not a local connection. Because the method
                ' closes it after use, the destination posting can reopen it.
                Dim inventoryLedgerCmd As New SqlCommand("INSERT INTO LedgerMainTBL (
     LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumber, LedSNo, 
     LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, LedGroup, 
     LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, 
     LedChqNo, LedChqDate, LedIdendify, Ledger2, ProjectOrWIPRef)
     VALUES (
     @LLedVoucherName, @LLedVoucherType, @LLedBranch, @LLedDate, @LLedVoucherNumber, @LLedSNo, 
     @LLedLedgerName, @LLedDr, @LLedCr, @LLedBalance, @LLedNarration, @LLedInwords, @LLedGroup, 
     @LLedUnder, @LLedSettledAmt, @LLedBalanceAmt, @LLedStatus, @LLedUser, @LLedBank, 
     @LLedChqNo, @LLedChqDate, @LLedIdendify, @LLedger2, @LProjectOrWIPRef)", connection3)

                ' Total goods value (exclude SERVICES)
                Dim totalGoodsValue As Decimal = 0
                ' Adds cell 79 for every row except service lines. For example, rows of 100
                ' (goods), 50 ("services ") and 30 (blank cell 19) give 130, because the test
                ' trims and upper-cases before comparing.
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    Dim dueAmount As String = ""
                    ' A cell 19 that is empty or Nothing leaves dueAmount as "", so the row counts
                    ' as goods.
                    If TransactionsTBLDataGridView.Rows(i).Cells(19).Value IsNot Nothing Then
                        dueAmount = TransactionsTBLDataGridView.Rows(i).Cells(19).Value.ToString().Trim().ToUpper()
                    End If
                    If dueAmount <> "SERVICES" Then
                        ' Val reads the leading numeric part and gives 0 for non-numeric text, so
                        ' a bad cell adds nothing instead of throwing. For example, "12.5x" adds
                        ' 12.5.
                        totalGoodsValue += Val(TransactionsTBLDataGridView.Rows(i).Cells(79).Value)
                    End If
                Next

                Dim CVal As Decimal = totalGoodsValue

                ' Assign Dr or Cr based on voucher type
                Dim d As Decimal = 0
                Dim c As Decimal = 0

                ' Exactly one side gets the total and the other stays 0. A debit type never writes
                ' a credit amount, and the reverse holds too.
                If drVoucherTypes.Contains(voucherType) Then
                    d = CVal
                ElseIf crVoucherTypes.Contains(voucherType) Then
                    c = CVal
                End If

                With inventoryLedgerCmd.Parameters
                    .Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                    .Add("@LLedVoucherType", SqlDbType.VarChar).Value = voucherType
                    .Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                    .Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                    ' Val gives 0 for a non-numeric voucher number, so the row is still inserted,
                    ' with voucher number 0.
                    .Add("@LLedVoucherNumber", SqlDbType.Int).Value = Val(VcNoTxt.Text)
                    .Add("@LLedSNo", SqlDbType.Int).Value = 0
                    ' The ledger name and both group columns are fixed. Every row this method
                    ' writes lands under "Inventory" in "Current Assets".
                    .Add("@LLedLedgerName", SqlDbType.VarChar).Value = "Inventory"
                    .Add("@LLedDr", SqlDbType.Money).Value = d
                    .Add("@LLedCr", SqlDbType.Money).Value = c
                    .Add("@LLedBalance", SqlDbType.Money).Value = 0
                    .Add("@LLedNarration", SqlDbType.VarChar).Value = "Nill"
                    .Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                    .Add("@LLedGroup", SqlDbType.VarChar).Value = "Current Assets"
                    .Add("@LLedUnder", SqlDbType.VarChar).Value = "Current Assets"
                    .Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                    .Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                    .Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                    .Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                    .Add("@LLedBank", SqlDbType.VarChar).Value = ""
                    .Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                    .Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                    .Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                    .Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text
                    .Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
                End With

                ' Opens only when needed, because another routine may have left connection3 open.
                If connection3.State <> ConnectionState.Open Then connection3.Open()
                ' A row count other than 1 only shows a message. Execution continues, and a stock
                ' transfer still goes on to post the destination row.
                If inventoryLedgerCmd.ExecuteNonQuery <> 1 Then MsgBox("Error")
                ' connection3 is closed before the destination call below, which checks the state
                ' and opens it again.
                connection3.Close()

                ' Only "Stock Transfer" gets a second row. It is written after the source row has
                ' already been committed.
                If voucherType = "Stock Transfer" Then
                    PostInventoryLedgerDestBranchOnStockTransfer()
                End If
            End If
        End If
    End Function



    ''' <summary>
    ''' Writes the destination branch's debit for a stock transfer. It recomputes the same goods
    ''' total and also records SourceBranch and DestinationBranch, which the source row leaves
    ''' unset.
    ''' </summary>
    Private Function PostInventoryLedgerDestBranchOnStockTransfer() As String
        Dim cmd As New SqlCommand("
 INSERT INTO LedgerMainTBL (
     LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumber, LedSNo,
     LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords,
     LedGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser,
     LedBank, LedChqNo, LedChqDate, LedIdendify, Ledger2, SourceBranch, DestinationBranch, ProjectOrWIPRef)
 VALUES (
     @LLedVoucherName, @LLedVoucherType, @LLedBranch, @LLedDate, @LLedVoucherNumber, @LLedSNo,
     @LLedLedgerName, @LLedDr, @LLedCr, @LLedBalance, @LLedNarration, @LLedInwords,
     @LLedGroup, @LLedUnder, @LLedSettledAmt, @LLedBalanceAmt, @LLedStatus, @LLedUser,
     @LLedBank, @LLedChqNo, @LLedChqDate, @LLedIdendify, @LLedger2, @LSourceBranch, @LDestinationBranch, @LProjectOrWIPRef)", connection3)

        ' Loop to exclude SERVICES from total goods value
        Dim totalGoodsValue As Decimal = 0
        ' Repeats the goods-value loop from PostInventoryLedger. Both loops must keep the same
        ' rule, so that this debit equals the credit posted at the source branch.
        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            Dim dueAmount As String = ""
            If TransactionsTBLDataGridView.Rows(i).Cells(19).Value IsNot Nothing Then
                dueAmount = TransactionsTBLDataGridView.Rows(i).Cells(19).Value.ToString().Trim().ToUpper()
            End If
            If dueAmount <> "SERVICES" Then
                totalGoodsValue += Val(TransactionsTBLDataGridView.Rows(i).Cells(79).Value)
            End If
        Next

        Dim CVal As Decimal = totalGoodsValue


        With cmd.Parameters
            .Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            ' Passes the raw cell value, not a string. It is the same type that
            ' PostInventoryLedger already checked to be "Stock Transfer".
            .Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            ' LedBranch is the destination branch chosen in DestBranchCmb, so this row appears in
            ' the receiving branch's ledger.
            .Add("@LLedBranch", SqlDbType.VarChar).Value = DestBranchCmb.Text   ' Destination branch
            .Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
            .Add("@LLedVoucherNumber", SqlDbType.Int).Value = Val(VcNoTxt.Text)
            .Add("@LLedSNo", SqlDbType.Int).Value = 0
            .Add("@LLedLedgerName", SqlDbType.VarChar).Value = "Inventory"
            ' Always a debit, mirroring the source branch's credit of the same amount.
            .Add("@LLedDr", SqlDbType.Money).Value = CVal
            .Add("@LLedCr", SqlDbType.Money).Value = 0
            .Add("@LLedBalance", SqlDbType.Money).Value = 0
            .Add("@LLedNarration", SqlDbType.VarChar).Value = "Nill"
            .Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
            .Add("@LLedGroup", SqlDbType.VarChar).Value = "Current Assets"
            .Add("@LLedUnder", SqlDbType.VarChar).Value = "Current Assets"
            .Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
            .Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
            .Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
            .Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
            .Add("@LLedBank", SqlDbType.VarChar).Value = ""
            .Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
            .Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
            .Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
            .Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text
            ' The values written here are the keys that InventoryLedgerOnDestinationBranch matches
            ' when it deletes this row.
            .Add("@LSourceBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text   ' save source
            .Add("@LDestinationBranch", SqlDbType.VarChar).Value = DestBranchCmb.Text     ' save destination
            .Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
        End With

        ' Same open, execute and close pattern as the source insert. A failed insert only shows
        ' "Error".
        If connection3.State <> ConnectionState.Open Then connection3.Open()
        If cmd.ExecuteNonQuery <> 1 Then MsgBox("Error")
        connection3.Close()
    End Function

    ''' <summary>
    ''' For Sales vouchers, handles each grid line with a recognised profit-margin scheme. It splits
    ''' the margin into VAT and the amount excluding VAT, stores that split in ProfitMarginTBL, and
    ''' then posts a VAT credit to DUTY AND TAXES and an equal debit to Sales.
    ''' </summary>
    Private Function ProfitMarginScheme() As String
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then
            ' ADO.NET lets ConnectionString be set only while the connection is closed. The
            ' Finally below closes connectionPMargin so the next call can reassign it.
            connectionPMargin.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"

            If connectionPMargin.State <> ConnectionState.Open Then
                connectionPMargin.Open()
            End If

            ' The Finally closes connectionPMargin even when a row throws part-way through. Rows
            ' inserted before the exception stay in the database.
            Try
            For Each row As DataGridViewRow In TransactionsTBLDataGridView.Rows
                ' Skips the grid's blank entry row.
                If row.IsNewRow Then Continue For
                ' Cell 26 names the scheme. It must not be Nothing on any data row, or ToString
                ' throws.
                Dim pmString As String = row.Cells(26).Value.ToString().Trim().ToUpper()
                Dim profitMargin As Decimal
                ' The ?. operator turns an empty cell into Nothing. TryParse then fails and the
                ' row is skipped without any insert.
                If Not Decimal.TryParse(row.Cells(55).Value?.ToString(), profitMargin) Then Continue For

                Dim vatAmount As Decimal = 0
                Dim baseAmount As Decimal = 0
                Dim formula As String = ""

                ' Takes VAT as margin divided by 21, rounded to 2 places. For example, 210 gives
                ' VAT 10.00 and base 200.00, and 100 gives 4.76 and 95.24. Math.Round rounds
                ' halves to the even digit by default.
                If pmString = "PROFIT MARGIN 21" Then
                    vatAmount = Math.Round(profitMargin / 21, 2)
                    baseAmount = Math.Round(profitMargin - vatAmount, 2)
                    formula = "Profit Margin / 21"
                ElseIf pmString = "PROFIT MARGIN 10%" Then
                    vatAmount = Math.Round((profitMargin * 10) / (100 + 10), 2)
                    baseAmount = Math.Round(profitMargin - vatAmount, 2)
                    formula = "(Profit Margin * 10) / (100 + 10)"
                Else
                    ' Any other scheme text writes neither a ProfitMarginTBL row nor ledger rows.
                    Continue For
                End If

                ' Insert into ProfitMarginTBL
                Using insertCmd As New SqlCommand("
            INSERT INTO ProfitMarginTBL (
                PMDate, PMVCType, PMVcName, PMVcNo, PMBranch, PMParty, PMTaxNo, PMRef,
                PMProductName, PMProductCode, PMQty, PMProductCostRate, PMProductSalesPrice,
                PMProfit, PMEXCLVat, PMVAT, PMLineDescription, PMNarraton, PMFromula
            ) VALUES (
                @PMDate, @PMVCType, @PMVcName, @PMVcNo, @PMBranch, @PMParty, @PMTaxNo, @PMRef,
                @PMProductName, @PMProductCode, @PMQty, @PMProductCostRate, @PMProductSalesPrice,
                @PMProfit, @PMEXCLVat, @PMVAT, @PMLineDescription, @PMNarraton, @PMFromula
            )", connectionPMargin)

                    With insertCmd.Parameters
                        .Add("@PMDate", SqlDbType.Date).Value = DatePicMain.Value
                        .Add("@PMVCType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        .Add("@PMVcName", SqlDbType.VarChar).Value = TittleHead.Text
                        ' Unlike Val elsewhere, Convert.ToInt32 throws on a non-numeric voucher
                        ' number. That ends the loop through the Finally.
                        .Add("@PMVcNo", SqlDbType.Int).Value = Convert.ToInt32(VcNoTxt.Text)
                        .Add("@PMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        .Add("@PMParty", SqlDbType.VarChar).Value = PartyMain.Text
                        .Add("@PMTaxNo", SqlDbType.VarChar).Value = TaxNoTXT.Text
                        .Add("@PMRef", SqlDbType.VarChar).Value = ReferMain.Text
                        ' The name, code and description cells must hold values, or ToString
                        ' throws. The numeric cells pass through Convert.ToDecimal, which turns
                        ' Nothing into 0.
                        .Add("@PMProductName", SqlDbType.VarChar).Value = row.Cells(15).Value.ToString()
                        .Add("@PMProductCode", SqlDbType.VarChar).Value = row.Cells(17).Value.ToString()
                        .Add("@PMQty", SqlDbType.Money).Value = Convert.ToDecimal(row.Cells(28).Value)
                        ' Cost rate comes from cell 79, the same cell that the inventory postings
                        ' sum as goods value.
                        .Add("@PMProductCostRate", SqlDbType.Money).Value = Convert.ToDecimal(row.Cells(79).Value)
                        .Add("@PMProductSalesPrice", SqlDbType.Money).Value = Convert.ToDecimal(row.Cells(49).Value)
                        .Add("@PMProfit", SqlDbType.Money).Value = profitMargin
                        .Add("@PMEXCLVat", SqlDbType.Money).Value = baseAmount
                        .Add("@PMVAT", SqlDbType.Money).Value = vatAmount
                        .Add("@PMLineDescription", SqlDbType.VarChar).Value = row.Cells(56).Value.ToString()
                        .Add("@PMNarraton", SqlDbType.VarChar).Value = NarrationTxt.Text
                        .Add("@PMFromula", SqlDbType.VarChar).Value = formula
                    End With

                    ' A failed insert only warns. The ledger rows for this line are still
                    ' attempted below.
                    If insertCmd.ExecuteNonQuery() <> 1 Then
                        MsgBox("Error saving Profit Margin entry.", MsgBoxStyle.Exclamation)
                    End If
                End Using

                ' Zero VAT skips both ledger rows, but the ProfitMarginTBL row has already been
                ' written. For example, a margin of 0.10 under the divide-by-21 scheme rounds to
                ' 0.00 VAT.
                If Val(vatAmount) = 0 Then Continue For

                ' First row of the VAT pair: a credit on con18 to DUTY AND TAXES for the line's
                ' VAT.
                Dim cmd18 As New SqlCommand("insert into LedgerMainTBL
(LedVoucherName,
LedVoucherType,
LedBranch,
LedDate,
LedVoucherNumber,
LedSNo,
LedLedgerName,
LedDr,
LedCr,
LedBalance,
LedNarration,
LedInwords,
LedGroup,
LedUnder,
LedSettledAmt,
LedBalanceAmt,
LedStatus,
LedUser,
LedBank,
LedChqNo,
LedChqDate,
LedIdendify,
ProjectOrWIPRef)


values(




@LLedVoucherName,
@LLedVoucherType,
@LLedBranch,
@LLedDate,
@LLedVoucherNumber,
@LLedSNo,
@LLedLedgerName,
@LLedDr,
@LLedCr,
@LLedBalance,
@LLedNarration,
@LLedInwords,
@LLedGroup,
@LLedUnder,
@LLedSettledAmt,
@LLedBalanceAmt,
@LLedStatus,
@LLedUser,
@LLedBank,
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LProjectOrWIPRef)", con18)

                cmd18.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                cmd18.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                cmd18.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                cmd18.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                ' The text goes into an Int parameter. It has already parsed through
                ' Convert.ToInt32 above, so it holds a whole number here.
                cmd18.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                cmd18.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                cmd18.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = "DUTY AND TAXES"
                cmd18.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                cmd18.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(vatAmount)
                cmd18.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                cmd18.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Duty and Taxes"
                cmd18.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                cmd18.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Current Liabilities"
                cmd18.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Liabilities"
                cmd18.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                cmd18.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                cmd18.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                cmd18.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                cmd18.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                cmd18.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                cmd18.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                cmd18.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                cmd18.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
                ' Closes any connection left open and opens a fresh one. Each ledger row then gets
                ' its own open, execute and close cycle.
                If con18.State = ConnectionState.Open Then
                    con18.Close()
                End If

                con18.Open()


                ' Success does nothing. Any other row count shows a generic message and processing
                ' continues.
                If cmd18.ExecuteNonQuery = 1 Then

                Else
                    MsgBox("Error")
                End If
                con18.Close()

                ' Second row of the pair: a debit on con19 to the Sales ledger for the same VAT
                ' amount. The two rows are equal and opposite, so the pair nets to zero for the
                ' voucher.
                Dim cmd19 As New SqlCommand("insert into LedgerMainTBL
(LedVoucherName,
LedVoucherType,
LedBranch,
LedDate,
LedVoucherNumber,
LedSNo,
LedLedgerName,
LedDr,
LedCr,
LedBalance,
LedNarration,
LedInwords,
LedGroup,
LedUnder,
LedSettledAmt,
LedBalanceAmt,
LedStatus,
LedUser,
LedBank,
LedChqNo,
LedChqDate,
LedIdendify,
ProjectOrWIPRef)


values(




@LLedVoucherName,
@LLedVoucherType,
@LLedBranch,
@LLedDate,
@LLedVoucherNumber,
@LLedSNo,
@LLedLedgerName,
@LLedDr,
@LLedCr,
@LLedBalance,
@LLedNarration,
@LLedInwords,
@LLedGroup,
@LLedUnder,
@LLedSettledAmt,
@LLedBalanceAmt,
@LLedStatus,
@LLedUser,
@LLedBank,
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LProjectOrWIPRef)", con19)

                cmd19.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                cmd19.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                cmd19.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                cmd19.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                cmd19.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                cmd19.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"

                cmd19.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = "Sales"
                ' Uses the same Val(vatAmount) as the credit row, so the debit and credit always
                ' match.
                cmd19.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(vatAmount)
                cmd19.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0

                cmd19.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                ' Narration and group are copied from the tax row, so this Sales-ledger row is
                ' labelled "Duty and Taxes" under "Current Liabilities".
                cmd19.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Duty and Taxes"
                cmd19.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                cmd19.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Current Liabilities"
                cmd19.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Liabilities"
                cmd19.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                cmd19.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                cmd19.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                cmd19.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                cmd19.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                cmd19.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                cmd19.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                cmd19.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                cmd19.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
                If con19.State = ConnectionState.Open Then
                    con19.Close()
                End If

                con19.Open()


                If cmd19.ExecuteNonQuery = 1 Then

                Else
                    MsgBox("Error")
                End If
                con19.Close()

            Next
            Finally
                ' Runs on both normal and exceptional exit. con18 and con19 are closed separately
                ' after each of their inserts.
                connectionPMargin.Close()
            End Try
        End If
    End Function

End Class
