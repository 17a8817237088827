' Records a partial or full settlement of one selected outstanding voucher against the master
' voucher held in backvouchername and backvoucherno, for either a customer or a supplier party.
' The click handler first validates the amount against the master voucher amount and the selected
' row's balance. It then reads what is already settled from BVSettle and recomputes the row's
' settled total, balance and status, adding a matching row to the BVSettle grid. Those three
' values are written back to LedgerMainTBL and the BVSettle record is inserted. Finally it reloads
' the voucher's settlement history and appends a note to the master voucher's narration in
' LedgerMainTBL and LedgerVoucherTBL.
Imports System.Data.SqlClient
Imports System.Data


Partial Public Class BillWiseSettle02
    Inherits Form


    ''' <summary>
    ''' Every rejection exits before the first database command, so a rejected click changes nothing
    ''' stored. It does still rewrite the settled and balance boxes, because that formatting runs
    ''' ahead of the checks.
    ''' </summary>
    Private Sub AddSettleBtn_Click(sender As Object, e As EventArgs) Handles AddSettleBtn.Click

        ' When MainTransaction2 is visible, the party on this form must match the party on that
        ' form exactly; otherwise nothing is recorded.
        If MainTransaction2.Visible And partynametxt.Text <> MainTransaction2.PartyMain.Text Then
            MsgBox("Party name not matching.")
            Exit Sub
        End If


        ' The party type text must be exactly "Customer" or "Supplier". Any other value makes the
        ' click do nothing after the party-name check, and the two branches differ only in how
        ' grid columns 7 and 8 are used.
        If partytype.Text = "Customer" Then

            ' CDbl needs SettledTot to already hold a number, so an empty box raises an exception
            ' here before any validation message can appear.
            SettlecAmtt.Text = SettledTot.Text
            ' The format string is built from the decimal-places setting on MdiMainFrm; for
            ' example, a setting of N2 gives "{0:N2}", which turns 1234.5 into "1,234.50". The
            ' comma is stripped afterwards because Val stops at the first comma and would read
            ' "1,234.50" back as 1.
            Dim Com = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            SettlecAmtt.Text = String.Format(Com, CDbl(SettlecAmtt.Text))
            SettlecAmtt.Text = SettlecAmtt.Text.Replace(",", String.Empty)


            BalAmtt.Text = Val(enteredamt.Text) - Val(SettlecAmtt.Text)

            BalAmtt.Text = String.Format(Com, CDbl(BalAmtt.Text))
            BalAmtt.Text = BalAmtt.Text.Replace(",", String.Empty)

            ' G is the settled total after this entry, e.g. 600 already settled plus 500 now gives
            ' 1100. It is compared with the master voucher amount below.
            Dim G As String = Val(SettledTot.Text) + Val(SettleAmt.Text)
            ' An empty LedStatusTextBox is taken to mean no vouchers are loaded. Everything after
            ' this reads LedgerMainTBLDataGridView.CurrentRow, so the guard must come first.
            If LedStatusTextBox.Text = "" Then
                MsgBox("Table is empty. Please Click - Show Non Settled Vouchers")
                Exit Sub
            End If

            ' Column 15 of the selected row is its outstanding balance, captured here before the
            ' row is recalculated further down.
            Dim BalAmt As String = Val(LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value)

            If Val(SettleAmt.Text) <= 0 Then
                MsgBox("Please Enter Settlement Amount")
                Exit Sub
            End If


            ' A row whose status in column 16 already reads "Settled" cannot take another
            ' settlement.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled" Then
                MsgBox("Please select a Non Settled Vouncher")
                Exit Sub
            End If


            ' With a master voucher amount of 1000 and G of 1100 the click is rejected. The total
            ' settled against one master voucher may reach its amount but not exceed it.
            If Val(backvoucheramt.Text) < Val(G) Then
                MsgBox("Cannot Settle Grater Than Vouchar Amount : " & backvoucheramt.Text)
                Exit Sub
            End If

            ' The entry is also capped by the selected row's own balance; a balance of 400 rejects
            ' an entry of 500.
            If Val(BalAmt) < Val(SettleAmt.Text) Then
                MsgBox("Cannot Settle Grater Than Balance Amount : " & BalAmt)
                Exit Sub
            End If


            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' Sums what is already settled against the selected voucher, matched on its type
            ' (column 2), number (column 5), name (column 1) and the row's own branch (column 3).
            ' The command runs once through ExecuteNonQuery and again through ExecuteReader, and
            ' only the reader's result is kept.
            cmd.CommandText = "SELECT SUM(SettleAmount) FROM BVSettle WHERE SettledVCType = @VCType and SettledVCNo = @VCNo and SettledVCName = @VCName and Branch = @Branch"
            cmd.Parameters.AddWithValue("@VCType", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value))
            cmd.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
            cmd.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
            cmd.Parameters.AddWithValue("@Branch", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(3).Value))
            cmd.ExecuteNonQuery()
            Dim DR As SqlDataReader = cmd.ExecuteReader
            ' SUM yields NULL when there are no earlier settlements; ToString turns that into an
            ' empty string, which Val later reads as 0. Button2's caption is where the sum is held
            ' until the calculation below.
            If DR.Read Then

                Button2.Text = DR.Item(0).ToString
            End If
            con.Close()

            ' For a customer, the settled total in column 14 is earlier settlements plus column 8
            ' plus this entry, and the balance in column 15 is column 7 minus that total. With
            ' column 7 = 1000, column 8 = 0, an earlier sum of 300 and an entry of 200, the result
            ' is 500 settled and 500 balance; an entry of 700 gives 1000 settled and 0 balance.
            LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value = CDec(Val(Button2.Text)) + CDec(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value)) + CDec(Val(SettleAmt.Text))
            LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = CDec(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value)) - CDec(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value))

            ' Only a balance of exactly zero marks the row Settled; any other value, including a
            ' negative one, leaves it Non Settled.
            If Val(LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value) = 0 Then
                LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled"
            Else
                LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Non Settled"
            End If

            ' Adds an unsaved row to the BVSettle grid that mirrors the record inserted further
            ' down. The cell writes that follow target CurrentRow, so they rely on the new row
            ' being current at this point. Column 7 takes the bill reference from column 19, and
            ' column 8 takes the date from column 4.
            SelectNewRow(BVSettleDataGridView, BVSettleBindingSource.AddNew())
            BVSettleDataGridView.CurrentRow.Cells(0).Value = backvouchername.Text
            BVSettleDataGridView.CurrentRow.Cells(1).Value = backvoucherno.Text
            BVSettleDataGridView.CurrentRow.Cells(2).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value
            BVSettleDataGridView.CurrentRow.Cells(3).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
            BVSettleDataGridView.CurrentRow.Cells(4).Value = Val(SettleAmt.Text)
            BVSettleDataGridView.CurrentRow.Cells(5).Value = MdiMainFrm.branchlbl.Text
            BVSettleDataGridView.CurrentRow.Cells(6).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
            BVSettleDataGridView.CurrentRow.Cells(7).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(19).Value
            BVSettleDataGridView.CurrentRow.Cells(8).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(4).Value


            ' SettledTot becomes the sum of column 4 over every BVSettle grid row, including the
            ' row just added. This entry is therefore counted once here and is not added
            ' separately.
            Dim TotalVal As String = 0
            For A As Integer = 0 To BVSettleDataGridView.RowCount - 1
                TotalVal += BVSettleDataGridView.Rows(A).Cells(4).Value
            Next
            SettledTot.Text = TotalVal

            ' The entered amount is reset to the master voucher amount and the balance is derived
            ' from it; for example, 1000 with 700 settled shows 300. All four boxes are then
            ' formatted and stripped of commas as above.
            enteredamt.Text = backvoucheramt.Text
            SettlecAmtt.Text = SettledTot.Text
            BalAmtt.Text = Val(enteredamt.Text) - Val(SettlecAmtt.Text)

            enteredamt.Text = String.Format(Com, CDbl(enteredamt.Text))
            enteredamt.Text = enteredamt.Text.Replace(",", String.Empty)

            SettlecAmtt.Text = String.Format(Com, CDbl(SettlecAmtt.Text))
            SettlecAmtt.Text = SettlecAmtt.Text.Replace(",", String.Empty)

            BalAmtt.Text = String.Format(Com, CDbl(BalAmtt.Text))
            BalAmtt.Text = BalAmtt.Text.Replace(",", String.Empty)

            SettledTot.Text = String.Format(Com, CDbl(SettledTot.Text))
            SettledTot.Text = SettledTot.Text.Replace(",", String.Empty)


            ' Saves the new settled total from column 14. These three updates match on the party
            ' name, the branch from MdiMainFrm, and the voucher name and number. They do not use
            ' the column 3 branch that the sum query used.
            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerMainTBL SET LedSettledAmt = @Amount where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VCName and LedVoucherNumber = @VCNo"
            cmd.Parameters.AddWithValue("@Amount", CStr(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value)))
            cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
            cmd.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
            cmd.ExecuteNonQuery()
            con.Close()

            ' Saves the new balance from column 15, using the same row match.
            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerMainTBL SET LedBalanceAmt = @Amount where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VCName and LedVoucherNumber = @VCNo"
            cmd.Parameters.AddWithValue("@Amount", CStr(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value)))
            cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
            cmd.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
            cmd.ExecuteNonQuery()
            con.Close()

            ' Saves the Settled or Non Settled status from column 16 so that the stored status
            ' agrees with the grid.
            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerMainTBL SET LedStatus = @Status where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VCName and LedVoucherNumber = @VCNo"
            cmd.Parameters.AddWithValue("@Status", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value))
            cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
            cmd.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
            cmd.ExecuteNonQuery()
            con.Close()


            ' Inserts the permanent settlement record, with the same values as the grid row added
            ' above. The connection is opened here and then closed and reopened just before
            ' execution.
            con2.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"

            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()

            Dim querybon As String
            querybon = "insert into BVSettle
(MasterVoucher,
MasterVCNo,
SettledVCType,
SettledVCNo,
SettleAmount,
Branch,
SettledVCName,
SetleBillReference,
SetleVCDate)




values(



@SMasterVoucher,
@SMasterVCNo,
@SSettledVCType,
@SSettledVCNo,
@SSettleAmount,
@SBranch,
@SSettledVCName,
@SSetleBillReference,
@SSetleVCDate)"


            Dim cmdtvan As SqlCommand = New SqlCommand(querybon, con2)
            cmdtvan.Parameters.Add("@SMasterVoucher", SqlDbType.VarChar).Value = backvouchername.Text
            cmdtvan.Parameters.Add("@SMasterVCNo", SqlDbType.VarChar).Value = backvoucherno.Text
            cmdtvan.Parameters.Add("@SSettledVCType", SqlDbType.VarChar).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value
            cmdtvan.Parameters.Add("@SSettledVCNo", SqlDbType.VarChar).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
            ' The amount is sent as Money and the date from column 4 as Date; the remaining fields
            ' are sent as VarChar.
            cmdtvan.Parameters.Add("@SSettleAmount", SqlDbType.Money).Value = Val(SettleAmt.Text)
            cmdtvan.Parameters.Add("@SBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            cmdtvan.Parameters.Add("@SSettledVCName", SqlDbType.VarChar).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
            cmdtvan.Parameters.Add("@SSetleBillReference", SqlDbType.VarChar).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(19).Value

            cmdtvan.Parameters.Add("@SSetleVCDate", SqlDbType.Date).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(4).Value

            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            ' Exactly one inserted row counts as success. Any other count only shows a message,
            ' and the refresh and narration steps still run.
            If cmdtvan.ExecuteNonQuery = 1 Then
            Else
                MsgBox("Error")
            End If

            con2.Close()

            ' Any runtime error from here up to L0 jumps straight to L0. That skips the rest of
            ' the display refresh but still lets the narration be appended and saved.
            On Error GoTo L0

            BillName.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
            BillNo.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value

            ' Shows the voucher's new settled total from column 14, formatted the same way as the
            ' other boxes.
            totelsettlebill.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value
            totelsettlebill.Text = String.Format(Com, CDbl(totelsettlebill.Text))
            totelsettlebill.Text = totelsettlebill.Text.Replace(",", String.Empty)

            con5.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"

            If con5.State = ConnectionState.Open Then
                con5.Close()
            End If

            con5.Open()

            cmd5 = con5.CreateCommand
            cmd5.CommandType = CommandType.Text
            ' Loads every BVSettle record for the selected voucher into DataGridView1, including
            ' the one just inserted. This lookup matches on name, number and the current branch
            ' but not on voucher type, and the command runs once before Fill executes it again.
            cmd5.CommandText = "SELECT * FROM BVSettle where SettledVCName = @VCName and SettledVCNo = @VCNo and Branch = @Branch"
            cmd5.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
            cmd5.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
            cmd5.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd5.ExecuteNonQuery()
            Dim DB3 As DataTable = New DataTable()
            Dim SDA3 As SqlDataAdapter = New SqlDataAdapter(cmd5)
            SDA3.Fill(DB3)
            DataGridView1.DataSource = DB3
            con5.Close()
L0:

            Dim TotalBVNo As String = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value

            ' Appends a bracketed note for this settlement to the narration. For example,
            ' narration "Sale" with voucher Invoice, number 12, reference R1 and amount 500
            ' becomes "Sale, [Invoice : 12, Ref : R1 = 500]". Each settlement adds one more
            ' bracket.
            NarrationTXT.Text = NarrationTXT.Text + ", [" + LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value + " : " + TotalBVNo + ", Ref : " + LedgerMainTBLDataGridView.CurrentRow.Cells(19).Value + " = " + SettleAmt.Text + "]"


            ' Saves the narration on the master voucher's LedgerMainTBL rows in this branch.
            ' Unlike the three updates above, this match does not include a ledger name.
            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerMainTBL SET LedNarration = @Narration where LedBranch = @Branch and LedVoucherName = @VoucherName and LedVoucherNumber = @VoucherNo"
            cmd.Parameters.AddWithValue("@Narration", NarrationTXT.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@VoucherName", backvouchername.Text)
            cmd.Parameters.AddWithValue("@VoucherNo", backvoucherno.Text)
            cmd.ExecuteNonQuery()
            con.Close()

            ' Saves the same narration on the master voucher in LedgerVoucherTBL, whose columns
            ' carry the LedSin prefix.
            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerVoucherTBL SET LedSinNarration = @Narration where LedSinBranch = @Branch and LedSinVoucherName = @VoucherName and LedSinVoucherNo = @VoucherNo"
            cmd.Parameters.AddWithValue("@Narration", NarrationTXT.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@VoucherName", backvouchername.Text)
            cmd.Parameters.AddWithValue("@VoucherNo", backvoucherno.Text)
            cmd.ExecuteNonQuery()
            con.Close()


        End If

        ' Supplier branch: same checks, writes and messages as the customer branch, with columns 7
        ' and 8 swapping roles in the recalculation. partytype holds a single value, so at most
        ' one of the two branches runs per click.
        If partytype.Text = "Supplier" Then

            SettlecAmtt.Text = SettledTot.Text
            Dim Com = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            SettlecAmtt.Text = String.Format(Com, CDbl(SettlecAmtt.Text))
            SettlecAmtt.Text = SettlecAmtt.Text.Replace(",", String.Empty)

            BalAmtt.Text = Val(enteredamt.Text) - Val(SettlecAmtt.Text)
            BalAmtt.Text = String.Format(Com, CDbl(BalAmtt.Text))
            BalAmtt.Text = BalAmtt.Text.Replace(",", String.Empty)


            ' G1 is the settled total after this entry, checked against the master voucher amount
            ' exactly as G is for a customer.
            Dim G1 As String = Val(SettledTot.Text) + Val(SettleAmt.Text)

            If LedStatusTextBox.Text = "" Then
                MsgBox("Table is empty. Please Click - Show Non Settled Vouchers")
                Exit Sub
            End If

            ' Same captured balance from column 15 as in the customer branch.
            Dim BalAmt As String = Val(LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value)

            If Val(SettleAmt.Text) <= 0 Then
                MsgBox("Please Enter Settlement Amount")
                Exit Sub
            End If

            If LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled" Then
                MsgBox("Please select a Non Settled Vouncher")
                Exit Sub
            End If

            If Val(backvoucheramt.Text) < Val(G1) Then
                MsgBox("Cannot Settle Grater Than Vouchar Amount : " & backvoucheramt.Text)
                Exit Sub
            End If

            If Val(BalAmt) < Val(SettleAmt.Text) Then
                MsgBox("Cannot Settle Grater Than Balance Amount : " & BalAmt)
                Exit Sub
            End If

            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' Same earlier-settlement sum, matched on type, number, name and the row's own branch.
            cmd.CommandText = "SELECT SUM(SettleAmount) FROM BVSettle WHERE SettledVCType = @VCType and SettledVCNo = @VCNo and SettledVCName = @VCName and Branch = @Branch"
            cmd.Parameters.AddWithValue("@VCType", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value))
            cmd.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
            cmd.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
            cmd.Parameters.AddWithValue("@Branch", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(3).Value))
            cmd.ExecuteNonQuery()
            Dim DR As SqlDataReader = cmd.ExecuteReader
            If DR.Read Then

                Button2.Text = DR.Item(0).ToString
            End If
            con.Close()

            ' For a supplier, column 7 joins the earlier settlements in the settled total, and the
            ' balance is taken from column 8. With column 8 = 800, column 7 = 0, an earlier sum of
            ' 500 and an entry of 300, the result is 800 settled and 0 balance, so the row becomes
            ' Settled.
            LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value = CDec(Val(Button2.Text)) + CDec(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value)) + CDec(Val(SettleAmt.Text))
            LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = CDec(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value)) - CDec(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value))

            If Val(LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value) = 0 Then
                LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled"
            Else
                LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Non Settled"
            End If

            ' Mirrors the record about to be inserted, with the same column layout as the customer
            ' branch.
            SelectNewRow(BVSettleDataGridView, BVSettleBindingSource.AddNew())
            BVSettleDataGridView.CurrentRow.Cells(0).Value = backvouchername.Text
            BVSettleDataGridView.CurrentRow.Cells(1).Value = backvoucherno.Text
            BVSettleDataGridView.CurrentRow.Cells(2).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value
            BVSettleDataGridView.CurrentRow.Cells(3).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
            BVSettleDataGridView.CurrentRow.Cells(4).Value = Val(SettleAmt.Text)
            BVSettleDataGridView.CurrentRow.Cells(5).Value = MdiMainFrm.branchlbl.Text
            BVSettleDataGridView.CurrentRow.Cells(6).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
            BVSettleDataGridView.CurrentRow.Cells(7).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(19).Value
            BVSettleDataGridView.CurrentRow.Cells(8).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(4).Value


            ' As for a customer, the total includes the row just added, so this entry is counted
            ' once.
            Dim TotalVal As String = 0
            For A As Integer = 0 To BVSettleDataGridView.RowCount - 1
                TotalVal += BVSettleDataGridView.Rows(A).Cells(4).Value
            Next
            SettledTot.Text = TotalVal

            enteredamt.Text = backvoucheramt.Text
            SettlecAmtt.Text = SettledTot.Text

            BalAmtt.Text = Val(enteredamt.Text) - Val(SettlecAmtt.Text)

            enteredamt.Text = String.Format(Com, CDbl(enteredamt.Text))
            enteredamt.Text = enteredamt.Text.Replace(",", String.Empty)

            SettlecAmtt.Text = String.Format(Com, CDbl(SettlecAmtt.Text))
            SettlecAmtt.Text = SettlecAmtt.Text.Replace(",", String.Empty)

            BalAmtt.Text = String.Format(Com, CDbl(BalAmtt.Text))
            BalAmtt.Text = BalAmtt.Text.Replace(",", String.Empty)

            SettledTot.Text = String.Format(Com, CDbl(SettledTot.Text))
            SettledTot.Text = SettledTot.Text.Replace(",", String.Empty)


            ' The settled total, balance and status are written back with the same party, branch
            ' and voucher match as for a customer.
            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerMainTBL SET LedSettledAmt = @Amount where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VCName and LedVoucherNumber = @VCNo"
            cmd.Parameters.AddWithValue("@Amount", CStr(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value)))
            cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
            cmd.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
            cmd.ExecuteNonQuery()
            con.Close()

            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerMainTBL SET LedBalanceAmt = @Amount where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VCName and LedVoucherNumber = @VCNo"
            cmd.Parameters.AddWithValue("@Amount", CStr(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value)))
            cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
            cmd.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
            cmd.ExecuteNonQuery()
            con.Close()

            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerMainTBL SET LedStatus = @Status where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VCName and LedVoucherNumber = @VCNo"
            cmd.Parameters.AddWithValue("@Status", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value))
            cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
            cmd.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
            cmd.ExecuteNonQuery()
            con.Close()


            ' Inserts the supplier settlement record; the connection is again reopened just before
            ' execution.
            con2.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"

            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()

            Dim querybon As String
            querybon = "insert into BVSettle
(MasterVoucher,
MasterVCNo,
SettledVCType,
SettledVCNo,
SettleAmount,
Branch,
SettledVCName,
SetleBillReference,
SetleVCDate)




values(



@SMasterVoucher,
@SMasterVCNo,
@SSettledVCType,
@SSettledVCNo,
@SSettleAmount,
@SBranch,
@SSettledVCName,
@SSetleBillReference,
@SSetleVCDate)"


            Dim cmdtvan As SqlCommand = New SqlCommand(querybon, con2)
            cmdtvan.Parameters.Add("@SMasterVoucher", SqlDbType.VarChar).Value = backvouchername.Text
            cmdtvan.Parameters.Add("@SMasterVCNo", SqlDbType.VarChar).Value = backvoucherno.Text
            cmdtvan.Parameters.Add("@SSettledVCType", SqlDbType.VarChar).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value
            cmdtvan.Parameters.Add("@SSettledVCNo", SqlDbType.VarChar).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
            cmdtvan.Parameters.Add("@SSettleAmount", SqlDbType.Money).Value = Val(SettleAmt.Text)
            cmdtvan.Parameters.Add("@SBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            cmdtvan.Parameters.Add("@SSettledVCName", SqlDbType.VarChar).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
            cmdtvan.Parameters.Add("@SSetleBillReference", SqlDbType.VarChar).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(19).Value

            cmdtvan.Parameters.Add("@SSetleVCDate", SqlDbType.Date).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(4).Value

            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            ' Exactly one inserted row counts as success; otherwise a message is shown and
            ' processing continues.
            If cmdtvan.ExecuteNonQuery = 1 Then
            Else
                MsgBox("Error")
            End If

            con2.Close()

            ' Errors up to L1 skip the remaining display refresh, as with L0 in the customer
            ' branch.
            On Error GoTo L1

            BillName.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
            BillNo.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value

            totelsettlebill.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value
            totelsettlebill.Text = String.Format(Com, CDbl(totelsettlebill.Text))
            totelsettlebill.Text = totelsettlebill.Text.Replace(",", String.Empty)

            con5.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"

            If con5.State = ConnectionState.Open Then
                con5.Close()
            End If

            con5.Open()

            cmd5 = con5.CreateCommand
            cmd5.CommandType = CommandType.Text
            cmd5.CommandText = "SELECT * FROM BVSettle where SettledVCName = @VCName and SettledVCNo = @VCNo and Branch = @Branch"
            cmd5.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
            cmd5.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
            cmd5.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd5.ExecuteNonQuery()
            Dim DB3 As DataTable = New DataTable()
            Dim SDA3 As SqlDataAdapter = New SqlDataAdapter(cmd5)
            SDA3.Fill(DB3)
            DataGridView1.DataSource = DB3
            con5.Close()
L1:
            ' The note format matches the customer branch, so narrations read the same for both
            ' party types.
            Dim TotalBVNo As String = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value

            NarrationTXT.Text = NarrationTXT.Text + ", [" + LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value + " : " + TotalBVNo + ", Ref : " + LedgerMainTBLDataGridView.CurrentRow.Cells(19).Value + " = " + SettleAmt.Text + "]"

            ' Saves the narration on the master voucher's LedgerMainTBL rows in this branch, with
            ' no ledger-name filter.
            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerMainTBL SET LedNarration = @Narration where LedBranch = @Branch and LedVoucherName = @VoucherName and LedVoucherNumber = @VoucherNo"
            cmd.Parameters.AddWithValue("@Narration", NarrationTXT.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@VoucherName", backvouchername.Text)
            cmd.Parameters.AddWithValue("@VoucherNo", backvoucherno.Text)
            cmd.ExecuteNonQuery()
            con.Close()

            ' Saves the narration on the master voucher in LedgerVoucherTBL as well, keeping the
            ' two tables in step.
            con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerVoucherTBL SET LedSinNarration = @Narration where LedSinBranch = @Branch and LedSinVoucherName = @VoucherName and LedSinVoucherNo = @VoucherNo"
            cmd.Parameters.AddWithValue("@Narration", NarrationTXT.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@VoucherName", backvouchername.Text)
            cmd.Parameters.AddWithValue("@VoucherNo", backvoucherno.Text)
            cmd.ExecuteNonQuery()
            con.Close()


        End If

    End Sub

End Class
