using System.Windows.Forms;

namespace DordaFen
{
    public partial class InvoiceQPFrm : Form
    {
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn211 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn212 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn213 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn214 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn215 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn216 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn217 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn218 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn219 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn220 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn221 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn222 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn223 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn224 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn225 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn226 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn227 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn228 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn229 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn230 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn231 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn232 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn233 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn234 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn235 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn236 { get; set; }
        internal virtual DataGridView TransactionsTBLDataGridView { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn1 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn2 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn3 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn4 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn5 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn6 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn7 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn8 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn9 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn10 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn11 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn12 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn13 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn14 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn15 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn16 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn17 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn18 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn19 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn20 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn21 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn22 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn23 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn24 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn25 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn26 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn27 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn28 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn29 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn30 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn31 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn32 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn33 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn34 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn35 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn36 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn37 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn38 { get; set; }
    }
}
