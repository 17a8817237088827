using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;


namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class ImportingFrm : System.Windows.Forms.Form {
    private void chkstk_Click(object sender, System.EventArgs e) {
    }
    }
}
