/*
 * Drives the print, template and view-switching side of the day summary form. It toggles detail
 * columns across four grids, swaps which summary grid is shown, loads the chosen report template
 * into ReportViewer1, and copies, imports or deletes template files. The last template picked is
 * kept as a single text line in POSSummary.dll in the application directory:
 * pvtemplatepreviewbtn_Click writes it and PrintBtn_Click reads it back. CloseShift loads every
 * table for the shift in ShiftIDLabel1 and splits the shift rows by voucher type. It then writes
 * the title, date range and generation time into the branch's ReportTittle row and reads that
 * table back so the report sees the new values. Most database work takes its connection string
 * from the DTConText text box on Form1, so that must hold a usable value first.
 */
using System;
using System.Data;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DordaFen.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen;

public partial class DaySummary
{
    /// <summary>
    /// Shows or hides the same eleven column indexes (1, 2, 5, 6, 7 and 18 through 23) on
    /// SalesGrid, DataGridView1, DataGridView2 and DataGridView3 at once, so the four grids keep
    /// one layout. Every grid needs at least 24 columns, or the index 23 access throws.
    /// </summary>
    private void CheckBox1_CheckedChanged(object sender, EventArgs e)
    {
        // The check box state is the only input, and both branches touch the same indexes, so
        // unchecking after checking restores the previous layout exactly.
        if (CheckBox1.Checked)
        {
            SalesGrid.Columns[1].Visible = true;
            SalesGrid.Columns[2].Visible = true;
            SalesGrid.Columns[5].Visible = true;
            SalesGrid.Columns[6].Visible = true;
            SalesGrid.Columns[7].Visible = true;
            SalesGrid.Columns[18].Visible = true;
            SalesGrid.Columns[19].Visible = true;
            SalesGrid.Columns[20].Visible = true;
            SalesGrid.Columns[21].Visible = true;
            SalesGrid.Columns[22].Visible = true;
            SalesGrid.Columns[23].Visible = true;
            DataGridView1.Columns[1].Visible = true;
            DataGridView1.Columns[2].Visible = true;
            DataGridView1.Columns[5].Visible = true;
            DataGridView1.Columns[6].Visible = true;
            DataGridView1.Columns[7].Visible = true;
            DataGridView1.Columns[18].Visible = true;
            DataGridView1.Columns[19].Visible = true;
            DataGridView1.Columns[20].Visible = true;
            DataGridView1.Columns[21].Visible = true;
            DataGridView1.Columns[22].Visible = true;
            DataGridView1.Columns[23].Visible = true;
            DataGridView2.Columns[1].Visible = true;
            DataGridView2.Columns[2].Visible = true;
            DataGridView2.Columns[5].Visible = true;
            DataGridView2.Columns[6].Visible = true;
            DataGridView2.Columns[7].Visible = true;
            DataGridView2.Columns[18].Visible = true;
            DataGridView2.Columns[19].Visible = true;
            DataGridView2.Columns[20].Visible = true;
            DataGridView2.Columns[21].Visible = true;
            DataGridView2.Columns[22].Visible = true;
            DataGridView2.Columns[23].Visible = true;
            DataGridView3.Columns[1].Visible = true;
            DataGridView3.Columns[2].Visible = true;
            DataGridView3.Columns[5].Visible = true;
            DataGridView3.Columns[6].Visible = true;
            DataGridView3.Columns[7].Visible = true;
            DataGridView3.Columns[18].Visible = true;
            DataGridView3.Columns[19].Visible = true;
            DataGridView3.Columns[20].Visible = true;
            DataGridView3.Columns[21].Visible = true;
            DataGridView3.Columns[22].Visible = true;
            DataGridView3.Columns[23].Visible = true;
        }
        else
        {
            // Mirror of the branch above with false, hiding the extra columns on all four grids.
            SalesGrid.Columns[1].Visible = false;
            SalesGrid.Columns[2].Visible = false;
            SalesGrid.Columns[5].Visible = false;
            SalesGrid.Columns[6].Visible = false;
            SalesGrid.Columns[7].Visible = false;
            SalesGrid.Columns[18].Visible = false;
            SalesGrid.Columns[19].Visible = false;
            SalesGrid.Columns[20].Visible = false;
            SalesGrid.Columns[21].Visible = false;
            SalesGrid.Columns[22].Visible = false;
            SalesGrid.Columns[23].Visible = false;
            DataGridView1.Columns[1].Visible = false;
            DataGridView1.Columns[2].Visible = false;
            DataGridView1.Columns[5].Visible = false;
            DataGridView1.Columns[6].Visible = false;
            DataGridView1.Columns[7].Visible = false;
            DataGridView1.Columns[18].Visible = false;
            DataGridView1.Columns[19].Visible = false;
            DataGridView1.Columns[20].Visible = false;
            DataGridView1.Columns[21].Visible = false;
            DataGridView1.Columns[22].Visible = false;
            DataGridView1.Columns[23].Visible = false;
            DataGridView2.Columns[1].Visible = false;
            DataGridView2.Columns[2].Visible = false;
            DataGridView2.Columns[5].Visible = false;
            DataGridView2.Columns[6].Visible = false;
            DataGridView2.Columns[7].Visible = false;
            DataGridView2.Columns[18].Visible = false;
            DataGridView2.Columns[19].Visible = false;
            DataGridView2.Columns[20].Visible = false;
            DataGridView2.Columns[21].Visible = false;
            DataGridView2.Columns[22].Visible = false;
            DataGridView2.Columns[23].Visible = false;
            DataGridView3.Columns[1].Visible = false;
            DataGridView3.Columns[2].Visible = false;
            DataGridView3.Columns[5].Visible = false;
            DataGridView3.Columns[6].Visible = false;
            DataGridView3.Columns[7].Visible = false;
            DataGridView3.Columns[18].Visible = false;
            DataGridView3.Columns[19].Visible = false;
            DataGridView3.Columns[20].Visible = false;
            DataGridView3.Columns[21].Visible = false;
            DataGridView3.Columns[22].Visible = false;
            DataGridView3.Columns[23].Visible = false;
        }
    }

