/*
 * Loads the FTP_Tbl rows into this form's dataset over the connection string taken from Form1's
 * DTConText, and saves edits back through TableAdapterManager. Both save paths commit the bound
 * text boxes first. The Save button then reloads MdiMainFrm's own FTP_Tbl and closes this form.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;
using DordaFen.My;

namespace DordaFen
{
    public partial class FtpConnectFrm
    {
        private void FTP_TblBindingNavigatorSaveItem_Click(object sender, EventArgs e)
        {
            Validate();
            // EndEdit pushes the current row's pending text-box values into the dataset; without
            // it, UpdateAll would miss them.
            FTP_TblBindingSource.EndEdit();
            TableAdapterManager.UpdateAll(DordaFenDBDataSet);
        }

        private void FtpConnectFrm_Load(object sender, EventArgs e)
        {
            FTP_TblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            FTP_TblTableAdapter.Fill(DordaFenDBDataSet.FTP_Tbl);
        }

        private void Save_Btn_Click(object sender, EventArgs e)
        {
            Validate();
            FTP_TblBindingSource.EndEdit();
            TableAdapterManager.UpdateAll(DordaFenDBDataSet);
            // MdiMainFrm keeps a separate dataset, so it is refilled from the database to see the
            // saved values.
            My.MyProject.Forms.MdiMainFrm.FTP_TblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            My.MyProject.Forms.MdiMainFrm.FTP_TblTableAdapter.Fill(My.MyProject.Forms.MdiMainFrm.DordaFenDBDataSet.FTP_Tbl);

            Close();
        }
    }
}
