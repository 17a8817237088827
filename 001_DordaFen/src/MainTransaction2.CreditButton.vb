' Handles choosing credit as the mode of payment on the transaction form. It highlights the Credit
' button, copies the net bill amount and the party into the credit tab, and echoes the total to a
' serial customer display. It then sums the party's ledger debits and credits for the current
' branch to get the outstanding balance. That balance is checked against the party's credit limit
' and credit days: a BLOCK setting disables CreditSaveBtn, while a WARN setting only shows a
' message. The days check runs only while saving is still enabled, and the handler ends by running
' TaxSummaryBtn_Click.
Imports System.Data.SqlClient
Imports System.IO.Ports

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    Private Sub CreditBtn_Click(sender As Object, e As EventArgs) Handles CreditBtn.Click
        TabControl1.Visible = True
        ' Every mode-of-payment button gets the dark unselected colour (13, 7, 10) and only
        ' CreditBtn gets the highlight (127, 69, 100), so the buttons show which mode is active.
        MOPCashBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        BankBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        CreditBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        MixedBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        NoneBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        HoldMOPBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        ' Credit needs a party to charge. Without one, the handler hands over to the cash handler
        ' and exits before the wait cursor is set, so the cursor is not left busy.
        If PartyMain.Text = "" Then
            MsgBox("Please Select Party For Credit Transactions")
            MOPCashBtn_Click(sender, e)
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        MSModeOfPaymentComboBox.Text = "Credit"
        MOPPartyBillAmt.Text = BillAmountNet.Text
        PartyTXTMOP.Text = PartyMain.Text
        TabControl1.SelectedIndex = 2
        ' Saving starts enabled on every click and only the BLOCK checks below turn it off, so
        ' clicking again after changing the party or bill clears an earlier block and recomputes
        ' everything.
        CreditSaveBtn.Enabled = True
        Dim ss As String
        ' Builds a composite format from the company decimal setting. If that text held N2, 1250.5
        ' would format as 1,250.50, and the comma removal leaves 1250.50, which Val reads in full,
        ' whereas Val stops at a comma and would read 1.
        ss = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        MOPPartyBillAmt.Text = String.Format(ss, CDbl(MOPPartyBillAmt.Text))
        MOPPartyBillAmt.Text = MOPPartyBillAmt.Text.Replace(",", String.Empty)

        'MOP DISPLAY
        If LineCombo.Text = "Two Lines" Then

            ' Any failure creating or opening the port jumps to last, so an unreachable display
            ' does not stop the credit flow.
            On Error GoTo last
            ' The baud rate and data bits come from combo text converted to integers, so
            ' non-numeric text fails here and takes the same jump.
            Dim serial As New SerialPort(PortCombo.Text, BndrateCombo.Text, Parity.None, DataBitsCombo.Text, StopBits.One)
            serial.Open()

            ' Character code 12 (form feed) is written on its own before the text lines.
            Dim Temp As String = Convert.ToString(ChrW(12))
            serial.Write(Temp)
            ' From here a failed first-line write skips to last1, so the second line and the close
            ' still run.
            On Error GoTo last1

            'USING LEN
            Dim Name1 As String = "Total :" & BillAmountNet.Text & " Credit"
            Dim ch1 As String
            ' Caps the first line at 19 characters. For example, "Total :1250.00 Credit" is 21
            ' long and is sent as "Total :1250.00 Cred", while shorter text goes out whole.
            ch1 = Len(Name1)
            If Val(ch1) < 19 Then
                Dim s As String = Name1.Substring(0, Val(ch1))
                serial.WriteLine(s)
            Else
                Dim s As String = Name1.Substring(0, 19)
                serial.WriteLine(s)
            End If
