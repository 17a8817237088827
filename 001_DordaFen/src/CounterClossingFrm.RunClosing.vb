' Builds a day summary for the selected ledger head and branch and prints it through an RDLC
' report template. Button4 empties the CounterClossing and CounterTrSummary tables and restores
' the last used template name from a text file in the application folder. It then works out an
' opening balance from every entry before the start date, loads the period's entries and writes a
' running balance into the grid. Button3 saves the chosen template name to that same file and
' renders the report. Double-clicking a row opens the voucher's form when it belongs to the
' current branch.
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.IO
Partial Public Class CounterClossingFrm
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Both balance boxes must hold text before anything is deleted or recalculated; an empty
        ' box stops the run with a message.
        If optxt.Text = "" Or cltxt.Text = "" Then
            MsgBox("Please enter opening and clossing balance.")
            Exit Sub
        End If
        ' Empties both counter tables, one open-execute-close cycle each.
        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "delete FROM CounterClossing"
        cmd.ExecuteNonQuery()
        con.Close()
        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "delete FROM CounterTrSummary"
        cmd.ExecuteNonQuery()
        con.Close()

        ' Refilling after the deletes makes the form's bound CounterClossing and CounterTrSummary
        ' tables show the now empty tables.
        CounterClossingTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CounterClossingTableAdapter.Fill(Me.DordaFenDBDataSet.CounterClossing)
        CounterTrSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CounterTrSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.CounterTrSummary)

        ' If the settings file is missing or cannot be read, control jumps to ll and the template
        ' box keeps its current text.
        On Error GoTo ll
        Dim siDirMain As String = My.Application.Info.DirectoryPath
        Dim siPathMain As String = siDirMain & "\" & "DailySummary.dll"
        ' The file's first line holds the template name that Button3 last saved there.
        Dim FileStreamMain As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(siPathMain)
        Dim MainTemp As String = FileStreamMain.ReadLine
        Select MainTemp
            ' An empty first line leaves TemplateCmb unchanged; any other value is shown as the
            ' selected template.
            Case Is = ""
            Case Else
                TemplateCmb.Text = MainTemp

        End Select
        FileStreamMain.Close()
ll:

        ' The progress panel is shown and Button4 is disabled until the calculation finishes at
        ' the end of this handler.
        Panel4.Visible = True
        Button4.Enabled = False
        Cursor = Cursors.WaitCursor
        ' BETWEEN includes both ends, so the opening range stops the day before the start. With
        ' StartDate on the 10th, entries up to the 9th count toward the opening balance and the
        ' 10th falls in the period.
        StartDateMin1.Value = StartDate.Value.AddDays(-1)
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        ' Sums every debit for the selected ledger and branch from VeryOldDate up to the day
        ' before the start date.
        cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName and LedDate between @FromDate And @ToDate"
        cmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        ' Concatenating with "" turns a Nothing cell value into an empty string, so the parameter
        ' is never Nothing.
        cmd.Parameters.AddWithValue("@LedLedgerName", "" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value)
        ' Dates are passed as MM/dd/yyyy strings, not as Date values.
        cmd.Parameters.AddWithValue("@FromDate", VeryOldDate.Value.ToString("MM/dd/yyyy"))
        cmd.Parameters.AddWithValue("@ToDate", StartDateMin1.Value.ToString("MM/dd/yyyy"))
        Dim dr As SqlClient.SqlDataReader
        cmd.ExecuteNonQuery()
        dr = cmd.ExecuteReader()
        Dim Dbt As String = Nothing
        ' SUM gives NULL when no rows match; its ToString is empty, so Dbt becomes "" rather than
        ' a number.
        If dr.Read Then Dbt = dr.Item(0).ToString
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        ' Same range and filters as the debit query, but summing credits.
        cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName and LedDate between @FromDate And @ToDate"
        cmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@LedLedgerName", "" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value)
        cmd.Parameters.AddWithValue("@FromDate", VeryOldDate.Value.ToString("MM/dd/yyyy"))
        cmd.Parameters.AddWithValue("@ToDate", StartDateMin1.Value.ToString("MM/dd/yyyy"))
        Dim dr1 As SqlClient.SqlDataReader
        cmd.ExecuteNonQuery()
        dr1 = cmd.ExecuteReader()
        Dim Crd As String = Nothing
        If dr1.Read Then Crd = dr1.Item(0).ToString
        con.Close()


        ' Val turns an empty result into 0, so a ledger with no earlier entries opens at 0. Debits
        ' 500 and no credits give "500" minus "", which is 500.
        OpBal.Text = Val(Dbt) - Val(Crd)

        pdcpicker.Value = EndDate.Value.AddDays(10000)
        pdcpickerstart.Value = EndDate.Value.AddDays(1)

        con2.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con2.State = ConnectionState.Open Then con2.Close()
        con2.Open()
        If con2.State = ConnectionState.Open Then con2.Close()
        con2.Open()
        cmd2 = con2.CreateCommand()
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName and LedDate between @FromDate And @ToDate"
        cmd2.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        cmd2.Parameters.AddWithValue("@LedLedgerName", "" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value)
        cmd2.Parameters.AddWithValue("@FromDate", pdcpickerstart.Value.ToString("MM/dd/yyyy"))
        cmd2.Parameters.AddWithValue("@ToDate", pdcpicker.Value.ToString("MM/dd/yyyy"))
        Dim dr3 As SqlClient.SqlDataReader
        cmd2.ExecuteNonQuery()
        dr3 = cmd2.ExecuteReader()
        Dim Ttls As String
        If dr3.Read Then Ttls = dr3.Item(0).ToString
        con2.Close()


        If con2.State = ConnectionState.Open Then con2.Close()
        con2.Open()
        cmd2 = con2.CreateCommand()
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName and LedDate between @FromDate And @ToDate"
        cmd2.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        cmd2.Parameters.AddWithValue("@LedLedgerName", "" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value)
        cmd2.Parameters.AddWithValue("@FromDate", pdcpickerstart.Value.ToString("MM/dd/yyyy"))
        cmd2.Parameters.AddWithValue("@ToDate", pdcpicker.Value.ToString("MM/dd/yyyy"))
        Dim dr4 As SqlClient.SqlDataReader
        cmd2.ExecuteNonQuery()
        dr4 = cmd2.ExecuteReader()
        Dim Ttlc As String
        If dr4.Read Then Ttlc = dr4.Item(0).ToString
        con2.Close()

        LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads the ledger's entries for the branch between StartDate and EndDate into the dataset
        ' that feeds the grid.
        LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value, MdiMainFrm.branchlbl.Text, StartDate.Value, EndDate.Value)
        ' The binding source filter narrows the bound rows to the same ledger, branch and date
        ' range, comparing dates as text.
        LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName ='" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "'and LedBranch ='" & MdiMainFrm.branchlbl.Text & "'"

        ' Any error inside the running-balance loop jumps to lll, leaving the rows already
        ' processed with their balances.
        On Error GoTo lll
        Label2.Text = 0
        ' Label2 acts as the running total and starts from the opening balance just computed.
        Label2.Text = Val(OpBal.Text)
        Dim I As Integer = 0
        For I = 0 To LedgerMainTBLDataGridView.RowCount - 1
            ' Column 14 is reset to 0 first, so the addition on the next line adds nothing from an
            ' old balance.
            LedgerMainTBLDataGridView.Rows(I).Cells(14).Value = "0"
            ' Balance equals previous balance plus debit (column 12) minus credit (column 13).
            ' From an opening of 100, a row with debit 50 and credit 20 gives 130, and the next
            ' row starts from 130.
            Label2.Text = Val(Label2.Text) + LedgerMainTBLDataGridView.Rows(I).Cells(12).Value - LedgerMainTBLDataGridView.Rows(I).Cells(13).Value + LedgerMainTBLDataGridView.Rows(I).Cells(14).Value
            LedgerMainTBLDataGridView.Rows(I).Cells(14).Value = Val(Label2.Text)
        Next