    /// <summary>
    /// Opens the print preview for the last saved template, points ReportViewer1 at its .rdlc file,
    /// moves to tab index 5 and swaps the button and panel set into preview mode.
    /// </summary>
    private void PrintBtn_Click(object sender, EventArgs e)
    {
        try
        {
            string directoryPath = MyProject.Application.Info.DirectoryPath;
            string filename = directoryPath + "\\POSSummary.dll";
            // The name file is read as plain text. If it cannot be opened, the exception jumps to
            // the catch block, which repeats the layout steps using whatever name the combo
            // already holds.
            StreamReader streamReader = MyProject.Computer.FileSystem.OpenTextFileReader(filename);
            string text = streamReader.ReadLine();
            // CompareString treats null as an empty string, so both an empty first line and an
            // empty file (where ReadLine returns null) leave the combo text unchanged.
            if (Operators.CompareString(text, "", false) != 0)
            {
                pvtemplatescmb.Text = text;
            }
            streamReader.Close();
            ReportViewer1.Visible = true;
            ReportViewer1.Dock = DockStyle.Fill;
            // The report path is built from Environment.CurrentDirectory, while the name file uses
            // the application directory. Both point at the same folder only when the process runs
            // from the application folder. Example: a template named "Basic" loads
            // Templates\Reports\POSSummary\Basic.rdlc.
            ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + "\\Templates\\Reports\\POSSummary\\" + pvtemplatescmb.Text + ".rdlc";
            ReportViewer1.RefreshReport();
            TabControl1.SelectedIndex = 5;
            // In preview mode only BackBtn stays as a way out. Button1, CloseBtn and PrintBtn are
            // hidden, and Panel20 takes the place of Panel18.
            Button1.Visible = false;
            CloseBtn.Visible = false;
            BackBtn.Visible = true;
            Panel18.Visible = false;
            Panel20.Visible = true;
            PrintBtn.Visible = false;
        }
        catch (Exception projectError)
        {
            // Repeats the try block's steps so the preview still opens when the name file is
            // missing or unreadable. An exception raised inside these repeated steps is not caught
            // here.
            ProjectData.SetProjectError(projectError);
            ReportViewer1.Visible = true;
            ReportViewer1.Dock = DockStyle.Fill;
            ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + "\\Templates\\Reports\\POSSummary\\" + pvtemplatescmb.Text + ".rdlc";
            ReportViewer1.RefreshReport();
            TabControl1.SelectedIndex = 5;
            Button1.Visible = false;
            CloseBtn.Visible = false;
            BackBtn.Visible = true;
            Panel18.Visible = false;
            Panel20.Visible = true;
            PrintBtn.Visible = false;
            ProjectData.ClearProjectError();
        }
    }

