' Builds the per-tender summary grids of the Z-report form and stamps the branch's report title
' row in the database. Entering a cell in the Z-report grid reloads that row's transactions and
' calls the summary handler. That handler rebuilds three summaries, keyed on cells 7, 8 and 9 of
' the two transaction grids, then merges their non-default rows into the employee summary. It
' reads the summary grids through their binding sources' current positions, so each fill, dedupe
' and total pass moves the position with MoveFirst and MoveNext in step with its loop. The other
' handlers load Z-reports by date with branch and user filters, pick a report template, and let an
' Admin clear two cells of the selected Z-report row.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.IO
Imports System

Partial Public Class ZReportFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every summary grid from TransactionSingleTBLDataGridView and DataGridView1, then
    ''' rewrites the ReportTittle row of BranchCombo's branch and reloads it. Each of the three
    ''' tender summaries runs the same four steps in order: clear, add one row per transaction, drop
    ''' repeated keys, then total. The employee summary is built last because it copies the finished
    ''' totals of the other three.
    ''' </summary>
    Private Sub SummaryBTN_Click(sender As Object, e As EventArgs) Handles SummaryBTN.Click
        Dim TranLoopindex, SummaryloopIndex, BankSummaryloopIndex, CreditSummaryloopIndex, EmpSummaryloopIndex As Integer
        Dim TranSRecSRStart, SummaryRecLoopstart, BankSummaryRecLoopstart, CreditSummaryRecLoopstart As Integer
        Dim SummaryGrandCalTotal, SummaryGrandCalTotalBank, SummaryGrandCalTotalCredit As String
        ' Mono's grid on a tab page not yet shown makes no rows until it has a handle, so the grids
        ' read here are given theirs first.
        For Each grid In {TransactionSingleTBLDataGridView, DataGridView1, MOPSummaryDataGridView, MOPBankSummaryDataGridView, MOPCreditSummaryDataGridView, MOPEmployeeSummaryDataGridView} : Dim handle = grid.Handle : Next
        '// Clear MOP Summary datagrid view
        If MOPSummaryDataGridView.RowCount = "0" Then
        Else
            ' The count is taken before anything is removed. Adding 1 here and subtracting 1 in
            ' the loop bound gives one pass per counted row, so 3 rows give ColmNoToRemove 4 and
            ' passes 1 to 3. Each pass removes the item at the current position and then advances.
            Dim ColmNoToRemove As Integer = MOPSummaryDataGridView.RowCount + 1
            MOPSummaryBindingSource.MoveFirst()
            For EmptyColmCount = 1 To Val(ColmNoToRemove) - 1
                MOPSummaryBindingSource.RemoveCurrent()
                MOPSummaryBindingSource.MoveNext()
            Next
        End If

        '//Add Data to TranSummary datagrid view
        For TranLoopindex = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            ' Adds one summary row per transaction row, with its key in cell 0 (source cell 7) and
            ' its amount in cell 1 (source cell 4). The writes go to CurrentRow, so they rely on
            ' the item just added being the current row after SelectNewRow. For rows that survive
            ' the dedupe, the totals pass below overwrites these amounts.
            SelectNewRow(MOPSummaryDataGridView, MOPSummaryBindingSource.AddNew())
            MOPSummaryDataGridView.CurrentRow.Cells(0).Value = TransactionSingleTBLDataGridView.Rows(TranLoopindex).Cells(7).Value
            MOPSummaryDataGridView.CurrentRow.Cells(1).Value = TransactionSingleTBLDataGridView.Rows(TranLoopindex).Cells(4).Value
        Next

        ' Makes the same copy from DataGridView1, so a key seen only in that grid still gets a
        ' summary row.
        For TranSRecSRStart = 0 To DataGridView1.RowCount - 1
            SelectNewRow(MOPSummaryDataGridView, MOPSummaryBindingSource.AddNew())
            MOPSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(TranSRecSRStart).Cells(7).Value
            MOPSummaryDataGridView.CurrentRow.Cells(1).Value = DataGridView1.Rows(TranSRecSRStart).Cells(4).Value
        Next

        '//Delete Duplicated rows
        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        RebuildRows(MOPSummaryDataGridView)
        ' Walks from the last row upward and removes a row when any earlier row has the same key,
        ' so the first row for each key survives. Going downward keeps the indexes of rows not yet
        ' visited valid after RemoveAt. For keys Cash, Card, Cash, row 2 matches row 0 and is
        ' removed, leaving Cash, Card.
        For DummyCheckIndex = MOPSummaryDataGridView.Rows.Count - 1 To 0 Step -1
            For DummyCheckIndex2 = DummyCheckIndex - 1 To 0 Step -1
                If MOPSummaryDataGridView.Rows(DummyCheckIndex).Cells(0).Value = MOPSummaryDataGridView.Rows(DummyCheckIndex2).Cells(0).Value Then
                    MOPSummaryBindingSource.RemoveAt(DummyCheckIndex)
                    Exit For
                End If
            Next
        Next
        '//Calculate the Totals
        Dim ColumnNo As Integer = MOPSummaryDataGridView.RowCount + 1
        ' For each remaining key, cell 1 becomes the sum of cell 4 over
        ' TransactionSingleTBLDataGridView rows whose cell 7 equals the key, and cell 2 becomes
        ' the same sum over DataGridView1. With Cash amounts of 10 and 5 in the first grid and 2
        ' in the second, the Cash row gets 15 and 2. MoveNext at the end of each pass keeps
        ' CurrentRow in step with the loop.
        MOPSummaryBindingSource.MoveFirst()
        For SummaryloopIndex = 1 To Val(ColumnNo) - 1
            ' The total is reset before each grid's sum, so one key's total does not carry into
            ' the next column or the next key.
            SummaryGrandCalTotal = 0
            For TranInternalLooing = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                If TransactionSingleTBLDataGridView.Rows(TranInternalLooing).Cells(7).Value = MOPSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    SummaryGrandCalTotal += TransactionSingleTBLDataGridView.Rows(TranInternalLooing).Cells(4).Value
                End If
            Next
            MOPSummaryDataGridView.CurrentRow.Cells(1).Value = SummaryGrandCalTotal
            SummaryGrandCalTotal = 0
            For TranInternalLooing2 = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(TranInternalLooing2).Cells(7).Value = MOPSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    SummaryGrandCalTotal += DataGridView1.Rows(TranInternalLooing2).Cells(4).Value
                End If
            Next
            MOPSummaryDataGridView.CurrentRow.Cells(2).Value = SummaryGrandCalTotal
            MOPSummaryBindingSource.MoveNext()
        Next
        '////////////////////////     BANK FOR MOP SUMMARY
        '//////////////////////////////////////////////////////////////////////////////////////
        '// Clear MOP Bank Summary datagrid view
        If MOPBankSummaryDataGridView.RowCount = "0" Then
        Else
            Dim ColmNoToRemove As Integer = MOPBankSummaryDataGridView.RowCount + 1
            MOPBankSummaryBindingSource.MoveFirst()
            For EmptyColmBnkCount = 1 To Val(ColmNoToRemove) - 1
                MOPBankSummaryBindingSource.RemoveCurrent()
                MOPBankSummaryBindingSource.MoveNext()
            Next
        End If

        ' The bank summary uses cell 8 as its key and cell 5 as its amount from both transaction
        ' grids. Its clear, dedupe and totals steps follow the tender summary above with those
        ' columns.
        For SummaryRecLoopstart = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            '//Add Data to Bank Summary datagrid view
            SelectNewRow(MOPBankSummaryDataGridView, MOPBankSummaryBindingSource.AddNew())
            MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value = TransactionSingleTBLDataGridView.Rows(SummaryRecLoopstart).Cells(8).Value
            MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value = TransactionSingleTBLDataGridView.Rows(SummaryRecLoopstart).Cells(5).Value
        Next

        For BankSummaryRecLoopstart = 0 To DataGridView1.RowCount - 1
            '//Add Data to Bank Summary datagrid view
            SelectNewRow(MOPBankSummaryDataGridView, MOPBankSummaryBindingSource.AddNew())
            MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(BankSummaryRecLoopstart).Cells(8).Value
            MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value = DataGridView1.Rows(BankSummaryRecLoopstart).Cells(5).Value
        Next

        '//Delete Duplicated rows
        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        RebuildRows(MOPBankSummaryDataGridView)
        For DummyBankCheckIndex = MOPBankSummaryDataGridView.Rows.Count - 1 To 0 Step -1
            For DummyBankCheckIndex2 = DummyBankCheckIndex - 1 To 0 Step -1
                If MOPBankSummaryDataGridView.Rows(DummyBankCheckIndex).Cells(0).Value = MOPBankSummaryDataGridView.Rows(DummyBankCheckIndex2).Cells(0).Value Then
                    MOPBankSummaryBindingSource.RemoveAt(DummyBankCheckIndex)
                    Exit For
                End If
            Next
        Next
        '//Calculate the Totals
        Dim BankColumnNo As Integer = MOPBankSummaryDataGridView.RowCount + 1
        MOPBankSummaryBindingSource.MoveFirst()
        ' Column 1 takes the TransactionSingleTBLDataGridView sum and column 2 the DataGridView1
        ' sum, matching on cell 8 and adding cell 5.
        For BankloopIndex = 1 To Val(BankColumnNo) - 1
            SummaryGrandCalTotalBank = 0
            For TranBankInternalLooing = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                If TransactionSingleTBLDataGridView.Rows(TranBankInternalLooing).Cells(8).Value = MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    SummaryGrandCalTotalBank += TransactionSingleTBLDataGridView.Rows(TranBankInternalLooing).Cells(5).Value
                End If
            Next
            MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value = SummaryGrandCalTotalBank
            SummaryGrandCalTotalBank = 0
            For TranBankInternalLooing2 = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(TranBankInternalLooing2).Cells(8).Value = MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    SummaryGrandCalTotalBank += DataGridView1.Rows(TranBankInternalLooing2).Cells(5).Value
                End If
            Next
            MOPBankSummaryDataGridView.CurrentRow.Cells(2).Value = SummaryGrandCalTotalBank
            MOPBankSummaryBindingSource.MoveNext()
        Next

        '/////////////////////////////////////////////////////////////////////////////////////////////////////////
        '//////////////////////  This is the Credit Summary section to find gand total for each MOP in that zr

        If MOPCreditSummaryDataGridView.RowCount = "0" Then
        Else
            Dim ColmNoToRemove As Integer = MOPCreditSummaryDataGridView.RowCount + 1
            MOPCreditSummaryBindingSource.MoveFirst()
            For EmptyColmCreditCount = 1 To Val(ColmNoToRemove) - 1
                MOPCreditSummaryBindingSource.RemoveCurrent()
                MOPCreditSummaryBindingSource.MoveNext()
            Next
        End If


        ' The credit summary takes its key from cell 9 and its amount from cell 6, and is
        ' otherwise built like the two summaries above.
        For CreditSummaryRecLoopstart = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            SelectNewRow(MOPCreditSummaryDataGridView, MOPCreditSummaryBindingSource.AddNew())
            MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value = TransactionSingleTBLDataGridView.Rows(CreditSummaryRecLoopstart).Cells(9).Value
            MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value = TransactionSingleTBLDataGridView.Rows(CreditSummaryRecLoopstart).Cells(6).Value
        Next


        For CreditSummaryRecLoopstart2 = 0 To DataGridView1.RowCount - 1
            SelectNewRow(MOPCreditSummaryDataGridView, MOPCreditSummaryBindingSource.AddNew())
            MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(CreditSummaryRecLoopstart2).Cells(9).Value
            MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value = DataGridView1.Rows(CreditSummaryRecLoopstart2).Cells(6).Value
        Next


        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        RebuildRows(MOPCreditSummaryDataGridView)
        For DummyCreditCheckIndex = MOPCreditSummaryDataGridView.Rows.Count - 1 To 0 Step -1
            For DummyCreditCheckIndex2 = DummyCreditCheckIndex - 1 To 0 Step -1
                If MOPCreditSummaryDataGridView.Rows(DummyCreditCheckIndex).Cells(0).Value = MOPCreditSummaryDataGridView.Rows(DummyCreditCheckIndex2).Cells(0).Value Then
                    MOPCreditSummaryBindingSource.RemoveAt(DummyCreditCheckIndex)
                    Exit For
                End If
            Next
        Next


        '//Calculate the Totals
        Dim CreditColumnNo As Integer = MOPCreditSummaryDataGridView.RowCount + 1
        MOPCreditSummaryBindingSource.MoveFirst()
        ' Column 1 and column 2 get the cell 6 sums of the two grids for rows whose cell 9 matches
        ' this row's key.
        For CreditloopIndex = 1 To Val(CreditColumnNo) - 1
            SummaryGrandCalTotalCredit = 0
            For TranCreditInternalLooing = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                If TransactionSingleTBLDataGridView.Rows(TranCreditInternalLooing).Cells(9).Value = MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    SummaryGrandCalTotalCredit += TransactionSingleTBLDataGridView.Rows(TranCreditInternalLooing).Cells(6).Value
                End If
            Next
            MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value = SummaryGrandCalTotalCredit
            SummaryGrandCalTotalCredit = 0
            For TranCreditInternalLooing2 = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(TranCreditInternalLooing2).Cells(9).Value = MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value Then
                    SummaryGrandCalTotalCredit += DataGridView1.Rows(TranCreditInternalLooing2).Cells(6).Value
                End If
            Next
            MOPCreditSummaryDataGridView.CurrentRow.Cells(2).Value = SummaryGrandCalTotalCredit
            MOPCreditSummaryBindingSource.MoveNext()
        Next
        '///////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '///////////////               MOP FOR EACH EMPLOYEE


        If MOPEmployeeSummaryDataGridView.RowCount = "0" Then
        Else
            Dim ColmNoToRemove As Integer = MOPEmployeeSummaryDataGridView.RowCount + 1
            MOPEmployeeSummaryBindingSource.MoveFirst()
            For EmptyColmCreditCount = 1 To Val(ColmNoToRemove) - 1
                MOPEmployeeSummaryBindingSource.RemoveCurrent()
                MOPEmployeeSummaryBindingSource.MoveNext()
            Next
        End If


        ' Copies each tender summary row whose key is not "<Default>" into the employee summary,
        ' keeping its key and both totals. The bank and credit loops that follow append their rows
        ' after these, so the employee grid lists tender, then bank, then credit rows. This must
        ' run after the totals passes because it copies cells 1 and 2 as they stand.
        Dim EmpSummartColmNo As Integer = MOPSummaryDataGridView.RowCount + 1
        MOPSummaryBindingSource.MoveFirst()
        For EmpSummaryloopIndex = 1 To Val(EmpSummartColmNo) - 1
            ' The "<Default>" key is skipped here and in the bank and credit copies below, so it
            ' never reaches the employee summary.
            If MOPSummaryDataGridView.CurrentRow.Cells(0).Value <> "<Default>" Then
                SelectNewRow(MOPEmployeeSummaryDataGridView, MOPEmployeeSummaryBindingSource.AddNew())
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value = MOPSummaryDataGridView.CurrentRow.Cells(0).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(1).Value = MOPSummaryDataGridView.CurrentRow.Cells(1).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(2).Value = MOPSummaryDataGridView.CurrentRow.Cells(2).Value
            End If
            MOPSummaryBindingSource.MoveNext()
        Next

        Dim EmpSummartBankColmNo As Integer = MOPBankSummaryDataGridView.RowCount + 1
        MOPBankSummaryBindingSource.MoveFirst()
        For EmpSummaryloopIndex = 1 To Val(EmpSummartBankColmNo) - 1
            If MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value <> "<Default>" Then
                SelectNewRow(MOPEmployeeSummaryDataGridView, MOPEmployeeSummaryBindingSource.AddNew())
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value = MOPBankSummaryDataGridView.CurrentRow.Cells(0).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(1).Value = MOPBankSummaryDataGridView.CurrentRow.Cells(1).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(2).Value = MOPBankSummaryDataGridView.CurrentRow.Cells(2).Value
            End If
            MOPBankSummaryBindingSource.MoveNext()
        Next

        Dim EmpSummartCreditColmNo As Integer = MOPCreditSummaryDataGridView.RowCount + 1
        MOPCreditSummaryBindingSource.MoveFirst()
        For EmpSummaryloopIndex = 1 To Val(EmpSummartCreditColmNo) - 1
            If MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value <> "<Default>" Then
                SelectNewRow(MOPEmployeeSummaryDataGridView, MOPEmployeeSummaryBindingSource.AddNew())
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(0).Value = MOPCreditSummaryDataGridView.CurrentRow.Cells(0).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(1).Value = MOPCreditSummaryDataGridView.CurrentRow.Cells(1).Value
                MOPEmployeeSummaryDataGridView.CurrentRow.Cells(2).Value = MOPCreditSummaryDataGridView.CurrentRow.Cells(2).Value
            End If
            MOPCreditSummaryBindingSource.MoveNext()
        Next


        ''////////////////////////////////////////////////////////////////////////////////////////
        generatedatpicker.Value = DateTime.Now
        ' Both pickers get the current time, so their Text, read into ReportGeneratedMG below,
        ' shows when this summary was built.
        reportgeneratedtime.Value = DateTime.Now
        ' Each of the four updates below sets the connection string, closes conRT if it was left
        ' open, then opens it, runs one UPDATE and closes it again. No connection is held between
        ' the statements.
        conRT.ConnectionString = Form1.DTConText.Text 'define la conexión al servidor
        'if the database connection del state if its open it will close from here if its open form here first and will open state
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open() 'abre la conexión
        cmdRT = conRT.CreateCommand() 'Define el comando que se va a ejecutar
        cmdRT.CommandType = CommandType.Text 'Establece el tipo de comando que se va a ejecutar
        ' All four updates match rows on RptBranch = BranchCombo.Text, passed as a parameter, so
        ' every ReportTittle row of that branch is changed and no row changes if none matches.
        ' Together they set the title to Z-Report, clear the date range, write the generated-at
        ' text and set the opening balance to 0.
        cmdRT.CommandText = "Update ReportTittle SET RptTittle = 'Z-Report' where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery() 'Ejecuta el comando
        conRT.Close()

        conRT.ConnectionString = Form1.DTConText.Text 'define la conexión al servidor
        'if the database connection del state if its open it will close from here if its open form here first and will open state
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open() 'abre la conexión
        cmdRT = conRT.CreateCommand() 'Define el comando que se va a ejecutar
        cmdRT.CommandType = CommandType.Text 'Establece el tipo de comando que se va a ejecutar
        cmdRT.CommandText = "Update ReportTittle SET RptDateFrmAndTo = '' where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery() 'Ejecuta el comando
        conRT.Close()

        'send data
        Dim ReportGeneratedMG As String = ("Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text)
        conRT.ConnectionString = Form1.DTConText.Text 'define la conexión al servidor
        'if the database connection del state if its open it will close from here if its open form here first and will open state
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open() 'abre la conexión
        cmdRT = conRT.CreateCommand() 'Define el comando que se va a ejecutar
        cmdRT.CommandType = CommandType.Text 'Establece el tipo de comando que se va a ejecutar
        ' The generated-at text is also passed as a parameter, so the picker text is not spliced
        ' into the SQL.
        cmdRT.CommandText = "Update ReportTittle SET ReportGeneratedAt = @ReportGeneratedAt where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@ReportGeneratedAt", ReportGeneratedMG)
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery() 'Ejecuta el comando
        conRT.Close()

        conRT.ConnectionString = Form1.DTConText.Text 'define la conexión al servidor
        'if the database connection del state if its open it will close from here if its open form here first and will open state
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open() 'abre la conexión
        cmdRT = conRT.CreateCommand() 'Define el comando que se va a ejecutar
        cmdRT.CommandType = CommandType.Text 'Establece el tipo de comando que se va a ejecutar
        cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '0' where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery() 'Ejecuta el comando
        conRT.Close()

        '//end of data send

        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Refills the dataset's ReportTittle table so that ReportTittleBindingSource shows the
        ' rows just updated.
        ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
        ' Both filters take the branch from cell 3 of the selected Z-report row, not from
        ' BranchCombo. Single quotes are doubled because the value sits inside a quoted filter
        ' literal, where a lone quote would end the string.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & ZPOSReportDataGridView.CurrentRow.Cells(3).Value.ToString().Replace("'", "''") & "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" & ZPOSReportDataGridView.CurrentRow.Cells(3).Value.ToString().Replace("'", "''") & "'"
    End Sub

    Private Sub PrintBtn_Click_1(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Loads Z-reports between the two tool-strip text values. Any exception from the fill is shown
    ''' in a message box instead of propagating.
    ''' </summary>
    Private Sub FillByDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByDateRangeToolStripButton.Click
        Try
            Me.ZPOSReportTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.ZPOSReport, ZdateToolStripTextBox2.Text, Zdate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each time the form is activated, stretches RectangleShape2 from the form's top-left corner
    ''' to the form's current size.
    ''' </summary>
    Private Sub ZReportFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Reloads Z-reports for the FromDT to ToDT range, then filters the binding source according to
    ''' the two check boxes. With neither checked it filters by branch and user; AllCheck alone
    ''' filters by user; CheckBox1 alone filters by branch. With both checked it refills and removes
    ''' any filter. Quotes in the picker text are doubled for the filter literal.
    ''' </summary>
    Private Sub SearchBtn_Click(sender As Object, e As EventArgs) Handles SearchBtn.Click
        ZPOSReportTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ZPOSReportTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.ZPOSReport, FromDT.Value, ToDT.Value)
        If AllCheck.Checked = True And CheckBox1.Checked = True Then
            ZPOSReportTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.ZPOSReport, FromDT.Value, ToDT.Value)
            ZPOSReportBindingSource.RemoveFilter()
        End If
        If AllCheck.Checked = False And CheckBox1.Checked = False Then
            ZPOSReportBindingSource.Filter = "ZBranch = '" & BranchCombo.Text.Replace("'", "''") & "'and ZUser ='" & UserCmb.Text.Replace("'", "''") & "'"
        End If
        If AllCheck.Checked = True And CheckBox1.Checked = False Then
            ZPOSReportBindingSource.Filter = "ZUser = '" & UserCmb.Text.Replace("'", "''") & "'"
        End If
        If AllCheck.Checked = False And CheckBox1.Checked = True Then
            ZPOSReportBindingSource.Filter = "ZBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"
        End If
    End Sub

    Private Sub ZPOSReportDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ZPOSReportDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs on every cell entered in the Z-report grid. It reloads the transactions for the
    ''' selected row's branch (cell 3), user (cell 1) and shift (cell 2), passing cell 0 for both of
    ''' the last two arguments. It then filters one binding source to Sales and the other to Sales
    ''' Return before rebuilding the summaries. SummaryBTN_Click later reads cell 3 of this same
    ''' current row for its final filters.
    ''' </summary>
    Private Sub ZPOSReportDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ZPOSReportDataGridView.CellEnter
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionSingleTBLTableAdapter.FillByBranchUserShiftDate(DordaFenDBDataSet.TransactionSingleTBL, ZPOSReportDataGridView.CurrentRow.Cells(3).Value, ZPOSReportDataGridView.CurrentRow.Cells(1).Value, ZPOSReportDataGridView.CurrentRow.Cells(2).Value, ZPOSReportDataGridView.CurrentRow.Cells(0).Value, ZPOSReportDataGridView.CurrentRow.Cells(0).Value)
        TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales'"
        TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Sales Return'"
        SummaryBTN_Click(sender, e)
    End Sub

    ''' <summary>
    ''' An empty template name only shows a prompt. Otherwise the name is written to Z-Report.dll in
    ''' the application folder, and the viewer loads the matching .rdlc from the Z-Report templates
    ''' folder.
    ''' </summary>
    Private Sub pvtemplagridbtn_Click(sender As Object, e As EventArgs) Handles pvtemplagridbtn.Click
        If templates.Text = "" Then
            MsgBox("Please select a template")
        Else
            Dim filepath As String = My.Application.Info.DirectoryPath
            Dim installpath As String = filepath & "\Z-Report.dll"
            ' The existing file is deleted first because the writer opens in append mode, so the
            ' file ends up holding only the name just written.
            If File.Exists(installpath) Then
                File.Delete(installpath)
            End If
            Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(installpath, True)
            objWriter.WriteLine(templates.Text)
            objWriter.Close()

            ' Hides the transaction grid and docks the report viewer to fill its container in the
            ' grid's place.
            TransactionSingleTBLDataGridView.Visible = False
            ReportViewer1.Visible = True
            ReportViewer1.Dock = DockStyle.Fill
            ' Template "Daily" resolves to Templates\Reports\Z-Report\Daily.rdlc.
            ReportViewer1.LocalReport.ReportPath = (My.Application.Info.DirectoryPath & "\Templates\Reports\Z-Report\" & templates.Text & ".rdlc")
            ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' BranchCombo is hidden while AllCheck is checked, which matches SearchBtn_Click dropping the
    ''' branch condition from its filter in that state.
    ''' </summary>
    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AllCheck.CheckedChanged
        If AllCheck.Checked = True Then
            BranchCombo.Visible = False
        Else
            BranchCombo.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' UserCmb is hidden while CheckBox1 is checked, which matches SearchBtn_Click dropping the
    ''' user condition from its filter in that state.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            UserCmb.Visible = False
        Else
            UserCmb.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Acts only when MdiMainFrm's role label reads "Admin". It clears cell 9 of the selected
    ''' Z-report row, commits pending edits through Validate and EndEdit, then writes the dataset
    ''' back with the table adapter. Validate and EndEdit come before Update so that the cleared
    ''' value is in the dataset row when it is saved.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs)
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            ZPOSReportDataGridView.CurrentRow.Cells(9).Value = ""
            Me.Validate()
            Me.ZPOSReportBindingSource.EndEdit()
            Me.ZPOSReportTableAdapter.Update(Me.DordaFenDBDataSet)
            MsgBox("Tender open alloved.")
        Else
            MsgBox("Admin Only")
        End If
    End Sub

    ''' <summary>
    ''' Works like Button5_Click, with the same Admin check and save order, but clears cell 10 of
    ''' the selected Z-report row.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs)
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            ZPOSReportDataGridView.CurrentRow.Cells(10).Value = ""
            Me.Validate()
            Me.ZPOSReportBindingSource.EndEdit()
            Me.ZPOSReportTableAdapter.Update(Me.DordaFenDBDataSet)
            MsgBox("Tender close alloved.")
        Else
            MsgBox("Admin Only")
        End If
    End Sub

End Class
