' Builds a day summary screen for a point-of-sale database. The Load handler points every table
' adapter at the connection string held in Form1.DTConText.Text, fills the lookup tables, and sets
' grid layout, number formats and hidden columns. It then applies role and branch rules from
' MdiMainFrm and reads the user's "Day Summary" permission. Button4_Click does the reporting: it
' fills the transaction tables for the chosen dates and sets in-memory filters by voucher type,
' branch and user. It also writes the report header values to ReportTittle, then hands off to
' SummarizeItems, SummarizeCategory and salesbtn_Click.
Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Public Class DaySummary
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each adapter gets its connection string before its Fill, because the database address is
    ''' only known at run time from Form1's text box.
    ''' </summary>
    Private Sub DaySummary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShiftsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Only shifts whose user is the logged-in name from MdiMainFrm.UserLBL and whose status is
        ' exactly "Open" are loaded into the Shifts table.
        ShiftsTableAdapter.FillByUnameStatus(Me.DordaFenDBDataSet.Shifts, MdiMainFrm.UserLBL.Text, "Open")
        DaySummaryItemTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        DaySummaryItemTableAdapter.Fill(Me.DordaFenDBDataSet.DaySummaryItem)
        DaySummaryCategoryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        DaySummaryCategoryTableAdapter.Fill(Me.DordaFenDBDataSet.DaySummaryCategory)
        UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)
        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        ' The summary panel starts visible and its button is marked crimson, while the five
        ' display buttons are reset to DarkSlateGray, so the summary view is the one that looks
        ' selected when the form opens.
        Panel5.Visible = True
        SummaryBtn.BackColor = Color.Crimson
        MOPSummaryDataGridView.Dock = DockStyle.Fill
        MOPBankSummaryDataGridView.Dock = DockStyle.Fill
        MOPCreditSummaryDataGridView.Dock = DockStyle.Fill
        MOPEmployeeSummaryDataGridView.Dock = DockStyle.Fill
        MOPUserSummaryDataGridView.Dock = DockStyle.Fill
        Panel5.Dock = DockStyle.Fill
        DaySummaryCategoryDataGridView.Dock = DockStyle.Fill
        DaySummaryItemDataGridView.Dock = DockStyle.Fill
        CashDisplay.BackColor = Color.DarkSlateGray
        BankShowBtn.BackColor = Color.DarkSlateGray
        CreditBtnshow.BackColor = Color.DarkSlateGray
        SalesManBtnShow.BackColor = Color.DarkSlateGray
        UserBtnshow.BackColor = Color.DarkSlateGray
        ' Lists report templates by file name without extension from Templates\Reports\POSSummary
        ' under the process working directory. Any failure, such as a missing folder, is swallowed
        ' by the empty Catch. The combo then stays empty and loading goes on.
        Try
            pvtemplatescmb.Items.Clear()
            Dim filePath As String = Environment.CurrentDirectory & "\Templates\Reports\POSSummary"
            Dim Files() As String = IO.Directory.GetFiles(filePath)

            For Each FileName In Files
                pvtemplatescmb.Items.Add(Path.GetFileNameWithoutExtension(FileName))
            Next
        Catch

        End Try
        ' D is a .NET format string taken from the main form and used as the display format of the
        ' numeric columns. For example, if it held "N2", a value of 1234.5 would show as 1,234.50
        ' under an English culture. Columns are addressed by position, so reordering grid columns
        ' changes which ones get formatted.
        Dim D As String = MdiMainFrm.ComDesimalPlsTextBox.Text
        MOPSummaryDataGridView.Columns(1).DefaultCellStyle.Format = D
        MOPSummaryDataGridView.Columns(2).DefaultCellStyle.Format = D
        MOPSummaryDataGridView.Columns(3).DefaultCellStyle.Format = D
        MOPSummaryDataGridView.Columns(4).DefaultCellStyle.Format = D

        MOPBankSummaryDataGridView.Columns(1).DefaultCellStyle.Format = D
        MOPBankSummaryDataGridView.Columns(2).DefaultCellStyle.Format = D
        MOPBankSummaryDataGridView.Columns(3).DefaultCellStyle.Format = D
        MOPBankSummaryDataGridView.Columns(4).DefaultCellStyle.Format = D

        MOPCreditSummaryDataGridView.Columns(1).DefaultCellStyle.Format = D
        MOPCreditSummaryDataGridView.Columns(2).DefaultCellStyle.Format = D
        MOPCreditSummaryDataGridView.Columns(3).DefaultCellStyle.Format = D
        MOPCreditSummaryDataGridView.Columns(4).DefaultCellStyle.Format = D

        MOPEmployeeSummaryDataGridView.Columns(1).DefaultCellStyle.Format = D
        MOPEmployeeSummaryDataGridView.Columns(2).DefaultCellStyle.Format = D
        MOPEmployeeSummaryDataGridView.Columns(3).DefaultCellStyle.Format = D
        MOPEmployeeSummaryDataGridView.Columns(4).DefaultCellStyle.Format = D

        MOPUserSummaryDataGridView.Columns(1).DefaultCellStyle.Format = D
        MOPUserSummaryDataGridView.Columns(2).DefaultCellStyle.Format = D
        MOPUserSummaryDataGridView.Columns(3).DefaultCellStyle.Format = D
        MOPUserSummaryDataGridView.Columns(4).DefaultCellStyle.Format = D

        ' SalesGrid and DataGridView1 to DataGridView3 share one column layout, so the same
        ' positions (9 to 14, 16, 17, 19, 21, 23) are formatted in each of the four grids.
        SalesGrid.Columns(9).DefaultCellStyle.Format = D
        SalesGrid.Columns(10).DefaultCellStyle.Format = D
        SalesGrid.Columns(11).DefaultCellStyle.Format = D
        SalesGrid.Columns(12).DefaultCellStyle.Format = D
        SalesGrid.Columns(13).DefaultCellStyle.Format = D
        SalesGrid.Columns(14).DefaultCellStyle.Format = D
        SalesGrid.Columns(16).DefaultCellStyle.Format = D
        SalesGrid.Columns(17).DefaultCellStyle.Format = D
        SalesGrid.Columns(19).DefaultCellStyle.Format = D
        SalesGrid.Columns(21).DefaultCellStyle.Format = D
        SalesGrid.Columns(23).DefaultCellStyle.Format = D

        DataGridView1.Columns(9).DefaultCellStyle.Format = D
        DataGridView1.Columns(10).DefaultCellStyle.Format = D
        DataGridView1.Columns(11).DefaultCellStyle.Format = D
        DataGridView1.Columns(12).DefaultCellStyle.Format = D
        DataGridView1.Columns(13).DefaultCellStyle.Format = D
        DataGridView1.Columns(14).DefaultCellStyle.Format = D
        DataGridView1.Columns(16).DefaultCellStyle.Format = D
        DataGridView1.Columns(17).DefaultCellStyle.Format = D
        DataGridView1.Columns(19).DefaultCellStyle.Format = D
        DataGridView1.Columns(21).DefaultCellStyle.Format = D
        DataGridView1.Columns(23).DefaultCellStyle.Format = D

        DataGridView2.Columns(9).DefaultCellStyle.Format = D
        DataGridView2.Columns(10).DefaultCellStyle.Format = D
        DataGridView2.Columns(11).DefaultCellStyle.Format = D
        DataGridView2.Columns(12).DefaultCellStyle.Format = D
        DataGridView2.Columns(13).DefaultCellStyle.Format = D
        DataGridView2.Columns(14).DefaultCellStyle.Format = D
        DataGridView2.Columns(16).DefaultCellStyle.Format = D
        DataGridView2.Columns(17).DefaultCellStyle.Format = D
        DataGridView2.Columns(19).DefaultCellStyle.Format = D
        DataGridView2.Columns(21).DefaultCellStyle.Format = D
        DataGridView2.Columns(23).DefaultCellStyle.Format = D

        DataGridView3.Columns(9).DefaultCellStyle.Format = D
        DataGridView3.Columns(10).DefaultCellStyle.Format = D
        DataGridView3.Columns(11).DefaultCellStyle.Format = D
        DataGridView3.Columns(12).DefaultCellStyle.Format = D
        DataGridView3.Columns(13).DefaultCellStyle.Format = D
        DataGridView3.Columns(14).DefaultCellStyle.Format = D
        DataGridView3.Columns(16).DefaultCellStyle.Format = D
        DataGridView3.Columns(17).DefaultCellStyle.Format = D
        DataGridView3.Columns(19).DefaultCellStyle.Format = D
        DataGridView3.Columns(21).DefaultCellStyle.Format = D
        DataGridView3.Columns(23).DefaultCellStyle.Format = D

        ' The shift tender grid has its amounts in positions 1 to 8, all given the same format.
        ShiftTenderTblDataGridView.Columns(1).DefaultCellStyle.Format = D
        ShiftTenderTblDataGridView.Columns(2).DefaultCellStyle.Format = D
        ShiftTenderTblDataGridView.Columns(3).DefaultCellStyle.Format = D
        ShiftTenderTblDataGridView.Columns(4).DefaultCellStyle.Format = D
        ShiftTenderTblDataGridView.Columns(5).DefaultCellStyle.Format = D
        ShiftTenderTblDataGridView.Columns(6).DefaultCellStyle.Format = D
        ShiftTenderTblDataGridView.Columns(7).DefaultCellStyle.Format = D
        ShiftTenderTblDataGridView.Columns(8).DefaultCellStyle.Format = D

        ' The same eleven positions are hidden in all four transaction grids (1, 2, 5 to 7 and 18
        ' to 23), leaving column 0 and positions 3, 4 and 8 to 17 on screen.
        SalesGrid.Columns(1).Visible = False
        SalesGrid.Columns(2).Visible = False
        SalesGrid.Columns(5).Visible = False
        SalesGrid.Columns(6).Visible = False
        SalesGrid.Columns(7).Visible = False
        SalesGrid.Columns(18).Visible = False
        SalesGrid.Columns(19).Visible = False
        SalesGrid.Columns(20).Visible = False
        SalesGrid.Columns(21).Visible = False
        SalesGrid.Columns(22).Visible = False
        SalesGrid.Columns(23).Visible = False

        DataGridView1.Columns(1).Visible = False
        DataGridView1.Columns(2).Visible = False
        DataGridView1.Columns(5).Visible = False
        DataGridView1.Columns(6).Visible = False
        DataGridView1.Columns(7).Visible = False
        DataGridView1.Columns(18).Visible = False
        DataGridView1.Columns(19).Visible = False
        DataGridView1.Columns(20).Visible = False
        DataGridView1.Columns(21).Visible = False
        DataGridView1.Columns(22).Visible = False
        DataGridView1.Columns(23).Visible = False

        DataGridView2.Columns(1).Visible = False
        DataGridView2.Columns(2).Visible = False
        DataGridView2.Columns(5).Visible = False
        DataGridView2.Columns(6).Visible = False
        DataGridView2.Columns(7).Visible = False
        DataGridView2.Columns(18).Visible = False
        DataGridView2.Columns(19).Visible = False
        DataGridView2.Columns(20).Visible = False
        DataGridView2.Columns(21).Visible = False
        DataGridView2.Columns(22).Visible = False
        DataGridView2.Columns(23).Visible = False

        DataGridView3.Columns(1).Visible = False
        DataGridView3.Columns(2).Visible = False
        DataGridView3.Columns(5).Visible = False
        DataGridView3.Columns(6).Visible = False
        DataGridView3.Columns(7).Visible = False
        DataGridView3.Columns(18).Visible = False
        DataGridView3.Columns(19).Visible = False
        DataGridView3.Columns(20).Visible = False
        DataGridView3.Columns(21).Visible = False
        DataGridView3.Columns(22).Visible = False
        DataGridView3.Columns(23).Visible = False

        ' The branch and user selections default to the values shown on the main form, so a first
        ' report covers the current branch and user.
        BranchCombo.Text = MdiMainFrm.branchlbl.Text
        UserCombo.Text = MdiMainFrm.UserLBL.Text

        ' Only a role text of exactly "Admin" lets the operator change the user or choose all
        ' users. For everyone else, both controls keep whatever state they have at this point.
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            UserCombo.Enabled = True
            UserallChk.Enabled = True
        Else
            UserCombo.Enabled = False
            UserallChk.Enabled = False
        End If

        ' Branch choice follows whether the main form's branch label is enabled. AllCheck is
        ' unchecked in both cases, so the first report is always limited to the branch in
        ' BranchCombo.
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCombo.Enabled = True
            AllCheck.Checked = False
            AllCheck.Visible = True
        Else
            BranchCombo.Enabled = False
            AllCheck.Checked = False
            AllCheck.Visible = False
        End If

        ' Permission lookup: the connection is closed first if already open, because opening an
        ' open SqlConnection throws. The query then looks up PView for this user with the voucher
        ' name "Day Summary".
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Day Summary" & "'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim imageData As String
        Dim myDataReader3 As SqlDataReader
        myDataReader3 = cmd21.ExecuteReader
        ' Only the first row's first column is taken. With no matching row, imageData stays
        ' Nothing and the comparison below is False.
        If (myDataReader3.Read()) Then
            imageData = myDataReader3(0).ToString
        End If
        con21.Close()
        ' Only the exact text "Block" closes the form. Any other value, or no row, leaves it open.
        If imageData = "Block" Then
            MsgBox("User permission blocked")
            Close()
        End If
        ' Exactly one of Panel23 and Panel24 is shown, docked to fill. When the main form's flag
        ' is "Allow", RadioButton2 is checked and RadioButton1 is hidden; otherwise RadioButton1
        ' is shown and checked.
        If MdiMainFrm.CompolsoryShiftTxt.Text = "Allow" Then
            Panel23.Dock = DockStyle.Fill
            Panel23.Visible = True
            Panel24.Visible = False
            RadioButton2.Checked = True
            RadioButton1.Visible = False
        Else
            Panel24.Dock = DockStyle.Fill
            Panel24.Visible = True
            Panel23.Visible = False
            RadioButton1.Visible = True
            RadioButton1.Checked = True
        End If
        ' The logo shown before a report is run is the background image of MenueFrm's logo panel.
        logopnl.Image = MenueFrm.LogoPnl.BackgroundImage
        CheckDayClosingPermission()

    End Sub

    ''' <summary>
    ''' Generates the summary. If SupervisoryTxt holds "Block", the supervisory password form opens
    ''' on top, titled "Day Closing", and nothing is loaded. If the report viewer is showing,
    ''' BackBtn_Click runs first so the grids are in view again before refilling.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If SupervisoryTxt.Text = "Block" Then
            SupervisoryPassForm.PermissionTittleTxt.Text = "Day Closing"
            SupervisoryPassForm.TopMost = True
            SupervisoryPassForm.Show()
            Exit Sub
        End If
        If ReportViewer1.Visible = True Then
            BackBtn_Click(sender, e)
        End If
        ' The transaction tables are first narrowed at the database by the picker dates. The MOP
        ' summary tables, ReportTittle and CompanyTBL are loaded whole.
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionSingleTBLTableAdapter.FillByMSDateRange(Me.DordaFenDBDataSet.TransactionSingleTBL, StartDate.Value, EndDate.Value)

        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionsTBLTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.TransactionsTBL, StartDate.Value, EndDate.Value)

        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)

        MOPUserSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        MOPUserSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPUserSummary)

        MOPEmployeeSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        MOPEmployeeSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPEmployeeSummary)

        MOPCreditSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        MOPCreditSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPCreditSummary)

        MOPBankSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        MOPBankSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPBankSummary)

        MOPSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        MOPSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPSummary)

        ' AllCheck means all branches and UserallChk means all users, giving four filter shapes.
        ' Both checked gives voucher type and dates only; only AllCheck checked adds the user;
        ' only UserallChk checked adds the branch; neither adds both. The four single-table
        ' sources take Sales, Sales Return, Purchase and Purchase Return.
        ' TransactionsTBLBindingSource takes Sales on its own M-prefixed columns.
        If AllCheck.Checked = True Then
            If UserallChk.Checked = True Then
                TransactionSingleTBLBindingSource.Filter = "MSVoucherType = '" & "Sales" & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'"
                TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = '" & "Sales Return" & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'"
                TransactionSingleTBLBindingSource2.Filter = "MSVoucherType = '" & "Purchase" & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'"
                TransactionSingleTBLBindingSource3.Filter = "MSVoucherType = '" & "Purchase Return" & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'"

                TransactionsTBLBindingSource.Filter = "MVoucherType = '" & "Sales" & "'and MDate >= '" & StartDate.Text & "'and MDate <='" & EndDate.Text & "'"
            Else
                ' For a user named Ann, the Sales filter reads MSVoucherType = 'Sales'and MSDate
                ' >= 'start'and MSDate <='end'and MSUser ='Ann'. The pickers' display text
                ' supplies the dates.
                TransactionSingleTBLBindingSource.Filter = "MSVoucherType = '" & "Sales" & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'and MSUser ='" & UserCombo.Text & "'"
                TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = '" & "Sales Return" & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'and MSUser ='" & UserCombo.Text & "'"
                TransactionSingleTBLBindingSource2.Filter = "MSVoucherType = '" & "Purchase" & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'and MSUser ='" & UserCombo.Text & "'"
                TransactionSingleTBLBindingSource3.Filter = "MSVoucherType = '" & "Purchase Return" & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'and MSUser ='" & UserCombo.Text & "'"

                TransactionsTBLBindingSource.Filter = "MVoucherType = '" & "Sales" & "'and MDate >= '" & StartDate.Text & "'and MDate <='" & EndDate.Text & "'and MUser ='" & UserCombo.Text & "'"
            End If
        Else
            If UserallChk.Checked = True Then
                ' AllCheck unchecked means the branch condition uses BranchCombo.Text, which the
                ' AllCheck handler keeps visible in this state.
                TransactionSingleTBLBindingSource.Filter = "MSVoucherType = '" & "Sales" & "'and MSBranch ='" & BranchCombo.Text & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'"
                TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = '" & "Sales Return" & "'and MSBranch ='" & BranchCombo.Text & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'"
                TransactionSingleTBLBindingSource2.Filter = "MSVoucherType = '" & "Purchase" & "'and MSBranch ='" & BranchCombo.Text & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'"
                TransactionSingleTBLBindingSource3.Filter = "MSVoucherType = '" & "Purchase Return" & "'and MSBranch ='" & BranchCombo.Text & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'"

                TransactionsTBLBindingSource.Filter = "MVoucherType = '" & "Sales" & "'and MBranch ='" & BranchCombo.Text & "'and MDate >= '" & StartDate.Text & "'and MDate <='" & EndDate.Text & "'"
            Else
                TransactionSingleTBLBindingSource.Filter = "MSVoucherType = '" & "Sales" & "'and MSBranch ='" & BranchCombo.Text & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'and MSUser ='" & UserCombo.Text & "'"
                TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = '" & "Sales Return" & "'and MSBranch ='" & BranchCombo.Text & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'and MSUser ='" & UserCombo.Text & "'"
                TransactionSingleTBLBindingSource2.Filter = "MSVoucherType = '" & "Purchase" & "'and MSBranch ='" & BranchCombo.Text & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'and MSUser ='" & UserCombo.Text & "'"
                TransactionSingleTBLBindingSource3.Filter = "MSVoucherType = '" & "Purchase Return" & "'and MSBranch ='" & BranchCombo.Text & "'and MSDate >= '" & StartDate.Text & "'and MSDate <='" & EndDate.Text & "'and MSUser ='" & UserCombo.Text & "'"

                TransactionsTBLBindingSource.Filter = "MVoucherType = '" & "Sales" & "'and MBranch ='" & BranchCombo.Text & "'and MDate >= '" & StartDate.Text & "'and MDate <='" & EndDate.Text & "'and MUser ='" & UserCombo.Text & "'"

            End If
        End If

        ' Both pickers are set to now so their display text can form the "Report Generated At"
        ' line. The title and the date-range line are built from the same start and end text as
        ' the filters.
        generatedatpicker.Value = Date.Now
        reportgeneratedtime.Value = Date.Now
        pvtittle.Text = "POS Summary"
        pvdatebetween.Text = "Date Between : " & StartDate.Text & " To " & EndDate.Text
        pvrptgenat.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text

        ' Four separate updates write the header values into ReportTittle for the row whose
        ' RptBranch matches BranchCombo.Text. Each one opens the connection and takes a fresh
        ' command from CreateCommand, so parameters from the previous update are not carried over.
        ' If no row matches the branch, the updates change nothing.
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

        conRT.ConnectionString = Form1.DTConText.Text
        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If
        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        ' The opening balance is set to the literal '0' for this branch, so this report always
        ' starts from zero.
        cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '" & "0" & "' where RptBranch = @RptBranch"
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text)
        cmdRT.ExecuteNonQuery()
        conRT.Close()

        ' ReportTittle is refilled after the updates so the dataset, and any report bound to it,
        ' sees the new header texts instead of the copy loaded at the start of this handler.
        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        ' Company and header rows are narrowed to the selected branch so the report header shows
        ' that branch's details. This still uses BranchCombo.Text when AllCheck is checked.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"

        ' Results are shown only after all filters and header updates are in place. The item and
        ' category summaries then run on the filtered data, and salesbtn_Click opens the sales
        ' view.
        TabControl1.Visible = True
        logopnl.Visible = False
        PrintBtn.Visible = True
        SummarizeItems()
        SummarizeCategory()
        salesbtn_Click(sender, e)
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Minimises this form only, leaving the rest of the application as it is.
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Hiding BranchCombo matches the filters in Button4_Click, which drop the branch condition
    ''' when AllCheck is checked.
    ''' </summary>
    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AllCheck.CheckedChanged
        If AllCheck.Checked = True Then
            BranchCombo.Visible = False
        Else
            BranchCombo.Visible = True
        End If
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub
End Class