lll:

        ' Reached whether or not the loop failed, so the grid, the button and the cursor are
        ' always restored.
        LedgerMainTBLDataGridView.Visible = True
        Button4.Enabled = True
        Cursor = Cursors.Default
        loadDT_Click(sender, e)
    End Sub
    Private Sub DashBordCalcTimer_Tick(sender As Object, e As EventArgs) Handles DashBordCalcTimer.Tick
        ' The timer turns itself off on its first tick and does nothing else.
        DashBordCalcTimer.Enabled = False
    End Sub
    Private Sub LedgerMainTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellContentClick

    End Sub
    ''' <summary>
    ''' Any error, such as a missing current row or an unexpected cell value, jumps to the end and
    ''' the form stays minimized.
    ''' </summary>
    Private Sub LedgerMainTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerMainTBLDataGridView.DoubleClick
        On Error GoTo lll
        ' The form is minimized before the branch check, so it stays minimized even when the
        ' voucher is refused.
        Me.WindowState = FormWindowState.Minimized
        ' Opens the main transaction form when column 15 is Sales or column 6 is one of the sales
        ' or purchase voucher types.
        If LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = "Sales" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Cash Memo" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Service Register" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "POS" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Sales Return" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Purchase" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Purchase Return" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Local Purchase" Then
            ' A voucher opens only when its branch in column 7 matches the logged-in branch;
            ' otherwise a message is shown.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = MdiMainFrm.branchlbl.Text Then
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' The form is shown first, then given the voucher type from column 6 and the
                ' voucher number from column 8.
                MainTransaction2.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                MainTransaction2.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")

            End If
        End If
        ' Contra, Journal and Opening vouchers open in the journal form with the same branch
        ' check.
        If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Contra" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Journal" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Opening" Then
            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = MdiMainFrm.branchlbl.Text Then
                Journalfrm3.MdiParent = MdiMainFrm
                Journalfrm3.Show()
                Journalfrm3.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                Journalfrm3.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End If
        ' Payment and Receipt vouchers open in the receipt/payment form.
        If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Payment" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Receipt" Then
            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = MdiMainFrm.branchlbl.Text Then
                RecPayFrm.MdiParent = MdiMainFrm
                RecPayFrm.Show()
                RecPayFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                RecPayFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End If
        ' The blocks are separate Ifs, so a voucher type matching none of them only minimizes this
        ' form.
        If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "JournalAdv" Then
            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = MdiMainFrm.branchlbl.Text Then
                JournalAdvFrm.MdiParent = MdiMainFrm
                JournalAdvFrm.Show()
                JournalAdvFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                JournalAdvFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End If