    /// <summary>
    /// Saves the selected template name as the default and reloads the preview with it. If nothing
    /// is selected, it shows a prompt and returns before any file is touched.
    /// </summary>
    private void pvtemplatepreviewbtn_Click(object sender, EventArgs e)
    {
        if (Operators.CompareString(pvtemplatescmb.Text, "", false) == 0)
        {
            Interaction.MsgBox("Please select a template");
            return;
        }
        string directoryPath = MyProject.Application.Info.DirectoryPath;
        string path = directoryPath + "\\POSSummary.dll";
        string path2 = path;
        // Deleting the old file first means the append-mode writer starts from empty, so the file
        // always holds just one line, which is what PrintBtn_Click reads.
        if (File.Exists(path2))
        {
            File.Delete(path2);
        }
        StreamWriter streamWriter = MyProject.Computer.FileSystem.OpenTextFileWriter(path, appendToFile: true);
        streamWriter.WriteLine(pvtemplatescmb.Text);
        streamWriter.Close();
        // The preview reloads straight away, so the viewer shows the template that was just saved.
        ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + "\\Templates\\Reports\\POSSummary\\" + pvtemplatescmb.Text + ".rdlc";
        ReportViewer1.RefreshReport();
    }

    private void pttempsettlink_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
    {
        // Opens the template menu at the mouse pointer, using screen coordinates from
        // Cursor.Position.
        ContextMenuStrip1.Show(Cursor.Position.X, Cursor.Position.Y);
    }

    /// <summary>
    /// Passes the report kind "POSSummary" and the current template name to TemplateCopyFrm and
    /// waits for the modal dialog. This form then closes, whatever the dialog returned.
    /// </summary>
    private void CopyTemplateToolStripMenuItem_Click(object sender, EventArgs e)
    {
        MyProject.Forms.TemplateCopyFrm.TittleHead.Text = "POSSummary";
        MyProject.Forms.TemplateCopyFrm.PrecentName.Text = pvtemplatescmb.Text;
        MyProject.Forms.TemplateCopyFrm.ShowDialog();
        Close();
    }

    private void DownloadTemplateToolStripMenuItem_Click(object sender, EventArgs e)
    {
        // Process.Start with a web address opens it through the shell, normally in the default
        // browser. The form stays open.
        Process.Start("https://templates.example/templates-day-summary-pos/");
    }

    /// <summary>
    /// Opens TemplateImportFrm without blocking, as a child window of MdiMainFrm, and sets its
    /// heading to "POSSummary" after showing it. This form then closes.
    /// </summary>
    private void ImportTemplatesFromFileToolStripMenuItem_Click(object sender, EventArgs e)
    {
        MyProject.Forms.TemplateImportFrm.MdiParent = MyProject.Forms.MdiMainFrm;
        MyProject.Forms.TemplateImportFrm.Show();
        MyProject.Forms.TemplateImportFrm.linkhead.Text = "POSSummary";
        Close();
    }

    /// <summary>
    /// Deletes the .rdlc file named in pvtemplatescmb, resolved against the application directory
    /// rather than the working directory the viewer uses.
    /// </summary>
    private void DeleteTemplateToolStripMenuItem_Click(object sender, EventArgs e)
    {
        try
        {
            string directoryPath = MyProject.Application.Info.DirectoryPath;
            string path = directoryPath + "\\Templates\\Reports\\POSSummary\\" + pvtemplatescmb.Text + ".rdlc";
            string path2 = path;
            // File.Delete does not throw when the file is absent, so the success message and Close
            // also run when no such template existed.
            File.Delete(path2);
            Interaction.MsgBox("Successfully Deleted.");
            Close();
        }
        catch (Exception projectError)
        {
            // Errors such as an invalid file name or a locked file are dropped without a message,
            // and the form stays open.
            ProjectData.SetProjectError(projectError);
            ProjectData.ClearProjectError();
        }
    }

