/*
 * Runs the project dashboard's searches and its project actions. SearchBtnn_Click and the
 * tool-strip buttons refill DordaFenDBDataSet.ProjectHead through ProjectHeadTableAdapter. The
 * link and button handlers open other forms for the project whose number is in ProjVcNoTextBox.
 * Each guarded action first reads the PView value for the current user (MdiMainFrm.UserLBL) and
 * one action name from UsrPrmiss, using the shared con21/cmd21 pair, and stores it in the
 * newpermission label; the exact text "Block" stops the action. Target forms are the My.Forms
 * default instances, parented to MdiMainFrm and filled through their public controls.
 */
using System;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class ProjectDashboard : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Runs the search chosen in ItemSearchModeComboBox, limited to the branch in
        /// MdiMainFrm.branchlbl and, unless SelectionLbl reads "All", to the project status named
        /// in SelectionLbl. Results replace the rows in DordaFenDBDataSet.ProjectHead.
        /// </summary>
        private void SearchBtnn_Click(object sender, EventArgs e)
        {
            // Empty search text does nothing: no query runs and focus does not move. The text is
            // not trimmed, so a lone space counts as a search term and is passed on as typed.
            if ((Operators.CompareString(this.SearchText2.Text, string.Empty, false) != 0))
            {
                // Each mode is tested in its own if, not an else-if chain. The combo text is
                // compared case-sensitively (binary compare), and the eight literals all differ,
                // so at most one branch runs. A mode text that matches none of them runs no query
                // but still reaches the focus call at the end.
                if ((Operators.CompareString(this.ItemSearchModeComboBox.Text, "Project No Search", false) == 0))
                {
                    // The project number must convert to an integer. Text such as "12A" makes
                    // Conversions.ToInteger throw; the error is shown as a message and no
                    // query runs.
                    int projNo;
                    try
                    {
                        projNo = Conversions.ToInteger(this.SearchText2.Text);
                    }
                    catch (global::System.Exception ex)
                    {
                        global::System.Windows.Forms.MessageBox.Show(ex.Message);
                        // Returning here also skips the SearchText2.Focus call at the end of the
                        // method.
                        return;
                    }
                    // Only the exact text "All" picks the branch-only query. Any other
                    // SelectionLbl text, including an empty label, is passed as the status
                    // parameter of the status-filtered query.
                    if ((Operators.CompareString(this.SelectionLbl.Text, "All", false) == 0))
                    {
                        // The connection string is copied from Form1.DTConText before every fill,
                        // so the current value of that box decides which database each search
                        // hits.
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        // The number is wrapped in new int? because the adapter's parameter is
                        // nullable. The branch text from MdiMainFrm.branchlbl is passed as the
                        // second filter.
                        this.ProjectHeadTableAdapter.FillByProjVcNoProjBranchEquel(this.DordaFenDBDataSet.ProjectHead, new int?(projNo), global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    }
                    else
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        // The status-filtered form of the number search, with the same number.
                        this.ProjectHeadTableAdapter.FillByProjVcNoProjBranchProjectStatus(this.DordaFenDBDataSet.ProjectHead, new int?(projNo), global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, this.SelectionLbl.Text);
                    }
                }

                // The text modes from here on pass SearchText2.Text unconverted, so they cannot
                // fail on input format here. They have no try/catch, so a database error from a
                // fill leaves the click handler.
                if ((Operators.CompareString(this.ItemSearchModeComboBox.Text, "Description Search", false) == 0))
                {
                    if ((Operators.CompareString(this.SelectionLbl.Text, "All", false) == 0))
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectDescriptionProjBranch(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    }
                    else
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectDescriptionProjBranchProjectStatus(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, this.SelectionLbl.Text);
                    }
                }

                if ((Operators.CompareString(this.ItemSearchModeComboBox.Text, "Reference Search", false) == 0))
                {
                    if ((Operators.CompareString(this.SelectionLbl.Text, "All", false) == 0))
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectReferenceProjBranch(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    }
                    else
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectReferenceProjBranchProjectStatus(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, this.SelectionLbl.Text);
                    }
                }

                if ((Operators.CompareString(this.ItemSearchModeComboBox.Text, "Customer Search", false) == 0))
                {
                    if ((Operators.CompareString(this.SelectionLbl.Text, "All", false) == 0))
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectCustomerProjBranch(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    }
                    else
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectCustomerProjBranchProjectStatus(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, this.SelectionLbl.Text);
                    }
                }

                // Mobile numbers travel as text, so leading zeros and signs such as "+" reach the
                // query unchanged, unlike the integer project-number path.
                if ((Operators.CompareString(this.ItemSearchModeComboBox.Text, "Customer Mob Search", false) == 0))
                {
                    if ((Operators.CompareString(this.SelectionLbl.Text, "All", false) == 0))
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectCustomerMobileProjBranch(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    }
                    else
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectCustomerMobileProjBranchProjectStatus(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, this.SelectionLbl.Text);
                    }
                }

                if ((Operators.CompareString(this.ItemSearchModeComboBox.Text, "Supervisor Search", false) == 0))
                {
                    if ((Operators.CompareString(this.SelectionLbl.Text, "All", false) == 0))
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectSupervaisorProjBranch(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    }
                    else
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectSupervaisorProjBranchProjectStatus(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, this.SelectionLbl.Text);
                    }
                }

                if ((Operators.CompareString(this.ItemSearchModeComboBox.Text, "Assigned Person Search", false) == 0))
                {
                    if ((Operators.CompareString(this.SelectionLbl.Text, "All", false) == 0))
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectAssignedPersonsProjBranch(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    }
                    else
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectAssignedPersonsProjBranchProjectStatus(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, this.SelectionLbl.Text);
                    }
                }

                // Job Reference Search uses the RefNo queries, which are separate from the
                // ProjectReference queries used by Reference Search above.
                if ((Operators.CompareString(this.ItemSearchModeComboBox.Text, "Job Reference Search", false) == 0))
                {
                    if ((Operators.CompareString(this.SelectionLbl.Text, "All", false) == 0))
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectRefNoProjBranch(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    }
                    else
                    {
                        this.ProjectHeadTableAdapter.Connection.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                        this.ProjectHeadTableAdapter.FillByProjectRefNoProjBranchProjectStatus(this.DordaFenDBDataSet.ProjectHead, this.SearchText2.Text, global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, this.SelectionLbl.Text);
                    }
                }

                // Focus returns to the search box after every non-empty search, whether or not a
                // mode matched.
                this.SearchText2.Focus();
            }
        }

        /// <summary>
        /// Each tool-strip handler filters on one field only, with no branch or status filter. None
        /// of them resets the connection string, so each runs against whatever string the adapter
        /// last held.
        /// </summary>
        private void FillByProjVcNoToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                // A non-integer in ProjVcNoToolStripTextBox throws before Fill is called. The
                // message box reports it, and the ProjectHead table keeps its previous rows.
                this.ProjectHeadTableAdapter.FillByProjVcNo(this.DordaFenDBDataSet.ProjectHead, new int?(Conversions.ToInteger(this.ProjVcNoToolStripTextBox.Text)));
            }
            catch (global::System.Exception ex)
            {
                global::System.Windows.Forms.MessageBox.Show(ex.Message);
            }
        }

        private void FillByProjectDescriptionToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                this.ProjectHeadTableAdapter.FillByProjectDescription(this.DordaFenDBDataSet.ProjectHead, this.ProjectDescriptionToolStripTextBox.Text);
            }
            catch (global::System.Exception ex)
            {
                global::System.Windows.Forms.MessageBox.Show(ex.Message);
            }
        }

        private void FillByProjectReferenceToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                this.ProjectHeadTableAdapter.FillByProjectReference(this.DordaFenDBDataSet.ProjectHead, this.ProjectReferenceToolStripTextBox.Text);
            }
            catch (global::System.Exception ex)
            {
                global::System.Windows.Forms.MessageBox.Show(ex.Message);
            }
        }

        private void FillByProjectCustomerToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                this.ProjectHeadTableAdapter.FillByProjectCustomer(this.DordaFenDBDataSet.ProjectHead, this.ProjectCustomerToolStripTextBox.Text);
            }
            catch (global::System.Exception ex)
            {
                global::System.Windows.Forms.MessageBox.Show(ex.Message);
            }
        }

        private void FillByProjectCustomerMobileToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                this.ProjectHeadTableAdapter.FillByProjectCustomerMobile(this.DordaFenDBDataSet.ProjectHead, this.ProjectCustomerMobileToolStripTextBox.Text);
            }
            catch (global::System.Exception ex)
            {
                global::System.Windows.Forms.MessageBox.Show(ex.Message);
            }
        }

        private void FillByProjVcNoEquelToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                // Differs from FillByProjVcNoToolStripButton_Click only in its source box,
                // ProjVcNoToolStripTextBox1, and in calling FillByProjVcNoEquel.
                this.ProjectHeadTableAdapter.FillByProjVcNoEquel(this.DordaFenDBDataSet.ProjectHead, new int?(Conversions.ToInteger(this.ProjVcNoToolStripTextBox1.Text)));
            }
            catch (global::System.Exception ex)
            {
                global::System.Windows.Forms.MessageBox.Show(ex.Message);
            }
        }

        private void Viewinventorybtn_Click(object sender, EventArgs e)
        {
            // ViewTransactions is the My.Forms default instance and is shared with
            // invoiceviewbtn_Click. MoveLbl is set before Show, so whichever of the two buttons
            // was clicked last decides the label on that one window.
            global::DordaFen.My.MyProject.Forms.ViewTransactions.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
            global::DordaFen.My.MyProject.Forms.ViewTransactions.MoveLbl.Text = "Inventory";
            global::DordaFen.My.MyProject.Forms.ViewTransactions.Show();
        }

        private void invoiceviewbtn_Click(object sender, EventArgs e)
        {
            global::DordaFen.My.MyProject.Forms.ViewTransactions.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
            global::DordaFen.My.MyProject.Forms.ViewTransactions.MoveLbl.Text = "Invoice";
            global::DordaFen.My.MyProject.Forms.ViewTransactions.Show();
        }

        private void paymentviewbtn_Click(object sender, EventArgs e)
        {
            // The same pattern as the transaction buttons, on the shared ViewJournals instance.
            // MoveLbl switches that one form between "Payment" and "Receipt".
            global::DordaFen.My.MyProject.Forms.ViewJournals.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
            global::DordaFen.My.MyProject.Forms.ViewJournals.MoveLbl.Text = "Payment";
            global::DordaFen.My.MyProject.Forms.ViewJournals.Show();
        }

        private void Receiptviebtn_Click(object sender, EventArgs e)
        {
            global::DordaFen.My.MyProject.Forms.ViewJournals.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
            global::DordaFen.My.MyProject.Forms.ViewJournals.MoveLbl.Text = "Receipt";
            global::DordaFen.My.MyProject.Forms.ViewJournals.Show();
        }

        /// <summary>
        /// Permission check for the "Update Finished Percentage" action. The same check block
        /// recurs in every guarded handler below, with only the PVoucher literal changed.
        /// </summary>
        private void FinPerLink_LinkClicked(object sender, global::System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
        {
            this.con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            // con21 is shared by all handlers. It is closed first if open, because calling Open on
            // an already open SqlConnection throws.
            if ((this.con21.State == global::System.Data.ConnectionState.Open))
                this.con21.Close();
            this.con21.Open();
            // A fresh command replaces cmd21 on each click, so the @PerUserName parameter from an
            // earlier check is not carried into this one.
            this.cmd21 = this.con21.CreateCommand();
            this.cmd21.CommandType = global::System.Data.CommandType.Text;
            this.cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = \'Update Finished Percentage\'";
            // The user name is bound as a parameter rather than spliced into the SQL text.
            this.cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            this.cmd21.ExecuteNonQuery();
            global::System.Data.SqlClient.SqlDataReader sqlDataReader = this.cmd21.ExecuteReader();
            // Only the first column of the first row is read. If the user has no row for this
            // action, newpermission keeps the text left by the previous check, and that older
            // value decides the test below.
            if (sqlDataReader.Read())
                this.newpermission.Text = sqlDataReader[0].ToString();
            // The connection is closed before any form opens, so it does not stay open while the
            // user works in the next form.
            this.con21.Close();

            // Only the exact, case-sensitive text "Block" denies the action. Any other PView value
            // passes, including the empty string that a NULL column gives through ToString.
            if ((Operators.CompareString(this.newpermission.Text, "Block", false) == 0))
            {
                Interaction.MsgBox((object)"User Permission Denied", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
            }
            else
            {
                // An empty ProjVcNoTextBox means no project is selected, so nothing is opened.
                if ((Operators.CompareString(this.ProjVcNoTextBox.Text, string.Empty, false) == 0))
                {
                    Interaction.MsgBox((object)"Please Select A Project", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
                }
                else
                {
                    // ProjectUpdate is one shared form for three kinds of update. MoveLbl names
                    // the operation, updtittle sets the field caption, and NewValue starts with
                    // the current finished percentage from FinishedPerLabel1.
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.MoveLbl.Text = "Update Finished Percentage";
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.updtittle.Text = "Finished %";
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.ProjectNo.Text = this.ProjVcNoTextBox.Text;
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.NewValue.Text = this.FinishedPerLabel1.Text;
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.Show();
                }
            }
        }

        private void statusupdlink_LinkClicked(object sender, global::System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
        {
            this.con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            if ((this.con21.State == global::System.Data.ConnectionState.Open))
                this.con21.Close();
            this.con21.Open();
            this.cmd21 = this.con21.CreateCommand();
            this.cmd21.CommandType = global::System.Data.CommandType.Text;
            this.cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = \'Update Status\'";
            this.cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            this.cmd21.ExecuteNonQuery();
            global::System.Data.SqlClient.SqlDataReader sqlDataReader = this.cmd21.ExecuteReader();
            if (sqlDataReader.Read())
                this.newpermission.Text = sqlDataReader[0].ToString();
            this.con21.Close();

            if ((Operators.CompareString(this.newpermission.Text, "Block", false) == 0))
            {
                Interaction.MsgBox((object)"User Permission Denied", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
            }
            else
            {
                if ((Operators.CompareString(this.ProjVcNoTextBox.Text, string.Empty, false) == 0))
                {
                    Interaction.MsgBox((object)"Please Select A Project", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
                }
                else
                {
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
                    // For status the current value goes into ProjectStatusComboBox instead of
                    // NewValue. The other fields are set the same way as in the
                    // finished-percentage link.
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.MoveLbl.Text = "Update Status";
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.updtittle.Text = "Status";
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.ProjectNo.Text = this.ProjVcNoTextBox.Text;
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.ProjectStatusComboBox.Text = this.ProjectStatusLabel1.Text;
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.Show();
                }
            }
        }

        private void estamtlink_LinkClicked(object sender, global::System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
        {
            this.con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            if ((this.con21.State == global::System.Data.ConnectionState.Open))
                this.con21.Close();
            this.con21.Open();
            this.cmd21 = this.con21.CreateCommand();
            this.cmd21.CommandType = global::System.Data.CommandType.Text;
            this.cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = \'Update Estimated Amount\'";
            this.cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            this.cmd21.ExecuteNonQuery();
            global::System.Data.SqlClient.SqlDataReader sqlDataReader = this.cmd21.ExecuteReader();
            if (sqlDataReader.Read())
                this.newpermission.Text = sqlDataReader[0].ToString();
            this.con21.Close();

            if ((Operators.CompareString(this.newpermission.Text, "Block", false) == 0))
            {
                Interaction.MsgBox((object)"User Permission Denied", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
            }
            else
            {
                if ((Operators.CompareString(this.ProjVcNoTextBox.Text, string.Empty, false) == 0))
                {
                    Interaction.MsgBox((object)"Please Select A Project", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
                }
                else
                {
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
                    // MoveLbl receives "Update Estimate Amount", which is not the same string as
                    // the "Update Estimated Amount" permission key queried above. Anything that
                    // reads MoveLbl sees this text.
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.MoveLbl.Text = "Update Estimate Amount";
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.updtittle.Text = "Estimate";
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.ProjectNo.Text = this.ProjVcNoTextBox.Text;
                    // NewValue starts with the current estimate taken from
                    // ProjectEstimatedAmountLabel1.
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.NewValue.Text = this.ProjectEstimatedAmountLabel1.Text;
                    global::DordaFen.My.MyProject.Forms.ProjectUpdate.Show();
                }
            }
        }

        /// <summary>
        /// Rebuilds the form from scratch. Controls.Clear drops every control, InitializeComponent
        /// recreates them with their designer settings, and the load handler runs again. Search
        /// results, the grid selection and any typed text are all lost.
        /// </summary>
        private void refreshBtn_Click(object sender, EventArgs e)
        {
            this.Controls.Clear();
            this.InitializeComponent();
            this.ProjectDashboard_Load(e, e);
        }

        private void Button7_Click(object sender, EventArgs e)
        {
            this.con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            if ((this.con21.State == global::System.Data.ConnectionState.Open))
                this.con21.Close();
            this.con21.Open();
            this.cmd21 = this.con21.CreateCommand();
            this.cmd21.CommandType = global::System.Data.CommandType.Text;
            // Permission key for attaching documents; the check and the "Block" rule work as in
            // the links above.
            this.cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = \'Attach Project Documents\'";
            this.cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            this.cmd21.ExecuteNonQuery();
            global::System.Data.SqlClient.SqlDataReader sqlDataReader = this.cmd21.ExecuteReader();
            if (sqlDataReader.Read())
                this.newpermission.Text = sqlDataReader[0].ToString();
            this.con21.Close();

            if ((Operators.CompareString(this.newpermission.Text, "Block", false) == 0))
            {
                Interaction.MsgBox((object)"User Permission Denied", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
            }
            else
            {
                if ((Operators.CompareString(this.ProjVcNoTextBox.Text, string.Empty, false) == 0))
                {
                    Interaction.MsgBox((object)"Please Select A Project", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
                }
                else
                {
                    // MdiMainFrm.PathTxt must hold a document directory. An empty path stops here,
                    // before the attach form opens.
                    if ((Operators.CompareString(global::DordaFen.My.MyProject.Forms.MdiMainFrm.PathTxt.Text, string.Empty, false) == 0))
                    {
                        Interaction.MsgBox((object)"Please Assign Document Directory On Application Settings. ", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
                    }
                    else
                    {
                        if ((Operators.CompareString(this.ProjVcNoTextBox.Text, string.Empty, false) == 0))
                        {
                            Interaction.MsgBox((object)"Please Select A Project", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
                        }
                        else
                        {
                            // AttachDocFrm is given the owner kind "Projects" and the project
                            // number. DocNameTxt is cleared so a name from an earlier attachment
                            // on the shared form does not carry over.
                            global::DordaFen.My.MyProject.Forms.AttachDocFrm.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
                            global::DordaFen.My.MyProject.Forms.AttachDocFrm.HeadTxt.Text = "Projects";
                            global::DordaFen.My.MyProject.Forms.AttachDocFrm.DocNameTxt.Text = string.Empty;
                            global::DordaFen.My.MyProject.Forms.AttachDocFrm.DocNoTxt.Text = this.ProjVcNoTextBox.Text;
                            global::DordaFen.My.MyProject.Forms.AttachDocFrm.Show();
                        }
                    }
                }
            }
        }

        private void EditBtn_Click(object sender, EventArgs e)
        {
            this.con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            if ((this.con21.State == global::System.Data.ConnectionState.Open))
                this.con21.Close();
            this.con21.Open();
            this.cmd21 = this.con21.CreateCommand();
            this.cmd21.CommandType = global::System.Data.CommandType.Text;
            // Permission key for editing; only the "Update Project" action name differs from the
            // other checks.
            this.cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = \'Update Project\'";
            this.cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            this.cmd21.ExecuteNonQuery();
            global::System.Data.SqlClient.SqlDataReader sqlDataReader = this.cmd21.ExecuteReader();
            if (sqlDataReader.Read())
                this.newpermission.Text = sqlDataReader[0].ToString();
            this.con21.Close();

            if ((Operators.CompareString(this.newpermission.Text, "Block", false) == 0))
            {
                Interaction.MsgBox((object)"User Permission Denied", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
            }
            else
            {
                if ((Operators.CompareString(this.ProjVcNoTextBox.Text, string.Empty, false) == 0))
                {
                    Interaction.MsgBox((object)"Please Select A Project", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
                }
                else
                {
                    global::DordaFen.My.MyProject.Forms.EditProject.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
                    // EditProject is shown before its fields are filled. Its first-show load
                    // handling has therefore already run, and the assignments below overwrite
                    // anything it set.
                    global::DordaFen.My.MyProject.Forms.EditProject.Show();
                    global::DordaFen.My.MyProject.Forms.EditProject.ProjectNoTxt.Text = this.ProjVcNoTextBox.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.JobRefNoTXT.Text = this.ProjectRefNoTextBox.Text;
                    // Name, customer and contact come from cells 2, 3 and 4 of the grid's
                    // CurrentRow, so they depend on the grid's column order. The other fields come
                    // from the detail labels.
                    global::DordaFen.My.MyProject.Forms.EditProject.ProjectNameTxt.Text = Conversions.ToString(this.ProjectHeadDataGridView.CurrentRow.Cells[2].Value);
                    global::DordaFen.My.MyProject.Forms.EditProject.CustomerNameTxt.Text = Conversions.ToString(this.ProjectHeadDataGridView.CurrentRow.Cells[3].Value);
                    global::DordaFen.My.MyProject.Forms.EditProject.CustomerContactTxt.Text = Conversions.ToString(this.ProjectHeadDataGridView.CurrentRow.Cells[4].Value);
                    global::DordaFen.My.MyProject.Forms.EditProject.CustomerAddress.Text = this.ProjectCustomerAddressLabel1.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.ProjectLocationTxt.Text = this.ProjectLocationLabel1.Text;
                    // Conversions.ToDate parses the label text with the current culture. Text that
                    // is not a date throws, and with no try/catch the exception leaves the handler
                    // after EditProject is already shown and partly filled.
                    global::DordaFen.My.MyProject.Forms.EditProject.StartDtTxt.Value = Conversions.ToDate(this.ProjectStartDateLabel1.Text);
                    global::DordaFen.My.MyProject.Forms.EditProject.EndDtTxt.Value = Conversions.ToDate(this.ProjectEndDateLabel1.Text);
                    global::DordaFen.My.MyProject.Forms.EditProject.ProjectRefTxt.Text = this.ProjectReferenceLabel1.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.SupervoicerTxt.Text = this.ProjectSupervaisorLabel1.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.EstimatedAmtTxt.Text = this.ProjectEstimatedAmountLabel1.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.ProjectDescripTxt.Text = this.ProjectDetailsLabel1.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.AssignedPersTxt.Text = this.ProjectAssignedPersonsLabel1.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.ProjectStatusComboBox.Text = this.ProjectStatusLabel1.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.Custom1Txt.Text = this.ProjectCustom1Label1.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.Custom2Txt.Text = this.ProjectCustom2Label1.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.Custom3Txt.Text = this.ProjectCustom3Label1.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.Custom4Txt.Text = this.ProjectCustom4Label1.Text;
                    global::DordaFen.My.MyProject.Forms.EditProject.Custom5Txt.Text = this.ProjectCustom5Label1.Text;
                }
            }
        }

        /// <summary>
        /// Runs one refresh and then disables Timer2, so each time the timer is enabled it yields a
        /// single delayed refresh.
        /// </summary>
        private void Timer2_Tick(object sender, EventArgs e)
        {
            this.refreshBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            this.Timer2.Enabled = false;
        }

        private void Button8_Click(object sender, EventArgs e)
        {
            this.con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            if ((this.con21.State == global::System.Data.ConnectionState.Open))
                this.con21.Close();
            this.con21.Open();
            this.cmd21 = this.con21.CreateCommand();
            this.cmd21.CommandType = global::System.Data.CommandType.Text;
            // Permission key for printing; the check works like the others before any save or
            // print step runs.
            this.cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = \'Project Print\'";
            this.cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            this.cmd21.ExecuteNonQuery();
            global::System.Data.SqlClient.SqlDataReader sqlDataReader = this.cmd21.ExecuteReader();
            if (sqlDataReader.Read())
                this.newpermission.Text = sqlDataReader[0].ToString();
            this.con21.Close();

            if ((Operators.CompareString(this.newpermission.Text, "Block", false) == 0))
            {
                Interaction.MsgBox((object)"User Permission Denied", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
            }
            else
            {
                if ((Operators.CompareString(this.ProjVcNoTextBox.Text, string.Empty, false) == 0))
                {
                    Interaction.MsgBox((object)"Please Select A Project", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, (object)null);
                }
                else
                {
                    // SaveBtn_Click runs with this handler's sender and arguments before the print
                    // form receives the project number.
                    this.SaveBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                    global::DordaFen.My.MyProject.Forms.ProjectPrint.ProjectNoTxt.Text = this.ProjVcNoTextBox.Text;
                    // ShowDialog is modal, so this handler waits until ProjectPrint closes. Unlike
                    // the other forms opened here, it is given no MdiParent.
                    global::DordaFen.My.MyProject.Forms.ProjectPrint.ShowDialog();
                }
            }
        }
    }
}
