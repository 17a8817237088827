namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class KOTfrm : System.Windows.Forms.Form
    {
        private System.Windows.Forms.ComboBox _KOTStaus;

        private System.Windows.Forms.CheckBox _StatusChk;

        private System.Windows.Forms.ToolStripButton _FillByKOTImportMOrderIDToolStripButton;

        private System.Windows.Forms.CheckBox _ByVoucher;

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn12 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn13 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn14 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn15 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn16 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn17 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn18 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn19 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn20 { get; set; }

        internal virtual System.Windows.Forms.BindingSource OrderMgmtBindingSource1 { get; set; }

        internal virtual System.Windows.Forms.ComboBox KOTStaus
        {
            get { return _KOTStaus; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = new System.EventHandler(KOTStaus_SelectedIndexChanged);
                if (_KOTStaus != null)
                {
                    _KOTStaus.SelectedIndexChanged -= handler;
                }
                _KOTStaus = value;
                if (_KOTStaus != null)
                {
                    _KOTStaus.SelectedIndexChanged += handler;
                }
            }
        }

        internal virtual System.Windows.Forms.BindingSource KOTStatusTBLBindingSource { get; set; }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.KOTStatusTBLTableAdapter KOTStatusTBLTableAdapter { get; set; }

        internal virtual System.Windows.Forms.CheckBox StatusChk
        {
            get { return _StatusChk; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = new System.EventHandler(StatusChk_CheckedChanged);
                if (_StatusChk != null)
                {
                    _StatusChk.CheckedChanged -= handler;
                }
                _StatusChk = value;
                if (_StatusChk != null)
                {
                    _StatusChk.CheckedChanged += handler;
                }
            }
        }

        internal virtual System.Windows.Forms.Timer statuschngtimer { get; set; }

        internal virtual System.Windows.Forms.ToolStrip FillByKOTImportMOrderIDToolStrip { get; set; }

        internal virtual System.Windows.Forms.ToolStripLabel MVoucherNameToolStripLabel2 { get; set; }

        internal virtual System.Windows.Forms.ToolStripTextBox MVoucherNameToolStripTextBox2 { get; set; }

        internal virtual System.Windows.Forms.ToolStripLabel MBranchToolStripLabel2 { get; set; }

        internal virtual System.Windows.Forms.ToolStripTextBox MBranchToolStripTextBox2 { get; set; }

        internal virtual System.Windows.Forms.ToolStripLabel MProcessStatusToolStripLabel1 { get; set; }

        internal virtual System.Windows.Forms.ToolStripTextBox MProcessStatusToolStripTextBox1 { get; set; }

        internal virtual System.Windows.Forms.ToolStripLabel MSOrderRefToolStripLabel1 { get; set; }

        internal virtual System.Windows.Forms.ToolStripTextBox MSOrderRefToolStripTextBox1 { get; set; }

        internal virtual System.Windows.Forms.ToolStripLabel MOrderIDToolStripLabel { get; set; }

        internal virtual System.Windows.Forms.ToolStripTextBox MOrderIDToolStripTextBox { get; set; }

        internal virtual System.Windows.Forms.ToolStripButton FillByKOTImportMOrderIDToolStripButton
        {
            get { return _FillByKOTImportMOrderIDToolStripButton; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = new System.EventHandler(FillByKOTImportMOrderIDToolStripButton_Click);
                if (_FillByKOTImportMOrderIDToolStripButton != null)
                {
                    _FillByKOTImportMOrderIDToolStripButton.Click -= handler;
                }
                _FillByKOTImportMOrderIDToolStripButton = value;
                if (_FillByKOTImportMOrderIDToolStripButton != null)
                {
                    _FillByKOTImportMOrderIDToolStripButton.Click += handler;
                }
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn5 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn6 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn7 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn8 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn9 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn10 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn11 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn OrderBranch { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn OrderDeliveyDate { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn OrderNotes { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ORDID { get; set; }

        internal virtual System.Windows.Forms.CheckBox ByVoucher
        {
            get { return _ByVoucher; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = new System.EventHandler(ByVoucher_CheckedChanged);
                if (_ByVoucher != null)
                {
                    _ByVoucher.CheckedChanged -= handler;
                }
                _ByVoucher = value;
                if (_ByVoucher != null)
                {
                    _ByVoucher.CheckedChanged += handler;
                }
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn111 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn112 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn113 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn115 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn116 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn119 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn120 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn121 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn122 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn124 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn125 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn126 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn127 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn128 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn129 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn130 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn131 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn132 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn133 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn134 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn135 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn136 { get; set; }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn137 { get; set; }
    }
}