    /// <summary>
    /// Returns to the overview. It hides all seven detail grids, resets the seven view buttons to
    /// DarkSlateGray, shows Panel5 and marks SummaryBtn as selected with Crimson.
    /// </summary>
    private void SummaryBtn_Click(object sender, EventArgs e)
    {
        MOPSummaryDataGridView.Visible = false;
        MOPBankSummaryDataGridView.Visible = false;
        MOPCreditSummaryDataGridView.Visible = false;
        MOPEmployeeSummaryDataGridView.Visible = false;
        MOPUserSummaryDataGridView.Visible = false;
        DaySummaryCategoryDataGridView.Visible = false;
        DaySummaryItemDataGridView.Visible = false;
        CashDisplay.BackColor = Color.DarkSlateGray;
        BankShowBtn.BackColor = Color.DarkSlateGray;
        CreditBtnshow.BackColor = Color.DarkSlateGray;
        SalesManBtnShow.BackColor = Color.DarkSlateGray;
        UserBtnshow.BackColor = Color.DarkSlateGray;
        ItemBtn.BackColor = Color.DarkSlateGray;
        CategoryBtn.BackColor = Color.DarkSlateGray;
        Panel5.Visible = true;
        SummaryBtn.BackColor = Color.Crimson;
    }

    private void FillByMSDateRangeToolStripButton_Click(object sender, EventArgs e)
    {
        try
        {
            // The two date text boxes are passed as text. A value the query cannot use raises an
            // exception, and its message is shown.
            TransactionSingleTBLTableAdapter.FillByMSDateRange(DordaFenDBDataSet.TransactionSingleTBL, MSDateToolStripTextBox1.Text, MSDate2ToolStripTextBox1.Text);
        }
        catch (Exception projectError)
        {
            ProjectData.SetProjectError(projectError);
            Exception ex = projectError;
            MessageBox.Show(ex.Message);
            ProjectData.ClearProjectError();
        }
    }

    /// <summary>
    /// UserCombo is offered only when the all-users box is unchecked, since a single user is picked
    /// only then.
    /// </summary>
    private void UserallChk_CheckedChanged(object sender, EventArgs e)
    {
        if (UserallChk.Checked)
        {
            UserCombo.Visible = false;
        }
        else
        {
            UserCombo.Visible = true;
        }
    }

    private void FillByDateRangeToolStripButton_Click(object sender, EventArgs e)
    {
        try
        {
            // Same pattern as the MS date range fill, but on TransactionsTBL with its own pair of
            // date boxes.
            TransactionsTBLTableAdapter.FillByDateRange(DordaFenDBDataSet.TransactionsTBL, MDateToolStripTextBox.Text, MDate2ToolStripTextBox.Text);
        }
        catch (Exception projectError)
        {
            ProjectData.SetProjectError(projectError);
            Exception ex = projectError;
            MessageBox.Show(ex.Message);
            ProjectData.ClearProjectError();
        }
    }

    /// <summary>
    /// Same pattern as SummaryBtn_Click, except only DaySummaryItemDataGridView is shown, ItemBtn
    /// takes the Crimson highlight and Panel5 is hidden.
    /// </summary>
    private void ItemBtn_Click(object sender, EventArgs e)
    {
        MOPSummaryDataGridView.Visible = false;
        MOPBankSummaryDataGridView.Visible = false;
        MOPCreditSummaryDataGridView.Visible = false;
        MOPEmployeeSummaryDataGridView.Visible = false;
        MOPUserSummaryDataGridView.Visible = false;
        DaySummaryItemDataGridView.Visible = true;
        DaySummaryCategoryDataGridView.Visible = false;
        CashDisplay.BackColor = Color.DarkSlateGray;
        BankShowBtn.BackColor = Color.DarkSlateGray;
        CreditBtnshow.BackColor = Color.DarkSlateGray;
        SalesManBtnShow.BackColor = Color.DarkSlateGray;
        UserBtnshow.BackColor = Color.DarkSlateGray;
        ItemBtn.BackColor = Color.Crimson;
        CategoryBtn.BackColor = Color.DarkSlateGray;
        Panel5.Visible = false;
        SummaryBtn.BackColor = Color.DarkSlateGray;
    }

