/*
 * Two click handlers swap a voucher screen between a data grid and a report preview. The preview
 * handler needs a selected template. It copies header fields into the bound report-title boxes,
 * saves them, reloads the title table and then loads the matching .rdlc template into the viewer.
 * It also stores the chosen template name in a file in the application folder.
 */
namespace DordaFen;

using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;
using System;
using System.IO;
using Microsoft.VisualBasic;
using Microsoft.Reporting.WinForms;
using DordaFen.My;
using DordaFen;

    public partial class TaxFrm : System.Windows.Forms.Form
    {

        private void pvtemplatepreviewbtn_Click(object sender, System.EventArgs e)
            {
            // A null combo text is treated as empty, so either one stops the preview.
            if ((pvtemplatescmb.Text ?? "") == ("")) {
                Interaction.MsgBox("Please select a template", MsgBoxStyle.OkOnly);
            } else {
                RptBranchTextBox.Text = BranchCmb.Text;
                RptTittleTextBox.Text = pvtittle.Text;
                RptDateFrmAndToTextBox.Text = pvdatebetween.Text;
                ReportGeneratedAtTextBox.Text = pvrptgenat.Text;
                // Validate and EndEdit push the copied text from the bound boxes into the dataset
                // row, so that Update writes it to the database before the table is refilled.
                Validate();
                ReportTittleBindingSource.EndEdit();
                ReportTittleTableAdapter.Update(DordaFenDBDataSet);
                // The refill uses the connection string held in a text box on Form1; the save
                // above runs before this replacement.
                ReportTittleTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle);
                // The path is built from the application folder, not the process working
                // directory. The template name maps to Templates\Reports\GCCvatPV\<name>.rdlc.
                ReportViewer2.LocalReport.ReportPath = MyProject.Application.Info.DirectoryPath + @"\Templates\" + @"Reports\" + @"GCCvatPV\" + pvtemplatescmb.Text + ".rdlc";
                ReportViewer2.RefreshReport();
                ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill;
                ReportViewer2.Visible = true;
                LedgerVoucherTBLDataGridView.Visible = false;

                string fPath = MyProject.Application.Info.DirectoryPath;
                string filePath = fPath + "\\GCCVatPVdef.dll";
                string textName = filePath;
                // The file is deleted before it is opened in append mode, so it ends up holding
                // only the current name. For example, choosing "Default" leaves the single line
                // "Default".
                if (File.Exists(textName)) {
                    File.Delete(textName);
                }
                StreamWriter objWriter = MyProject.Computer.FileSystem.OpenTextFileWriter(filePath, true);
                objWriter.WriteLine(pvtemplatescmb.Text);
                objWriter.Close();
            }
        }

        private void pvtemplagridbtn_Click(object sender, System.EventArgs e)
        {
            // This reverses the preview: the grid fills the form again and the report viewer is
            // hidden.
            LedgerVoucherTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
            LedgerVoucherTBLDataGridView.Visible = true;
            ReportViewer2.Visible = false;
        }
    }
