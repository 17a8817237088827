' Builds shift and POS closing summaries and switches between the form's summary grids.
' CloseAndShowBtn_Click is the entry point: it checks supervisory permission, a selected shift and
' the absence of held bills. It then either opens ShiftFrm to take a closing balance or calls
' ClosedShReport. ClosedShReport first runs TenderSummary, which recalculates and saves each
' ShiftTenderTbl row, then reloads the shift's tables, rewrites the branch's ReportTittle row and
' refreshes the views. CloseShift follows the same reload-and-title path without the tender step,
' and all database work shares Form1.DTConText.Text, ShiftIDLabel1.Text and BranchCombo.Text.
Partial Public Class DaySummary
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows only the category grid and marks CategoryBtn as the active view by colouring it
    ''' crimson, while every other view button goes back to DarkSlateGray and Panel5 is hidden; a
    ''' new grid or view button must be added here to be hidden or unhighlighted with the rest.
    ''' </summary>
    Private Sub CategoryBtn_Click(sender As Object, e As EventArgs) Handles CategoryBtn.Click
        MOPSummaryDataGridView.Visible = False
        MOPBankSummaryDataGridView.Visible = False
        MOPCreditSummaryDataGridView.Visible = False
        MOPEmployeeSummaryDataGridView.Visible = False
        MOPUserSummaryDataGridView.Visible = False
        DaySummaryItemDataGridView.Visible = False
        DaySummaryCategoryDataGridView.Visible = True
        CashDisplay.BackColor = Color.DarkSlateGray
        BankShowBtn.BackColor = Color.DarkSlateGray
        CreditBtnshow.BackColor = Color.DarkSlateGray
        SalesManBtnShow.BackColor = Color.DarkSlateGray
        UserBtnshow.BackColor = Color.DarkSlateGray
        ItemBtn.BackColor = Color.DarkSlateGray
        CategoryBtn.BackColor = Color.Crimson
        Panel5.Visible = False
        SummaryBtn.BackColor = Color.DarkSlateGray
    End Sub

    ''' <summary>
    ''' Reloads the Shifts table with rows matching the user name and status typed in the tool
    ''' strip; any exception is caught and shown in a message box instead of reaching the caller.
    ''' </summary>
    Private Sub FillByUnameStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByUnameStatusToolStripButton.Click
        Try
            Me.ShiftsTableAdapter.FillByUnameStatus(Me.DordaFenDBDataSet.Shifts, UserNameToolStripTextBox.Text, StatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Produces the POS Summary for the selected shift. Each adapter has its connection string
    ''' reset just before its Fill, so the current value of Form1.DTConText.Text is always the one
    ''' used. Shift-bound tables are filled by ShiftIDLabel1.Text, while the report title, company
    ''' and MOP summary tables are filled whole.
    ''' </summary>
    Public Function CloseShift() As String
        '=========================================Closing Start============================================
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSShift(Me.DordaFenDBDataSet.TransactionSingleTBL, ShiftIDLabel1.Text)

        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionsTBLTableAdapter.FillByMShift(Me.DordaFenDBDataSet.TransactionsTBL, ShiftIDLabel1.Text)

        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)

        MOPUserSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPUserSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPUserSummary)

        MOPEmployeeSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPEmployeeSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPEmployeeSummary)

        MOPCreditSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPCreditSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPCreditSummary)

        MOPBankSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPBankSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPBankSummary)

        MOPSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPSummary)

        ShiftTenderTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ShiftTenderTblTableAdapter.FillByTShiftID(Me.DordaFenDBDataSet.ShiftTenderTbl, ShiftIDLabel1.Text)


        ' Each binding source is narrowed to one voucher type within this shift, so the sales,
        ' sales-return, purchase and purchase-return views each show their own subset of the same
        ' TransactionSingleTBL rows; TransactionsTBL is limited to the shift's sales lines.
        TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales'and MSShift = '" & ShiftIDLabel1.Text & "'"
        TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Sales Return'and MSShift = '" & ShiftIDLabel1.Text & "'"
        TransactionSingleTBLBindingSource2.Filter = "MSVoucherType = 'Purchase'and MSShift = '" & ShiftIDLabel1.Text & "'"
        TransactionSingleTBLBindingSource3.Filter = "MSVoucherType = 'Purchase Return'and MSShift = '" & ShiftIDLabel1.Text & "'"
        TransactionsTBLBindingSource.Filter = "MVoucherType = 'Sales'and MShift = '" & ShiftIDLabel1.Text & "'"

        ' Both pickers take the current moment so that their formatted Text can be read back two
        ' lines down, where the report-generated caption joins the date picker's text and the time
        ' picker's text.
        generatedatpicker.Value = Date.Now
        reportgeneratedtime.Value = Date.Now

        pvtittle.Text = "POS Summary"
        pvdatebetween.Text = OpeningDateLabel1.Text + " To " + ClosingDateLabel1.Text
        pvrptgenat.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text

        'Update 0x0
        conRT.ConnectionString = Form1.DTConText.Text
        ' conRT is shared by the four updates below, so a connection left open is closed first;
        ' calling Open on an already open connection would throw.
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open()
        ' A fresh command is created for each update so its Parameters collection starts empty;
        ' reusing cmdRT would keep the earlier @RptBranch and value parameters alongside the new
        ' ones.
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        ' The four updates write the title, date range, generation time and a zero opening balance
        ' into the ReportTittle row whose RptBranch equals BranchCombo.Text; if no row has that
        ' branch, the statement affects nothing and raises no error.
        cmdRT.CommandText = "Update ReportTittle SET RptTittle = @RptTittle where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@RptTittle", pvtittle.Text)
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery()
        conRT.Close()
        'Update 0x1
        conRT.ConnectionString = Form1.DTConText.Text
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        cmdRT.CommandText = "Update ReportTittle SET RptDateFrmAndTo = @RptDateFrmAndTo where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@RptDateFrmAndTo", pvdatebetween.Text)
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery()
        conRT.Close()
        'Update 0x3
        conRT.ConnectionString = Form1.DTConText.Text
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        cmdRT.CommandText = "Update ReportTittle SET ReportGeneratedAt = @ReportGeneratedAt where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@ReportGeneratedAt", pvrptgenat.Text)
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery()
        conRT.Close()
        'Update 0x4
        conRT.ConnectionString = Form1.DTConText.Text
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        ' OpeningBalance is written as the text '0' for the branch, so no opening figure from the
        ' shift is carried into this report.
        cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '0' where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery()
        conRT.Close()


        ' ReportTittle is filled again only after the updates so the dataset, and anything bound
        ' to it, holds the values just written rather than those loaded at the top of the method.
        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        ' Company and title rows are filtered to the same branch the updates used, so the views
        ' pick up the row that was just rewritten.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"

        TabControl1.Visible = True

        logopnl.Visible = False
        PrintBtn.Visible = True
        ' The item and category summaries are called only once the shift data, filters and title
        ' are in place.
        Call SummarizeItems()
        Call SummarizeCategory()

        ' Calling the sales button handler with Nothing arguments selects the sales view as if the
        ' user had clicked it.
        salesbtn_Click(Nothing, Nothing)

    End Function

    ''' <summary>
    ''' Recalculates each row of ShiftTenderTbl and saves the grid back to the database. The tender
    ''' account in cell 0 filters the shift's transactions twice per voucher type: once on
    ''' MSMOPCashAccount, summing column 19, and once on MSMOPBankAccount, summing column 21. The
    ''' results land in cells 2 to 5, and cells 6 and 8 are derived from them.
    ''' </summary>
    Private Function TenderSummary() As String
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' TransactionSingleTBL is reloaded for the shift first so the sums below reflect the
        ' current database rows.
        Me.TransactionSingleTBLTableAdapter.FillByMSShift(Me.DordaFenDBDataSet.TransactionSingleTBL, ShiftIDLabel1.Text)

        ' The loop runs once per grid row: with three rows TotalRColCount is 4 and TotalI takes
        ' the values 1, 2 and 3.
        Dim TotalRColCount As Integer = ShiftTenderTblDataGridView.RowCount + 1
        Dim TotalI As Integer = 1
        ' Rows are visited by moving the binding source, and the loop body reads CurrentRow rather
        ' than indexing by TotalI, so it relies on the grid's current row following
        ' ShiftTenderTblBindingSource's position.
        ShiftTenderTblBindingSource.MoveFirst()
        While TotalI < Val(TotalRColCount)
            '0x0
            TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales'and MSMOPCashAccount = '" & ShiftTenderTblDataGridView.CurrentRow.Cells(0).Value & "'"
            ' Running totals start at 0 and are held as strings; each is turned back into a number
            ' with Val when written to the grid.
            Dim TransSales As String = 0
            For TransSaleI = 0 To SalesGrid.RowCount - 1 Step 1
                TransSales += SalesGrid.Rows(TransSaleI).Cells(19).Value
            Next

            '0x2
            TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales'and MSMOPBankAccount = '" & ShiftTenderTblDataGridView.CurrentRow.Cells(0).Value & "'"
            Dim Bnk As String = 0
            For BnkI = 0 To SalesGrid.RowCount - 1 Step 1
                Bnk = Bnk + SalesGrid.Rows(BnkI).Cells(21).Value
            Next
            ' Cell 2 gets the sales for this tender: the sum from the cash-account filter plus the
            ' sum from the bank-account filter.
            ShiftTenderTblDataGridView.CurrentRow.Cells(2).Value = (Val(TransSales) + Val(Bnk))


            '1x3
            TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Sales Return'and MSMOPCashAccount = '" & ShiftTenderTblDataGridView.CurrentRow.Cells(0).Value & "'"

            Dim TransSReturn As String = 0
            For TransSReturnI = 0 To DataGridView1.RowCount - 1 Step 1
                TransSReturn += DataGridView1.Rows(TransSReturnI).Cells(19).Value
            Next
            '1x6
            TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Sales Return'and MSMOPBankAccount = '" & ShiftTenderTblDataGridView.CurrentRow.Cells(0).Value & "'"

            Dim BnkSR As String = 0
            For BnkSRI = 0 To DataGridView1.RowCount - 1 Step 1
                BnkSR += DataGridView1.Rows(BnkSRI).Cells(21).Value
            Next
            ShiftTenderTblDataGridView.CurrentRow.Cells(3).Value = (Val(TransSReturn) + Val(BnkSR))


            '2x0
            TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Purchase'and MSMOPCashAccount = '" & ShiftTenderTblDataGridView.CurrentRow.Cells(0).Value & "'"

            Dim TransSReturnP As String = 0
            For TransSReturnIP = 0 To DataGridView2.RowCount - 1 Step 1
                TransSReturnP += DataGridView2.Rows(TransSReturnIP).Cells(19).Value
            Next
            '1x5
            TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Purchase'and MSMOPBankAccount = '" & ShiftTenderTblDataGridView.CurrentRow.Cells(0).Value & "'"

            Dim TransSReturnbnn As String = 0
            For TransSReturnIbnn = 0 To DataGridView2.RowCount - 1 Step 1
                TransSReturnbnn += DataGridView2.Rows(TransSReturnIbnn).Cells(21).Value
            Next

            ' Cell 4 receives the columns 19 and 21 sums taken over DataGridView2 for the Purchase
            ' filters.
            ShiftTenderTblDataGridView.CurrentRow.Cells(4).Value = (Val(TransSReturnP) + Val(TransSReturnbnn))
            '2x0
            TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Purchase Return'and MSMOPCashAccount = '" & ShiftTenderTblDataGridView.CurrentRow.Cells(0).Value & "'"

            Dim TransSReturnPp As String = 0
            For TransSReturnIPp = 0 To DataGridView3.RowCount - 1 Step 1
                TransSReturnPp += DataGridView3.Rows(TransSReturnIPp).Cells(19).Value
            Next
            '1x5
            TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Purchase Return'and MSMOPBankAccount = '" & ShiftTenderTblDataGridView.CurrentRow.Cells(0).Value & "'"

            Dim TransSReturnbnnp As String = 0
            For TransSReturnIbnnp = 0 To DataGridView3.RowCount - 1 Step 1
                TransSReturnbnnp += DataGridView3.Rows(TransSReturnIbnnp).Cells(21).Value
            Next
            ' Cell 5 receives the columns 19 and 21 sums taken over DataGridView3 for the Purchase
            ' Return filters.
            ShiftTenderTblDataGridView.CurrentRow.Cells(5).Value = (Val(TransSReturnPp) + Val(TransSReturnbnnp))


            'Total Sales
            Dim totalSals As String
            ' Cells 1, 2 and 5 are added as incoming amounts and cells 3 and 4 as outgoing; cell 1
            ' is not computed in this loop and is used as it already stands in the row.
            totalSals = ShiftTenderTblDataGridView.CurrentRow.Cells(1).Value + ShiftTenderTblDataGridView.CurrentRow.Cells(2).Value + ShiftTenderTblDataGridView.CurrentRow.Cells(5).Value
            'Total Returns
            Dim totalReturns As String
            totalReturns = ShiftTenderTblDataGridView.CurrentRow.Cells(3).Value + ShiftTenderTblDataGridView.CurrentRow.Cells(4).Value

            ' Cell 6 is the net figure: with cells 1, 2 and 5 at 100, 50 and 10 and cells 3 and 4
            ' at 5 and 20, it is 160 minus 25, giving 135.
            ShiftTenderTblDataGridView.CurrentRow.Cells(6).Value = (Val(totalSals) - Val(totalReturns))

            ' Cell 8 is cell 7 minus the net in cell 6; with 140 in cell 7 and 135 in cell 6 it
            ' becomes 5, and a negative result means cell 7 is below the computed net.
            ShiftTenderTblDataGridView.CurrentRow.Cells(8).Value = ShiftTenderTblDataGridView.CurrentRow.Cells(7).Value - ShiftTenderTblDataGridView.CurrentRow.Cells(6).Value


            ' Advancing the binding source moves CurrentRow to the next tender row; without it
            ' every pass would rewrite the same row.
            ShiftTenderTblBindingSource.MoveNext()
            TotalI += 1
        End While

        ' Validate and EndEdit commit the pending grid edit into the dataset before Update writes
        ' the changed ShiftTenderTbl rows to the database.
        Me.Validate()
        Me.ShiftTenderTblBindingSource.EndEdit()
        Me.ShiftTenderTblTableAdapter.Update(DordaFenDBDataSet)

        ' Moving back to the first row leaves the grid positioned where the loop began.
        ShiftTenderTblBindingSource.MoveFirst()

    End Function
    ''' <summary>
    ''' Produces the Shift Summary for the selected shift. It takes the same reload, filter and
    ''' title steps as CloseShift, but starts with TenderSummary, puts the shift ID in the title and
    ''' enables printing at the end.
    ''' </summary>
    Private Function ClosedShReport() As String
        ' TenderSummary runs first because it saves the recalculated tender rows; the
        ' ShiftTenderTbl fill further down then reads those saved figures back for the report.
        Call TenderSummary()
        '=========================================Closing Start============================================
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSShift(Me.DordaFenDBDataSet.TransactionSingleTBL, ShiftIDLabel1.Text)

        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionsTBLTableAdapter.FillByMShift(Me.DordaFenDBDataSet.TransactionsTBL, ShiftIDLabel1.Text)

        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)

        MOPUserSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPUserSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPUserSummary)

        MOPEmployeeSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPEmployeeSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPEmployeeSummary)

        MOPCreditSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPCreditSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPCreditSummary)

        MOPBankSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPBankSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPBankSummary)

        MOPSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPSummary)

        ShiftTenderTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ShiftTenderTblTableAdapter.FillByTShiftID(Me.DordaFenDBDataSet.ShiftTenderTbl, ShiftIDLabel1.Text)


        ' These filters are needed again here because TenderSummary left
        ' TransactionSingleTBLBindingSource and TransactionSingleTBLBindingSource1 filtered by a
        ' single tender account; this restores the whole-shift view per voucher type.
        TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales'and MSShift = '" & ShiftIDLabel1.Text & "'"
        TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Sales Return'and MSShift = '" & ShiftIDLabel1.Text & "'"
        TransactionSingleTBLBindingSource2.Filter = "MSVoucherType = 'Purchase'and MSShift = '" & ShiftIDLabel1.Text & "'"
        TransactionSingleTBLBindingSource3.Filter = "MSVoucherType = 'Purchase Return'and MSShift = '" & ShiftIDLabel1.Text & "'"
        TransactionsTBLBindingSource.Filter = "MVoucherType = 'Sales'and MShift = '" & ShiftIDLabel1.Text & "'"

        generatedatpicker.Value = Date.Now
        reportgeneratedtime.Value = Date.Now

        ' The title carries the shift ID: shift 12 gives "Shift Summary   ID :12", with three
        ' spaces before ID.
        pvtittle.Text = "Shift Summary" & "   " & "ID :" & ShiftIDLabel1.Text
        pvdatebetween.Text = OpeningDateLabel1.Text & " To " & ClosingDateLabel1.Text
        pvrptgenat.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text

        'Update 0x0
        conRT.ConnectionString = Form1.DTConText.Text
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        cmdRT.CommandText = "Update ReportTittle SET RptTittle = @RptTittle where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@RptTittle", pvtittle.Text)
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery()
        conRT.Close()
        'Update 0x1
        conRT.ConnectionString = Form1.DTConText.Text
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        cmdRT.CommandText = "Update ReportTittle SET RptDateFrmAndTo = @RptDateFrmAndTo where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@RptDateFrmAndTo", pvdatebetween.Text)
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery()
        conRT.Close()
        'Update 0x3
        conRT.ConnectionString = Form1.DTConText.Text
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        cmdRT.CommandText = "Update ReportTittle SET ReportGeneratedAt = @ReportGeneratedAt where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@ReportGeneratedAt", pvrptgenat.Text)
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery()
        conRT.Close()
        'Update 0x4
        conRT.ConnectionString = Form1.DTConText.Text
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '0' where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery()
        conRT.Close()


        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"

        TabControl1.Visible = True

        logopnl.Visible = False
        PrintBtn.Visible = True
        Call SummarizeItems()
        Call SummarizeCategory()

        salesbtn_Click(Nothing, Nothing)
        ' PrintBtn is also enabled here, whereas CloseShift only makes it visible.
        PrintBtn.Enabled = True
    End Function
    ''' <summary>
    ''' Entry point for closing or reviewing a shift. The checks run in a fixed order, and the first
    ''' one that fails stops the handler before any summary is built.
    ''' </summary>
    Private Sub CloseAndShowBtn_Click(sender As Object, e As EventArgs) Handles CloseAndShowBtn.Click
        ' When SupervisoryTxt holds Block, the supervisor password form is shown titled Day
        ' Closing and on top, and the handler returns without closing anything.
        If SupervisoryTxt.Text = "Block" Then
            SupervisoryPassForm.PermissionTittleTxt.Text = "Day Closing"
            SupervisoryPassForm.TopMost = True
            SupervisoryPassForm.Show()
            Exit Sub
        End If

        ' An empty shift ID leaves nothing to query or filter by, so the handler stops here.
        If ShiftIDLabel1.Text = "" Then
            MsgBox("There is no shift selected")
            Exit Sub
        End If

        ' Check for any 'Hold' bills in the shift
        Dim connectionString As String = Form1.DTConText.Text + ";Persist Security Info=True"
        ' Counts the shift's transactions whose MSModeOfPayment is Hold; the shift ID is passed as
        ' a parameter rather than joined into the SQL text.
        Dim query As String = "SELECT COUNT(*) FROM TransactionSingleTBL WHERE MSShift = @Shift AND MSModeOfPayment = 'Hold'"

        ' The Using blocks dispose the command and connection on every exit path, including the
        ' Exit Sub calls inside them.
        Using connection As New SqlClient.SqlConnection(connectionString)
            Using command As New SqlClient.SqlCommand(query, connection)
                command.Parameters.AddWithValue("@Shift", ShiftIDLabel1.Text)

                Try
                    connection.Open()
                    ' COUNT(*) yields a single integer even when the shift has no matching rows,
                    ' so a shift without held bills gives 0 here.
                    Dim holdCount As Integer = Convert.ToInt32(command.ExecuteScalar())

                    ' A held bill blocks both closing and the report-only path, since this check
                    ' runs before the checkbox is read.
                    If holdCount > 0 Then
                        MessageBox.Show("Shift closing cannot be completed. There are pending 'Hold' bills. Please unhold all bills before closing the shift.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If

                Catch ex As Exception
                    ' A failed connection or query stops the whole action instead of treating the
                    ' hold count as zero.
                    MessageBox.Show("Error: " & ex.Message)
                    Exit Sub
                End Try
            End Using
        End Using


        ' If the report viewer is showing, BackBtn_Click runs first so its back action happens
        ' before the summary is rebuilt.
        If ReportViewer1.Visible = True Then
            BackBtn_Click(sender, e)
        End If
        ' With ShowReportWhithouCloseChk ticked, the report is built directly without going
        ' through ShiftFrm, whatever the shift's status.
        If ShowReportWhithouCloseChk.Checked = True Then
            Call ClosedShReport()
        Else

            ' An open shift is not closed in this handler: ShiftFrm is shown as a closing-balance
            ' dialog, with its link hidden, its opening panel filling the form and its button
            ' relabelled Close Shift.
            If StatusLabel1.Text = "Open" Then
                ShiftFrm.Show()
                ShiftFrm.LinkLabel1.Visible = False
                ShiftFrm.OpeningPnl.Dock = DockStyle.Fill
                ShiftFrm.Label1.Text = "Closing Balance"
                ShiftFrm.ContinueBtn.Text = "Close Shift"
                ShiftFrm.TopMost = True

            Else
                ' A shift that is not open only has its report rebuilt, the same as the
                ' report-only path.
                Call ClosedShReport()


            End If

        End If

    End Sub

    ''' <summary>
    ''' Reloads TransactionSingleTBL for the shift typed in the tool strip; any exception is shown
    ''' in a message box instead of being thrown.
    ''' </summary>
    Private Sub FillByMSShiftToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSShiftToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSShift(Me.DordaFenDBDataSet.TransactionSingleTBL, MSShiftToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every change of RadioButton1's checked state, in either direction, since Checked is
    ''' not tested; it fills the area with Panel24 and hides Panel23 and the tender grid.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Panel24.Dock = DockStyle.Fill
        Panel24.Visible = True
        Panel23.Visible = False
        ShiftTenderTblDataGridView.Visible = False
    End Sub

    ''' <summary>
    ''' Mirror of RadioButton1's handler: it fills the area with Panel23, shows the tender grid and
    ''' hides Panel24, also without testing Checked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Panel23.Dock = DockStyle.Fill
        Panel23.Visible = True
        Panel24.Visible = False
        ShiftTenderTblDataGridView.Visible = True
    End Sub

    ''' <summary>
    ''' Reloads TransactionsTBL for the shift typed in the tool strip; any exception is shown in a
    ''' message box instead of being thrown.
    ''' </summary>
    Private Sub FillByMShiftToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMShiftToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMShift(Me.DordaFenDBDataSet.TransactionsTBL, MShiftToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens ShiftFrm on top with LinkLabel1 visible, unlike the closing mode set up in
    ''' CloseAndShowBtn_Click, which hides it.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        ShiftFrm.Show()
        ShiftFrm.LinkLabel1.Visible = True
        ShiftFrm.TopMost = True
    End Sub

    Private Sub StatusLabel1_Click(sender As Object, e As EventArgs) Handles StatusLabel1.Click

    End Sub
End Class