    /// <summary>
    /// Same pattern again for the category grid. Each view handler sets every grid and button
    /// explicitly, so the result does not depend on which view was active before.
    /// </summary>
    private void CategoryBtn_Click(object sender, EventArgs e)
    {
        MOPSummaryDataGridView.Visible = false;
        MOPBankSummaryDataGridView.Visible = false;
        MOPCreditSummaryDataGridView.Visible = false;
        MOPEmployeeSummaryDataGridView.Visible = false;
        MOPUserSummaryDataGridView.Visible = false;
        DaySummaryItemDataGridView.Visible = false;
        DaySummaryCategoryDataGridView.Visible = true;
        CashDisplay.BackColor = Color.DarkSlateGray;
        BankShowBtn.BackColor = Color.DarkSlateGray;
        CreditBtnshow.BackColor = Color.DarkSlateGray;
        SalesManBtnShow.BackColor = Color.DarkSlateGray;
        UserBtnshow.BackColor = Color.DarkSlateGray;
        ItemBtn.BackColor = Color.DarkSlateGray;
        CategoryBtn.BackColor = Color.Crimson;
        Panel5.Visible = false;
        SummaryBtn.BackColor = Color.DarkSlateGray;
    }

    private void FillByUnameStatusToolStripButton_Click(object sender, EventArgs e)
    {
        try
        {
            // Fills Shifts by the user name and status typed in the toolbar. Any failure is shown
            // in a message box instead of being thrown.
            ShiftsTableAdapter.FillByUnameStatus(DordaFenDBDataSet.Shifts, UserNameToolStripTextBox.Text, StatusToolStripTextBox.Text);
        }
        catch (Exception projectError)
        {
            ProjectData.SetProjectError(projectError);
            Exception ex = projectError;
            MessageBox.Show(ex.Message);
            ProjectData.ClearProjectError();
        }
    }