last1:

            ' GoTo -1 clears the error state left by a jump to last1, so the new handler for the
            ' second line can take effect.
            On Error GoTo -1
            On Error GoTo last2
            ' The second line is three spaces, prefixed with a carriage return when written, well
            ' under the 19-character cap, so it is sent in full.
            Dim ValueEntry2 As String = "   "
            Dim ch2 As String
            ch2 = Len(ValueEntry2)
            If Val(ch2) < 19 Then
                Dim s As String = ValueEntry2.Substring(0, Val(ch2))
                serial.WriteLine(vbCr + s)
            Else
                Dim s As String = ValueEntry2.Substring(0, 19)
                serial.WriteLine(vbCr + s)
            End If
last2:

            ' Closing and setting the reference to Nothing here means the check at last disposes
            ' the port only when a jump skipped this close.
            serial.Close()

            serial.Dispose()
            serial = Nothing
last:
            If serial IsNot Nothing Then serial.Dispose()
        Else

            ' Single-line mode uses one handler, last3, for the whole send, so any failure skips
            ' straight to disposal.
            On Error GoTo last3
            Dim serial As New SerialPort(PortCombo.Text, BndrateCombo.Text, Parity.None, DataBitsCombo.Text, StopBits.One)
            serial.Open()

            Dim Temp As String = Convert.ToString(ChrW(12))
            serial.Write(Temp)
            Dim ValueEntry1 As String = BillAmountNet.Text
            Dim ch As String
            ' Caps the amount at 8 characters, so 123456.789 is sent as 123456.7.
            ch = Len(ValueEntry1)
            If Val(ch) < 8 Then
                Dim s As String = ValueEntry1.Substring(0, Val(ch))
                serial.WriteLine(s)
            Else
                Dim s As String = ValueEntry1.Substring(0, 8)
                serial.WriteLine(s)
            End If

            serial.Close()

            serial.Dispose()
            serial = Nothing
