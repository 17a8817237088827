' Builds a counter closing summary for one user, branch and date range, and keeps its report
' templates editable. loadDT_Click copies ledger rows into the CounterClossing grid, merges rows
' that share a key while summing their debit and credit columns, appends an opening balance row,
' and computes totals and a balance. It then calls loadtransactions_Click, which loads the
' branch's transactions for StartDate to EndDate and merges them per key the same way. That method
' calls adduseractivity_Click, which inserts a CounterUserLogin record, reloads it, and shows
' either the grid or a template. The template menu items rename a daily summary template between
' .rdlc and .rdl so it can be edited outside the program and then used again.
Imports System
Imports System.Drawing.Printing
Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Partial Public Class CounterClossingFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The template path joins the application folder, Templates\Reports\DailySummary, keycode2 as
    ''' a prefix, the selected template name and an extension. The .rdlc is moved to .rdl and opened
    ''' for editing. After the user closes the message box, it is moved back.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            Dim dex As String = My.Application.Info.DirectoryPath
            Dim existFilePath As String = dex & "" & "\Templates\Reports\DailySummary\" & keycode2.ToString & TemplateCmb.Text & ".rdlc"
            Dim newFilePath As String = dex & "" & "\Templates\Reports\DailySummary\" & keycode2.ToString & TemplateCmb.Text & ".rdl"
            ' AllDialogs shows the shell's progress and overwrite dialogs.
            ' UICancelOption.DoNothing means a cancel in those dialogs returns quietly instead of
            ' throwing.
            FileIO.FileSystem.CopyFile(existFilePath, newFilePath, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Dim file As String = existFilePath
            System.IO.File.Delete(file)
            Dim statement As String = newFilePath
            ' Passes the .rdl path to the shell, so it opens in the program associated with that
            ' extension. The call does not wait for editing to finish.
            Process.Start(statement)
            ' MsgBox is modal, so the rename back below waits until the user dismisses it; editing
            ' is meant to happen while this box is open.
            MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")


            If TemplateCmb.Text = "" Then
                MsgBox("Please Select A Template")
            Else
                ' From here on, any error, such as a missing .rdl, jumps to comp and the method
                ' ends without a message.
                On Error GoTo comp
                Dim dex2 As String = My.Application.Info.DirectoryPath
                Dim existFilePath2 As String = dex2 & "" & "\Templates\Reports\DailySummary\" & keycode2.ToString & TemplateCmb.Text & ".rdl"
                Dim newFilePath2 As String = dex2 & "" & "\Templates\Reports\DailySummary\" & keycode2.ToString & TemplateCmb.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(existFilePath2, newFilePath2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                Dim file2 As String = existFilePath2
                System.IO.File.Delete(file2)
comp:
            End If
        End If


    End Sub
    ''' <summary>
    ''' Runs only the second half of the redesign step: moves a leftover .rdl back to .rdlc so the
    ''' report viewer can use it again. If no .rdl exists, the error jumps to comp and is ignored.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template")
        Else

            On Error GoTo comp
            Dim dex As String = My.Application.Info.DirectoryPath
            Dim existFilePath As String = dex & "" & "\Templates\Reports\DailySummary\" & keycode2.ToString & TemplateCmb.Text & ".rdl"
            Dim newFilePath As String = dex & "" & "\Templates\Reports\DailySummary\" & keycode2.ToString & TemplateCmb.Text & ".rdlc"
            FileIO.FileSystem.CopyFile(existFilePath, newFilePath, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Dim file As String = existFilePath
            System.IO.File.Delete(file)
comp:
        End If
    End Sub



    ''' <summary>
    ''' Fills LedgerHeadTbl using the name text as the filter. Any failure is shown as a message box
    ''' instead of being raised.
    ''' </summary>
    Private Sub FillByLedNameAnyWhereToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByLedNameAnyWhereToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByLedNameAnyWhere(Me.DordaFenDBDataSet.LedgerHeadTbl, LedNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    ''' <summary>
    ''' One-shot timer: it turns itself off on its first tick and does nothing else.
    ''' </summary>
    Private Sub SerchTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerchTimer.Tick
        SerchTimer.Enabled = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    ''' <summary>
    ''' ClearAllPools empties every SqlClient connection pool in the process, not only the ones this
    ''' form used.
    ''' </summary>
    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        Me.Close()
        SqlConnection.ClearAllPools()
    End Sub


    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.WindowState = FormWindowState.Minimized
    End Sub


    Private Sub Panel6_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GridPnl.Paint

    End Sub


    ''' <summary>
    ''' Shows the ledger grid filling the form in place of the print panel. adduseractivity_Click
    ''' calls this when no template is selected.
    ''' </summary>
    Private Sub pvtemplagridbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pvtemplagridbtn.Click

        LedgerMainTBLDataGridView.Visible = True
        PRINTPNL.Visible = False
        GridPnl.Visible = True
        GridPnl.Dock = DockStyle.Fill

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel5.Paint

    End Sub

    Private Sub Panel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel4.Paint

    End Sub


    Private Sub TotalBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalBtn.Click



    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub


    ''' <summary>
    ''' One-shot timer: it runs Button4_Click once with its own arguments, then disables itself.
    ''' </summary>
    Private Sub showtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showtimer.Tick
        Button4_Click(sender, e)
        showtimer.Enabled = False
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    ''' <summary>
    ''' Same as the name search above, but calls the exact-name query with the second toolstrip text
    ''' box.
    ''' </summary>
    Private Sub FillByEqlLedNameToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByEqlLedNameToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, LedNameToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Step 1 of the load chain. For each row of LedgerMainTBLDataGridView, one new CounterClossing
    ''' row is added, and source columns 6, 11, 12 and 13 are copied into columns 0 to 3. Column 6
    ''' is the grouping key.
    ''' </summary>
    Private Sub loadDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadDT.Click
        Dim Y As Integer = 0

        Dim rowmaindt As Integer = (LedgerMainTBLDataGridView.RowCount - 1)
        Y = 0
        While Y <= rowmaindt
            CounterClossingBindingSource.AddNew()
            ' Mono's grid adds the committed row again on the next AddNew; rebuilt, it matches the list.
            CounterClossingBindingSource.ResetBindings(False)


            CounterClossingDataGridView.Rows(Y).Cells(0).Value = LedgerMainTBLDataGridView.Rows(Y).Cells(6).Value
            CounterClossingDataGridView.Rows(Y).Cells(1).Value = LedgerMainTBLDataGridView.Rows(Y).Cells(11).Value
            CounterClossingDataGridView.Rows(Y).Cells(2).Value = LedgerMainTBLDataGridView.Rows(Y).Cells(12).Value
            CounterClossingDataGridView.Rows(Y).Cells(3).Value = LedgerMainTBLDataGridView.Rows(Y).Cells(13).Value
            Y = Y + 1
        End While


        ' Removes duplicate keys while keeping the first occurrence. It walks from the last row
        ' upward and drops a row if any earlier row has the same column 0. Example: keys A, B, A
        ' removes row 2, leaving A, B. Because it walks bottom-up, a removal only shifts rows
        ' already checked.
        Dim maxRows1 = CounterClossingDataGridView.Rows.Count - 1

        For i1 = maxRows1 To 0 Step -1
            For cnt1 = i1 - 1 To 0 Step -1
                If CounterClossingDataGridView.Rows(i1).Cells(0).Value = CounterClossingDataGridView.Rows(cnt1).Cells(0).Value Then
                    ' Through the binding source: Mono's bound grid drops only its own row, not the list's.
                    CounterClossingBindingSource.RemoveAt(i1)
                    Exit For
                End If
            Next
        Next

        ' rownumber is RowCount + 1 and rowcurrent starts at 1, so the loop runs once per
        ' remaining row. Example: 3 rows give rownumber 4 and passes 1, 2, 3. The binding source's
        ' current position selects the row each pass works on.
        Dim rownumber As Integer = CounterClossingDataGridView.RowCount + 1
        Dim rowcurrent As Integer = 1
        CounterClossingBindingSource.MoveFirst()
        While rowcurrent < Val(rownumber)
            ' The String accumulator starts as "0". With a numeric cell value, late-bound +
            ' converts the text and adds, so view holds the running sum. Example: key A with
            ' column 12 values 100 and 50 gives 150. This overwrites the single value copied in
            ' step 1.
            Dim view As String = 0
            For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
                If LedgerMainTBLDataGridView.Rows(i).Cells(6).Value = CounterClossingDataGridView.CurrentRow.Cells(0).Value Then
                    view = view + LedgerMainTBLDataGridView.Rows(i).Cells(12).Value

                End If

            Next
            CounterClossingDataGridView.CurrentRow.Cells(2).Value = view
            ' Same summing as above, for source column 13 into column 3 of the current key's row.
            Dim view1 As String = 0
            For i1 = 0 To LedgerMainTBLDataGridView.RowCount - 1
                If LedgerMainTBLDataGridView.Rows(i1).Cells(6).Value = CounterClossingDataGridView.CurrentRow.Cells(0).Value Then
                    view1 = view1 + LedgerMainTBLDataGridView.Rows(i1).Cells(13).Value

                End If

            Next
            CounterClossingDataGridView.CurrentRow.Cells(3).Value = view1

            'Loop increment
            CounterClossingBindingSource.MoveNext()
            rowcurrent = rowcurrent + 1
        End While

        ' Appends an Opening Balance row after the merged rows. Val returns the leading number in
        ' OpBal.Text, or 0 if there is none. The value goes into the debit column.
        CounterClossingBindingSource.AddNew()
        ' Mono's grid leaves its current row behind on AddNew; rebuilt and moved, it stands on the new row.
        CounterClossingBindingSource.ResetBindings(False)
        CounterClossingBindingSource.MoveLast()

        CounterClossingDataGridView.CurrentRow.Cells(0).Value = "Opening Balance"
        CounterClossingDataGridView.CurrentRow.Cells(2).Value = Val(OpBal.Text)
        ' The debit total covers every row, including the opening balance row just added.
        Dim FinalViewdr As String = 0
        For finali = 0 To CounterClossingDataGridView.RowCount - 1

            FinalViewdr = FinalViewdr + Me.CounterClossingDataGridView.Rows(finali).Cells(2).Value
        Next
        totaldr.Text = FinalViewdr
        ' The format comes from the main form's decimal setting. For example, with N2, 1234.5
        ' becomes "1,234.50" and then "1234.50" once commas are stripped. Stripping matters
        ' because the balance below reads these fields with Val, which stops at a comma
        ' (Val("1,234.50") is 1).
        Dim amtdr As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        totaldr.Text = String.Format(amtdr, CDbl(totaldr.Text))
        totaldr.Text = totaldr.Text.Replace(",", String.Empty)


        ' Same total-then-format pass for the credit column 3.
        Dim FinalViewcr As String = 0
        For finali = 0 To CounterClossingDataGridView.RowCount - 1

            FinalViewcr = FinalViewcr + Me.CounterClossingDataGridView.Rows(finali).Cells(3).Value
        Next
        totalcr.Text = FinalViewcr
        Dim amtcr As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        totalcr.Text = String.Format(amtcr, CDbl(totalcr.Text))
        totalcr.Text = totalcr.Text.Replace(",", String.Empty)

        ' Balance is debit total minus credit total. Example: 1500 − 400 gives 1100, then it is
        ' formatted the same way.
        balancetxt.Text = Val(totaldr.Text) - Val(totalcr.Text)
        Dim amt As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        balancetxt.Text = String.Format(amt, CDbl(balancetxt.Text))
        balancetxt.Text = balancetxt.Text.Replace(",", String.Empty)


        ' Continues the chain into the transaction summary.
        loadtransactions_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Step 2 of the chain. The table adapter takes Form1's connection text. Transactions are
    ''' filtered by the main form's branch label and the StartDate to EndDate picker values.
    ''' </summary>
    Private Sub loadtransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadtransactions.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionSingleTBLTableAdapter.FillByMSBranchDaterange(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, StartDate.Value, EndDate.Value)
        Dim Y As Integer = 0


        ' Copies source columns 0 to 6 into the summary grid one row at a time, mirroring the
        ' ledger copy in loadDT_Click.
        Dim rowmaindt As Integer = (TransactionSingleTBLDataGridView.RowCount - 1)
        Y = 0
        While Y <= rowmaindt
            CounterTrSummaryBindingSource.AddNew()
            ' Mono's grid adds the committed row again on the next AddNew; rebuilt, it matches the list.
            CounterTrSummaryBindingSource.ResetBindings(False)


            CounterTrSummaryDataGridView.Rows(Y).Cells(0).Value = TransactionSingleTBLDataGridView.Rows(Y).Cells(0).Value
            CounterTrSummaryDataGridView.Rows(Y).Cells(1).Value = TransactionSingleTBLDataGridView.Rows(Y).Cells(1).Value
            CounterTrSummaryDataGridView.Rows(Y).Cells(2).Value = TransactionSingleTBLDataGridView.Rows(Y).Cells(2).Value
            CounterTrSummaryDataGridView.Rows(Y).Cells(3).Value = TransactionSingleTBLDataGridView.Rows(Y).Cells(3).Value
            CounterTrSummaryDataGridView.Rows(Y).Cells(4).Value = TransactionSingleTBLDataGridView.Rows(Y).Cells(4).Value
            CounterTrSummaryDataGridView.Rows(Y).Cells(5).Value = TransactionSingleTBLDataGridView.Rows(Y).Cells(5).Value
            CounterTrSummaryDataGridView.Rows(Y).Cells(6).Value = TransactionSingleTBLDataGridView.Rows(Y).Cells(6).Value
            Y = Y + 1
        End While

        ' Keeps the first row for each column 0 key, using the same bottom-up removal as in
        ' loadDT_Click.
        Dim maxRows1 = CounterTrSummaryDataGridView.Rows.Count - 1

        For i1 = maxRows1 To 0 Step -1
            For cnt1 = i1 - 1 To 0 Step -1
                If CounterTrSummaryDataGridView.Rows(i1).Cells(0).Value = CounterTrSummaryDataGridView.Rows(cnt1).Cells(0).Value Then
                    ' Through the binding source: Mono's bound grid drops only its own row, not the list's.
                    CounterTrSummaryBindingSource.RemoveAt(i1)
                    Exit For
                End If
            Next
        Next
        Dim rownumber As Integer = CounterTrSummaryDataGridView.RowCount + 1
        Dim rowcurrent As Integer = 1
        ' Mono's grid scrolls to each row it moves to, and fails when its height shows no rows; the
        ' panel around it, 0 high, still hides it.
        CounterTrSummaryDataGridView.Dock = DockStyle.None
        CounterTrSummaryDataGridView.Height = 200
        CounterTrSummaryBindingSource.MoveFirst()
        ' For the current key, each accumulator sums one source column across all matching
        ' transactions and writes it into the same-numbered column. This covers columns 2 through
        ' 6. Column 1 keeps the value from the first occurrence.
        While rowcurrent < Val(rownumber)
            Dim billnumber As String = 0
            ' These three are assigned 0 just before their own loops below, so each key starts its
            ' sums from zero.
            Dim fcashpayment As String
            Dim fbankpayment As String
            Dim fpays As String
            For i = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                If TransactionSingleTBLDataGridView.Rows(i).Cells(0).Value = CounterTrSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    billnumber = billnumber + TransactionSingleTBLDataGridView.Rows(i).Cells(2).Value

                End If

            Next
            CounterTrSummaryDataGridView.CurrentRow.Cells(2).Value = billnumber
            Dim fcashpayment1 As String = 0
            For i1 = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                If TransactionSingleTBLDataGridView.Rows(i1).Cells(0).Value = CounterTrSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    fcashpayment1 = fcashpayment1 + TransactionSingleTBLDataGridView.Rows(i1).Cells(3).Value

                End If

            Next
            CounterTrSummaryDataGridView.CurrentRow.Cells(3).Value = fcashpayment1

            fcashpayment = 0
            For i5 = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                If TransactionSingleTBLDataGridView.Rows(i5).Cells(0).Value = CounterTrSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    fcashpayment = fcashpayment + TransactionSingleTBLDataGridView.Rows(i5).Cells(4).Value

                End If

            Next
            CounterTrSummaryDataGridView.CurrentRow.Cells(4).Value = fcashpayment
            fbankpayment = 0
            For i4 = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                If TransactionSingleTBLDataGridView.Rows(i4).Cells(0).Value = CounterTrSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    fbankpayment = fbankpayment + TransactionSingleTBLDataGridView.Rows(i4).Cells(5).Value

                End If

            Next
            CounterTrSummaryDataGridView.CurrentRow.Cells(5).Value = fbankpayment
            fpays = 0
            For i2 = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                If TransactionSingleTBLDataGridView.Rows(i2).Cells(0).Value = CounterTrSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    fpays = fpays + TransactionSingleTBLDataGridView.Rows(i2).Cells(6).Value

                End If

            Next
            CounterTrSummaryDataGridView.CurrentRow.Cells(6).Value = fpays
            'Loop increment
            CounterTrSummaryBindingSource.MoveNext()
            rowcurrent = rowcurrent + 1
        End While

        ' Continues the chain into recording the user activity.
        adduseractivity_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Passes the date filters as the raw toolstrip text, unlike loadtransactions_Click, which
    ''' passes the pickers' values.
    ''' </summary>
    Private Sub FillByMSDateRangeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByMSDateRangeToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSDateRange(Me.DordaFenDBDataSet.TransactionSingleTBL, MSDateToolStripTextBox.Text, MSDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByMSBranchDaterangeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByMSBranchDaterangeToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSBranchDaterange(Me.DordaFenDBDataSet.TransactionSingleTBL, MSBranchToolStripTextBox.Text, MSDateToolStripTextBox1.Text, MSDate2ToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Step 3 of the chain. Both pickers are set to Now so their Text gives the current time for
    ''' the ConSysDt field, as "time - time".
    ''' </summary>
    Private Sub adduseractivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles adduseractivity.Click

        DateTimePicker1.Value = Now
        DateTimePicker2.Value = Now


        ' This insert uses the main form's connection text, while the table adapters in this form
        ' use Form1's.
        connectionAM.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        ' SqlConnection.Open throws if the connection is already open, so it is closed first.
        If (connectionAM.State = ConnectionState.Open) Then
            connectionAM.Close()
        End If
        connectionAM.Open()

        Dim commandAM As New SqlCommand("insert into CounterUserLogin
(ConUser,
ConUsrDate,
ConSysDt,
ConUsrOpeningBalance,
ConUsrClossingBalance,
ConUsrBalance,
ConUsrBranch,
ConUsrLedger)



values(



@CConUser,
@CConUsrDate,
@CConSysDt,
@CConUsrOpeningBalance,
@CConUsrClossingBalance,
@CConUsrBalance,
@CConUsrBranch,
@CConUsrLedger)", connectionAM)
        ' Opening and closing amounts are parsed with Val, so non-numeric text counts as 0. The
        ' balance is closing minus opening: for example, 500 and 1200 give 700. The ledger name
        ' comes from the current row of LedgerHeadTblDataGridView, so a ledger row must be
        ' selected or this line throws.
        commandAM.Parameters.Add("@CConUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
        commandAM.Parameters.Add("@CConUsrDate", SqlDbType.Date).Value = StartDate.Value
        commandAM.Parameters.Add("@CConSysDt", SqlDbType.VarChar).Value = (DateTimePicker1.Text & " - " & DateTimePicker2.Text)
        commandAM.Parameters.Add("@CConUsrOpeningBalance", SqlDbType.Money).Value = Val(optxt.Text)
        commandAM.Parameters.Add("@CConUsrClossingBalance", SqlDbType.Money).Value = Val(cltxt.Text)
        commandAM.Parameters.Add("@CConUsrBalance", SqlDbType.Money).Value = Val(cltxt.Text) - Val(optxt.Text)
        commandAM.Parameters.Add("@CConUsrBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
        commandAM.Parameters.Add("@CConUsrLedger", SqlDbType.VarChar).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value


        If (connectionAM.State = ConnectionState.Open) Then
            connectionAM.Close()
        End If
        connectionAM.Open()
        Dim x As Integer = commandAM.ExecuteNonQuery

        ' The variable x now has a number. If x=1 exactly one row was inserted which means the query executed well without any error
        If x = 1 Then

        Else

            ' Any affected-row count other than 1 only shows a message; the rest of the method
            ' still runs.
            MsgBox("Error")
        End If
        ' Once task is completed, it is good practice to close the connection 
        connectionAM.Close()

        ' Reloads CounterUserLogin filtered by the same user, date, branch and ledger that were
        ' just inserted, so the new record appears.
        CounterUserLoginTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CounterUserLoginTableAdapter.FillByConUserConUsrDateConUsrBranchConUsrLedger(Me.DordaFenDBDataSet.CounterUserLogin, MdiMainFrm.UserLBL.Text, StartDate.Value, MdiMainFrm.branchlbl.Text, LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value)
        ' With no template selected, the plain grid is shown; otherwise Button3_Click is run with
        ' the same arguments.
        If TemplateCmb.Text = "" Then
            pvtemplagridbtn_Click(sender, e)
        Else
            Button3_Click(sender, e)

        End If
        ' The heading joins the selected ledger's name with "Account Summary", for example "Cash -
        ' Account Summary".
        statementhead.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value + " - " + "Account Summary"
        UserAct.Text = MdiMainFrm.UserLBL.Text & " - " & "Actions"

        ' Hides the total button once the whole load chain has finished.
        TotalBtn.Visible = False
    End Sub

    ''' <summary>
    ''' Runs the same four-part CounterUserLogin filter as adduseractivity_Click, but takes all
    ''' values, including the date, as toolstrip text.
    ''' </summary>
    Private Sub FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton.Click
        Try
            Me.CounterUserLoginTableAdapter.FillByConUserConUsrDateConUsrBranchConUsrLedger(Me.DordaFenDBDataSet.CounterUserLogin, ConUserToolStripTextBox.Text, ConUsrDateToolStripTextBox.Text, ConUsrBranchToolStripTextBox.Text, ConUsrLedgerToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills LedgerHeadTbl with the account-specific query. Errors are shown as a message box.
    ''' </summary>
    Private Sub FillByLedAccountSpecificToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByLedAccountSpecificToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByLedAccountSpecific(Me.DordaFenDBDataSet.LedgerHeadTbl, LedAccountSpecificToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