    /// <summary>
    /// Loads everything for the shift whose id is in ShiftIDLabel1 and prepares the report. It
    /// writes the header rows, sets up the branch filters, builds the item and category summaries
    /// and runs the sales view. The string result is always null.
    /// </summary>
    public string CloseShift()
    {
        // Each adapter gets the connection string just before its fill, so every table here comes
        // from the same database.
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        TransactionSingleTBLTableAdapter.FillByMSShift(DordaFenDBDataSet.TransactionSingleTBL, ShiftIDLabel1.Text);
        TransactionsTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        TransactionsTBLTableAdapter.FillByMShift(DordaFenDBDataSet.TransactionsTBL, ShiftIDLabel1.Text);
        ReportTittleTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle);
        CompanyTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL);
        MOPUserSummaryTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        MOPUserSummaryTableAdapter.Fill(DordaFenDBDataSet.MOPUserSummary);
        MOPEmployeeSummaryTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        MOPEmployeeSummaryTableAdapter.Fill(DordaFenDBDataSet.MOPEmployeeSummary);
        MOPCreditSummaryTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        MOPCreditSummaryTableAdapter.Fill(DordaFenDBDataSet.MOPCreditSummary);
        MOPBankSummaryTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        MOPBankSummaryTableAdapter.Fill(DordaFenDBDataSet.MOPBankSummary);
        MOPSummaryTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        MOPSummaryTableAdapter.Fill(DordaFenDBDataSet.MOPSummary);
        ShiftTenderTblTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        // Conversions.ToInteger throws if ShiftIDLabel1 does not hold a whole number. By then, the
        // fills above have already run.
        ShiftTenderTblTableAdapter.FillByTShiftID(DordaFenDBDataSet.ShiftTenderTbl, Conversions.ToInteger(ShiftIDLabel1.Text));
        // These four binding sources split the same shift rows by voucher type. For shift 12 the
        // first filter reads MSVoucherType = 'Sales'and MSShift = '12', with the id compared as
        // text.
        TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales'and MSShift = '" + ShiftIDLabel1.Text + "'";
        TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Sales Return'and MSShift = '" + ShiftIDLabel1.Text + "'";
        TransactionSingleTBLBindingSource2.Filter = "MSVoucherType = 'Purchase'and MSShift = '" + ShiftIDLabel1.Text + "'";
        TransactionSingleTBLBindingSource3.Filter = "MSVoucherType = 'Purchase Return'and MSShift = '" + ShiftIDLabel1.Text + "'";
        TransactionsTBLBindingSource.Filter = "MVoucherType = 'Sales'and MShift = '" + ShiftIDLabel1.Text + "'";
        // Both pickers are set to the current time so that their Text values supply the date and
        // time parts of the generated-at line.
        generatedatpicker.Value = DateTime.Now;
        reportgeneratedtime.Value = DateTime.Now;
        pvtittle.Text = "POS Summary";
        // Example: opening "01/03" and closing "01/04" give "01/03 To 01/04".
        pvdatebetween.Text = OpeningDateLabel1.Text + " To " + ClosingDateLabel1.Text;
        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
        // The same connection and command pattern repeats four times. Any open connection is
        // closed first, so Open does not fail on a connection that is already open.
        conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        if (conRT.State == ConnectionState.Open)
        {
            conRT.Close();
        }
        conRT.Open();
        // A new command is created for each update, so parameters added for one statement never
        // carry over to the next.
        cmdRT = conRT.CreateCommand();
        cmdRT.CommandType = CommandType.Text;
        // The update applies to every ReportTittle row whose RptBranch equals the BranchCombo
        // text. If no row matches, nothing changes and no error is raised.
        cmdRT.CommandText = "Update ReportTittle SET RptTittle = @RptTittle where RptBranch = @RptBranch";
        cmdRT.Parameters.AddWithValue("@RptTittle", pvtittle.Text);
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
        cmdRT.ExecuteNonQuery();
        conRT.Close();
        conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        if (conRT.State == ConnectionState.Open)
        {
            conRT.Close();
        }
        conRT.Open();
        cmdRT = conRT.CreateCommand();
        cmdRT.CommandType = CommandType.Text;
        // Stores the opening-to-closing range built above for the same branch rows.
        cmdRT.CommandText = "Update ReportTittle SET RptDateFrmAndTo = @RptDateFrmAndTo where RptBranch = @RptBranch";
        cmdRT.Parameters.AddWithValue("@RptDateFrmAndTo", pvdatebetween.Text);
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
        cmdRT.ExecuteNonQuery();
        conRT.Close();
        conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        if (conRT.State == ConnectionState.Open)
        {
            conRT.Close();
        }
        conRT.Open();
        cmdRT = conRT.CreateCommand();
        cmdRT.CommandType = CommandType.Text;
        // Stores the "Report Generated At" line built above for the same branch rows.
        cmdRT.CommandText = "Update ReportTittle SET ReportGeneratedAt = @ReportGeneratedAt where RptBranch = @RptBranch";
        cmdRT.Parameters.AddWithValue("@ReportGeneratedAt", pvrptgenat.Text);
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
        cmdRT.ExecuteNonQuery();
        conRT.Close();
        conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        if (conRT.State == ConnectionState.Open)
        {
            conRT.Close();
        }
        conRT.Open();
        cmdRT = conRT.CreateCommand();
        cmdRT.CommandType = CommandType.Text;
        // OpeningBalance is reset to the text value '0' for the branch, and no other parameter is
        // used.
        cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '0' where RptBranch = @RptBranch";
        cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
        cmdRT.ExecuteNonQuery();
        conRT.Close();
        // Refilling after the updates replaces the ReportTittle copy loaded earlier, which still
        // held the old values, so the report reads what was just written.
        ReportTittleTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
        ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle);
        // Both filters narrow the company and title rows to the branch in BranchCombo, matching
        // the rows the updates changed.
        CompanyTBLBindingSource.Filter = "ComBranch = '" + BranchCombo.Text + "'";
        ReportTittleBindingSource.Filter = "RptBranch = '" + BranchCombo.Text + "'";
        TabControl1.Visible = true;
        logopnl.Visible = false;
        PrintBtn.Visible = true;
        // Builds the item and category summaries once the shift tables are loaded and filtered.
        SummarizeItems();
        SummarizeCategory();
        string result = null;
        object sender = null;
        EventArgs e = null;
        // The sales handler is called directly with a null sender and null arguments, so it must
        // not rely on either.
        salesbtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        return result;
    }
}
