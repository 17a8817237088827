/*
 * Sets up the day-summary window when it loads. It fills typed dataset tables from the database,
 * lays out and colours the summary panels and buttons, and applies the session's number format and
 * column visibility to every grid. Session values come from other forms' default instances: the
 * connection string from Form1, and the user name, role, branch, number format and shift setting
 * from MdiMainFrm. It then lists report templates from disk, reads the user's permission for this
 * screen and closes the window when that permission is blocked, and shows one of two shift panels.
 * If any step inside the try block throws, the catch block repeats every step except the template
 * listing.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class DaySummary : Form
    {
        /// <summary>
        /// Runs once when the form is loaded, before it is first shown. The adapter fills sit
        /// outside the try block. An exception from a fill, or one raised again while the catch
        /// block runs, leaves this handler without the rest of the setup.
        /// </summary>
        private void DaySummary_Load(object sender, EventArgs e)
        {
            // Each adapter gets Form1's connection string right before its own Fill, so every
            // table is read from the session's database. Moving a Fill above its connection-string
            // line would make it connect with whatever string the adapter held before.
            ShiftsTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            // Loads only shifts whose user name matches UserLBL and whose status is exactly
            // "Open". A user with no open shift gets no rows from this call.
            ShiftsTableAdapter.FillByUnameStatus(DordaFenDBDataSet.Shifts, My.MyProject.Forms.MdiMainFrm.UserLBL.Text, "Open");
            DaySummaryItemTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            // The item and category tables are filled with no filter arguments.
            DaySummaryItemTableAdapter.Fill(DordaFenDBDataSet.DaySummaryItem);
            DaySummaryCategoryTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            DaySummaryCategoryTableAdapter.Fill(DordaFenDBDataSet.DaySummaryCategory);
            UserAcc2TableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            // The UserAcc2 and BranchHeadTbl tables are also filled without arguments.
            UserAcc2TableAdapter.Fill(DordaFenDBDataSet.UserAcc2);
            BranchHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl);
            // The summary view is the starting page. Panel5 is shown and SummaryBtn turns Crimson,
            // while the five view buttons below are reset to DarkSlateGray so only the summary
            // button stands out.
            Panel5.Visible = true;
            SummaryBtn.BackColor = Color.Crimson;
            // With Dock set to Fill, each control takes the whole client area of its parent
            // container and resizes with it.
            MOPSummaryDataGridView.Dock = DockStyle.Fill;
            MOPBankSummaryDataGridView.Dock = DockStyle.Fill;
            MOPCreditSummaryDataGridView.Dock = DockStyle.Fill;
            MOPEmployeeSummaryDataGridView.Dock = DockStyle.Fill;
            MOPUserSummaryDataGridView.Dock = DockStyle.Fill;
            Panel5.Dock = DockStyle.Fill;
            DaySummaryCategoryDataGridView.Dock = DockStyle.Fill;
            DaySummaryItemDataGridView.Dock = DockStyle.Fill;
            CashDisplay.BackColor = Color.DarkSlateGray;
            BankShowBtn.BackColor = Color.DarkSlateGray;
            CreditBtnshow.BackColor = Color.DarkSlateGray;
            SalesManBtnShow.BackColor = Color.DarkSlateGray;
            UserBtnshow.BackColor = Color.DarkSlateGray;
            // Clears the Visual Basic runtime Err state before the guarded block, so any error
            // recorded in the catch block below comes from this method.
            ProjectData.ClearProjectError();

            try
            {
                // Clearing first means the combo lists only the files found in the folder right
                // now.
                pvtemplatescmb.Items.Clear();
                // Environment.CurrentDirectory is the process working directory, which can differ
                // from the executable's folder. With a working directory of C:\Pos, the search
                // folder is C:\Pos\Templates\Reports\POSSummary.
                string localDirectory = Environment.CurrentDirectory;
                string subDirectory = localDirectory + @"\Templates\Reports\POSSummary";
                // GetFiles lists every file in the folder, whatever its extension, but not files
                // in subfolders. It throws when the folder does not exist, which sends control to
                // the catch block and leaves the template combo empty.
                string[] files = Directory.GetFiles(subDirectory);
                foreach (string file in files)
                {
                    // Only the base name is added. Two files such as Summary.rpt and Summary.xml
                    // would both appear as "Summary".
                    pvtemplatescmb.Items.Add(Path.GetFileNameWithoutExtension(file));
                }

                // The text is used as a .NET numeric format string. For example, "N2" shows 1234.5
                // as 1,234.50 under an en-US culture.
                string comDesimalPlsTxt = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                // Columns 1 to 4 of each of the five MOP grids get the format. The indices follow
                // the designer column order, so adding or reordering columns changes which ones
                // are formatted. A grid with fewer than five columns throws
                // ArgumentOutOfRangeException.
                MOPSummaryDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPSummaryDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPSummaryDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPSummaryDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPBankSummaryDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPBankSummaryDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPBankSummaryDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPBankSummaryDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPCreditSummaryDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPCreditSummaryDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPCreditSummaryDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPCreditSummaryDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPEmployeeSummaryDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPEmployeeSummaryDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPEmployeeSummaryDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPEmployeeSummaryDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPUserSummaryDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPUserSummaryDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPUserSummaryDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPUserSummaryDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                // SalesGrid and DataGridView1, 2 and 3 share one column layout. Each formats
                // columns 9 to 14, 16, 17, 19, 21 and 23, and leaves 15, 18, 20 and 22
                // unformatted. The four lists must change together when that layout changes.
                SalesGrid.Columns[9].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[10].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[11].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[12].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[13].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[14].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[16].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[17].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[19].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[21].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[23].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[9].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[10].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[11].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[12].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[13].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[14].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[16].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[17].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[19].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[21].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[23].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[9].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[10].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[11].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[12].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[13].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[14].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[16].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[17].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[19].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[21].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[23].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[9].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[10].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[11].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[12].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[13].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[14].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[16].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[17].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[19].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[21].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[23].DefaultCellStyle.Format = comDesimalPlsTxt;
                // The tender grid formats its columns 1 to 8 with the same format string.
                ShiftTenderTblDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[5].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[6].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[7].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[8].DefaultCellStyle.Format = comDesimalPlsTxt;
                // All four sales grids hide columns 1, 2, 5, 6, 7 and 18 to 23. Columns 19, 21 and
                // 23 are formatted above and also hidden here. The format stays attached, so it
                // applies again if those columns are made visible later.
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
                // Setting Text fills the filters with the session's branch and user names. This
                // works whether or not that name is among the combo's items.
                BranchCombo.Text = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
                UserCombo.Text = My.MyProject.Forms.MdiMainFrm.UserLBL.Text;

                // The comparison is exact and case-sensitive. Only a role text of "Admin" lets the
                // user choose another user or tick UserallChk. Any other value, including "admin",
                // keeps the filter on the user's own name.
                if (My.MyProject.Forms.MdiMainFrm.UserRollLbl.Text == "Admin")
                {
                    UserCombo.Enabled = true;
                    UserallChk.Enabled = true;
                }
                else
                {
                    UserCombo.Enabled = false;
                    UserallChk.Enabled = false;
                }

                // Whether the branch can be changed follows the Enabled state of MdiMainFrm's
                // branchlbl, not its text. AllCheck is unchecked in both branches, so the view
                // starts with a single branch. The all-branches option is shown only when
                // switching is enabled.
                if (My.MyProject.Forms.MdiMainFrm.branchlbl.Enabled)
                {
                    BranchCombo.Enabled = true;
                    AllCheck.Checked = false;
                    AllCheck.Visible = true;
                }
                else
                {
                    BranchCombo.Enabled = false;
                    AllCheck.Checked = false;
                    AllCheck.Visible = false;
                }

                // con21 and cmd21 are form-level fields. Closing an already open connection first
                // avoids the InvalidOperationException that Open throws on an open connection.
                con21.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                if (con21.State == ConnectionState.Open) con21.Close();
                con21.Open();
                // CreateCommand returns a new command, so the parameter added below is the only
                // one on it.
                cmd21 = con21.CreateCommand();
                cmd21.CommandType = CommandType.Text;
                // The user name is passed as a parameter. The screen name 'Day Summary' is fixed
                // in the SQL text.
                cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Day Summary'";
                cmd21.Parameters.AddWithValue("@PerUserName", My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
                cmd21.ExecuteNonQuery();
                // Only the first column of the first row is read. If the user has no row for this
                // screen, x stays empty and the screen is not blocked. If there are several rows,
                // only the first returned row counts.
                SqlDataReader r = cmd21.ExecuteReader();
                string x = "";
                if (r.Read()) x = r[0].ToString();
                con21.Close();
                // Only the exact text "Block" closes the window. Any other stored value keeps it
                // open.
                if (x == "Block")
                {
                    Interaction.MsgBox("User permission blocked");
                    // Close does not leave this method. The remaining setup below still runs on
                    // the closing form.
                    Close();
                }
                // When the setting is exactly "Allow", Panel23 fills the area, RadioButton2 is
                // selected and RadioButton1 is hidden so it cannot be picked. Any other value
                // shows Panel24 with RadioButton1 visible and selected. Each branch hides the
                // other panel, so only one of the two filled panels is visible.
                if (My.MyProject.Forms.MdiMainFrm.CompolsoryShiftTxt.Text == "Allow")
                {
                    Panel23.Dock = DockStyle.Fill;
                    Panel23.Visible = true;
                    Panel24.Visible = false;
                    RadioButton2.Checked = true;
                    RadioButton1.Visible = false;
                }
                else
                {
                    Panel24.Dock = DockStyle.Fill;
                    Panel24.Visible = true;
                    Panel23.Visible = false;
                    RadioButton1.Visible = true;
                    RadioButton1.Checked = true;
                }

                // Shows the background image of MenueFrm's LogoPnl. If that panel has no
                // background image, logopnl shows none.
                logopnl.Image = My.MyProject.Forms.MenueFrm.LogoPnl.BackgroundImage;
            }
            catch (Exception ex1)
            {
                // Stores the caught exception in the Visual Basic Err object, where Err-based code
                // can read it until it is cleared at the end of this block. The user gets no
                // message about the failure.
                ProjectData.SetProjectError(ex1);
                // From here the catch block repeats the try block after its template listing, so a
                // failed folder read still leaves the form set up. Any change to one copy has to
                // be made to the other as well. Nothing below is guarded, so an exception raised
                // again here leaves the Load handler.
                string comDesimalPlsTxt = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                // Uses the same MOP grid formatting as the try block: columns 1 to 4 of each of
                // the five grids.
                MOPSummaryDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPSummaryDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPSummaryDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPSummaryDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPBankSummaryDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPBankSummaryDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPBankSummaryDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPBankSummaryDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPCreditSummaryDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPCreditSummaryDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPCreditSummaryDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPCreditSummaryDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPEmployeeSummaryDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPEmployeeSummaryDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPEmployeeSummaryDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPEmployeeSummaryDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPUserSummaryDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPUserSummaryDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPUserSummaryDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                MOPUserSummaryDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                // Uses the same sales-grid format columns as the try block: 9 to 14, 16, 17, 19,
                // 21 and 23.
                SalesGrid.Columns[9].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[10].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[11].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[12].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[13].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[14].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[16].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[17].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[19].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[21].DefaultCellStyle.Format = comDesimalPlsTxt;
                SalesGrid.Columns[23].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[9].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[10].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[11].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[12].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[13].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[14].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[16].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[17].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[19].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[21].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView1.Columns[23].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[9].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[10].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[11].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[12].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[13].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[14].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[16].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[17].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[19].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[21].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView2.Columns[23].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[9].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[10].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[11].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[12].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[13].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[14].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[16].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[17].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[19].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[21].DefaultCellStyle.Format = comDesimalPlsTxt;
                DataGridView3.Columns[23].DefaultCellStyle.Format = comDesimalPlsTxt;
                // Formats tender columns 1 to 8, as the try block does.
                ShiftTenderTblDataGridView.Columns[1].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[2].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[3].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[4].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[5].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[6].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[7].DefaultCellStyle.Format = comDesimalPlsTxt;
                ShiftTenderTblDataGridView.Columns[8].DefaultCellStyle.Format = comDesimalPlsTxt;
                // Hides the same columns as the try block: 1, 2, 5, 6, 7 and 18 to 23 in each
                // sales grid.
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
                // Fills the branch and user filters from the main form's labels, as in the try
                // block.
                BranchCombo.Text = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
                UserCombo.Text = My.MyProject.Forms.MdiMainFrm.UserLBL.Text;

                // Applies the same exact, case-sensitive "Admin" check that controls the user
                // filter.
                if (My.MyProject.Forms.MdiMainFrm.UserRollLbl.Text == "Admin")
                {
                    UserCombo.Enabled = true;
                    UserallChk.Enabled = true;
                }
                else
                {
                    UserCombo.Enabled = false;
                    UserallChk.Enabled = false;
                }

                // Again follows branchlbl's Enabled state, and leaves AllCheck unchecked in both
                // branches.
                if (My.MyProject.Forms.MdiMainFrm.branchlbl.Enabled)
                {
                    BranchCombo.Enabled = true;
                    AllCheck.Checked = false;
                    AllCheck.Visible = true;
                }
                else
                {
                    BranchCombo.Enabled = false;
                    AllCheck.Checked = false;
                    AllCheck.Visible = false;
                }

                // Repeats the permission query from the try block. If the connection string or
                // database is what failed above, this throws again and ends the handler.
                con21.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                if (con21.State == ConnectionState.Open) con21.Close();
                con21.Open();
                cmd21 = con21.CreateCommand();
                cmd21.CommandType = CommandType.Text;
                cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Day Summary'";
                cmd21.Parameters.AddWithValue("@PerUserName", My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
                cmd21.ExecuteNonQuery();
                SqlDataReader r = cmd21.ExecuteReader();
                // With no permission row, x stays empty and the form stays open.
                string x = "";
                if (r.Read()) x = r[0].ToString();
                con21.Close();
                if (x == "Block")
                {
                    Interaction.MsgBox("User permission blocked");
                    // The form closes only when the stored value is exactly "Block", and the
                    // statements below still run.
                    Close();
                }
                // Shows the same shift panel as the try block: Panel23 for "Allow" and Panel24
                // otherwise.
                if (My.MyProject.Forms.MdiMainFrm.CompolsoryShiftTxt.Text == "Allow")
                {
                    Panel23.Dock = DockStyle.Fill;
                    Panel23.Visible = true;
                    Panel24.Visible = false;
                    RadioButton2.Checked = true;
                    RadioButton1.Visible = false;
                }
                else
                {
                    Panel24.Dock = DockStyle.Fill;
                    Panel24.Visible = true;
                    Panel23.Visible = false;
                    RadioButton1.Visible = true;
                    RadioButton1.Checked = true;
                }

                // Shows the same logo image from MenueFrm as the try block.
                logopnl.Image = My.MyProject.Forms.MenueFrm.LogoPnl.BackgroundImage;
                // Clears the Err state only once the repeated setup has finished. If anything
                // above in this block throws first, the recorded error stays set.
                ProjectData.ClearProjectError();
            }
        }
    }
}
