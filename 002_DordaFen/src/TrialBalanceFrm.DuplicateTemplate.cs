/*
 * Opens the shared template copy dialog with a heading and the current template name filled in,
 * then closes this form once the dialog returns.
 */
using System;
using System.Windows.Forms;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class TrialBalanceFrm : Form
    {
        internal virtual System.Windows.Forms.ComboBox TemplateCmb { get; set; }

        private void CopyTemplateToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.TemplateCopyFrm.TittleHead.Text = "Copy Accounts Report Templates";
            My.MyProject.Forms.TemplateCopyFrm.PrecentName.Text = TemplateCmb.Text;
            My.MyProject.Forms.TemplateCopyFrm.ShowDialog();
            // ShowDialog blocks, so this form closes only after the copy dialog is dismissed,
            // whatever result it returns.
            Close();
        }
    }
}
