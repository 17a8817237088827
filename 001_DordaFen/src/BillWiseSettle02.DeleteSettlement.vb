' Reverses one bill-wise settlement against a customer or supplier voucher and keeps the ledger
' and the settlement table in step. The click handler checks that the ledger grid's current
' voucher is the one the selected settlement row points at. It then recomputes that voucher's
' settled amount, balance and status in the grid and writes each of them back to LedgerMainTBL.
' Next it deletes the matching BVSettle row, drops it from the binding source, and recalculates
' the on-screen totals. Finally it reloads the voucher's remaining settlements into DataGridView1.
' Two toolbar handlers refill the ledger table through typed table adapter queries, showing any
' exception as a message.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms
Imports DordaFen.MdiMainFrm
Partial Public Class BillWiseSettle02
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs only when partytype holds "Customer" or "Supplier"; with any other text both If blocks
    ''' are skipped and nothing happens. The two blocks differ only in which ledger column counts as
    ''' the voucher amount and in their error label.
    ''' </summary>
    Private Sub DeleteSettleBtn_Click(sender As Object, e As EventArgs) Handles DeleteSettleBtn.Click
        ' Customer branch: the balance is measured against ledger column 7.
        If partytype.Text = "Customer" Then


            ' An empty settlement grid has no CurrentRow, so the code stops here before any
            ' Cells(...) access on it.
            If BVSettleDataGridView.RowCount = "0" Then
                MsgBox("Please Select A Settlement.")
                Exit Sub
            End If


            Dim SettledInvc As String

            ' Column 3 of the settlement row holds the voucher number it was settled against; it
            ' is kept for the mismatch message in the Else branch.
            SettledInvc = BVSettleDataGridView.CurrentRow.Cells(3).Value
            ' The reversal only goes ahead when the ledger row selected in the other grid is that
            ' same voucher (column 5 = voucher number). This stops the amount being taken off an
            ' unrelated voucher.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value = BVSettleDataGridView.CurrentRow.Cells(3).Value Then

                ' Takes the deleted settlement amount (column 4) off the voucher's settled total
                ' (column 14). Example: amount 1000 in column 7, settled 600, deleting a
                ' settlement of 200 gives settled 400, balance 600, status "Non Settled". The grid
                ' cells are changed first because the UPDATE statements below read their values
                ' straight from these cells.
                LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value = Val(LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value) - Val(BVSettleDataGridView.CurrentRow.Cells(4).Value)
                'Update Invoice Balance After Settled

                LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = Val(LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value) - Val(LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value)
                ' Only a balance of exactly zero counts as "Settled"; any other value, including a
                ' negative one, gives "Non Settled".
                If Val(LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value) = 0 Then
                    LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled"
                Else
                    LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Non Settled"
                End If


                'Update Settleled Amt

                con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                ' Each statement reuses the shared con and cmd, opening the connection just before
                ' it runs and closing it right after. The four writes run as separate commands
                ' with no transaction around them, so if a later one throws, the earlier updates
                ' stay in the database. An exception here, before the On Error line, leaves the
                ' handler.
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()


                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                ' The three LedgerMainTBL updates all use the same row key: party name, current
                ' branch, voucher name (column 1) and voucher number (column 5). That key must
                ' keep matching how the ledger rows were stored.
                cmd.CommandText = "Update LedgerMainTBL SET LedSettledAmt = @SettledAmt where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VoucherName and LedVoucherNumber = @VoucherNumber"
                cmd.Parameters.AddWithValue("@SettledAmt", CStr(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value)))
                cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd.Parameters.AddWithValue("@VoucherName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("@VoucherNumber", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
                cmd.ExecuteNonQuery()
                con.Close()

                'Update balanceamt


                con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()


                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerMainTBL SET LedBalanceAmt = @BalanceAmt where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VoucherName and LedVoucherNumber = @VoucherNumber"
                cmd.Parameters.AddWithValue("@BalanceAmt", CStr(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value)))
                cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd.Parameters.AddWithValue("@VoucherName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("@VoucherNumber", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
                cmd.ExecuteNonQuery()
                con.Close()

                'Update Status


                con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()


                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerMainTBL SET LedStatus = @Status where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VoucherName and LedVoucherNumber = @VoucherNumber"
                cmd.Parameters.AddWithValue("@Status", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value))
                cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd.Parameters.AddWithValue("@VoucherName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("@VoucherNumber", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
                cmd.ExecuteNonQuery()
                con.Close()
                'Delete from settle database
                con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()


                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                ' Deletes the settlement link by the settled voucher's type, number and name plus
                ' branch. MasterVoucher and MasterVCNo come from backvouchername and
                ' backvoucherno, which narrow the delete to settlements made from that master
                ' voucher.
                cmd.CommandText = "delete FROM BVSettle where SettledVCType = @VCType and SettledVCNo = @VCNo and SettledVCName = @VCName and Branch = @Branch and MasterVoucher = @MasterVoucher and MasterVCNo = @MasterVCNo"
                cmd.Parameters.AddWithValue("@VCType", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value))
                cmd.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
                cmd.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd.Parameters.AddWithValue("@MasterVoucher", backvouchername.Text)
                cmd.Parameters.AddWithValue("@MasterVCNo", backvoucherno.Text)
                cmd.ExecuteNonQuery()
                con.Close()

                ' Removes the same row from the bound list only after the database delete, so the
                ' totals loop below already excludes it.
                BVSettleBindingSource.RemoveCurrent()


                Dim settledTotal As String = 0
                ' Adds column 4 of every remaining settlement row to get the new total settled
                ' from the master voucher; with no rows left the total stays 0.
                For f = 0 To BVSettleDataGridView.RowCount - 1
                    settledTotal = settledTotal + BVSettleDataGridView.Rows(f).Cells(4).Value
                Next
                SettledTot.Text = settledTotal

                Dim one As String

                ' The master voucher's entered amount minus the new settled total gives its
                ' remaining balance. Example: entered 500 and remaining settlements 300 give a
                ' balance of 200.
                enteredamt.Text = backvoucheramt.Text
                SettlecAmtt.Text = SettledTot.Text
                BalAmtt.Text = Val(enteredamt.Text) - Val(SettlecAmtt.Text)


                ' Builds a composite format from the company setting; for example, a setting of N2
                ' gives "{0:N2}", so 1234.5 is shown as "1,234.50".
                one = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"

                enteredamt.Text = String.Format(one, CDbl(enteredamt.Text))
                ' Group separators are stripped because Val stops reading at the first comma:
                ' Val("1,234.50") is 1, while Val("1234.50") is 1234.5. Later arithmetic on these
                ' text boxes relies on the plain form.
                enteredamt.Text = enteredamt.Text.Replace(",", String.Empty)
                SettlecAmtt.Text = String.Format(one, CDbl(SettlecAmtt.Text))
                SettlecAmtt.Text = SettlecAmtt.Text.Replace(",", String.Empty)
                BalAmtt.Text = String.Format(one, CDbl(BalAmtt.Text))
                BalAmtt.Text = BalAmtt.Text.Replace(",", String.Empty)
                SettledTot.Text = String.Format(one, CDbl(SettledTot.Text))
                SettledTot.Text = SettledTot.Text.Replace(",", String.Empty)

                ' From here to L0, any runtime error jumps to L0, silently skipping the rest of
                ' the bill panel refresh. The database changes and totals above are already done
                ' by then.
                On Error GoTo L0

                ' Refreshes the bill summary with the voucher's name, number and updated settled
                ' total, formatted the same way as the totals.
                BillName.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
                BillNo.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
                totelsettlebill.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value


                totelsettlebill.Text = String.Format(one, CDbl(totelsettlebill.Text))
                totelsettlebill.Text = totelsettlebill.Text.Replace(",", String.Empty)

                con5.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                If con5.State = ConnectionState.Open Then
                    con5.Close()
                End If
                con5.Open()


                cmd5 = con5.CreateCommand
                cmd5.CommandType = CommandType.Text
                ' Reloads every settlement still recorded against this voucher in the current
                ' branch. Unlike the delete, it is not limited to one master voucher, so
                ' DataGridView1 shows the voucher's full remaining settlement history.
                cmd5.CommandText = "SELECT * FROM BVSettle where SettledVCName = @VCName and SettledVCNo = @VCNo and Branch = @Branch"
                cmd5.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
                cmd5.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
                cmd5.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd5.ExecuteNonQuery()
                Dim DTResult As New DataTable
                Dim sdaResult As New SqlDataAdapter(cmd5)
                ' The adapter runs the SELECT again to fill a new DataTable. DataGridView1 is
                ' rebound to that table on every deletion, not merged with earlier results.
                sdaResult.Fill(DTResult)
                DataGridView1.DataSource = DTResult
                con5.Close()

L0:


            Else
                ' Shown when the selected ledger voucher differs from the settlement's voucher.
                ' The user has to select that voucher number in the ledger grid first; nothing is
                ' changed.
                MsgBox("Befor Deleting Please Select Voucher No : " & SettledInvc)

            End If
        End If

        ' Supplier branch: the same steps as the customer branch. When partytype is "Customer"
        ' this test is false, so at most one branch runs per click.
        If partytype.Text = "Supplier" Then


            ' The same empty-grid guard as in the customer branch.
            If BVSettleDataGridView.RowCount = "0" Then
                MsgBox("Please Select A Settlement.")
                Exit Sub
            End If


            Dim SettledInvc As String

            SettledInvc = BVSettleDataGridView.CurrentRow.Cells(3).Value
            ' The same voucher match check: ledger column 5 against settlement column 3.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value = BVSettleDataGridView.CurrentRow.Cells(3).Value Then

                ' For suppliers the balance below is column 8 minus the settled total, not column
                ' 7. Example: 800 in column 8 and 800 settled give balance 0 and status "Settled".
                ' Deleting a 100 settlement then gives 700 settled, balance 100, status "Non
                ' Settled".
                LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value = Val(LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value) - Val(BVSettleDataGridView.CurrentRow.Cells(4).Value)
                'Update Invoice Balance After Settled

                LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = Val(LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value) - Val(LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value)
                If Val(LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value) = 0 Then
                    LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Settled"
                Else
                    LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value = "Non Settled"
                End If


                'Update Settleled Amt

                con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()


                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerMainTBL SET LedSettledAmt = @SettledAmt where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VoucherName and LedVoucherNumber = @VoucherNumber"
                cmd.Parameters.AddWithValue("@SettledAmt", CStr(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value)))
                cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd.Parameters.AddWithValue("@VoucherName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("@VoucherNumber", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
                cmd.ExecuteNonQuery()
                con.Close()

                'Update balanceamt


                con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()


                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerMainTBL SET LedBalanceAmt = @BalanceAmt where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VoucherName and LedVoucherNumber = @VoucherNumber"
                cmd.Parameters.AddWithValue("@BalanceAmt", CStr(Val(LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value)))
                cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd.Parameters.AddWithValue("@VoucherName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("@VoucherNumber", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
                cmd.ExecuteNonQuery()
                con.Close()

                'Update Status


                con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()


                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerMainTBL SET LedStatus = @Status where LedLedgerName = @LedgerName and LedBranch = @Branch and LedVoucherName = @VoucherName and LedVoucherNumber = @VoucherNumber"
                cmd.Parameters.AddWithValue("@Status", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value))
                cmd.Parameters.AddWithValue("@LedgerName", partynametxt.Text)
                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd.Parameters.AddWithValue("@VoucherName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("@VoucherNumber", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
                cmd.ExecuteNonQuery()
                con.Close()
                'Delete from settle database
                con.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()


                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                ' The delete is keyed the same way as in the customer branch, including the master
                ' voucher name and number from the back-voucher fields.
                cmd.CommandText = "delete FROM BVSettle where SettledVCType = @VCType and SettledVCNo = @VCNo and SettledVCName = @VCName and Branch = @Branch and MasterVoucher = @MasterVoucher and MasterVCNo = @MasterVCNo"
                cmd.Parameters.AddWithValue("@VCType", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value))
                cmd.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
                cmd.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd.Parameters.AddWithValue("@MasterVoucher", backvouchername.Text)
                cmd.Parameters.AddWithValue("@MasterVCNo", backvoucherno.Text)
                cmd.ExecuteNonQuery()
                con.Close()

                ' Drops the deleted settlement from the grid before the total is recomputed, so
                ' the sum reflects only the rows left.
                BVSettleBindingSource.RemoveCurrent()


                Dim settledTotal As String = 0
                For f = 0 To BVSettleDataGridView.RowCount - 1
                    settledTotal = settledTotal + BVSettleDataGridView.Rows(f).Cells(4).Value
                Next
                SettledTot.Text = settledTotal
                Dim one As String

                enteredamt.Text = backvoucheramt.Text
                SettlecAmtt.Text = SettledTot.Text
                ' The balance is again the master voucher amount minus the new settled total,
                ' computed before formatting so that Val reads plain numbers.
                BalAmtt.Text = Val(enteredamt.Text) - Val(SettlecAmtt.Text)


                one = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"

                enteredamt.Text = String.Format(one, CDbl(enteredamt.Text))
                enteredamt.Text = enteredamt.Text.Replace(",", String.Empty)
                SettlecAmtt.Text = String.Format(one, CDbl(SettlecAmtt.Text))
                SettlecAmtt.Text = SettlecAmtt.Text.Replace(",", String.Empty)
                BalAmtt.Text = String.Format(one, CDbl(BalAmtt.Text))
                BalAmtt.Text = BalAmtt.Text.Replace(",", String.Empty)
                SettledTot.Text = String.Format(one, CDbl(SettledTot.Text))
                SettledTot.Text = SettledTot.Text.Replace(",", String.Empty)

                ' Errors in the bill panel refresh and settlement reload jump to L1 and are not
                ' reported.
                On Error GoTo L1

                BillName.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
                BillNo.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
                totelsettlebill.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value


                totelsettlebill.Text = String.Format(one, CDbl(totelsettlebill.Text))
                totelsettlebill.Text = totelsettlebill.Text.Replace(",", String.Empty)

                con5.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                If con5.State = ConnectionState.Open Then
                    con5.Close()
                End If
                con5.Open()


                cmd5 = con5.CreateCommand
                cmd5.CommandType = CommandType.Text
                ' The same unfiltered-by-master reload as the customer branch, bound to
                ' DataGridView1.
                cmd5.CommandText = "SELECT * FROM BVSettle where SettledVCName = @VCName and SettledVCNo = @VCNo and Branch = @Branch"
                cmd5.Parameters.AddWithValue("@VCName", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
                cmd5.Parameters.AddWithValue("@VCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
                cmd5.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd5.ExecuteNonQuery()
                Dim DTResult As New DataTable
                Dim sdaResult As New SqlDataAdapter(cmd5)
                sdaResult.Fill(DTResult)
                DataGridView1.DataSource = DTResult
                con5.Close()

L1:


            Else
                ' The same mismatch message as the customer branch; no database or grid change is
                ' made.
                MsgBox("Befor Deleting Please Select Voucher No : " & SettledInvc)

            End If
        End If


    End Sub
    ''' <summary>
    ''' Fills the dataset's LedgerMainTBL through the adapter's FillByAllSettled query. It passes
    ''' ledger name, branch, five voucher types and a status from the third and first sets of
    ''' toolbar boxes, in that order. Any exception is shown as a message rather than rethrown.
    ''' </summary>
    Private Sub FillByAllSettledToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByAllSettledToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByAllSettled(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox3.Text, LedBranchToolStripTextBox3.Text, LedVoucherTypeToolStripTextBox1.Text, LedVoucherType2ToolStripTextBox1.Text, LedVoucherType3ToolStripTextBox1.Text, LedVoucherType4ToolStripTextBox1.Text, LedVoucherType5ToolStripTextBox1.Text, LedStatusToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Mirrors the settled fill but calls AllNonSettled with the fourth and second sets of toolbar
    ''' boxes. The argument order must match the query's parameter order: ledger name, branch,
    ''' voucher types one to five, then status.
    ''' </summary>
    Private Sub AllNonSettledToolStripButton_Click(sender As Object, e As EventArgs) Handles AllNonSettledToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.AllNonSettled(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox4.Text, LedBranchToolStripTextBox4.Text, LedVoucherTypeToolStripTextBox2.Text, LedVoucherType2ToolStripTextBox2.Text, LedVoucherType3ToolStripTextBox2.Text, LedVoucherType4ToolStripTextBox2.Text, LedVoucherType5ToolStripTextBox2.Text, LedStatusToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
