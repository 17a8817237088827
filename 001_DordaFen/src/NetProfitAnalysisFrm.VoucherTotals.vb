' Works out a net profit figure for one branch over a date range by filtering in-memory
' transaction and ledger tables and summing columns of the grids bound to them. On load it fills
' the branch list, presets the branch from the main window, and hides each result panel that the
' current user's permission row marks "Block". ViewReport reloads both tables for the chosen dates
' and then repeats the same filter-and-sum steps the single buttons perform, writing each subtotal
' into a text box. Later totals read those text boxes back with Val, so they must be computed in
' order. The two binding-source filters are shared, so each button overwrites them and the grids
' show whatever filter ran last.
Imports System.Data.SqlClient

Partial Public Class NetProfitAnalysisFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The branch combo copies the main window's branch label and can be edited only while that
    ''' label is enabled, so a user limited to one branch cannot pick another.
    ''' </summary>
    Private Sub NetProfitAnalysisFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        BranchCmb.Text = MdiMainFrm.branchlbl.Text
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCmb.Enabled = True
        Else
            BranchCmb.Enabled = False
        End If


        ''''''''''''''''''''''''''''''''''''''''''''''''' START PROFIT'''''''''''''''''''''''''''''''''''''''''''''''''''''
        con21.ConnectionString = Form1.DTConText.Text
        ' con21 and cmd21 are reused by all five permission checks below. Closing an open
        ' connection first keeps Open from failing on a connection that is already open.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        ' Each check makes a new command, so the @PerUserName parameter added next is not added a
        ' second time to a command that already has it.
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Sales Profit'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim per21 As String
        Dim myreader21 As SqlDataReader
        myreader21 = cmd21.ExecuteReader()
        ' With no permission row for this voucher, per21 stays Nothing. VB compares Nothing as an
        ' empty string, so the panel stays visible and only an exact "Block" hides it.
        If myreader21.Read Then
            per21 = myreader21.GetValue(0).ToString()
        End If
        con21.Close()
        ' Hiding a panel only changes what is shown; ViewReport still calculates and writes the
        ' totals inside it.
        If (per21 = "Block") Then
            profitpnl.Visible = False
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''' END PROFIT'''''''''''''''''''''''''''''''''''''''''''''''''''''

        ''''''''''''''''''''''''''''''''''''''''''''''''' START SALES RETURN PROFIT'''''''''''''''''''''''''''''''''''''''''''''''''''''
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Same lookup as above for the sales return panel.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Sales Return Profit'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim per221 As String
        Dim myreader221 As SqlDataReader
        myreader221 = cmd21.ExecuteReader()
        If myreader221.Read Then
            per221 = myreader221.GetValue(0).ToString()
        End If
        con21.Close()
        If (per221 = "Block") Then
            rtnpnl.Visible = False
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''' END SALES RETURN PROFIT'''''''''''''''''''''''''''''''''''''''''''''''''''''

        ''''''''''''''''''''''''''''''''''''''''''''''''' START INCOME'''''''''''''''''''''''''''''''''''''''''''''''''''''
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Same lookup for the income panel.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Incomes'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim per22 As String
        Dim myreader22 As SqlDataReader
        myreader22 = cmd21.ExecuteReader()
        If myreader22.Read Then
            per22 = myreader22.GetValue(0).ToString()
        End If
        con21.Close()
        If (per22 = "Block") Then
            incomepnl.Visible = False
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''' END INCOME'''''''''''''''''''''''''''''''''''''''''''''''''''''

        ''''''''''''''''''''''''''''''''''''''''''''''''' START EXPENSES'''''''''''''''''''''''''''''''''''''''''''''''''''''
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Same lookup for the expenses panel.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Expenses'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim per23 As String
        Dim myreader23 As SqlDataReader
        myreader23 = cmd21.ExecuteReader()
        If myreader23.Read Then
            per23 = myreader23.GetValue(0).ToString()
        End If
        con21.Close()
        If (per23 = "Block") Then
            exppnl.Visible = False
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''' END EXPENSES'''''''''''''''''''''''''''''''''''''''''''''''''''''

        ''''''''''''''''''''''''''''''''''''''''''''''''' START NETPROFIT'''''''''''''''''''''''''''''''''''''''''''''''''''''
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Same lookup for the net profit panel.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Net Profit'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim per24 As String
        Dim myreader24 As SqlDataReader
        myreader24 = cmd21.ExecuteReader()
        If myreader24.Read Then
            per24 = myreader24.GetValue(0).ToString()
        End If
        con21.Close()
        If (per24 = "Block") Then
            netprofitpnl.Visible = False
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''' END NETPROFIT'''''''''''''''''''''''''''''''''''''''''''''''''''''
    End Sub


    Private Sub POSTabBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click


    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ' Keeps only Sales rows between the two pickers' displayed dates for the selected branch.
        ' Single quotes in the branch name are doubled so the filter expression stays valid. The
        ' dates are compared as picker text, so that text must be a form the DataView can read as
        ' a date.
        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='Sales'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
        Dim AllTotal As String
        ' The running total is a String, so each addition below relies on late-bound conversion of
        ' the cell value and the accumulator.
        AllTotal = 0

        ' Runs over the grid's rows, so the sum covers exactly the rows the filter leaves. Column
        ' 16 is read by position, so moving grid columns changes what gets summed.
        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            AllTotal = AllTotal + TransactionsTBLDataGridView.Rows(i).Cells(16).Value

        Next
        Salestotal.Text = AllTotal
        ' Switches to the tab that holds the transactions grid, so the filtered rows can be seen.
        TabControl1.SelectedIndex() = 1


    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' Same sum as Button7, limited to Cash Memo vouchers.
        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='Cash Memo'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
        Dim AllTotal As String
        AllTotal = 0

        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            AllTotal = AllTotal + TransactionsTBLDataGridView.Rows(i).Cells(16).Value

        Next
        CashmemoTotal.Text = AllTotal
        TabControl1.SelectedIndex() = 1

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        ' Same sum, limited to POS vouchers.
        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='POS'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
        Dim AllTotal As String
        AllTotal = 0

        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            AllTotal = AllTotal + TransactionsTBLDataGridView.Rows(i).Cells(16).Value

        Next
        POStotal.Text = AllTotal
        TabControl1.SelectedIndex() = 1

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        ' Same sum, limited to Service Register vouchers.
        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='Service Register'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
        Dim AllTotal As String
        AllTotal = 0

        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            AllTotal = AllTotal + TransactionsTBLDataGridView.Rows(i).Cells(16).Value

        Next
        ServiceTotal.Text = AllTotal
        TabControl1.SelectedIndex() = 1

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Val turns empty or non-numeric text into 0, so totals not yet computed count as zero.
        ' For example, 1500 + 200 + 300 + "" gives 2000.
        TotalProfit.Text = Val(Salestotal.Text) + Val(CashmemoTotal.Text) + Val(POStotal.Text) + Val(ServiceTotal.Text)

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        ' Same column-16 sum for Sales Return vouchers. ViewReport later subtracts this figure
        ' from the profit.
        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='Sales Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
        Dim AllTotal As String
        AllTotal = 0

        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            AllTotal = AllTotal + TransactionsTBLDataGridView.Rows(i).Cells(16).Value

        Next
        SalesRtnPro.Text = AllTotal
        TabControl1.SelectedIndex() = 1
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Keeps ledger rows in the Income group for the date range and branch. Column 7 is summed
        ' as debits and column 8 as credits, both read by position.
        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'and LedDate <='" + DateTimePicker2.Text + "'and LedGroup ='Income'and LedBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"

        Dim AllTotaldb As String
        AllTotaldb = 0
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            AllTotaldb = AllTotaldb + LedgerMainTBLDataGridView.Rows(i).Cells(7).Value

        Next
        Dim AllTotalcr As String
        AllTotalcr = 0
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            AllTotalcr = AllTotalcr + LedgerMainTBLDataGridView.Rows(i).Cells(8).Value

        Next
        ' The result is credits minus debits. For example, debits of 400 and credits of 1000 give
        ' 600.
        IncomeTotal.Text = Val(AllTotalcr) - Val(AllTotaldb)

        TabControl1.SelectedIndex() = 2
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Same credit-minus-debit total for the Expenses ledger group.
        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'and LedDate <='" + DateTimePicker2.Text + "'and LedGroup ='Expenses'and LedBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"

        Dim AllTotaldb As String
        AllTotaldb = 0
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            AllTotaldb = AllTotaldb + LedgerMainTBLDataGridView.Rows(i).Cells(7).Value

        Next
        Dim AllTotalcr As String
        AllTotalcr = 0
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            AllTotalcr = AllTotalcr + LedgerMainTBLDataGridView.Rows(i).Cells(8).Value

        Next
        ExpTotal.Text = Val(AllTotalcr) - Val(AllTotaldb)

        TabControl1.SelectedIndex() = 2
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Same credit-minus-debit total for the Employee ledger group.
        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'and LedDate <='" + DateTimePicker2.Text + "'and LedGroup ='Employee'and LedBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"

        Dim AllTotaldb As String
        AllTotaldb = 0
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            AllTotaldb = AllTotaldb + LedgerMainTBLDataGridView.Rows(i).Cells(7).Value

        Next
        Dim AllTotalcr As String
        AllTotalcr = 0
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            AllTotalcr = AllTotalcr + LedgerMainTBLDataGridView.Rows(i).Cells(8).Value

        Next
        EmployeeTotal.Text = Val(AllTotalcr) - Val(AllTotaldb)

        TabControl1.SelectedIndex() = 2
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Combines the expense and employee totals, both already signed as credits minus debits.
        Exptotalgr.Text = Val(ExpTotal.Text) + Val(EmployeeTotal.Text)
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub ViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReport.Click
        ' Reloads both tables from the database for the picked dates, passing the pickers'
        ' DateTime values. The filters that follow narrow these rows again, using the pickers'
        ' text.
        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionsTBLTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.TransactionsTBL, DateTimePicker1.Value, DateTimePicker2.Value)
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, DateTimePicker1.Value, DateTimePicker2.Value)
        'POS details
        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='Sales'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
        ' aa through ee repeat the sums of Button7, Button9, Button10, Button12 and Button14, in
        ' that order.
        Dim aa As String
        aa = 0

        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            aa = aa + TransactionsTBLDataGridView.Rows(i).Cells(16).Value

        Next
        Salestotal.Text = aa
        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='Cash Memo'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
        Dim bb As String
        bb = 0

        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            bb = bb + TransactionsTBLDataGridView.Rows(i).Cells(16).Value

        Next
        CashmemoTotal.Text = bb
        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='POS'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
        Dim cc As String
        cc = 0

        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            cc = cc + TransactionsTBLDataGridView.Rows(i).Cells(16).Value

        Next
        POStotal.Text = cc
        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='Service Register'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"

        Dim dd As String
        dd = 0

        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            dd = dd + TransactionsTBLDataGridView.Rows(i).Cells(16).Value

        Next
        ServiceTotal.Text = dd

        ' Must come after the four sales-type subtotals above, because it reads their text boxes.
        TotalProfit.Text = Val(Salestotal.Text) + Val(CashmemoTotal.Text) + Val(POStotal.Text) + Val(ServiceTotal.Text)

        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='Sales Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
        Dim ee As String
        ee = 0

        For i = 0 To TransactionsTBLDataGridView.RowCount - 1
            ee = ee + TransactionsTBLDataGridView.Rows(i).Cells(16).Value

        Next
        SalesRtnPro.Text = ee

        ' ff and gg are the debit and credit sums for Income, as in Button15.
        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'and LedDate <='" + DateTimePicker2.Text + "'and LedGroup ='Income'and LedBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
        Dim ff As String
        ff = 0

        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            ff = ff + LedgerMainTBLDataGridView.Rows(i).Cells(7).Value

        Next
        Dim gg As String
        gg = 0
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            gg = gg + LedgerMainTBLDataGridView.Rows(i).Cells(8).Value

        Next
        ' With ff = 400 and gg = 1000, IncomeTotal becomes 600.
        IncomeTotal.Text = Val(gg) - Val(ff)

        ' hh and ii are the debit and credit sums for Expenses.
        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'and LedDate <='" + DateTimePicker2.Text + "'and LedGroup ='Expenses'and LedBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"

        Dim hh As String
        hh = 0

        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            hh = hh + LedgerMainTBLDataGridView.Rows(i).Cells(7).Value

        Next
        Dim ii As String
        ii = 0
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            ii = ii + LedgerMainTBLDataGridView.Rows(i).Cells(8).Value

        Next
        ExpTotal.Text = Val(ii) - Val(hh)

        ' jj and mm are the debit and credit sums for Employee. After this method, the ledger grid
        ' stays filtered to Employee and the transactions grid to Sales Return.
        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'and LedDate <='" + DateTimePicker2.Text + "'and LedGroup ='Employee'and LedBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"

        Dim jj As String
        jj = 0

        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            jj = jj + LedgerMainTBLDataGridView.Rows(i).Cells(7).Value

        Next
        Dim mm As String
        mm = 0
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            mm = mm + LedgerMainTBLDataGridView.Rows(i).Cells(8).Value

        Next
        EmployeeTotal.Text = Val(mm) - Val(jj)

        ' Needs ExpTotal and EmployeeTotal, both set just above.
        Exptotalgr.Text = Val(ExpTotal.Text) + Val(EmployeeTotal.Text)

        ' Adds the signed expense total instead of subtracting it. For example, TotalProfit 2000,
        ' SalesRtnPro 150, IncomeTotal 600 and Exptotalgr -500 give 2000 - 150 + 600 - 500 = 1950.
        NetProTot.Text = Val(TotalProfit.Text) - Val(SalesRtnPro.Text) + Val(IncomeTotal.Text) + Val(Exptotalgr.Text)
    End Sub
    Private Sub NetProfitAnalysisFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each time the form is activated, the background shape is stretched to the form's current
        ' size, anchored at the top-left corner.
        With Me.RectangleShape2
            .Width = Me.Width
            .Height = Me.Height
            .Left = 0
            .Top = 0
        End With
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Returns to the first tab.
        TabControl1.SelectedIndex() = 0

    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Any error jumps to Er1, which only disables the timer.
        On Error GoTo Er1
        ' Narrows the main window's permission rows to the current user and this form's voucher.
        ' Quotes in the user name are doubled for the filter expression.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text.Replace("'", "''") & "'and PVoucher ='Net Profit Analysis'"
        ' Checks CurrentRow for Nothing first, so having no matching permission row leaves the
        ' form open. Cell 2 is read by position as the permission value.
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
        End If
Er1:

        ' Runs on every path, whether or not an error occurred, so the check happens on only one
        ' tick.
        Timer1.Enabled = False
    End Sub

    Private Sub FillByDateRangeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Fills by date range from toolstrip text boxes instead of the pickers. Any failure,
            ' such as unreadable date text, is shown in a message box rather than thrown.
            Me.TransactionsTBLTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.TransactionsTBL, Me.MDateToolStripTextBox.Text, Me.MDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByDateRangeToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Same as the transactions toolstrip fill, for the ledger table.
            Me.LedgerMainTBLTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, Me.LedDateToolStripTextBox.Text, Me.LedDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