lll:
    End Sub
    Private Sub Button2_Click_2(sender As Object, e As EventArgs)


    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' A template must be selected, because its name forms the report file path below.
        If TemplateCmb.Text = "" Then
            MsgBox("Please select a template")
            Exit Sub
        End If

        Panel4.Visible = True
        LedgerMainTBLDataGridView.Visible = False

        Dim siDirMain As String = My.Application.Info.DirectoryPath
        Dim siPathMain As String = siDirMain & "\" & "DailySummary.dll"
        Dim FilePath As String = siPathMain
        ' The old file is deleted before opening in append mode, so it ends up holding only the
        ' current template name, which Button4 reads back as its first line.
        If File.Exists(FilePath) Then
            File.Delete(FilePath)
        End If
        Dim FStream As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(siPathMain, True)
        FStream.WriteLine(TemplateCmb.Text)
        FStream.Close()

        ' Reports are loaded from Templates\Reports\DailySummary under the application folder, one
        ' .rdlc per template name.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\DailySummary\" & TemplateCmb.Text & ".rdlc"
        LedgerMainTBLDataGridView.Visible = False

        ' Restricts the company and report-title data to the current branch so the report header
        ' shows that branch only.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & MdiMainFrm.branchlbl.Text & "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" & MdiMainFrm.branchlbl.Text & "'"
        RptTittleTextBox1.Text = "Day Summary"
        RptDateFrmAndToTextBox1.Text = StartDate.Text & " To " & EndDate.Text
        RptBranchTextBox1.Text = MdiMainFrm.branchlbl.Text

        ' The report's opening balance field is always set to 0 here, whatever Button4 computed.
        OpeningBalanceTextBox1.Text = "0"

        ' Commits pending edits to the title text boxes and saves them to the database before the
        ' report is refreshed.
        Me.Validate()
        ReportTittleBindingSource.EndEdit()
        ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
        ReportTittleBindingSource.Filter = "RptBranch = '" & MdiMainFrm.branchlbl.Text & "'"
        ' Swaps the grid panel for the full-size print panel before rendering.
        GridPnl.Visible = False
        PRINTPNL.Visible = True
        PRINTPNL.Dock = DockStyle.Fill
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
    End Sub

    Private Sub Panel3_Paint(sender As Object, e As PaintEventArgs) Handles Panel3.Paint
    End Sub

    Private Sub LrdSrchTxt_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Looks up the current user's permission row for Statement Of Accounts; a value of Block
        ' in column 2 closes this form and clears all SQL connection pools.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='Statement Of Accounts'"
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
            SqlClient.SqlConnection.ClearAllPools()
        End If
        ' Runs once per timer start, because the timer disables itself after the check.
        Timer1.Enabled = False
    End Sub
    Private Sub FillByLedLedgerNameStatementToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameStatementToolStripButton.Click
        Try
            ' The toolbar fill buttons pass the toolbar text boxes as query arguments; any failure
            ' is shown as a message and the data set stays as the adapter left it.
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameStatement(Me.DordaFenDBDataSet.LedgerMainTBL, Me.LedLedgerNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub FillByLedLedgerNameLedBranchLedgerToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedBranchLedgerToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedger(Me.DordaFenDBDataSet.LedgerMainTBL, Me.LedLedgerNameToolStripTextBox1.Text, Me.LedBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub FillByLedLedgerNameLedBranchLedDateToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedBranchLedDateToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, Me.LedLedgerNameToolStripTextBox2.Text, Me.LedBranchToolStripTextBox1.Text, Me.LedDateToolStripTextBox.Text, Me.LedDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub FillByLedLedgerNameLedDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedDateRangeToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, Me.LedLedgerNameToolStripTextBox3.Text, Me.LedDateToolStripTextBox1.Text, Me.LedDate2ToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        ' The import form is told the DailySummary template category; this form closes and clears
        ' the connection pools.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "DailySummary"
        Me.Close()
        SqlClient.SqlConnection.ClearAllPools()

    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        ' If the delete throws, control skips the success message and the form stays open.
        On Error GoTo ll
        Dim locapath As String = My.Application.Info.DirectoryPath
        Dim FilePath As String = locapath & "\Templates\Reports\DailySummary\" & TemplateCmb.Text & ".rdlc"
        ' File.Delete does not throw for a missing file, so a template name with no file still
        ' reports success.
        File.Delete(FilePath)
        MsgBox("Successfully Deleted.")
        Me.Close()
ll:
    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Copy " & "DailySummary"
        TemplateCopyFrm.PrecentName.Text = TemplateCmb.Text
        ' The copy dialog is modal, so this form closes only after the dialog is dismissed.
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The template menu opens at the current mouse position on screen.
        ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)

    End Sub
End Class