last3:
            If serial IsNot Nothing Then serial.Dispose()
        End If
        ' Clears any leftover error and turns off inline handling, so errors in the database work
        ' below propagate to the caller.
        On Error GoTo -1
        On Error GoTo 0

        'SELECT PARTY DEBIT AND CREDIT BALANCE
        'CHECK CREDIT EXCEEDED OR NOT
        Dim TotalBal As String
        Dim TotalBal2 As String
        ' This connection string comes from Form1.DTConText, while the days queries below use
        ' MdiMainFrm.DTConText.
        con11.ConnectionString = Form1.DTConText.Text & ";" & "Persist Security Info=True"
        If con11.State = ConnectionState.Open Then : con11.Close()
        End If
        ' The close-if-open checks make each Open start from a closed connection, since con11 is a
        ' form-level field that may be left open.
        con11.Open()
        If con11.State = ConnectionState.Open Then : con11.Close()
        End If
        con11.Open()

        'DEBIT
        cmd11 = con11.CreateCommand
        cmd11.CommandType = CommandType.Text
        ' Sums every debit posted to the party in the current branch. With no matching rows SUM
        ' yields NULL, which ToString turns into an empty string and Val reads as 0.
        cmd11.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @Branch and LedLedgerName = @Party"
        cmd11.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd11.Parameters.AddWithValue("@Party", PartyTXTMOP.Text)
        cmd11.ExecuteNonQuery()
        Dim dr1 As SqlDataReader = cmd11.ExecuteReader()
        If dr1.Read() Then
            TotalBal = dr1.Item(0).ToString()
        End If
        con11.Close()


        'CREDIT
        If con11.State = ConnectionState.Open Then : con11.Close()
        End If
        con11.Open()
        cmd11 = con11.CreateCommand
        cmd11.CommandType = CommandType.Text
        ' Runs the same query over the credit column on a freshly created command, so the debit
        ' query's parameters are not carried over.
        cmd11.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @Branch and LedLedgerName = @Party"
        cmd11.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd11.Parameters.AddWithValue("@Party", PartyTXTMOP.Text)
        cmd11.ExecuteNonQuery()
        Dim dr2 As SqlDataReader = cmd11.ExecuteReader()
        If dr2.Read() Then
            TotalBal2 = dr2.Item(0).ToString()
        End If
        con11.Close()


        'debit minus credit
        If PartyType.Text = "Customer" Then
            ' A customer owes debit minus credit: debits of 5000 and credits of 3000 give an
            ' outstanding 2000. A supplier is owed the reverse.
            OutstandingLBL.Text = Val(TotalBal) - Val(TotalBal2)
        End If

        'credit minus debit
        If PartyType.Text = "Supplier" Then
            OutstandingLBL.Text = Val(TotalBal2) - Val(TotalBal)
        End If

        Dim groupamtnew As String

        ' A limit text of Open means no credit limit, so both limit modes are skipped.
        If CreditLimitLBL.Text <> "Open" Then

            ' credit limit block
            If LimitPermissonLBL.Text = "BLOCK" Then
                ' For a new bill, the bill is added to the outstanding balance before comparing.
                ' Outstanding 2000 plus a bill of 1500 gives 3500, which exceeds a 3000 limit and
                ' disables saving.
                If Alter.Checked = False Then
                    groupamtnew = Val(OutstandingLBL.Text) + Val(MOPPartyBillAmt.Text)
                    If Val(groupamtnew) > Val(CreditLimitLBL.Text) Then
                        MsgBox("BLOCKED : Credit Limit Exceeded")
                        CreditSaveBtn.Enabled = False
                    End If
                End If

                ' When Alter is checked, only the current outstanding balance is compared and the
                ' bill amount is not added.
                If Alter.Checked = True Then
                    groupamtnew = Val(OutstandingLBL.Text)
                    If Val(groupamtnew) > Val(CreditLimitLBL.Text) Then
                        MsgBox("BLOCKED : Credit Limit Exceeded")
                        CreditSaveBtn.Enabled = False
                    End If
                End If
            End If

            'credit limit warning
            If LimitPermissonLBL.Text = "WARN" Then
                ' WARN runs the same comparisons but only shows a message and leaves saving
                ' enabled.
                If Alter.Checked = False Then
                    groupamtnew = Val(OutstandingLBL.Text) + Val(MOPPartyBillAmt.Text)
                    If Val(groupamtnew) > Val(CreditLimitLBL.Text) Then
                        MsgBox("WARNING : Credit Limit Exceeded")
                        CreditSaveBtn.Enabled = True
                    End If
                End If

                If Alter.Checked = True Then
                    groupamtnew = Val(OutstandingLBL.Text)
                    If Val(groupamtnew) > Val(CreditLimitLBL.Text) Then
                        MsgBox("WARNING : Credit Limit Exceeded")
                        CreditSaveBtn.Enabled = True
                    End If
                End If
            End If
        End If
        ' The credit-days check runs only if no limit block disabled saving, so a blocked bill
        ' shows one message, not two.
        If CreditSaveBtn.Enabled = True Then

            'ONLY NON ADJUSTED TRANSACTION
            'COMPARE WITH GROUP CREDIT DAYS
            If PartyType.Text = "Customer" Then
                ' Any failure here is passed on to the caller.
                On Error GoTo 0
                con44.ConnectionString = MdiMainFrm.DTConText.Text & ";" & "Persist Security Info=True"
                If con44.State = ConnectionState.Open Then : con44.Close()
                End If
                con44.Open()

                cmd44 = con44.CreateCommand
                cmd44.CommandType = CommandType.Text
                ' AND binds tighter than OR. Rows therefore match either as unsettled entries of
                ' this party and branch other than Receipt, Sales Return or Journal, or as
                ' unsettled Opening entries of the same party and branch.
                cmd44.CommandText = "SELECT * FROM LedgerMainTBL where LedLedgerName = @Party and LedBranch = @Branch and LedStatus = 'Non Settled' and LedVoucherType <> 'Receipt' and LedVoucherType <> 'Sales Return' and LedVoucherType <> 'Journal'or LedVoucherType ='Opening'and LedLedgerName =@Party and LedBranch = @Branch and LedStatus = 'Non Settled'"
                cmd44.Parameters.AddWithValue("@Party", PartyMain.Text)
                cmd44.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd44.ExecuteNonQuery()

                Dim table As DataTable = New DataTable()
                Dim adapter As SqlDataAdapter = New SqlDataAdapter(cmd44)
                adapter.Fill(table)
                ' The result is bound to the grid, which the date pick below reads, with column 4
                ' serving as the entry date.
                Me.LedgerMainTBLDataGridView.DataSource = table
                con44.Close()
lastF:
            End If

            If PartyType.Text = "Supplier" Then
                On Error GoTo 0
                con44.ConnectionString = MdiMainFrm.DTConText.Text & ";" & "Persist Security Info=True"
                If con44.State = ConnectionState.Open Then : con44.Close()
                End If
                con44.Open()

                cmd44 = con44.CreateCommand
                cmd44.CommandType = CommandType.Text
                ' This is the supplier form of the same query: Payment and Purchase Return are
                ' excluded in place of Receipt and Sales Return.
                cmd44.CommandText = "SELECT * FROM LedgerMainTBL where LedLedgerName = @Party and LedBranch = @Branch and LedStatus = 'Non Settled' and LedVoucherType <> 'Payment' and LedVoucherType <> 'Purchase Return' and LedVoucherType <> 'Journal'or LedVoucherType ='Opening'and LedLedgerName =@Party and LedBranch = @Branch and LedStatus = 'Non Settled'"
                cmd44.Parameters.AddWithValue("@Party", PartyMain.Text)
                cmd44.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd44.ExecuteNonQuery()

                Dim table As DataTable = New DataTable()
                Dim adapter As SqlDataAdapter = New SqlDataAdapter(cmd44)
                adapter.Fill(table)
                Me.LedgerMainTBLDataGridView.DataSource = table
                con44.Close()
lastFF:
            End If

            ' Sorts by column 4 ascending, oldest first. The start date is then read from column 4
            ' of the grid's current row.
            LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Ascending)

            'DATE PICKER
            If LedgerMainTBLDataGridView.RowCount <> "0" Then
                DateLimitPicker.Value = LedgerMainTBLDataGridView.CurrentRow.Cells(4).Value
            Else
                DateLimitPicker.Value = TodayPiicker.Value
            End If

            'DAYDIFFER CALCULATION
            Dim Daydifference As Integer
            Dim EndDate, StartDate As Date
            StartDate = DateLimitPicker.Value.Date
            EndDate = TodayPiicker.Value.Date

            ' Counts whole days between the two dates, so an entry 30 days before today gives 30.
            ' A start date after today leaves DaysDifr unchanged.
            If EndDate >= StartDate Then
                Daydifference = EndDate.Subtract(StartDate).Days
                DaysDifr.Text = Daydifference.ToString()
            End If

            'DAYS EXCEED FUCNTION
            If CreditDaysTxt.Text <> "Open" Then

                ' credit limit block
                If CreditDaysIFExceed.Text = "BLOCK" Then
                    If Val(DaysDifr.Text) > Val(CreditDaysTxt.Text) Then
                        MsgBox("BLOCKED : Credit Limit Days Exceeded")
                        CreditSaveBtn.Enabled = False
                    End If
                End If

                'credit limit warning
                If CreditDaysIFExceed.Text = "WARN" Then
                    If Val(DaysDifr.Text) > Val(CreditDaysTxt.Text) Then
                        MsgBox("WARNING : Credit Limit Days Exceeded")
                        CreditSaveBtn.Enabled = True
                    End If
                End If

            End If


        End If
        Me.Cursor = Cursors.Default
        ' Ends by running the tax summary handler, whether or not saving was blocked.
        TaxSummaryBtn_Click(sender, e)
    End Sub

End Class
