namespace DordaFen
{
    public partial class CashClosingReport : System.Windows.Forms.Form
    {
        // Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                    components.Dispose();
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.
        // Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            {
                this.components = new System.ComponentModel.Container();
                System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(CashClosingReport));
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle31 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle32 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle34 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle35 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle33 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle36 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle37 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle38 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle39 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle40 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle41 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle43 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle44 = new System.Windows.Forms.DataGridViewCellStyle();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle45 = new System.Windows.Forms.DataGridViewCellStyle();
                Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource1 = new Microsoft.Reporting.WinForms.ReportDataSource();
                Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource2 = new Microsoft.Reporting.WinForms.ReportDataSource();
                Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource3 = new Microsoft.Reporting.WinForms.ReportDataSource();
                Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource4 = new Microsoft.Reporting.WinForms.ReportDataSource();
                Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource5 = new Microsoft.Reporting.WinForms.ReportDataSource();
                Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource6 = new Microsoft.Reporting.WinForms.ReportDataSource();
                Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource7 = new Microsoft.Reporting.WinForms.ReportDataSource();
                Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource8 = new Microsoft.Reporting.WinForms.ReportDataSource();
                Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource9 = new Microsoft.Reporting.WinForms.ReportDataSource();
                Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource10 = new Microsoft.Reporting.WinForms.ReportDataSource();
                System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle42 = new System.Windows.Forms.DataGridViewCellStyle();
                this.CompanyTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
                this.DordaFenDBDataSet = new DordaFenDBDataSet();
                this.ReportTittleBindingSource = new System.Windows.Forms.BindingSource(this.components);
                this.TransactionsTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
                this.TransactionsTBLBindingSource1 = new System.Windows.Forms.BindingSource(this.components);
                this.TransactionsTBLBindingSource2 = new System.Windows.Forms.BindingSource(this.components);
                this.TransactionsTBLBindingSource3 = new System.Windows.Forms.BindingSource(this.components);
                this.LedgerMainTBLBindingSource1 = new System.Windows.Forms.BindingSource(this.components);
                this.LedgerMainTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
                this.TransactionSingleTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
                this.TransactionsTBLBindingSource4 = new System.Windows.Forms.BindingSource(this.components);
                this.TransactionsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
                this.TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
                this.TransactionsTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
                this.BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
                this.BindingNavigatorCountItem = new System.Windows.Forms.ToolStripLabel();
                this.BindingNavigatorDeleteItem = new System.Windows.Forms.ToolStripButton();
                this.BindingNavigatorMoveFirstItem = new System.Windows.Forms.ToolStripButton();
                this.BindingNavigatorMovePreviousItem = new System.Windows.Forms.ToolStripButton();
                this.BindingNavigatorSeparator = new System.Windows.Forms.ToolStripSeparator();
                this.BindingNavigatorPositionItem = new System.Windows.Forms.ToolStripTextBox();
                this.BindingNavigatorSeparator1 = new System.Windows.Forms.ToolStripSeparator();
                this.BindingNavigatorMoveNextItem = new System.Windows.Forms.ToolStripButton();
                this.BindingNavigatorMoveLastItem = new System.Windows.Forms.ToolStripButton();
                this.BindingNavigatorSeparator2 = new System.Windows.Forms.ToolStripSeparator();
                this.TransactionsTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
                this.TransactionsTBLDataGridView = new System.Windows.Forms.DataGridView();
                this.DataGridViewTextBoxColumn51 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn57 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn45 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn46 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn47 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn48 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn49 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn50 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn53 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn54 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn55 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn56 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn59 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn60 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn61 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn62 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn63 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn64 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn65 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn66 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn67 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn68 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn69 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn70 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn71 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn72 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn75 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn76 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn77 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn78 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn79 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn80 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn89 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn90 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn91 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn92 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn93 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn94 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn98 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn99 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn100 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn107 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.Button10 = new System.Windows.Forms.Button();
                this.Button9 = new System.Windows.Forms.Button();
                this.ViewReport = new System.Windows.Forms.Button();
                this.DateTimePicker2 = new System.Windows.Forms.DateTimePicker();
                this.DateTimePicker1 = new System.Windows.Forms.DateTimePicker();
                this.LedgerMainTBLTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter();
                this.LedgerMainTBLDataGridView = new System.Windows.Forms.DataGridView();
                this.DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn22 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn23 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn24 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn21 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn20 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn7 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.Ledger2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn11 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn9 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn10 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.LedVoucherType = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridView1 = new System.Windows.Forms.DataGridView();
                this.DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn12 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn13 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn14 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn15 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn16 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn17 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn18 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn19 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn25 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn26 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn27 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn28 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn29 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn30 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn31 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn32 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn33 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn34 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn35 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn36 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn37 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn38 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn39 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn40 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn41 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn42 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn43 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn44 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn52 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn58 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn73 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn74 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn81 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn82 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn83 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn84 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn85 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn86 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn87 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn88 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridView2 = new System.Windows.Forms.DataGridView();
                this.DataGridViewTextBoxColumn95 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn96 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn97 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn101 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn102 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn103 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn104 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn105 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn106 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn108 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn109 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn110 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn111 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn112 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn113 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn114 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn115 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn116 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn117 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn118 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn119 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn120 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn121 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn122 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn123 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn124 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn125 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn126 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn127 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn128 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn129 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn130 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn131 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn132 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn133 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn134 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn135 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn136 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn137 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn138 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn139 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn140 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridView3 = new System.Windows.Forms.DataGridView();
                this.DataGridViewTextBoxColumn141 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn142 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn143 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn144 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn145 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn146 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn147 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn148 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn149 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn150 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn151 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn152 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn153 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn154 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn155 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn156 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn157 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn158 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn159 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn160 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn161 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn162 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn163 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn164 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn165 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn166 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn167 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn168 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn169 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn170 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn171 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn172 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn173 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn174 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn175 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn176 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn177 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn178 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn179 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn180 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn181 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn182 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridView4 = new System.Windows.Forms.DataGridView();
                this.DataGridViewTextBoxColumn183 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn184 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn185 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn186 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn187 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn188 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn189 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn190 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn191 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn192 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn193 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn194 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn195 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn196 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn197 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn198 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.ReportTittleTableAdapter = new DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter();
                this.RptIDTextBox = new System.Windows.Forms.TextBox();
                this.RptBranchTextBox = new System.Windows.Forms.TextBox();
                this.RptTittleTextBox = new System.Windows.Forms.TextBox();
                this.RptDateFrmAndToTextBox = new System.Windows.Forms.TextBox();
                this.ReportGeneratedAtTextBox = new System.Windows.Forms.TextBox();
                this.OpeningBalanceTextBox = new System.Windows.Forms.TextBox();
                this.CompanyTBLTableAdapter = new DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
                this.ReportViewer1 = new Microsoft.Reporting.WinForms.ReportViewer();
                this.TransactionSingleTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter();
                this.TransactionSingleTBLDataGridView = new System.Windows.Forms.DataGridView();
                this.DataGridViewTextBoxColumn199 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn200 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn201 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn202 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn203 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn204 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn205 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn206 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn207 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn208 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn209 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn210 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn211 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn212 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn213 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn214 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn215 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn216 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn217 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn218 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn219 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn220 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn221 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn222 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn223 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn224 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn225 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn226 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn227 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn228 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn229 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn230 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn231 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn232 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn233 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn234 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn235 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn236 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn237 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn238 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn239 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn240 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn241 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridView5 = new System.Windows.Forms.DataGridView();
                this.DataGridViewTextBoxColumn242 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn243 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn244 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn245 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn246 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn247 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn248 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn249 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn250 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn251 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn252 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn253 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn254 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn255 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn256 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn257 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn258 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn259 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn260 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn261 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn262 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn263 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn264 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn265 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn266 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn267 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn268 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn269 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn270 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn271 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn272 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn273 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn274 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn275 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn276 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn277 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn278 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn279 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn280 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn281 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn282 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.DataGridViewTextBoxColumn283 = new System.Windows.Forms.DataGridViewTextBoxColumn();
                this.GroupBox1 = new System.Windows.Forms.GroupBox();
                this.Timer1 = new System.Windows.Forms.Timer(this.components);
                System.Windows.Forms.Label RptIDLabel;
                System.Windows.Forms.Label RptBranchLabel;
                System.Windows.Forms.Label RptTittleLabel;
                System.Windows.Forms.Label RptDateFrmAndToLabel;
                System.Windows.Forms.Label ReportGeneratedAtLabel;
                System.Windows.Forms.Label OpeningBalanceLabel;
                RptIDLabel = new System.Windows.Forms.Label();
                RptBranchLabel = new System.Windows.Forms.Label();
                RptTittleLabel = new System.Windows.Forms.Label();
                RptDateFrmAndToLabel = new System.Windows.Forms.Label();
                ReportGeneratedAtLabel = new System.Windows.Forms.Label();
                OpeningBalanceLabel = new System.Windows.Forms.Label();
                ((System.ComponentModel.ISupportInitialize)this.CompanyTBLBindingSource).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.ReportTittleBindingSource).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource1).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource2).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource3).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.LedgerMainTBLBindingSource1).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.LedgerMainTBLBindingSource).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionSingleTBLBindingSource).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource4).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingNavigator).BeginInit();
                this.TransactionsTBLBindingNavigator.SuspendLayout();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLDataGridView).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.LedgerMainTBLDataGridView).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.DataGridView1).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.DataGridView2).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.DataGridView3).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.DataGridView4).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionSingleTBLDataGridView).BeginInit();
                ((System.ComponentModel.ISupportInitialize)this.DataGridView5).BeginInit();
                this.GroupBox1.SuspendLayout();
                this.SuspendLayout();
                // 
                // RptIDLabel
                // 
                RptIDLabel.AutoSize = true;
                RptIDLabel.Location = new System.Drawing.Point(596, 18);
                RptIDLabel.Name = "RptIDLabel";
                RptIDLabel.Size = new System.Drawing.Size(41, 13);
                RptIDLabel.TabIndex = 231;
                RptIDLabel.Text = "Rpt ID:";
                // 
                // RptBranchLabel
                // 
                RptBranchLabel.AutoSize = true;
                RptBranchLabel.Location = new System.Drawing.Point(596, 44);
                RptBranchLabel.Name = "RptBranchLabel";
                RptBranchLabel.Size = new System.Drawing.Size(64, 13);
                RptBranchLabel.TabIndex = 233;
                RptBranchLabel.Text = "Rpt Branch:";
                // 
                // RptTittleLabel
                // 
                RptTittleLabel.AutoSize = true;
                RptTittleLabel.Location = new System.Drawing.Point(596, 70);
                RptTittleLabel.Name = "RptTittleLabel";
                RptTittleLabel.Size = new System.Drawing.Size(53, 13);
                RptTittleLabel.TabIndex = 235;
                RptTittleLabel.Text = "Rpt Tittle:";
                // 
                // RptDateFrmAndToLabel
                // 
                RptDateFrmAndToLabel.AutoSize = true;
                RptDateFrmAndToLabel.Location = new System.Drawing.Point(596, 96);
                RptDateFrmAndToLabel.Name = "RptDateFrmAndToLabel";
                RptDateFrmAndToLabel.Size = new System.Drawing.Size(111, 13);
                RptDateFrmAndToLabel.TabIndex = 237;
                RptDateFrmAndToLabel.Text = "Rpt Date Frm And To:";
                // 
                // ReportGeneratedAtLabel
                // 
                ReportGeneratedAtLabel.AutoSize = true;
                ReportGeneratedAtLabel.Location = new System.Drawing.Point(596, 122);
                ReportGeneratedAtLabel.Name = "ReportGeneratedAtLabel";
                ReportGeneratedAtLabel.Size = new System.Drawing.Size(108, 13);
                ReportGeneratedAtLabel.TabIndex = 239;
                ReportGeneratedAtLabel.Text = "Report Generated At:";
                // 
                // OpeningBalanceLabel
                // 
                OpeningBalanceLabel.AutoSize = true;
                OpeningBalanceLabel.Location = new System.Drawing.Point(596, 148);
                OpeningBalanceLabel.Name = "OpeningBalanceLabel";
                OpeningBalanceLabel.Size = new System.Drawing.Size(92, 13);
                OpeningBalanceLabel.TabIndex = 241;
                OpeningBalanceLabel.Text = "Opening Balance:";
                // 
                // CompanyTBLBindingSource
                // 
                this.CompanyTBLBindingSource.DataMember = "CompanyTBL";
                this.CompanyTBLBindingSource.DataSource = this.DordaFenDBDataSet;
                // 
                // DordaFenDBDataSet
                // 
                this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
                this.DordaFenDBDataSet.SchemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
                // 
                // ReportTittleBindingSource
                // 
                this.ReportTittleBindingSource.DataMember = "ReportTittle";
                this.ReportTittleBindingSource.DataSource = this.DordaFenDBDataSet;
                // 
                // TransactionsTBLBindingSource
                // 
                this.TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
                this.TransactionsTBLBindingSource.DataSource = this.DordaFenDBDataSet;
                // 
                // TransactionsTBLBindingSource1
                // 
                this.TransactionsTBLBindingSource1.DataMember = "TransactionsTBL";
                this.TransactionsTBLBindingSource1.DataSource = this.DordaFenDBDataSet;
                // 
                // TransactionsTBLBindingSource2
                // 
                this.TransactionsTBLBindingSource2.DataMember = "TransactionsTBL";
                this.TransactionsTBLBindingSource2.DataSource = this.DordaFenDBDataSet;
                // 
                // TransactionsTBLBindingSource3
                // 
                this.TransactionsTBLBindingSource3.DataMember = "TransactionsTBL";
                this.TransactionsTBLBindingSource3.DataSource = this.DordaFenDBDataSet;
                // 
                // LedgerMainTBLBindingSource1
                // 
                this.LedgerMainTBLBindingSource1.DataMember = "LedgerMainTBL";
                this.LedgerMainTBLBindingSource1.DataSource = this.DordaFenDBDataSet;
                // 
                // LedgerMainTBLBindingSource
                // 
                this.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL";
                this.LedgerMainTBLBindingSource.DataSource = this.DordaFenDBDataSet;
                // 
                // TransactionSingleTBLBindingSource
                // 
                this.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
                this.TransactionSingleTBLBindingSource.DataSource = this.DordaFenDBDataSet;
                // 
                // TransactionsTBLBindingSource4
                // 
                this.TransactionsTBLBindingSource4.DataMember = "TransactionsTBL";
                this.TransactionsTBLBindingSource4.DataSource = this.DordaFenDBDataSet;
                // 
                // TransactionsTBLTableAdapter
                // 
                this.TransactionsTBLTableAdapter.ClearBeforeFill = true;
                // 
                // TableAdapterManager
                // 
                this.TableAdapterManager.AccountGroupHeadTableAdapter = null;
                this.TableAdapterManager.AccountUndersTblTableAdapter = null;
                this.TableAdapterManager.AccTBtblTableAdapter = null;
                this.TableAdapterManager.BackupDataSetBeforeUpdate = false;
                this.TableAdapterManager.BatchHeadTableAdapter = null;
                this.TableAdapterManager.BranchHeadTblTableAdapter = null;
                this.TableAdapterManager.BVSettleTableAdapter = null;
                this.TableAdapterManager.CategoryHeadTableAdapter = null;
                this.TableAdapterManager.CompanyTBLTableAdapter = null;
                this.TableAdapterManager.CusTAndCTableAdapter = null;
                this.TableAdapterManager.DBverTBLTableAdapter = null;
                this.TableAdapterManager.ERGTableAdapter = null;
                this.TableAdapterManager.ItemGroupTblTableAdapter = null;
                this.TableAdapterManager.ItemHeadTblTableAdapter = null;
                this.TableAdapterManager.LedgerHeadTblTableAdapter = null;
                this.TableAdapterManager.LedgerMainTBLTableAdapter = null;
                this.TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
                this.TableAdapterManager.ManufacturerTblTableAdapter = null;
                this.TableAdapterManager.NotesTBLTableAdapter = null;
                this.TableAdapterManager.ProjectHeadTableAdapter = null;
                this.TableAdapterManager.RackHeadTblTableAdapter = null;
                this.TableAdapterManager.ReminderTableAdapter = null;
                this.TableAdapterManager.ReportTittleTableAdapter = null;
                this.TableAdapterManager.StockLocationHeadTableAdapter = null;
                this.TableAdapterManager.TaxHeadTblTableAdapter = null;
                this.TableAdapterManager.TransactionSingleTBLTableAdapter = null;
                this.TableAdapterManager.TransactionsTBLTableAdapter = this.TransactionsTBLTableAdapter;
                this.TableAdapterManager.TransactioRpdWidthTableAdapter = null;
                this.TableAdapterManager.UnitConvertionHeadTableAdapter = null;
                this.TableAdapterManager.UnitTblTableAdapter = null;
                this.TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
                this.TableAdapterManager.UserAcc2TableAdapter = null;
                this.TableAdapterManager.UsrPrmissTableAdapter = null;
                this.TableAdapterManager.VoucherSettingTBLTableAdapter = null;
                // 
                // TransactionsTBLBindingNavigator
                // 
                this.TransactionsTBLBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
                this.TransactionsTBLBindingNavigator.BindingSource = this.TransactionsTBLBindingSource;
                this.TransactionsTBLBindingNavigator.CountItem = this.BindingNavigatorCountItem;
                this.TransactionsTBLBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
                this.TransactionsTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.BindingNavigatorMoveFirstItem,
            this.BindingNavigatorMovePreviousItem,
            this.BindingNavigatorSeparator,
            this.BindingNavigatorPositionItem,
            this.BindingNavigatorCountItem,
            this.BindingNavigatorSeparator1,
            this.BindingNavigatorMoveNextItem,
            this.BindingNavigatorMoveLastItem,
            this.BindingNavigatorSeparator2,
            this.BindingNavigatorAddNewItem,
            this.BindingNavigatorDeleteItem,
            this.TransactionsTBLBindingNavigatorSaveItem});
                this.TransactionsTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
                this.TransactionsTBLBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
                this.TransactionsTBLBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
                this.TransactionsTBLBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
                this.TransactionsTBLBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
                this.TransactionsTBLBindingNavigator.Name = "TransactionsTBLBindingNavigator";
                this.TransactionsTBLBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
                this.TransactionsTBLBindingNavigator.Size = new System.Drawing.Size(1191, 25);
                this.TransactionsTBLBindingNavigator.TabIndex = 0;
                this.TransactionsTBLBindingNavigator.Text = "BindingNavigator1";
                this.TransactionsTBLBindingNavigator.Visible = false;
                // 
                // BindingNavigatorAddNewItem
                // 
                this.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
                this.BindingNavigatorAddNewItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
                this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
                this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
                this.BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
                this.BindingNavigatorAddNewItem.Text = "Add new";
                // 
                // BindingNavigatorCountItem
                // 
                this.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
                this.BindingNavigatorCountItem.Size = new System.Drawing.Size(35, 22);
                this.BindingNavigatorCountItem.Text = "of {0}";
                this.BindingNavigatorCountItem.ToolTipText = "Total number of items";
                // 
                // BindingNavigatorDeleteItem
                // 
                this.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
                this.BindingNavigatorDeleteItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
                this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
                this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
                this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
                this.BindingNavigatorDeleteItem.Text = "Delete";
                // 
                // BindingNavigatorMoveFirstItem
                // 
                this.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
                this.BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
                this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
                this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
                this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
                this.BindingNavigatorMoveFirstItem.Text = "Move first";
                // 
                // BindingNavigatorMovePreviousItem
                // 
                this.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
                this.BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
                this.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
                this.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
                this.BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(23, 22);
                this.BindingNavigatorMovePreviousItem.Text = "Move previous";
                // 
                // BindingNavigatorSeparator
                // 
                this.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
                this.BindingNavigatorSeparator.Size = new System.Drawing.Size(6, 25);
                // 
                // BindingNavigatorPositionItem
                // 
                this.BindingNavigatorPositionItem.AccessibleName = "Position";
                this.BindingNavigatorPositionItem.AutoSize = false;
                this.BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9f);
                this.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
                this.BindingNavigatorPositionItem.Size = new System.Drawing.Size(50, 23);
                this.BindingNavigatorPositionItem.Text = "0";
                this.BindingNavigatorPositionItem.ToolTipText = "Current position";
                // 
                // BindingNavigatorSeparator1
                // 
                this.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
                this.BindingNavigatorSeparator1.Size = new System.Drawing.Size(6, 25);
                // 
                // BindingNavigatorMoveNextItem
                // 
                this.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
                this.BindingNavigatorMoveNextItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
                this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
                this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
                this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
                this.BindingNavigatorMoveNextItem.Text = "Move next";
                // 
                // BindingNavigatorMoveLastItem
                // 
                this.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
                this.BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
                this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
                this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
                this.BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(23, 22);
                this.BindingNavigatorMoveLastItem.Text = "Move last";
                // 
                // BindingNavigatorSeparator2
                // 
                this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
                this.BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
                // 
                // TransactionsTBLBindingNavigatorSaveItem
                // 
                this.TransactionsTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
                this.TransactionsTBLBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("TransactionsTBLBindingNavigatorSaveItem.Image");
                this.TransactionsTBLBindingNavigatorSaveItem.Name = "TransactionsTBLBindingNavigatorSaveItem";
                this.TransactionsTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
                this.TransactionsTBLBindingNavigatorSaveItem.Text = "Save Data";
                // 
                // TransactionsTBLDataGridView
                // 
                this.TransactionsTBLDataGridView.AllowUserToAddRows = false;
                this.TransactionsTBLDataGridView.AllowUserToDeleteRows = false;
                this.TransactionsTBLDataGridView.AutoGenerateColumns = false;
                this.TransactionsTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
                this.TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
                this.TransactionsTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
                this.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
                this.TransactionsTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn51,
            this.DataGridViewTextBoxColumn57,
            this.DataGridViewTextBoxColumn45,
            this.DataGridViewTextBoxColumn46,
            this.DataGridViewTextBoxColumn47,
            this.DataGridViewTextBoxColumn48,
            this.DataGridViewTextBoxColumn49,
            this.DataGridViewTextBoxColumn50,
            this.DataGridViewTextBoxColumn53,
            this.DataGridViewTextBoxColumn54,
            this.DataGridViewTextBoxColumn55,
            this.DataGridViewTextBoxColumn56,
            this.DataGridViewTextBoxColumn59,
            this.DataGridViewTextBoxColumn60,
            this.DataGridViewTextBoxColumn61,
            this.DataGridViewTextBoxColumn62,
            this.DataGridViewTextBoxColumn63,
            this.DataGridViewTextBoxColumn64,
            this.DataGridViewTextBoxColumn65,
            this.DataGridViewTextBoxColumn66,
            this.DataGridViewTextBoxColumn67,
            this.DataGridViewTextBoxColumn68,
            this.DataGridViewTextBoxColumn69,
            this.DataGridViewTextBoxColumn70,
            this.DataGridViewTextBoxColumn71,
            this.DataGridViewTextBoxColumn72,
            this.DataGridViewTextBoxColumn75,
            this.DataGridViewTextBoxColumn76,
            this.DataGridViewTextBoxColumn77,
            this.DataGridViewTextBoxColumn78,
            this.DataGridViewTextBoxColumn79,
            this.DataGridViewTextBoxColumn80,
            this.DataGridViewTextBoxColumn89,
            this.DataGridViewTextBoxColumn90,
            this.DataGridViewTextBoxColumn91,
            this.DataGridViewTextBoxColumn92,
            this.DataGridViewTextBoxColumn93,
            this.DataGridViewTextBoxColumn94,
            this.DataGridViewTextBoxColumn98,
            this.DataGridViewTextBoxColumn99,
            this.DataGridViewTextBoxColumn100,
            this.DataGridViewTextBoxColumn107});
                this.TransactionsTBLDataGridView.DataSource = this.TransactionsTBLBindingSource;
                DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
                DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control;
                DataGridViewCellStyle31.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
                DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText;
                DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.Turquoise;
                DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.Black;
                DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
                this.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle31;
                this.TransactionsTBLDataGridView.Location = new System.Drawing.Point(234, 8);
                this.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView";
                this.TransactionsTBLDataGridView.ReadOnly = true;
                this.TransactionsTBLDataGridView.RowHeadersVisible = false;
                this.TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
                this.TransactionsTBLDataGridView.Size = new System.Drawing.Size(146, 69);
                this.TransactionsTBLDataGridView.TabIndex = 4;
                // 
                // DataGridViewTextBoxColumn51
                // 
                this.DataGridViewTextBoxColumn51.DataPropertyName = "MDate";
                this.DataGridViewTextBoxColumn51.HeaderText = "Date";
                this.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
                this.DataGridViewTextBoxColumn51.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn57
                // 
                this.DataGridViewTextBoxColumn57.DataPropertyName = "MBranch";
                this.DataGridViewTextBoxColumn57.HeaderText = "Branch";
                this.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
                this.DataGridViewTextBoxColumn57.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn45
                // 
                this.DataGridViewTextBoxColumn45.DataPropertyName = "MVoucherName";
                this.DataGridViewTextBoxColumn45.HeaderText = "Voucher";
                this.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
                this.DataGridViewTextBoxColumn45.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn46
                // 
                this.DataGridViewTextBoxColumn46.DataPropertyName = "MVoucherType";
                this.DataGridViewTextBoxColumn46.HeaderText = "Voucher Type";
                this.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
                this.DataGridViewTextBoxColumn46.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn47
                // 
                this.DataGridViewTextBoxColumn47.DataPropertyName = "MInvNo";
                this.DataGridViewTextBoxColumn47.HeaderText = "Inv No.";
                this.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
                this.DataGridViewTextBoxColumn47.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn48
                // 
                this.DataGridViewTextBoxColumn48.DataPropertyName = "MParty";
                this.DataGridViewTextBoxColumn48.HeaderText = "Party";
                this.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
                this.DataGridViewTextBoxColumn48.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn49
                // 
                this.DataGridViewTextBoxColumn49.DataPropertyName = "MTaxNo";
                this.DataGridViewTextBoxColumn49.HeaderText = "Tax No";
                this.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
                this.DataGridViewTextBoxColumn49.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn50
                // 
                this.DataGridViewTextBoxColumn50.DataPropertyName = "MReference";
                this.DataGridViewTextBoxColumn50.HeaderText = "Reference";
                this.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
                this.DataGridViewTextBoxColumn50.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn53
                // 
                this.DataGridViewTextBoxColumn53.DataPropertyName = "MPriceList";
                this.DataGridViewTextBoxColumn53.HeaderText = "PriceList";
                this.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
                this.DataGridViewTextBoxColumn53.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn54
                // 
                this.DataGridViewTextBoxColumn54.DataPropertyName = "MEmployee";
                this.DataGridViewTextBoxColumn54.HeaderText = "Employee";
                this.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
                this.DataGridViewTextBoxColumn54.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn55
                // 
                this.DataGridViewTextBoxColumn55.DataPropertyName = "MMop";
                this.DataGridViewTextBoxColumn55.HeaderText = "MOP";
                this.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
                this.DataGridViewTextBoxColumn55.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn56
                // 
                this.DataGridViewTextBoxColumn56.DataPropertyName = "MUser";
                this.DataGridViewTextBoxColumn56.HeaderText = "User";
                this.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
                this.DataGridViewTextBoxColumn56.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn59
                // 
                this.DataGridViewTextBoxColumn59.DataPropertyName = "MItemName";
                this.DataGridViewTextBoxColumn59.HeaderText = "Item Name";
                this.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59";
                this.DataGridViewTextBoxColumn59.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn60
                // 
                this.DataGridViewTextBoxColumn60.DataPropertyName = "MItemNameOthLang";
                this.DataGridViewTextBoxColumn60.HeaderText = "Item Oth Lang";
                this.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60";
                this.DataGridViewTextBoxColumn60.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn61
                // 
                this.DataGridViewTextBoxColumn61.DataPropertyName = "MItemCode";
                this.DataGridViewTextBoxColumn61.HeaderText = "Item Code";
                this.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61";
                this.DataGridViewTextBoxColumn61.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn62
                // 
                this.DataGridViewTextBoxColumn62.DataPropertyName = "MBarcode";
                this.DataGridViewTextBoxColumn62.HeaderText = "Barcode";
                this.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62";
                this.DataGridViewTextBoxColumn62.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn63
                // 
                this.DataGridViewTextBoxColumn63.DataPropertyName = "MModeOfItem";
                this.DataGridViewTextBoxColumn63.HeaderText = "Mode Of Item";
                this.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63";
                this.DataGridViewTextBoxColumn63.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn64
                // 
                this.DataGridViewTextBoxColumn64.DataPropertyName = "MUnit";
                this.DataGridViewTextBoxColumn64.HeaderText = "Unit";
                this.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64";
                this.DataGridViewTextBoxColumn64.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn65
                // 
                this.DataGridViewTextBoxColumn65.DataPropertyName = "MCategory";
                this.DataGridViewTextBoxColumn65.HeaderText = "Category";
                this.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65";
                this.DataGridViewTextBoxColumn65.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn66
                // 
                this.DataGridViewTextBoxColumn66.DataPropertyName = "MManufacturer";
                this.DataGridViewTextBoxColumn66.HeaderText = "Manufacturer";
                this.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66";
                this.DataGridViewTextBoxColumn66.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn67
                // 
                this.DataGridViewTextBoxColumn67.DataPropertyName = "MRack";
                this.DataGridViewTextBoxColumn67.HeaderText = "Rack";
                this.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67";
                this.DataGridViewTextBoxColumn67.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn68
                // 
                this.DataGridViewTextBoxColumn68.DataPropertyName = "MBatchCode";
                this.DataGridViewTextBoxColumn68.HeaderText = "Batch Code";
                this.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68";
                this.DataGridViewTextBoxColumn68.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn69
                // 
                this.DataGridViewTextBoxColumn69.DataPropertyName = "MBatchExpiry";
                this.DataGridViewTextBoxColumn69.HeaderText = "Expiry Date";
                this.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69";
                this.DataGridViewTextBoxColumn69.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn70
                // 
                this.DataGridViewTextBoxColumn70.DataPropertyName = "MTaxClass";
                this.DataGridViewTextBoxColumn70.HeaderText = "Tax Class";
                this.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70";
                this.DataGridViewTextBoxColumn70.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn71
                // 
                this.DataGridViewTextBoxColumn71.DataPropertyName = "MTaxPer";
                this.DataGridViewTextBoxColumn71.HeaderText = "Tax %";
                this.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71";
                this.DataGridViewTextBoxColumn71.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn72
                // 
                this.DataGridViewTextBoxColumn72.DataPropertyName = "MQty";
                this.DataGridViewTextBoxColumn72.HeaderText = "Qty";
                this.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72";
                this.DataGridViewTextBoxColumn72.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn75
                // 
                this.DataGridViewTextBoxColumn75.DataPropertyName = "MRate";
                this.DataGridViewTextBoxColumn75.HeaderText = "Rate";
                this.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75";
                this.DataGridViewTextBoxColumn75.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn76
                // 
                this.DataGridViewTextBoxColumn76.DataPropertyName = "MDiscountPercPerItem";
                this.DataGridViewTextBoxColumn76.HeaderText = "Discount % Per Item";
                this.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76";
                this.DataGridViewTextBoxColumn76.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn77
                // 
                this.DataGridViewTextBoxColumn77.DataPropertyName = "MDiscAmtPerItem";
                this.DataGridViewTextBoxColumn77.HeaderText = "Discount Amt Per Item";
                this.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77";
                this.DataGridViewTextBoxColumn77.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn78
                // 
                this.DataGridViewTextBoxColumn78.DataPropertyName = "MTaxableRatePerItem";
                this.DataGridViewTextBoxColumn78.HeaderText = "Taxable Rate Per Item";
                this.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78";
                this.DataGridViewTextBoxColumn78.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn79
                // 
                this.DataGridViewTextBoxColumn79.DataPropertyName = "MTaxRatePerItem";
                this.DataGridViewTextBoxColumn79.HeaderText = "Tax Rate Per Item";
                this.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79";
                this.DataGridViewTextBoxColumn79.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn80
                // 
                this.DataGridViewTextBoxColumn80.DataPropertyName = "MTaxableRateWithTax";
                this.DataGridViewTextBoxColumn80.HeaderText = "Taxable Rate With Tax";
                this.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80";
                this.DataGridViewTextBoxColumn80.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn89
                // 
                this.DataGridViewTextBoxColumn89.DataPropertyName = "MGrandTotal";
                this.DataGridViewTextBoxColumn89.HeaderText = "Grand Total";
                this.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89";
                this.DataGridViewTextBoxColumn89.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn90
                // 
                this.DataGridViewTextBoxColumn90.DataPropertyName = "MDiscountTotal";
                this.DataGridViewTextBoxColumn90.HeaderText = "Discount Total";
                this.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90";
                this.DataGridViewTextBoxColumn90.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn91
                // 
                this.DataGridViewTextBoxColumn91.DataPropertyName = "MTaxableTotal";
                this.DataGridViewTextBoxColumn91.HeaderText = "Taxable Total";
                this.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91";
                this.DataGridViewTextBoxColumn91.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn92
                // 
                this.DataGridViewTextBoxColumn92.DataPropertyName = "MTaxTotal";
                this.DataGridViewTextBoxColumn92.HeaderText = "Tax Total";
                this.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92";
                this.DataGridViewTextBoxColumn92.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn93
                // 
                this.DataGridViewTextBoxColumn93.DataPropertyName = "MNetTotal";
                this.DataGridViewTextBoxColumn93.HeaderText = "Net Total";
                this.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93";
                this.DataGridViewTextBoxColumn93.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn94
                // 
                this.DataGridViewTextBoxColumn94.DataPropertyName = "MCostRate";
                this.DataGridViewTextBoxColumn94.HeaderText = "Cost Rate";
                this.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94";
                this.DataGridViewTextBoxColumn94.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn98
                // 
                this.DataGridViewTextBoxColumn98.DataPropertyName = "MProfitPerQty";
                this.DataGridViewTextBoxColumn98.HeaderText = "Profit Per Qty";
                this.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98";
                this.DataGridViewTextBoxColumn98.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn99
                // 
                this.DataGridViewTextBoxColumn99.DataPropertyName = "MProfitTotal";
                this.DataGridViewTextBoxColumn99.HeaderText = "Profit Total";
                this.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99";
                this.DataGridViewTextBoxColumn99.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn100
                // 
                this.DataGridViewTextBoxColumn100.DataPropertyName = "MLineDescription";
                this.DataGridViewTextBoxColumn100.HeaderText = "Line Description";
                this.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100";
                this.DataGridViewTextBoxColumn100.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn107
                // 
                this.DataGridViewTextBoxColumn107.DataPropertyName = "MProcessStatus";
                this.DataGridViewTextBoxColumn107.HeaderText = "Importing Status";
                this.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107";
                this.DataGridViewTextBoxColumn107.ReadOnly = true;
                // 
                // Button10
                // 
                this.Button10.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
                this.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black;
                this.Button10.FlatAppearance.BorderSize = 0;
                this.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
                this.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
                this.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                this.Button10.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
                this.Button10.ForeColor = System.Drawing.Color.White;
                this.Button10.Location = new System.Drawing.Point(12, 35);
                this.Button10.Name = "Button10";
                this.Button10.Size = new System.Drawing.Size(75, 20);
                this.Button10.TabIndex = 225;
                this.Button10.Text = "To Date";
                this.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
                this.Button10.UseVisualStyleBackColor = false;
                // 
                // Button9
                // 
                this.Button9.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
                this.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black;
                this.Button9.FlatAppearance.BorderSize = 0;
                this.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
                this.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
                this.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                this.Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
                this.Button9.ForeColor = System.Drawing.Color.White;
                this.Button9.Location = new System.Drawing.Point(12, 12);
                this.Button9.Name = "Button9";
                this.Button9.Size = new System.Drawing.Size(75, 20);
                this.Button9.TabIndex = 224;
                this.Button9.Text = "From Date";
                this.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
                this.Button9.UseVisualStyleBackColor = false;
                // 
                // ViewReport
                // 
                this.ViewReport.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
                this.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
                this.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White;
                this.ViewReport.FlatAppearance.BorderSize = 0;
                this.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
                this.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
                this.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                this.ViewReport.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
                this.ViewReport.ForeColor = System.Drawing.Color.White;
                this.ViewReport.Location = new System.Drawing.Point(214, 12);
                this.ViewReport.Name = "ViewReport";
                this.ViewReport.Size = new System.Drawing.Size(196, 43);
                this.ViewReport.TabIndex = 223;
                this.ViewReport.Text = "Load Report";
                this.ViewReport.UseVisualStyleBackColor = false;
                // 
                // DateTimePicker2
                // 
                this.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short;
                this.DateTimePicker2.Location = new System.Drawing.Point(87, 35);
                this.DateTimePicker2.Name = "DateTimePicker2";
                this.DateTimePicker2.Size = new System.Drawing.Size(121, 20);
                this.DateTimePicker2.TabIndex = 222;
                // 
                // DateTimePicker1
                // 
                this.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short;
                this.DateTimePicker1.Location = new System.Drawing.Point(87, 12);
                this.DateTimePicker1.Name = "DateTimePicker1";
                this.DateTimePicker1.Size = new System.Drawing.Size(121, 20);
                this.DateTimePicker1.TabIndex = 221;
                // 
                // LedgerMainTBLTableAdapter
                // 
                this.LedgerMainTBLTableAdapter.ClearBeforeFill = true;
                // 
                // LedgerMainTBLDataGridView
                // 
                this.LedgerMainTBLDataGridView.AllowUserToAddRows = false;
                this.LedgerMainTBLDataGridView.AllowUserToDeleteRows = false;
                this.LedgerMainTBLDataGridView.AutoGenerateColumns = false;
                this.LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
                this.LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
                this.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
                this.LedgerMainTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn5,
            this.DataGridViewTextBoxColumn22,
            this.DataGridViewTextBoxColumn23,
            this.DataGridViewTextBoxColumn24,
            this.DataGridViewTextBoxColumn21,
            this.DataGridViewTextBoxColumn20,
            this.DataGridViewTextBoxColumn2,
            this.DataGridViewTextBoxColumn4,
            this.DataGridViewTextBoxColumn6,
            this.DataGridViewTextBoxColumn7,
            this.Ledger2,
            this.DataGridViewTextBoxColumn11,
            this.DataGridViewTextBoxColumn8,
            this.DataGridViewTextBoxColumn9,
            this.DataGridViewTextBoxColumn10,
            this.LedVoucherType});
                this.LedgerMainTBLDataGridView.DataSource = this.LedgerMainTBLBindingSource;
                DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
                DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control;
                DataGridViewCellStyle32.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
                DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.ControlText;
                DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.Turquoise;
                DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black;
                DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
                this.LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle32;
                this.LedgerMainTBLDataGridView.Location = new System.Drawing.Point(245, 212);
                this.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView";
                this.LedgerMainTBLDataGridView.ReadOnly = true;
                this.LedgerMainTBLDataGridView.RowHeadersVisible = false;
                this.LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
                this.LedgerMainTBLDataGridView.Size = new System.Drawing.Size(149, 76);
                this.LedgerMainTBLDataGridView.TabIndex = 226;
                // 
                // DataGridViewTextBoxColumn5
                // 
                this.DataGridViewTextBoxColumn5.DataPropertyName = "LedDate";
                DataGridViewCellStyle34.Format = "d";
                DataGridViewCellStyle34.NullValue = null;
                this.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle34;
                this.DataGridViewTextBoxColumn5.HeaderText = "Date";
                this.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
                this.DataGridViewTextBoxColumn5.ReadOnly = true;
                this.DataGridViewTextBoxColumn5.Width = 80;
                // 
                // DataGridViewTextBoxColumn22
                // 
                this.DataGridViewTextBoxColumn22.DataPropertyName = "LedReconDate";
                this.DataGridViewTextBoxColumn22.HeaderText = "ReconDate";
                this.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
                this.DataGridViewTextBoxColumn22.ReadOnly = true;
                this.DataGridViewTextBoxColumn22.Visible = false;
                this.DataGridViewTextBoxColumn22.Width = 80;
                // 
                // DataGridViewTextBoxColumn23
                // 
                this.DataGridViewTextBoxColumn23.DataPropertyName = "LedReconStatus";
                this.DataGridViewTextBoxColumn23.HeaderText = "ReconStatus";
                this.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
                this.DataGridViewTextBoxColumn23.ReadOnly = true;
                this.DataGridViewTextBoxColumn23.Visible = false;
                this.DataGridViewTextBoxColumn23.Width = 80;
                // 
                // DataGridViewTextBoxColumn24
                // 
                this.DataGridViewTextBoxColumn24.DataPropertyName = "LedReconDescription";
                this.DataGridViewTextBoxColumn24.HeaderText = "ReconDesc";
                this.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
                this.DataGridViewTextBoxColumn24.ReadOnly = true;
                this.DataGridViewTextBoxColumn24.Visible = false;
                // 
                // DataGridViewTextBoxColumn21
                // 
                this.DataGridViewTextBoxColumn21.DataPropertyName = "LedChqDate";
                this.DataGridViewTextBoxColumn21.HeaderText = "ChqueDate";
                this.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
                this.DataGridViewTextBoxColumn21.ReadOnly = true;
                this.DataGridViewTextBoxColumn21.Visible = false;
                this.DataGridViewTextBoxColumn21.Width = 80;
                // 
                // DataGridViewTextBoxColumn20
                // 
                this.DataGridViewTextBoxColumn20.DataPropertyName = "LedChqNo";
                this.DataGridViewTextBoxColumn20.HeaderText = "Chq No.";
                this.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
                this.DataGridViewTextBoxColumn20.ReadOnly = true;
                this.DataGridViewTextBoxColumn20.Visible = false;
                this.DataGridViewTextBoxColumn20.Width = 80;
                // 
                // DataGridViewTextBoxColumn2
                // 
                this.DataGridViewTextBoxColumn2.DataPropertyName = "LedVoucherName";
                this.DataGridViewTextBoxColumn2.HeaderText = "Voucher";
                this.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
                this.DataGridViewTextBoxColumn2.ReadOnly = true;
                this.DataGridViewTextBoxColumn2.Width = 80;
                // 
                // DataGridViewTextBoxColumn4
                // 
                this.DataGridViewTextBoxColumn4.DataPropertyName = "LedBranch";
                this.DataGridViewTextBoxColumn4.HeaderText = "Branch";
                this.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
                this.DataGridViewTextBoxColumn4.ReadOnly = true;
                this.DataGridViewTextBoxColumn4.Width = 80;
                // 
                // DataGridViewTextBoxColumn6
                // 
                this.DataGridViewTextBoxColumn6.DataPropertyName = "LedVoucherNumber";
                this.DataGridViewTextBoxColumn6.HeaderText = "Vc No.";
                this.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
                this.DataGridViewTextBoxColumn6.ReadOnly = true;
                this.DataGridViewTextBoxColumn6.Width = 75;
                // 
                // DataGridViewTextBoxColumn7
                // 
                this.DataGridViewTextBoxColumn7.DataPropertyName = "LedLedgerName";
                this.DataGridViewTextBoxColumn7.HeaderText = "Ledger";
                this.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
                this.DataGridViewTextBoxColumn7.ReadOnly = true;
                this.DataGridViewTextBoxColumn7.Width = 90;
                // 
                // Ledger2
                // 
                this.Ledger2.DataPropertyName = "Ledger2";
                this.Ledger2.HeaderText = "Ledger";
                this.Ledger2.Name = "Ledger2";
                this.Ledger2.ReadOnly = true;
                this.Ledger2.Width = 90;
                // 
                // DataGridViewTextBoxColumn11
                // 
                this.DataGridViewTextBoxColumn11.DataPropertyName = "LedNarration";
                this.DataGridViewTextBoxColumn11.HeaderText = "Narration";
                this.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
                this.DataGridViewTextBoxColumn11.ReadOnly = true;
                this.DataGridViewTextBoxColumn11.Width = 150;
                // 
                // DataGridViewTextBoxColumn8
                // 
                this.DataGridViewTextBoxColumn8.DataPropertyName = "LedDr";
                DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight;
                DataGridViewCellStyle35.Format = "N2";
                DataGridViewCellStyle35.NullValue = null;
                this.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle35;
                this.DataGridViewTextBoxColumn8.HeaderText = "Dr";
                this.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
                this.DataGridViewTextBoxColumn8.ReadOnly = true;
                this.DataGridViewTextBoxColumn8.Width = 75;
                // 
                // DataGridViewTextBoxColumn9
                // 
                this.DataGridViewTextBoxColumn9.DataPropertyName = "LedCr";
                DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
                DataGridViewCellStyle36.Format = "N2";
                DataGridViewCellStyle36.NullValue = null;
                this.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle36;
                this.DataGridViewTextBoxColumn9.HeaderText = "Cr";
                this.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
                this.DataGridViewTextBoxColumn9.ReadOnly = true;
                this.DataGridViewTextBoxColumn9.Width = 75;
                // 
                // DataGridViewTextBoxColumn10
                // 
                this.DataGridViewTextBoxColumn10.DataPropertyName = "LedBalance";
                DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
                DataGridViewCellStyle37.Format = "N2";
                DataGridViewCellStyle37.NullValue = null;
                this.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle37;
                this.DataGridViewTextBoxColumn10.HeaderText = "Balance";
                this.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
                this.DataGridViewTextBoxColumn10.ReadOnly = true;
                this.DataGridViewTextBoxColumn10.Width = 90;
                // 
                // LedVoucherType
                // 
                this.LedVoucherType.DataPropertyName = "LedVoucherType";
                this.LedVoucherType.HeaderText = "LedVoucherType";
                this.LedVoucherType.Name = "LedVoucherType";
                this.LedVoucherType.ReadOnly = true;
                this.LedVoucherType.Visible = false;
                // 
                // DataGridView1
                // 
                this.DataGridView1.AllowUserToAddRows = false;
                this.DataGridView1.AllowUserToDeleteRows = false;
                this.DataGridView1.AutoGenerateColumns = false;
                this.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control;
                this.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
                this.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
                this.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
                this.DataGridView1.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn1,
            this.DataGridViewTextBoxColumn3,
            this.DataGridViewTextBoxColumn12,
            this.DataGridViewTextBoxColumn13,
            this.DataGridViewTextBoxColumn14,
            this.DataGridViewTextBoxColumn15,
            this.DataGridViewTextBoxColumn16,
            this.DataGridViewTextBoxColumn17,
            this.DataGridViewTextBoxColumn18,
            this.DataGridViewTextBoxColumn19,
            this.DataGridViewTextBoxColumn25,
            this.DataGridViewTextBoxColumn26,
            this.DataGridViewTextBoxColumn27,
            this.DataGridViewTextBoxColumn28,
            this.DataGridViewTextBoxColumn29,
            this.DataGridViewTextBoxColumn30,
            this.DataGridViewTextBoxColumn31,
            this.DataGridViewTextBoxColumn32,
            this.DataGridViewTextBoxColumn33,
            this.DataGridViewTextBoxColumn34,
            this.DataGridViewTextBoxColumn35,
            this.DataGridViewTextBoxColumn36,
            this.DataGridViewTextBoxColumn37,
            this.DataGridViewTextBoxColumn38,
            this.DataGridViewTextBoxColumn39,
            this.DataGridViewTextBoxColumn40,
            this.DataGridViewTextBoxColumn41,
            this.DataGridViewTextBoxColumn42,
            this.DataGridViewTextBoxColumn43,
            this.DataGridViewTextBoxColumn44,
            this.DataGridViewTextBoxColumn52,
            this.DataGridViewTextBoxColumn58,
            this.DataGridViewTextBoxColumn73,
            this.DataGridViewTextBoxColumn74,
            this.DataGridViewTextBoxColumn81,
            this.DataGridViewTextBoxColumn82,
            this.DataGridViewTextBoxColumn83,
            this.DataGridViewTextBoxColumn84,
            this.DataGridViewTextBoxColumn85,
            this.DataGridViewTextBoxColumn86,
            this.DataGridViewTextBoxColumn87,
            this.DataGridViewTextBoxColumn88});
                this.DataGridView1.DataSource = this.TransactionsTBLBindingSource1;
                DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
                DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control;
                DataGridViewCellStyle39.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
                DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.ControlText;
                DataGridViewCellStyle39.SelectionBackColor = System.Drawing.Color.Turquoise;
                DataGridViewCellStyle39.SelectionForeColor = System.Drawing.Color.Black;
                DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
                this.DataGridView1.DefaultCellStyle = DataGridViewCellStyle39;
                this.DataGridView1.Location = new System.Drawing.Point(400, 8);
                this.DataGridView1.Name = "DataGridView1";
                this.DataGridView1.ReadOnly = true;
                this.DataGridView1.RowHeadersVisible = false;
                this.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
                this.DataGridView1.Size = new System.Drawing.Size(152, 69);
                this.DataGridView1.TabIndex = 228;
                // 
                // DataGridViewTextBoxColumn1
                // 
                this.DataGridViewTextBoxColumn1.DataPropertyName = "MDate";
                this.DataGridViewTextBoxColumn1.HeaderText = "Date";
                this.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
                this.DataGridViewTextBoxColumn1.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn3
                // 
                this.DataGridViewTextBoxColumn3.DataPropertyName = "MBranch";
                this.DataGridViewTextBoxColumn3.HeaderText = "Branch";
                this.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
                this.DataGridViewTextBoxColumn3.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn12
                // 
                this.DataGridViewTextBoxColumn12.DataPropertyName = "MVoucherName";
                this.DataGridViewTextBoxColumn12.HeaderText = "Voucher";
                this.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
                this.DataGridViewTextBoxColumn12.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn13
                // 
                this.DataGridViewTextBoxColumn13.DataPropertyName = "MVoucherType";
                this.DataGridViewTextBoxColumn13.HeaderText = "Voucher Type";
                this.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
                this.DataGridViewTextBoxColumn13.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn14
                // 
                this.DataGridViewTextBoxColumn14.DataPropertyName = "MInvNo";
                this.DataGridViewTextBoxColumn14.HeaderText = "Inv No.";
                this.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
                this.DataGridViewTextBoxColumn14.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn15
                // 
                this.DataGridViewTextBoxColumn15.DataPropertyName = "MParty";
                this.DataGridViewTextBoxColumn15.HeaderText = "Party";
                this.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
                this.DataGridViewTextBoxColumn15.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn16
                // 
                this.DataGridViewTextBoxColumn16.DataPropertyName = "MTaxNo";
                this.DataGridViewTextBoxColumn16.HeaderText = "Tax No";
                this.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
                this.DataGridViewTextBoxColumn16.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn17
                // 
                this.DataGridViewTextBoxColumn17.DataPropertyName = "MReference";
                this.DataGridViewTextBoxColumn17.HeaderText = "Reference";
                this.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
                this.DataGridViewTextBoxColumn17.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn18
                // 
                this.DataGridViewTextBoxColumn18.DataPropertyName = "MPriceList";
                this.DataGridViewTextBoxColumn18.HeaderText = "PriceList";
                this.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
                this.DataGridViewTextBoxColumn18.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn19
                // 
                this.DataGridViewTextBoxColumn19.DataPropertyName = "MEmployee";
                this.DataGridViewTextBoxColumn19.HeaderText = "Employee";
                this.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
                this.DataGridViewTextBoxColumn19.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn25
                // 
                this.DataGridViewTextBoxColumn25.DataPropertyName = "MMop";
                this.DataGridViewTextBoxColumn25.HeaderText = "MOP";
                this.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
                this.DataGridViewTextBoxColumn25.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn26
                // 
                this.DataGridViewTextBoxColumn26.DataPropertyName = "MUser";
                this.DataGridViewTextBoxColumn26.HeaderText = "User";
                this.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
                this.DataGridViewTextBoxColumn26.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn27
                // 
                this.DataGridViewTextBoxColumn27.DataPropertyName = "MItemName";
                this.DataGridViewTextBoxColumn27.HeaderText = "Item Name";
                this.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
                this.DataGridViewTextBoxColumn27.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn28
                // 
                this.DataGridViewTextBoxColumn28.DataPropertyName = "MItemNameOthLang";
                this.DataGridViewTextBoxColumn28.HeaderText = "Item Oth Lang";
                this.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
                this.DataGridViewTextBoxColumn28.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn29
                // 
                this.DataGridViewTextBoxColumn29.DataPropertyName = "MItemCode";
                this.DataGridViewTextBoxColumn29.HeaderText = "Item Code";
                this.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
                this.DataGridViewTextBoxColumn29.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn30
                // 
                this.DataGridViewTextBoxColumn30.DataPropertyName = "MBarcode";
                this.DataGridViewTextBoxColumn30.HeaderText = "Barcode";
                this.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
                this.DataGridViewTextBoxColumn30.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn31
                // 
                this.DataGridViewTextBoxColumn31.DataPropertyName = "MModeOfItem";
                this.DataGridViewTextBoxColumn31.HeaderText = "Mode Of Item";
                this.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
                this.DataGridViewTextBoxColumn31.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn32
                // 
                this.DataGridViewTextBoxColumn32.DataPropertyName = "MUnit";
                this.DataGridViewTextBoxColumn32.HeaderText = "Unit";
                this.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
                this.DataGridViewTextBoxColumn32.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn33
                // 
                this.DataGridViewTextBoxColumn33.DataPropertyName = "MCategory";
                this.DataGridViewTextBoxColumn33.HeaderText = "Category";
                this.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
                this.DataGridViewTextBoxColumn33.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn34
                // 
                this.DataGridViewTextBoxColumn34.DataPropertyName = "MManufacturer";
                this.DataGridViewTextBoxColumn34.HeaderText = "Manufacturer";
                this.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
                this.DataGridViewTextBoxColumn34.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn35
                // 
                this.DataGridViewTextBoxColumn35.DataPropertyName = "MRack";
                this.DataGridViewTextBoxColumn35.HeaderText = "Rack";
                this.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
                this.DataGridViewTextBoxColumn35.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn36
                // 
                this.DataGridViewTextBoxColumn36.DataPropertyName = "MBatchCode";
                this.DataGridViewTextBoxColumn36.HeaderText = "Batch Code";
                this.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
                this.DataGridViewTextBoxColumn36.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn37
                // 
                this.DataGridViewTextBoxColumn37.DataPropertyName = "MBatchExpiry";
                this.DataGridViewTextBoxColumn37.HeaderText = "Expiry Date";
                this.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
                this.DataGridViewTextBoxColumn37.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn38
                // 
                this.DataGridViewTextBoxColumn38.DataPropertyName = "MTaxClass";
                this.DataGridViewTextBoxColumn38.HeaderText = "Tax Class";
                this.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
                this.DataGridViewTextBoxColumn38.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn39
                // 
                this.DataGridViewTextBoxColumn39.DataPropertyName = "MTaxPer";
                this.DataGridViewTextBoxColumn39.HeaderText = "Tax %";
                this.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
                this.DataGridViewTextBoxColumn39.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn40
                // 
                this.DataGridViewTextBoxColumn40.DataPropertyName = "MQty";
                this.DataGridViewTextBoxColumn40.HeaderText = "Qty";
                this.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
                this.DataGridViewTextBoxColumn40.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn41
                // 
                this.DataGridViewTextBoxColumn41.DataPropertyName = "MRate";
                this.DataGridViewTextBoxColumn41.HeaderText = "Rate";
                this.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
                this.DataGridViewTextBoxColumn41.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn42
                // 
                this.DataGridViewTextBoxColumn42.DataPropertyName = "MDiscountPercPerItem";
                this.DataGridViewTextBoxColumn42.HeaderText = "Discount % Per Item";
                this.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
                this.DataGridViewTextBoxColumn42.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn43
                // 
                this.DataGridViewTextBoxColumn43.DataPropertyName = "MDiscAmtPerItem";
                this.DataGridViewTextBoxColumn43.HeaderText = "Discount Amt Per Item";
                this.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
                this.DataGridViewTextBoxColumn43.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn44
                // 
                this.DataGridViewTextBoxColumn44.DataPropertyName = "MTaxableRatePerItem";
                this.DataGridViewTextBoxColumn44.HeaderText = "Taxable Rate Per Item";
                this.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
                this.DataGridViewTextBoxColumn44.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn52
                // 
                this.DataGridViewTextBoxColumn52.DataPropertyName = "MTaxRatePerItem";
                this.DataGridViewTextBoxColumn52.HeaderText = "Tax Rate Per Item";
                this.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
                this.DataGridViewTextBoxColumn52.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn58
                // 
                this.DataGridViewTextBoxColumn58.DataPropertyName = "MTaxableRateWithTax";
                this.DataGridViewTextBoxColumn58.HeaderText = "Taxable Rate With Tax";
                this.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58";
                this.DataGridViewTextBoxColumn58.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn73
                // 
                this.DataGridViewTextBoxColumn73.DataPropertyName = "MGrandTotal";
                this.DataGridViewTextBoxColumn73.HeaderText = "Grand Total";
                this.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73";
                this.DataGridViewTextBoxColumn73.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn74
                // 
                this.DataGridViewTextBoxColumn74.DataPropertyName = "MDiscountTotal";
                this.DataGridViewTextBoxColumn74.HeaderText = "Discount Total";
                this.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74";
                this.DataGridViewTextBoxColumn74.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn81
                // 
                this.DataGridViewTextBoxColumn81.DataPropertyName = "MTaxableTotal";
                this.DataGridViewTextBoxColumn81.HeaderText = "Taxable Total";
                this.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81";
                this.DataGridViewTextBoxColumn81.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn82
                // 
                this.DataGridViewTextBoxColumn82.DataPropertyName = "MTaxTotal";
                this.DataGridViewTextBoxColumn82.HeaderText = "Tax Total";
                this.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82";
                this.DataGridViewTextBoxColumn82.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn83
                // 
                this.DataGridViewTextBoxColumn83.DataPropertyName = "MNetTotal";
                this.DataGridViewTextBoxColumn83.HeaderText = "Net Total";
                this.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83";
                this.DataGridViewTextBoxColumn83.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn84
                // 
                this.DataGridViewTextBoxColumn84.DataPropertyName = "MCostRate";
                this.DataGridViewTextBoxColumn84.HeaderText = "Cost Rate";
                this.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84";
                this.DataGridViewTextBoxColumn84.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn85
                // 
                this.DataGridViewTextBoxColumn85.DataPropertyName = "MProfitPerQty";
                this.DataGridViewTextBoxColumn85.HeaderText = "Profit Per Qty";
                this.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85";
                this.DataGridViewTextBoxColumn85.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn86
                // 
                this.DataGridViewTextBoxColumn86.DataPropertyName = "MProfitTotal";
                this.DataGridViewTextBoxColumn86.HeaderText = "Profit Total";
                this.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86";
                this.DataGridViewTextBoxColumn86.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn87
                // 
                this.DataGridViewTextBoxColumn87.DataPropertyName = "MLineDescription";
                this.DataGridViewTextBoxColumn87.HeaderText = "Line Description";
                this.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87";
                this.DataGridViewTextBoxColumn87.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn88
                // 
                this.DataGridViewTextBoxColumn88.DataPropertyName = "MProcessStatus";
                this.DataGridViewTextBoxColumn88.HeaderText = "Importing Status";
                this.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88";
                this.DataGridViewTextBoxColumn88.ReadOnly = true;
                // 
                // DataGridView2
                // 
                this.DataGridView2.AllowUserToAddRows = false;
                this.DataGridView2.AllowUserToDeleteRows = false;
                this.DataGridView2.AutoGenerateColumns = false;
                this.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control;
                this.DataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
                this.DataGridView2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
                this.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
                this.DataGridView2.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn95,
            this.DataGridViewTextBoxColumn96,
            this.DataGridViewTextBoxColumn97,
            this.DataGridViewTextBoxColumn101,
            this.DataGridViewTextBoxColumn102,
            this.DataGridViewTextBoxColumn103,
            this.DataGridViewTextBoxColumn104,
            this.DataGridViewTextBoxColumn105,
            this.DataGridViewTextBoxColumn106,
            this.DataGridViewTextBoxColumn108,
            this.DataGridViewTextBoxColumn109,
            this.DataGridViewTextBoxColumn110,
            this.DataGridViewTextBoxColumn111,
            this.DataGridViewTextBoxColumn112,
            this.DataGridViewTextBoxColumn113,
            this.DataGridViewTextBoxColumn114,
            this.DataGridViewTextBoxColumn115,
            this.DataGridViewTextBoxColumn116,
            this.DataGridViewTextBoxColumn117,
            this.DataGridViewTextBoxColumn118,
            this.DataGridViewTextBoxColumn119,
            this.DataGridViewTextBoxColumn120,
            this.DataGridViewTextBoxColumn121,
            this.DataGridViewTextBoxColumn122,
            this.DataGridViewTextBoxColumn123,
            this.DataGridViewTextBoxColumn124,
            this.DataGridViewTextBoxColumn125,
            this.DataGridViewTextBoxColumn126,
            this.DataGridViewTextBoxColumn127,
            this.DataGridViewTextBoxColumn128,
            this.DataGridViewTextBoxColumn129,
            this.DataGridViewTextBoxColumn130,
            this.DataGridViewTextBoxColumn131,
            this.DataGridViewTextBoxColumn132,
            this.DataGridViewTextBoxColumn133,
            this.DataGridViewTextBoxColumn134,
            this.DataGridViewTextBoxColumn135,
            this.DataGridViewTextBoxColumn136,
            this.DataGridViewTextBoxColumn137,
            this.DataGridViewTextBoxColumn138,
            this.DataGridViewTextBoxColumn139,
            this.DataGridViewTextBoxColumn140});
                this.DataGridView2.DataSource = this.TransactionsTBLBindingSource2;
                DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
                DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control;
                DataGridViewCellStyle40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
                DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.ControlText;
                DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.Turquoise;
                DataGridViewCellStyle40.SelectionForeColor = System.Drawing.Color.Black;
                DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
                this.DataGridView2.DefaultCellStyle = DataGridViewCellStyle40;
                this.DataGridView2.Location = new System.Drawing.Point(234, 112);
                this.DataGridView2.Name = "DataGridView2";
                this.DataGridView2.ReadOnly = true;
                this.DataGridView2.RowHeadersVisible = false;
                this.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
                this.DataGridView2.Size = new System.Drawing.Size(146, 81);
                this.DataGridView2.TabIndex = 229;
                // 
                // DataGridViewTextBoxColumn95
                // 
                this.DataGridViewTextBoxColumn95.DataPropertyName = "MDate";
                this.DataGridViewTextBoxColumn95.HeaderText = "Date";
                this.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95";
                this.DataGridViewTextBoxColumn95.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn96
                // 
                this.DataGridViewTextBoxColumn96.DataPropertyName = "MBranch";
                this.DataGridViewTextBoxColumn96.HeaderText = "Branch";
                this.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96";
                this.DataGridViewTextBoxColumn96.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn97
                // 
                this.DataGridViewTextBoxColumn97.DataPropertyName = "MVoucherName";
                this.DataGridViewTextBoxColumn97.HeaderText = "Voucher";
                this.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97";
                this.DataGridViewTextBoxColumn97.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn101
                // 
                this.DataGridViewTextBoxColumn101.DataPropertyName = "MVoucherType";
                this.DataGridViewTextBoxColumn101.HeaderText = "Voucher Type";
                this.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101";
                this.DataGridViewTextBoxColumn101.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn102
                // 
                this.DataGridViewTextBoxColumn102.DataPropertyName = "MInvNo";
                this.DataGridViewTextBoxColumn102.HeaderText = "Inv No.";
                this.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102";
                this.DataGridViewTextBoxColumn102.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn103
                // 
                this.DataGridViewTextBoxColumn103.DataPropertyName = "MParty";
                this.DataGridViewTextBoxColumn103.HeaderText = "Party";
                this.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103";
                this.DataGridViewTextBoxColumn103.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn104
                // 
                this.DataGridViewTextBoxColumn104.DataPropertyName = "MTaxNo";
                this.DataGridViewTextBoxColumn104.HeaderText = "Tax No";
                this.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104";
                this.DataGridViewTextBoxColumn104.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn105
                // 
                this.DataGridViewTextBoxColumn105.DataPropertyName = "MReference";
                this.DataGridViewTextBoxColumn105.HeaderText = "Reference";
                this.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105";
                this.DataGridViewTextBoxColumn105.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn106
                // 
                this.DataGridViewTextBoxColumn106.DataPropertyName = "MPriceList";
                this.DataGridViewTextBoxColumn106.HeaderText = "PriceList";
                this.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106";
                this.DataGridViewTextBoxColumn106.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn108
                // 
                this.DataGridViewTextBoxColumn108.DataPropertyName = "MEmployee";
                this.DataGridViewTextBoxColumn108.HeaderText = "Employee";
                this.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108";
                this.DataGridViewTextBoxColumn108.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn109
                // 
                this.DataGridViewTextBoxColumn109.DataPropertyName = "MMop";
                this.DataGridViewTextBoxColumn109.HeaderText = "MOP";
                this.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109";
                this.DataGridViewTextBoxColumn109.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn110
                // 
                this.DataGridViewTextBoxColumn110.DataPropertyName = "MUser";
                this.DataGridViewTextBoxColumn110.HeaderText = "User";
                this.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110";
                this.DataGridViewTextBoxColumn110.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn111
                // 
                this.DataGridViewTextBoxColumn111.DataPropertyName = "MItemName";
                this.DataGridViewTextBoxColumn111.HeaderText = "Item Name";
                this.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111";
                this.DataGridViewTextBoxColumn111.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn112
                // 
                this.DataGridViewTextBoxColumn112.DataPropertyName = "MItemNameOthLang";
                this.DataGridViewTextBoxColumn112.HeaderText = "Item Oth Lang";
                this.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112";
                this.DataGridViewTextBoxColumn112.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn113
                // 
                this.DataGridViewTextBoxColumn113.DataPropertyName = "MItemCode";
                this.DataGridViewTextBoxColumn113.HeaderText = "Item Code";
                this.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113";
                this.DataGridViewTextBoxColumn113.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn114
                // 
                this.DataGridViewTextBoxColumn114.DataPropertyName = "MBarcode";
                this.DataGridViewTextBoxColumn114.HeaderText = "Barcode";
                this.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114";
                this.DataGridViewTextBoxColumn114.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn115
                // 
                this.DataGridViewTextBoxColumn115.DataPropertyName = "MModeOfItem";
                this.DataGridViewTextBoxColumn115.HeaderText = "Mode Of Item";
                this.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115";
                this.DataGridViewTextBoxColumn115.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn116
                // 
                this.DataGridViewTextBoxColumn116.DataPropertyName = "MUnit";
                this.DataGridViewTextBoxColumn116.HeaderText = "Unit";
                this.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116";
                this.DataGridViewTextBoxColumn116.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn117
                // 
                this.DataGridViewTextBoxColumn117.DataPropertyName = "MCategory";
                this.DataGridViewTextBoxColumn117.HeaderText = "Category";
                this.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117";
                this.DataGridViewTextBoxColumn117.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn118
                // 
                this.DataGridViewTextBoxColumn118.DataPropertyName = "MManufacturer";
                this.DataGridViewTextBoxColumn118.HeaderText = "Manufacturer";
                this.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118";
                this.DataGridViewTextBoxColumn118.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn119
                // 
                this.DataGridViewTextBoxColumn119.DataPropertyName = "MRack";
                this.DataGridViewTextBoxColumn119.HeaderText = "Rack";
                this.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119";
                this.DataGridViewTextBoxColumn119.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn120
                // 
                this.DataGridViewTextBoxColumn120.DataPropertyName = "MBatchCode";
                this.DataGridViewTextBoxColumn120.HeaderText = "Batch Code";
                this.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120";
                this.DataGridViewTextBoxColumn120.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn121
                // 
                this.DataGridViewTextBoxColumn121.DataPropertyName = "MBatchExpiry";
                this.DataGridViewTextBoxColumn121.HeaderText = "Expiry Date";
                this.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121";
                this.DataGridViewTextBoxColumn121.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn122
                // 
                this.DataGridViewTextBoxColumn122.DataPropertyName = "MTaxClass";
                this.DataGridViewTextBoxColumn122.HeaderText = "Tax Class";
                this.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122";
                this.DataGridViewTextBoxColumn122.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn123
                // 
                this.DataGridViewTextBoxColumn123.DataPropertyName = "MTaxPer";
                this.DataGridViewTextBoxColumn123.HeaderText = "Tax %";
                this.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123";
                this.DataGridViewTextBoxColumn123.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn124
                // 
                this.DataGridViewTextBoxColumn124.DataPropertyName = "MQty";
                this.DataGridViewTextBoxColumn124.HeaderText = "Qty";
                this.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124";
                this.DataGridViewTextBoxColumn124.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn125
                // 
                this.DataGridViewTextBoxColumn125.DataPropertyName = "MRate";
                this.DataGridViewTextBoxColumn125.HeaderText = "Rate";
                this.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125";
                this.DataGridViewTextBoxColumn125.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn126
                // 
                this.DataGridViewTextBoxColumn126.DataPropertyName = "MDiscountPercPerItem";
                this.DataGridViewTextBoxColumn126.HeaderText = "Discount % Per Item";
                this.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126";
                this.DataGridViewTextBoxColumn126.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn127
                // 
                this.DataGridViewTextBoxColumn127.DataPropertyName = "MDiscAmtPerItem";
                this.DataGridViewTextBoxColumn127.HeaderText = "Discount Amt Per Item";
                this.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127";
                this.DataGridViewTextBoxColumn127.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn128
                // 
                this.DataGridViewTextBoxColumn128.DataPropertyName = "MTaxableRatePerItem";
                this.DataGridViewTextBoxColumn128.HeaderText = "Taxable Rate Per Item";
                this.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128";
                this.DataGridViewTextBoxColumn128.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn129
                // 
                this.DataGridViewTextBoxColumn129.DataPropertyName = "MTaxRatePerItem";
                this.DataGridViewTextBoxColumn129.HeaderText = "Tax Rate Per Item";
                this.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129";
                this.DataGridViewTextBoxColumn129.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn130
                // 
                this.DataGridViewTextBoxColumn130.DataPropertyName = "MTaxableRateWithTax";
                this.DataGridViewTextBoxColumn130.HeaderText = "Taxable Rate With Tax";
                this.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130";
                this.DataGridViewTextBoxColumn130.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn131
                // 
                this.DataGridViewTextBoxColumn131.DataPropertyName = "MGrandTotal";
                this.DataGridViewTextBoxColumn131.HeaderText = "Grand Total";
                this.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131";
                this.DataGridViewTextBoxColumn131.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn132
                // 
                this.DataGridViewTextBoxColumn132.DataPropertyName = "MDiscountTotal";
                this.DataGridViewTextBoxColumn132.HeaderText = "Discount Total";
                this.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132";
                this.DataGridViewTextBoxColumn132.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn133
                // 
                this.DataGridViewTextBoxColumn133.DataPropertyName = "MTaxableTotal";
                this.DataGridViewTextBoxColumn133.HeaderText = "Taxable Total";
                this.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133";
                this.DataGridViewTextBoxColumn133.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn134
                // 
                this.DataGridViewTextBoxColumn134.DataPropertyName = "MTaxTotal";
                this.DataGridViewTextBoxColumn134.HeaderText = "Tax Total";
                this.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134";
                this.DataGridViewTextBoxColumn134.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn135
                // 
                this.DataGridViewTextBoxColumn135.DataPropertyName = "MNetTotal";
                this.DataGridViewTextBoxColumn135.HeaderText = "Net Total";
                this.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135";
                this.DataGridViewTextBoxColumn135.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn136
                // 
                this.DataGridViewTextBoxColumn136.DataPropertyName = "MCostRate";
                this.DataGridViewTextBoxColumn136.HeaderText = "Cost Rate";
                this.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136";
                this.DataGridViewTextBoxColumn136.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn137
                // 
                this.DataGridViewTextBoxColumn137.DataPropertyName = "MProfitPerQty";
                this.DataGridViewTextBoxColumn137.HeaderText = "Profit Per Qty";
                this.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137";
                this.DataGridViewTextBoxColumn137.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn138
                // 
                this.DataGridViewTextBoxColumn138.DataPropertyName = "MProfitTotal";
                this.DataGridViewTextBoxColumn138.HeaderText = "Profit Total";
                this.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138";
                this.DataGridViewTextBoxColumn138.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn139
                // 
                this.DataGridViewTextBoxColumn139.DataPropertyName = "MLineDescription";
                this.DataGridViewTextBoxColumn139.HeaderText = "Line Description";
                this.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139";
                this.DataGridViewTextBoxColumn139.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn140
                // 
                this.DataGridViewTextBoxColumn140.DataPropertyName = "MProcessStatus";
                this.DataGridViewTextBoxColumn140.HeaderText = "Importing Status";
                this.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140";
                this.DataGridViewTextBoxColumn140.ReadOnly = true;
                // 
                // DataGridView3
                // 
                this.DataGridView3.AllowUserToAddRows = false;
                this.DataGridView3.AllowUserToDeleteRows = false;
                this.DataGridView3.AutoGenerateColumns = false;
                this.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control;
                this.DataGridView3.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
                this.DataGridView3.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
                this.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
                this.DataGridView3.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn141,
            this.DataGridViewTextBoxColumn142,
            this.DataGridViewTextBoxColumn143,
            this.DataGridViewTextBoxColumn144,
            this.DataGridViewTextBoxColumn145,
            this.DataGridViewTextBoxColumn146,
            this.DataGridViewTextBoxColumn147,
            this.DataGridViewTextBoxColumn148,
            this.DataGridViewTextBoxColumn149,
            this.DataGridViewTextBoxColumn150,
            this.DataGridViewTextBoxColumn151,
            this.DataGridViewTextBoxColumn152,
            this.DataGridViewTextBoxColumn153,
            this.DataGridViewTextBoxColumn154,
            this.DataGridViewTextBoxColumn155,
            this.DataGridViewTextBoxColumn156,
            this.DataGridViewTextBoxColumn157,
            this.DataGridViewTextBoxColumn158,
            this.DataGridViewTextBoxColumn159,
            this.DataGridViewTextBoxColumn160,
            this.DataGridViewTextBoxColumn161,
            this.DataGridViewTextBoxColumn162,
            this.DataGridViewTextBoxColumn163,
            this.DataGridViewTextBoxColumn164,
            this.DataGridViewTextBoxColumn165,
            this.DataGridViewTextBoxColumn166,
            this.DataGridViewTextBoxColumn167,
            this.DataGridViewTextBoxColumn168,
            this.DataGridViewTextBoxColumn169,
            this.DataGridViewTextBoxColumn170,
            this.DataGridViewTextBoxColumn171,
            this.DataGridViewTextBoxColumn172,
            this.DataGridViewTextBoxColumn173,
            this.DataGridViewTextBoxColumn174,
            this.DataGridViewTextBoxColumn175,
            this.DataGridViewTextBoxColumn176,
            this.DataGridViewTextBoxColumn177,
            this.DataGridViewTextBoxColumn178,
            this.DataGridViewTextBoxColumn179,
            this.DataGridViewTextBoxColumn180,
            this.DataGridViewTextBoxColumn181,
            this.DataGridViewTextBoxColumn182});
                this.DataGridView3.DataSource = this.TransactionsTBLBindingSource3;
                DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
                DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Control;
                DataGridViewCellStyle41.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
                DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.ControlText;
                DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.Turquoise;
                DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.Black;
                DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
                this.DataGridView3.DefaultCellStyle = DataGridViewCellStyle41;
                this.DataGridView3.Location = new System.Drawing.Point(400, 112);
                this.DataGridView3.Name = "DataGridView3";
                this.DataGridView3.ReadOnly = true;
                this.DataGridView3.RowHeadersVisible = false;
                this.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
                this.DataGridView3.Size = new System.Drawing.Size(152, 81);
                this.DataGridView3.TabIndex = 230;
                // 
                // DataGridViewTextBoxColumn141
                // 
                this.DataGridViewTextBoxColumn141.DataPropertyName = "MDate";
                this.DataGridViewTextBoxColumn141.HeaderText = "Date";
                this.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141";
                this.DataGridViewTextBoxColumn141.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn142
                // 
                this.DataGridViewTextBoxColumn142.DataPropertyName = "MBranch";
                this.DataGridViewTextBoxColumn142.HeaderText = "Branch";
                this.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142";
                this.DataGridViewTextBoxColumn142.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn143
                // 
                this.DataGridViewTextBoxColumn143.DataPropertyName = "MVoucherName";
                this.DataGridViewTextBoxColumn143.HeaderText = "Voucher";
                this.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143";
                this.DataGridViewTextBoxColumn143.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn144
                // 
                this.DataGridViewTextBoxColumn144.DataPropertyName = "MVoucherType";
                this.DataGridViewTextBoxColumn144.HeaderText = "Voucher Type";
                this.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144";
                this.DataGridViewTextBoxColumn144.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn145
                // 
                this.DataGridViewTextBoxColumn145.DataPropertyName = "MInvNo";
                this.DataGridViewTextBoxColumn145.HeaderText = "Inv No.";
                this.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145";
                this.DataGridViewTextBoxColumn145.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn146
                // 
                this.DataGridViewTextBoxColumn146.DataPropertyName = "MParty";
                this.DataGridViewTextBoxColumn146.HeaderText = "Party";
                this.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146";
                this.DataGridViewTextBoxColumn146.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn147
                // 
                this.DataGridViewTextBoxColumn147.DataPropertyName = "MTaxNo";
                this.DataGridViewTextBoxColumn147.HeaderText = "Tax No";
                this.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147";
                this.DataGridViewTextBoxColumn147.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn148
                // 
                this.DataGridViewTextBoxColumn148.DataPropertyName = "MReference";
                this.DataGridViewTextBoxColumn148.HeaderText = "Reference";
                this.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148";
                this.DataGridViewTextBoxColumn148.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn149
                // 
                this.DataGridViewTextBoxColumn149.DataPropertyName = "MPriceList";
                this.DataGridViewTextBoxColumn149.HeaderText = "PriceList";
                this.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149";
                this.DataGridViewTextBoxColumn149.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn150
                // 
                this.DataGridViewTextBoxColumn150.DataPropertyName = "MEmployee";
                this.DataGridViewTextBoxColumn150.HeaderText = "Employee";
                this.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150";
                this.DataGridViewTextBoxColumn150.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn151
                // 
                this.DataGridViewTextBoxColumn151.DataPropertyName = "MMop";
                this.DataGridViewTextBoxColumn151.HeaderText = "MOP";
                this.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151";
                this.DataGridViewTextBoxColumn151.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn152
                // 
                this.DataGridViewTextBoxColumn152.DataPropertyName = "MUser";
                this.DataGridViewTextBoxColumn152.HeaderText = "User";
                this.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152";
                this.DataGridViewTextBoxColumn152.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn153
                // 
                this.DataGridViewTextBoxColumn153.DataPropertyName = "MItemName";
                this.DataGridViewTextBoxColumn153.HeaderText = "Item Name";
                this.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153";
                this.DataGridViewTextBoxColumn153.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn154
                // 
                this.DataGridViewTextBoxColumn154.DataPropertyName = "MItemNameOthLang";
                this.DataGridViewTextBoxColumn154.HeaderText = "Item Oth Lang";
                this.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154";
                this.DataGridViewTextBoxColumn154.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn155
                // 
                this.DataGridViewTextBoxColumn155.DataPropertyName = "MItemCode";
                this.DataGridViewTextBoxColumn155.HeaderText = "Item Code";
                this.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155";
                this.DataGridViewTextBoxColumn155.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn156
                // 
                this.DataGridViewTextBoxColumn156.DataPropertyName = "MBarcode";
                this.DataGridViewTextBoxColumn156.HeaderText = "Barcode";
                this.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156";
                this.DataGridViewTextBoxColumn156.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn157
                // 
                this.DataGridViewTextBoxColumn157.DataPropertyName = "MModeOfItem";
                this.DataGridViewTextBoxColumn157.HeaderText = "Mode Of Item";
                this.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157";
                this.DataGridViewTextBoxColumn157.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn158
                // 
                this.DataGridViewTextBoxColumn158.DataPropertyName = "MUnit";
                this.DataGridViewTextBoxColumn158.HeaderText = "Unit";
                this.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158";
                this.DataGridViewTextBoxColumn158.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn159
                // 
                this.DataGridViewTextBoxColumn159.DataPropertyName = "MCategory";
                this.DataGridViewTextBoxColumn159.HeaderText = "Category";
                this.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159";
                this.DataGridViewTextBoxColumn159.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn160
                // 
                this.DataGridViewTextBoxColumn160.DataPropertyName = "MManufacturer";
                this.DataGridViewTextBoxColumn160.HeaderText = "Manufacturer";
                this.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160";
                this.DataGridViewTextBoxColumn160.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn161
                // 
                this.DataGridViewTextBoxColumn161.DataPropertyName = "MRack";
                this.DataGridViewTextBoxColumn161.HeaderText = "Rack";
                this.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161";
                this.DataGridViewTextBoxColumn161.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn162
                // 
                this.DataGridViewTextBoxColumn162.DataPropertyName = "MBatchCode";
                this.DataGridViewTextBoxColumn162.HeaderText = "Batch Code";
                this.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162";
                this.DataGridViewTextBoxColumn162.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn163
                // 
                this.DataGridViewTextBoxColumn163.DataPropertyName = "MBatchExpiry";
                this.DataGridViewTextBoxColumn163.HeaderText = "Expiry Date";
                this.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163";
                this.DataGridViewTextBoxColumn163.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn164
                // 
                this.DataGridViewTextBoxColumn164.DataPropertyName = "MTaxClass";
                this.DataGridViewTextBoxColumn164.HeaderText = "Tax Class";
                this.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164";
                this.DataGridViewTextBoxColumn164.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn165
                // 
                this.DataGridViewTextBoxColumn165.DataPropertyName = "MTaxPer";
                this.DataGridViewTextBoxColumn165.HeaderText = "Tax %";
                this.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165";
                this.DataGridViewTextBoxColumn165.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn166
                // 
                this.DataGridViewTextBoxColumn166.DataPropertyName = "MQty";
                this.DataGridViewTextBoxColumn166.HeaderText = "Qty";
                this.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166";
                this.DataGridViewTextBoxColumn166.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn167
                // 
                this.DataGridViewTextBoxColumn167.DataPropertyName = "MRate";
                this.DataGridViewTextBoxColumn167.HeaderText = "Rate";
                this.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167";
                this.DataGridViewTextBoxColumn167.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn168
                // 
                this.DataGridViewTextBoxColumn168.DataPropertyName = "MDiscountPercPerItem";
                this.DataGridViewTextBoxColumn168.HeaderText = "Discount % Per Item";
                this.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168";
                this.DataGridViewTextBoxColumn168.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn169
                // 
                this.DataGridViewTextBoxColumn169.DataPropertyName = "MDiscAmtPerItem";
                this.DataGridViewTextBoxColumn169.HeaderText = "Discount Amt Per Item";
                this.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169";
                this.DataGridViewTextBoxColumn169.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn170
                // 
                this.DataGridViewTextBoxColumn170.DataPropertyName = "MTaxableRatePerItem";
                this.DataGridViewTextBoxColumn170.HeaderText = "Taxable Rate Per Item";
                this.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170";
                this.DataGridViewTextBoxColumn170.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn171
                // 
                this.DataGridViewTextBoxColumn171.DataPropertyName = "MTaxRatePerItem";
                this.DataGridViewTextBoxColumn171.HeaderText = "Tax Rate Per Item";
                this.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171";
                this.DataGridViewTextBoxColumn171.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn172
                // 
                this.DataGridViewTextBoxColumn172.DataPropertyName = "MTaxableRateWithTax";
                this.DataGridViewTextBoxColumn172.HeaderText = "Taxable Rate With Tax";
                this.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172";
                this.DataGridViewTextBoxColumn172.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn173
                // 
                this.DataGridViewTextBoxColumn173.DataPropertyName = "MGrandTotal";
                this.DataGridViewTextBoxColumn173.HeaderText = "Grand Total";
                this.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173";
                this.DataGridViewTextBoxColumn173.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn174
                // 
                this.DataGridViewTextBoxColumn174.DataPropertyName = "MDiscountTotal";
                this.DataGridViewTextBoxColumn174.HeaderText = "Discount Total";
                this.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174";
                this.DataGridViewTextBoxColumn174.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn175
                // 
                this.DataGridViewTextBoxColumn175.DataPropertyName = "MTaxableTotal";
                this.DataGridViewTextBoxColumn175.HeaderText = "Taxable Total";
                this.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175";
                this.DataGridViewTextBoxColumn175.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn176
                // 
                this.DataGridViewTextBoxColumn176.DataPropertyName = "MTaxTotal";
                this.DataGridViewTextBoxColumn176.HeaderText = "Tax Total";
                this.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176";
                this.DataGridViewTextBoxColumn176.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn177
                // 
                this.DataGridViewTextBoxColumn177.DataPropertyName = "MNetTotal";
                this.DataGridViewTextBoxColumn177.HeaderText = "Net Total";
                this.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177";
                this.DataGridViewTextBoxColumn177.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn178
                // 
                this.DataGridViewTextBoxColumn178.DataPropertyName = "MCostRate";
                this.DataGridViewTextBoxColumn178.HeaderText = "Cost Rate";
                this.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178";
                this.DataGridViewTextBoxColumn178.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn179
                // 
                this.DataGridViewTextBoxColumn179.DataPropertyName = "MProfitPerQty";
                this.DataGridViewTextBoxColumn179.HeaderText = "Profit Per Qty";
                this.DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179";
                this.DataGridViewTextBoxColumn179.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn180
                // 
                this.DataGridViewTextBoxColumn180.DataPropertyName = "MProfitTotal";
                this.DataGridViewTextBoxColumn180.HeaderText = "Profit Total";
                this.DataGridViewTextBoxColumn180.Name = "DataGridViewTextBoxColumn180";
                this.DataGridViewTextBoxColumn180.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn181
                // 
                this.DataGridViewTextBoxColumn181.DataPropertyName = "MLineDescription";
                this.DataGridViewTextBoxColumn181.HeaderText = "Line Description";
                this.DataGridViewTextBoxColumn181.Name = "DataGridViewTextBoxColumn181";
                this.DataGridViewTextBoxColumn181.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn182
                // 
                this.DataGridViewTextBoxColumn182.DataPropertyName = "MProcessStatus";
                this.DataGridViewTextBoxColumn182.HeaderText = "Importing Status";
                this.DataGridViewTextBoxColumn182.Name = "DataGridViewTextBoxColumn182";
                this.DataGridViewTextBoxColumn182.ReadOnly = true;
                // 
                // DataGridView4
                // 
                this.DataGridView4.AllowUserToAddRows = false;
                this.DataGridView4.AllowUserToDeleteRows = false;
                this.DataGridView4.AutoGenerateColumns = false;
                this.DataGridView4.BackgroundColor = System.Drawing.SystemColors.Control;
                this.DataGridView4.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
                this.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
                this.DataGridView4.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn183,
            this.DataGridViewTextBoxColumn184,
            this.DataGridViewTextBoxColumn185,
            this.DataGridViewTextBoxColumn186,
            this.DataGridViewTextBoxColumn187,
            this.DataGridViewTextBoxColumn188,
            this.DataGridViewTextBoxColumn189,
            this.DataGridViewTextBoxColumn190,
            this.DataGridViewTextBoxColumn191,
            this.DataGridViewTextBoxColumn192,
            this.DataGridViewTextBoxColumn193,
            this.DataGridViewTextBoxColumn194,
            this.DataGridViewTextBoxColumn195,
            this.DataGridViewTextBoxColumn196,
            this.DataGridViewTextBoxColumn197,
            this.DataGridViewTextBoxColumn198});
                this.DataGridView4.DataSource = this.LedgerMainTBLBindingSource1;
                DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
                DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control;
                DataGridViewCellStyle33.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
                DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText;
                DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.Turquoise;
                DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.Black;
                DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
                this.DataGridView4.DefaultCellStyle = DataGridViewCellStyle33;
                this.DataGridView4.Location = new System.Drawing.Point(400, 208);
                this.DataGridView4.Name = "DataGridView4";
                this.DataGridView4.ReadOnly = true;
                this.DataGridView4.RowHeadersVisible = false;
                this.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
                this.DataGridView4.Size = new System.Drawing.Size(152, 76);
                this.DataGridView4.TabIndex = 231;
                // 
                // DataGridViewTextBoxColumn183
                // 
                this.DataGridViewTextBoxColumn183.DataPropertyName = "LedDate";
                DataGridViewCellStyle38.Format = "d";
                DataGridViewCellStyle38.NullValue = null;
                this.DataGridViewTextBoxColumn183.DefaultCellStyle = DataGridViewCellStyle38;
                this.DataGridViewTextBoxColumn183.HeaderText = "Date";
                this.DataGridViewTextBoxColumn183.Name = "DataGridViewTextBoxColumn183";
                this.DataGridViewTextBoxColumn183.ReadOnly = true;
                this.DataGridViewTextBoxColumn183.Width = 80;
                // 
                // DataGridViewTextBoxColumn184
                // 
                this.DataGridViewTextBoxColumn184.DataPropertyName = "LedReconDate";
                this.DataGridViewTextBoxColumn184.HeaderText = "ReconDate";
                this.DataGridViewTextBoxColumn184.Name = "DataGridViewTextBoxColumn184";
                this.DataGridViewTextBoxColumn184.ReadOnly = true;
                this.DataGridViewTextBoxColumn184.Visible = false;
                this.DataGridViewTextBoxColumn184.Width = 80;
                // 
                // DataGridViewTextBoxColumn185
                // 
                this.DataGridViewTextBoxColumn185.DataPropertyName = "LedReconStatus";
                this.DataGridViewTextBoxColumn185.HeaderText = "ReconStatus";
                this.DataGridViewTextBoxColumn185.Name = "DataGridViewTextBoxColumn185";
                this.DataGridViewTextBoxColumn185.ReadOnly = true;
                this.DataGridViewTextBoxColumn185.Visible = false;
                this.DataGridViewTextBoxColumn185.Width = 80;
                // 
                // DataGridViewTextBoxColumn186
                // 
                this.DataGridViewTextBoxColumn186.DataPropertyName = "LedReconDescription";
                this.DataGridViewTextBoxColumn186.HeaderText = "ReconDesc";
                this.DataGridViewTextBoxColumn186.Name = "DataGridViewTextBoxColumn186";
                this.DataGridViewTextBoxColumn186.ReadOnly = true;
                this.DataGridViewTextBoxColumn186.Visible = false;
                // 
                // DataGridViewTextBoxColumn187
                // 
                this.DataGridViewTextBoxColumn187.DataPropertyName = "LedChqDate";
                this.DataGridViewTextBoxColumn187.HeaderText = "ChqueDate";
                this.DataGridViewTextBoxColumn187.Name = "DataGridViewTextBoxColumn187";
                this.DataGridViewTextBoxColumn187.ReadOnly = true;
                this.DataGridViewTextBoxColumn187.Visible = false;
                this.DataGridViewTextBoxColumn187.Width = 80;
                // 
                // DataGridViewTextBoxColumn188
                // 
                this.DataGridViewTextBoxColumn188.DataPropertyName = "LedChqNo";
                this.DataGridViewTextBoxColumn188.HeaderText = "Chq No.";
                this.DataGridViewTextBoxColumn188.Name = "DataGridViewTextBoxColumn188";
                this.DataGridViewTextBoxColumn188.ReadOnly = true;
                this.DataGridViewTextBoxColumn188.Visible = false;
                this.DataGridViewTextBoxColumn188.Width = 80;
                // 
                // DataGridViewTextBoxColumn189
                // 
                this.DataGridViewTextBoxColumn189.DataPropertyName = "LedVoucherName";
                this.DataGridViewTextBoxColumn189.HeaderText = "Voucher";
                this.DataGridViewTextBoxColumn189.Name = "DataGridViewTextBoxColumn189";
                this.DataGridViewTextBoxColumn189.ReadOnly = true;
                this.DataGridViewTextBoxColumn189.Width = 80;
                // 
                // DataGridViewTextBoxColumn190
                // 
                this.DataGridViewTextBoxColumn190.DataPropertyName = "LedBranch";
                this.DataGridViewTextBoxColumn190.HeaderText = "Branch";
                this.DataGridViewTextBoxColumn190.Name = "DataGridViewTextBoxColumn190";
                this.DataGridViewTextBoxColumn190.ReadOnly = true;
                this.DataGridViewTextBoxColumn190.Width = 80;
                // 
                // DataGridViewTextBoxColumn191
                // 
                this.DataGridViewTextBoxColumn191.DataPropertyName = "LedVoucherNumber";
                this.DataGridViewTextBoxColumn191.HeaderText = "Vc No.";
                this.DataGridViewTextBoxColumn191.Name = "DataGridViewTextBoxColumn191";
                this.DataGridViewTextBoxColumn191.ReadOnly = true;
                this.DataGridViewTextBoxColumn191.Width = 75;
                // 
                // DataGridViewTextBoxColumn192
                // 
                this.DataGridViewTextBoxColumn192.DataPropertyName = "LedLedgerName";
                this.DataGridViewTextBoxColumn192.HeaderText = "Ledger";
                this.DataGridViewTextBoxColumn192.Name = "DataGridViewTextBoxColumn192";
                this.DataGridViewTextBoxColumn192.ReadOnly = true;
                this.DataGridViewTextBoxColumn192.Width = 90;
                // 
                // DataGridViewTextBoxColumn193
                // 
                this.DataGridViewTextBoxColumn193.DataPropertyName = "Ledger2";
                this.DataGridViewTextBoxColumn193.HeaderText = "Ledger";
                this.DataGridViewTextBoxColumn193.Name = "DataGridViewTextBoxColumn193";
                this.DataGridViewTextBoxColumn193.ReadOnly = true;
                this.DataGridViewTextBoxColumn193.Width = 90;
                // 
                // DataGridViewTextBoxColumn194
                // 
                this.DataGridViewTextBoxColumn194.DataPropertyName = "LedNarration";
                this.DataGridViewTextBoxColumn194.HeaderText = "Narration";
                this.DataGridViewTextBoxColumn194.Name = "DataGridViewTextBoxColumn194";
                this.DataGridViewTextBoxColumn194.ReadOnly = true;
                this.DataGridViewTextBoxColumn194.Width = 150;
                // 
                // DataGridViewTextBoxColumn195
                // 
                this.DataGridViewTextBoxColumn195.DataPropertyName = "LedDr";
                DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight;
                DataGridViewCellStyle43.Format = "N2";
                DataGridViewCellStyle43.NullValue = null;
                this.DataGridViewTextBoxColumn195.DefaultCellStyle = DataGridViewCellStyle43;
                this.DataGridViewTextBoxColumn195.HeaderText = "Dr";
                this.DataGridViewTextBoxColumn195.Name = "DataGridViewTextBoxColumn195";
                this.DataGridViewTextBoxColumn195.ReadOnly = true;
                this.DataGridViewTextBoxColumn195.Width = 75;
                // 
                // DataGridViewTextBoxColumn196
                // 
                this.DataGridViewTextBoxColumn196.DataPropertyName = "LedCr";
                DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
                DataGridViewCellStyle44.Format = "N2";
                DataGridViewCellStyle44.NullValue = null;
                this.DataGridViewTextBoxColumn196.DefaultCellStyle = DataGridViewCellStyle44;
                this.DataGridViewTextBoxColumn196.HeaderText = "Cr";
                this.DataGridViewTextBoxColumn196.Name = "DataGridViewTextBoxColumn196";
                this.DataGridViewTextBoxColumn196.ReadOnly = true;
                this.DataGridViewTextBoxColumn196.Width = 75;
                // 
                // DataGridViewTextBoxColumn197
                // 
                this.DataGridViewTextBoxColumn197.DataPropertyName = "LedBalance";
                DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
                DataGridViewCellStyle45.Format = "N2";
                DataGridViewCellStyle45.NullValue = null;
                this.DataGridViewTextBoxColumn197.DefaultCellStyle = DataGridViewCellStyle45;
                this.DataGridViewTextBoxColumn197.HeaderText = "Balance";
                this.DataGridViewTextBoxColumn197.Name = "DataGridViewTextBoxColumn197";
                this.DataGridViewTextBoxColumn197.ReadOnly = true;
                this.DataGridViewTextBoxColumn197.Width = 90;
                // 
                // DataGridViewTextBoxColumn198
                // 
                this.DataGridViewTextBoxColumn198.DataPropertyName = "LedVoucherType";
                this.DataGridViewTextBoxColumn198.HeaderText = "LedVoucherType";
                this.DataGridViewTextBoxColumn198.Name = "DataGridViewTextBoxColumn198";
                this.DataGridViewTextBoxColumn198.ReadOnly = true;
                this.DataGridViewTextBoxColumn198.Visible = false;
                // 
                // ReportTittleTableAdapter
                // 
                this.ReportTittleTableAdapter.ClearBeforeFill = true;
                // 
                // RptIDTextBox
                // 
                this.RptIDTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ReportTittleBindingSource, "RptID", true));
                this.RptIDTextBox.Location = new System.Drawing.Point(713, 15);
                this.RptIDTextBox.Name = "RptIDTextBox";
                this.RptIDTextBox.Size = new System.Drawing.Size(100, 20);
                this.RptIDTextBox.TabIndex = 232;
                // 
                // RptBranchTextBox
                // 
                this.RptBranchTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ReportTittleBindingSource, "RptBranch", true));
                this.RptBranchTextBox.Location = new System.Drawing.Point(713, 41);
                this.RptBranchTextBox.Name = "RptBranchTextBox";
                this.RptBranchTextBox.Size = new System.Drawing.Size(100, 20);
                this.RptBranchTextBox.TabIndex = 234;
                // 
                // RptTittleTextBox
                // 
                this.RptTittleTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ReportTittleBindingSource, "RptTittle", true));
                this.RptTittleTextBox.Location = new System.Drawing.Point(713, 67);
                this.RptTittleTextBox.Name = "RptTittleTextBox";
                this.RptTittleTextBox.Size = new System.Drawing.Size(100, 20);
                this.RptTittleTextBox.TabIndex = 236;
                // 
                // RptDateFrmAndToTextBox
                // 
                this.RptDateFrmAndToTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ReportTittleBindingSource, "RptDateFrmAndTo", true));
                this.RptDateFrmAndToTextBox.Location = new System.Drawing.Point(713, 93);
                this.RptDateFrmAndToTextBox.Name = "RptDateFrmAndToTextBox";
                this.RptDateFrmAndToTextBox.Size = new System.Drawing.Size(100, 20);
                this.RptDateFrmAndToTextBox.TabIndex = 238;
                // 
                // ReportGeneratedAtTextBox
                // 
                this.ReportGeneratedAtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ReportTittleBindingSource, "ReportGeneratedAt", true));
                this.ReportGeneratedAtTextBox.Location = new System.Drawing.Point(713, 119);
                this.ReportGeneratedAtTextBox.Name = "ReportGeneratedAtTextBox";
                this.ReportGeneratedAtTextBox.Size = new System.Drawing.Size(100, 20);
                this.ReportGeneratedAtTextBox.TabIndex = 240;
                // 
                // OpeningBalanceTextBox
                // 
                this.OpeningBalanceTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ReportTittleBindingSource, "OpeningBalance", true));
                this.OpeningBalanceTextBox.Location = new System.Drawing.Point(713, 145);
                this.OpeningBalanceTextBox.Name = "OpeningBalanceTextBox";
                this.OpeningBalanceTextBox.Size = new System.Drawing.Size(100, 20);
                this.OpeningBalanceTextBox.TabIndex = 242;
                // 
                // CompanyTBLTableAdapter
                // 
                this.CompanyTBLTableAdapter.ClearBeforeFill = true;
                // 
                // ReportViewer1
                // 
                ReportDataSource1.Name = "CompanyHead";
                ReportDataSource1.Value = this.CompanyTBLBindingSource;
                ReportDataSource2.Name = "ReportTittle";
                ReportDataSource2.Value = this.ReportTittleBindingSource;
                ReportDataSource3.Name = "CashSales";
                ReportDataSource3.Value = this.TransactionsTBLBindingSource;
                ReportDataSource4.Name = "CardSales";
                ReportDataSource4.Value = this.TransactionsTBLBindingSource1;
                ReportDataSource5.Name = "MixedSales";
                ReportDataSource5.Value = this.TransactionsTBLBindingSource2;
                ReportDataSource6.Name = "CreditSales";
                ReportDataSource6.Value = this.TransactionsTBLBindingSource3;
                ReportDataSource7.Name = "CashIN";
                ReportDataSource7.Value = this.LedgerMainTBLBindingSource1;
                ReportDataSource8.Name = "CashOUT";
                ReportDataSource8.Value = this.LedgerMainTBLBindingSource;
                ReportDataSource9.Name = "MixedCashAndBank";
                ReportDataSource9.Value = this.TransactionSingleTBLBindingSource;
                ReportDataSource10.Name = "AllSales";
                ReportDataSource10.Value = this.TransactionsTBLBindingSource4;
                this.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1);
                this.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2);
                this.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3);
                this.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4);
                this.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5);
                this.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6);
                this.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7);
                this.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8);
                this.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9);
                this.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10);
                this.ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.CashDayBook.rdlc";
                this.ReportViewer1.Location = new System.Drawing.Point(12, 71);
                this.ReportViewer1.Name = "ReportViewer1";
                this.ReportViewer1.Size = new System.Drawing.Size(1226, 509);
                this.ReportViewer1.TabIndex = 243;
                this.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage;
                // 
                // TransactionSingleTBLTableAdapter
                // 
                this.TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
                // 
                // TransactionSingleTBLDataGridView
                // 
                this.TransactionSingleTBLDataGridView.AutoGenerateColumns = false;
                this.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
                this.TransactionSingleTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn199,
            this.DataGridViewTextBoxColumn200,
            this.DataGridViewTextBoxColumn201,
            this.DataGridViewTextBoxColumn202,
            this.DataGridViewTextBoxColumn203,
            this.DataGridViewTextBoxColumn204,
            this.DataGridViewTextBoxColumn205,
            this.DataGridViewTextBoxColumn206,
            this.DataGridViewTextBoxColumn207,
            this.DataGridViewTextBoxColumn208,
            this.DataGridViewTextBoxColumn209,
            this.DataGridViewTextBoxColumn210,
            this.DataGridViewTextBoxColumn211,
            this.DataGridViewTextBoxColumn212,
            this.DataGridViewTextBoxColumn213,
            this.DataGridViewTextBoxColumn214,
            this.DataGridViewTextBoxColumn215,
            this.DataGridViewTextBoxColumn216,
            this.DataGridViewTextBoxColumn217,
            this.DataGridViewTextBoxColumn218,
            this.DataGridViewTextBoxColumn219,
            this.DataGridViewTextBoxColumn220,
            this.DataGridViewTextBoxColumn221,
            this.DataGridViewTextBoxColumn222,
            this.DataGridViewTextBoxColumn223,
            this.DataGridViewTextBoxColumn224,
            this.DataGridViewTextBoxColumn225,
            this.DataGridViewTextBoxColumn226,
            this.DataGridViewTextBoxColumn227,
            this.DataGridViewTextBoxColumn228,
            this.DataGridViewTextBoxColumn229,
            this.DataGridViewTextBoxColumn230,
            this.DataGridViewTextBoxColumn231,
            this.DataGridViewTextBoxColumn232,
            this.DataGridViewTextBoxColumn233,
            this.DataGridViewTextBoxColumn234,
            this.DataGridViewTextBoxColumn235,
            this.DataGridViewTextBoxColumn236,
            this.DataGridViewTextBoxColumn237,
            this.DataGridViewTextBoxColumn238,
            this.DataGridViewTextBoxColumn239,
            this.DataGridViewTextBoxColumn240,
            this.DataGridViewTextBoxColumn241});
                this.TransactionSingleTBLDataGridView.DataSource = this.TransactionSingleTBLBindingSource;
                this.TransactionSingleTBLDataGridView.Location = new System.Drawing.Point(21, 19);
                this.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView";
                this.TransactionSingleTBLDataGridView.Size = new System.Drawing.Size(182, 58);
                this.TransactionSingleTBLDataGridView.TabIndex = 243;
                // 
                // DataGridViewTextBoxColumn199
                // 
                this.DataGridViewTextBoxColumn199.DataPropertyName = "MSID";
                this.DataGridViewTextBoxColumn199.HeaderText = "MSID";
                this.DataGridViewTextBoxColumn199.Name = "DataGridViewTextBoxColumn199";
                this.DataGridViewTextBoxColumn199.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn200
                // 
                this.DataGridViewTextBoxColumn200.DataPropertyName = "MSVoucherName";
                this.DataGridViewTextBoxColumn200.HeaderText = "MSVoucherName";
                this.DataGridViewTextBoxColumn200.Name = "DataGridViewTextBoxColumn200";
                // 
                // DataGridViewTextBoxColumn201
                // 
                this.DataGridViewTextBoxColumn201.DataPropertyName = "MSVoucherType";
                this.DataGridViewTextBoxColumn201.HeaderText = "MSVoucherType";
                this.DataGridViewTextBoxColumn201.Name = "DataGridViewTextBoxColumn201";
                // 
                // DataGridViewTextBoxColumn202
                // 
                this.DataGridViewTextBoxColumn202.DataPropertyName = "MSInvNo";
                this.DataGridViewTextBoxColumn202.HeaderText = "MSInvNo";
                this.DataGridViewTextBoxColumn202.Name = "DataGridViewTextBoxColumn202";
                // 
                // DataGridViewTextBoxColumn203
                // 
                this.DataGridViewTextBoxColumn203.DataPropertyName = "MSParyt";
                this.DataGridViewTextBoxColumn203.HeaderText = "MSParyt";
                this.DataGridViewTextBoxColumn203.Name = "DataGridViewTextBoxColumn203";
                // 
                // DataGridViewTextBoxColumn204
                // 
                this.DataGridViewTextBoxColumn204.DataPropertyName = "MSTaxNo";
                this.DataGridViewTextBoxColumn204.HeaderText = "MSTaxNo";
                this.DataGridViewTextBoxColumn204.Name = "DataGridViewTextBoxColumn204";
                // 
                // DataGridViewTextBoxColumn205
                // 
                this.DataGridViewTextBoxColumn205.DataPropertyName = "MSReference";
                this.DataGridViewTextBoxColumn205.HeaderText = "MSReference";
                this.DataGridViewTextBoxColumn205.Name = "DataGridViewTextBoxColumn205";
                // 
                // DataGridViewTextBoxColumn206
                // 
                this.DataGridViewTextBoxColumn206.DataPropertyName = "MSDate";
                this.DataGridViewTextBoxColumn206.HeaderText = "MSDate";
                this.DataGridViewTextBoxColumn206.Name = "DataGridViewTextBoxColumn206";
                // 
                // DataGridViewTextBoxColumn207
                // 
                this.DataGridViewTextBoxColumn207.DataPropertyName = "MSTime";
                this.DataGridViewTextBoxColumn207.HeaderText = "MSTime";
                this.DataGridViewTextBoxColumn207.Name = "DataGridViewTextBoxColumn207";
                // 
                // DataGridViewTextBoxColumn208
                // 
                this.DataGridViewTextBoxColumn208.DataPropertyName = "MSPriceList";
                this.DataGridViewTextBoxColumn208.HeaderText = "MSPriceList";
                this.DataGridViewTextBoxColumn208.Name = "DataGridViewTextBoxColumn208";
                // 
                // DataGridViewTextBoxColumn209
                // 
                this.DataGridViewTextBoxColumn209.DataPropertyName = "MSEmployee";
                this.DataGridViewTextBoxColumn209.HeaderText = "MSEmployee";
                this.DataGridViewTextBoxColumn209.Name = "DataGridViewTextBoxColumn209";
                // 
                // DataGridViewTextBoxColumn210
                // 
                this.DataGridViewTextBoxColumn210.DataPropertyName = "MSUser";
                this.DataGridViewTextBoxColumn210.HeaderText = "MSUser";
                this.DataGridViewTextBoxColumn210.Name = "DataGridViewTextBoxColumn210";
                // 
                // DataGridViewTextBoxColumn211
                // 
                this.DataGridViewTextBoxColumn211.DataPropertyName = "MSBranch";
                this.DataGridViewTextBoxColumn211.HeaderText = "MSBranch";
                this.DataGridViewTextBoxColumn211.Name = "DataGridViewTextBoxColumn211";
                // 
                // DataGridViewTextBoxColumn212
                // 
                this.DataGridViewTextBoxColumn212.DataPropertyName = "MSTotalQty";
                this.DataGridViewTextBoxColumn212.HeaderText = "MSTotalQty";
                this.DataGridViewTextBoxColumn212.Name = "DataGridViewTextBoxColumn212";
                // 
                // DataGridViewTextBoxColumn213
                // 
                this.DataGridViewTextBoxColumn213.DataPropertyName = "MSSgstTotal";
                this.DataGridViewTextBoxColumn213.HeaderText = "MSSgstTotal";
                this.DataGridViewTextBoxColumn213.Name = "DataGridViewTextBoxColumn213";
                // 
                // DataGridViewTextBoxColumn214
                // 
                this.DataGridViewTextBoxColumn214.DataPropertyName = "MSCgstTotal";
                this.DataGridViewTextBoxColumn214.HeaderText = "MSCgstTotal";
                this.DataGridViewTextBoxColumn214.Name = "DataGridViewTextBoxColumn214";
                // 
                // DataGridViewTextBoxColumn215
                // 
                this.DataGridViewTextBoxColumn215.DataPropertyName = "MSIgstTotal";
                this.DataGridViewTextBoxColumn215.HeaderText = "MSIgstTotal";
                this.DataGridViewTextBoxColumn215.Name = "DataGridViewTextBoxColumn215";
                // 
                // DataGridViewTextBoxColumn216
                // 
                this.DataGridViewTextBoxColumn216.DataPropertyName = "MSCessTotal";
                this.DataGridViewTextBoxColumn216.HeaderText = "MSCessTotal";
                this.DataGridViewTextBoxColumn216.Name = "DataGridViewTextBoxColumn216";
                // 
                // DataGridViewTextBoxColumn217
                // 
                this.DataGridViewTextBoxColumn217.DataPropertyName = "MSGrandTotal";
                this.DataGridViewTextBoxColumn217.HeaderText = "MSGrandTotal";
                this.DataGridViewTextBoxColumn217.Name = "DataGridViewTextBoxColumn217";
                // 
                // DataGridViewTextBoxColumn218
                // 
                this.DataGridViewTextBoxColumn218.DataPropertyName = "MSDiscountTotal";
                this.DataGridViewTextBoxColumn218.HeaderText = "MSDiscountTotal";
                this.DataGridViewTextBoxColumn218.Name = "DataGridViewTextBoxColumn218";
                // 
                // DataGridViewTextBoxColumn219
                // 
                this.DataGridViewTextBoxColumn219.DataPropertyName = "MSTaxableAmtTotal";
                this.DataGridViewTextBoxColumn219.HeaderText = "MSTaxableAmtTotal";
                this.DataGridViewTextBoxColumn219.Name = "DataGridViewTextBoxColumn219";
                // 
                // DataGridViewTextBoxColumn220
                // 
                this.DataGridViewTextBoxColumn220.DataPropertyName = "MSTaxTotal";
                this.DataGridViewTextBoxColumn220.HeaderText = "MSTaxTotal";
                this.DataGridViewTextBoxColumn220.Name = "DataGridViewTextBoxColumn220";
                // 
                // DataGridViewTextBoxColumn221
                // 
                this.DataGridViewTextBoxColumn221.DataPropertyName = "MSNetTotal";
                this.DataGridViewTextBoxColumn221.HeaderText = "MSNetTotal";
                this.DataGridViewTextBoxColumn221.Name = "DataGridViewTextBoxColumn221";
                // 
                // DataGridViewTextBoxColumn222
                // 
                this.DataGridViewTextBoxColumn222.DataPropertyName = "MSProfitTotal";
                this.DataGridViewTextBoxColumn222.HeaderText = "MSProfitTotal";
                this.DataGridViewTextBoxColumn222.Name = "DataGridViewTextBoxColumn222";
                // 
                // DataGridViewTextBoxColumn223
                // 
                this.DataGridViewTextBoxColumn223.DataPropertyName = "MSModeOfPayment";
                this.DataGridViewTextBoxColumn223.HeaderText = "MSModeOfPayment";
                this.DataGridViewTextBoxColumn223.Name = "DataGridViewTextBoxColumn223";
                // 
                // DataGridViewTextBoxColumn224
                // 
                this.DataGridViewTextBoxColumn224.DataPropertyName = "MSMOPCashAccount";
                this.DataGridViewTextBoxColumn224.HeaderText = "MSMOPCashAccount";
                this.DataGridViewTextBoxColumn224.Name = "DataGridViewTextBoxColumn224";
                // 
                // DataGridViewTextBoxColumn225
                // 
                this.DataGridViewTextBoxColumn225.DataPropertyName = "MSMOPCashAmt";
                this.DataGridViewTextBoxColumn225.HeaderText = "MSMOPCashAmt";
                this.DataGridViewTextBoxColumn225.Name = "DataGridViewTextBoxColumn225";
                // 
                // DataGridViewTextBoxColumn226
                // 
                this.DataGridViewTextBoxColumn226.DataPropertyName = "MSMOPBankAccount";
                this.DataGridViewTextBoxColumn226.HeaderText = "MSMOPBankAccount";
                this.DataGridViewTextBoxColumn226.Name = "DataGridViewTextBoxColumn226";
                // 
                // DataGridViewTextBoxColumn227
                // 
                this.DataGridViewTextBoxColumn227.DataPropertyName = "MSMOPBankAmt";
                this.DataGridViewTextBoxColumn227.HeaderText = "MSMOPBankAmt";
                this.DataGridViewTextBoxColumn227.Name = "DataGridViewTextBoxColumn227";
                // 
                // DataGridViewTextBoxColumn228
                // 
                this.DataGridViewTextBoxColumn228.DataPropertyName = "MSMOPCreditAccount";
                this.DataGridViewTextBoxColumn228.HeaderText = "MSMOPCreditAccount";
                this.DataGridViewTextBoxColumn228.Name = "DataGridViewTextBoxColumn228";
                // 
                // DataGridViewTextBoxColumn229
                // 
                this.DataGridViewTextBoxColumn229.DataPropertyName = "MSMOPCreditAmt";
                this.DataGridViewTextBoxColumn229.HeaderText = "MSMOPCreditAmt";
                this.DataGridViewTextBoxColumn229.Name = "DataGridViewTextBoxColumn229";
                // 
                // DataGridViewTextBoxColumn230
                // 
                this.DataGridViewTextBoxColumn230.DataPropertyName = "MSExtraAccounts";
                this.DataGridViewTextBoxColumn230.HeaderText = "MSExtraAccounts";
                this.DataGridViewTextBoxColumn230.Name = "DataGridViewTextBoxColumn230";
                // 
                // DataGridViewTextBoxColumn231
                // 
                this.DataGridViewTextBoxColumn231.DataPropertyName = "MSExtraAccDetails";
                this.DataGridViewTextBoxColumn231.HeaderText = "MSExtraAccDetails";
                this.DataGridViewTextBoxColumn231.Name = "DataGridViewTextBoxColumn231";
                // 
                // DataGridViewTextBoxColumn232
                // 
                this.DataGridViewTextBoxColumn232.DataPropertyName = "MSNarration";
                this.DataGridViewTextBoxColumn232.HeaderText = "MSNarration";
                this.DataGridViewTextBoxColumn232.Name = "DataGridViewTextBoxColumn232";
                // 
                // DataGridViewTextBoxColumn233
                // 
                this.DataGridViewTextBoxColumn233.DataPropertyName = "MSImportingStatus";
                this.DataGridViewTextBoxColumn233.HeaderText = "MSImportingStatus";
                this.DataGridViewTextBoxColumn233.Name = "DataGridViewTextBoxColumn233";
                // 
                // DataGridViewTextBoxColumn234
                // 
                this.DataGridViewTextBoxColumn234.DataPropertyName = "MSAmtInwords";
                this.DataGridViewTextBoxColumn234.HeaderText = "MSAmtInwords";
                this.DataGridViewTextBoxColumn234.Name = "DataGridViewTextBoxColumn234";
                // 
                // DataGridViewTextBoxColumn235
                // 
                this.DataGridViewTextBoxColumn235.DataPropertyName = "MSCollectedAmt";
                this.DataGridViewTextBoxColumn235.HeaderText = "MSCollectedAmt";
                this.DataGridViewTextBoxColumn235.Name = "DataGridViewTextBoxColumn235";
                // 
                // DataGridViewTextBoxColumn236
                // 
                this.DataGridViewTextBoxColumn236.DataPropertyName = "MSBalanceAmt";
                this.DataGridViewTextBoxColumn236.HeaderText = "MSBalanceAmt";
                this.DataGridViewTextBoxColumn236.Name = "DataGridViewTextBoxColumn236";
                // 
                // DataGridViewTextBoxColumn237
                // 
                this.DataGridViewTextBoxColumn237.DataPropertyName = "MSExtraAccAmt";
                this.DataGridViewTextBoxColumn237.HeaderText = "MSExtraAccAmt";
                this.DataGridViewTextBoxColumn237.Name = "DataGridViewTextBoxColumn237";
                // 
                // DataGridViewTextBoxColumn238
                // 
                this.DataGridViewTextBoxColumn238.DataPropertyName = "MSNetMinExtraAcc";
                this.DataGridViewTextBoxColumn238.HeaderText = "MSNetMinExtraAcc";
                this.DataGridViewTextBoxColumn238.Name = "DataGridViewTextBoxColumn238";
                // 
                // DataGridViewTextBoxColumn239
                // 
                this.DataGridViewTextBoxColumn239.DataPropertyName = "MSDestinationBranch";
                this.DataGridViewTextBoxColumn239.HeaderText = "MSDestinationBranch";
                this.DataGridViewTextBoxColumn239.Name = "DataGridViewTextBoxColumn239";
                // 
                // DataGridViewTextBoxColumn240
                // 
                this.DataGridViewTextBoxColumn240.DataPropertyName = "MSTransactionBranch";
                this.DataGridViewTextBoxColumn240.HeaderText = "MSTransactionBranch";
                this.DataGridViewTextBoxColumn240.Name = "DataGridViewTextBoxColumn240";
                // 
                // DataGridViewTextBoxColumn241
                // 
                this.DataGridViewTextBoxColumn241.DataPropertyName = "MSProcessStatus";
                this.DataGridViewTextBoxColumn241.HeaderText = "MSProcessStatus";
                this.DataGridViewTextBoxColumn241.Name = "DataGridViewTextBoxColumn241";
                // 
                // DataGridView5
                // 
                this.DataGridView5.AllowUserToAddRows = false;
                this.DataGridView5.AllowUserToDeleteRows = false;
                this.DataGridView5.AutoGenerateColumns = false;
                this.DataGridView5.BackgroundColor = System.Drawing.SystemColors.Control;
                this.DataGridView5.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
                this.DataGridView5.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
                this.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
                this.DataGridView5.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn242,
            this.DataGridViewTextBoxColumn243,
            this.DataGridViewTextBoxColumn244,
            this.DataGridViewTextBoxColumn245,
            this.DataGridViewTextBoxColumn246,
            this.DataGridViewTextBoxColumn247,
            this.DataGridViewTextBoxColumn248,
            this.DataGridViewTextBoxColumn249,
            this.DataGridViewTextBoxColumn250,
            this.DataGridViewTextBoxColumn251,
            this.DataGridViewTextBoxColumn252,
            this.DataGridViewTextBoxColumn253,
            this.DataGridViewTextBoxColumn254,
            this.DataGridViewTextBoxColumn255,
            this.DataGridViewTextBoxColumn256,
            this.DataGridViewTextBoxColumn257,
            this.DataGridViewTextBoxColumn258,
            this.DataGridViewTextBoxColumn259,
            this.DataGridViewTextBoxColumn260,
            this.DataGridViewTextBoxColumn261,
            this.DataGridViewTextBoxColumn262,
            this.DataGridViewTextBoxColumn263,
            this.DataGridViewTextBoxColumn264,
            this.DataGridViewTextBoxColumn265,
            this.DataGridViewTextBoxColumn266,
            this.DataGridViewTextBoxColumn267,
            this.DataGridViewTextBoxColumn268,
            this.DataGridViewTextBoxColumn269,
            this.DataGridViewTextBoxColumn270,
            this.DataGridViewTextBoxColumn271,
            this.DataGridViewTextBoxColumn272,
            this.DataGridViewTextBoxColumn273,
            this.DataGridViewTextBoxColumn274,
            this.DataGridViewTextBoxColumn275,
            this.DataGridViewTextBoxColumn276,
            this.DataGridViewTextBoxColumn277,
            this.DataGridViewTextBoxColumn278,
            this.DataGridViewTextBoxColumn279,
            this.DataGridViewTextBoxColumn280,
            this.DataGridViewTextBoxColumn281,
            this.DataGridViewTextBoxColumn282,
            this.DataGridViewTextBoxColumn283});
                this.DataGridView5.DataSource = this.TransactionsTBLBindingSource4;
                DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
                DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Control;
                DataGridViewCellStyle42.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
                DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.ControlText;
                DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.Turquoise;
                DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.Black;
                DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
                this.DataGridView5.DefaultCellStyle = DataGridViewCellStyle42;
                this.DataGridView5.Location = new System.Drawing.Point(21, 96);
                this.DataGridView5.Name = "DataGridView5";
                this.DataGridView5.ReadOnly = true;
                this.DataGridView5.RowHeadersVisible = false;
                this.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
                this.DataGridView5.Size = new System.Drawing.Size(207, 168);
                this.DataGridView5.TabIndex = 244;
                // 
                // DataGridViewTextBoxColumn242
                // 
                this.DataGridViewTextBoxColumn242.DataPropertyName = "MDate";
                this.DataGridViewTextBoxColumn242.HeaderText = "Date";
                this.DataGridViewTextBoxColumn242.Name = "DataGridViewTextBoxColumn242";
                this.DataGridViewTextBoxColumn242.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn243
                // 
                this.DataGridViewTextBoxColumn243.DataPropertyName = "MBranch";
                this.DataGridViewTextBoxColumn243.HeaderText = "Branch";
                this.DataGridViewTextBoxColumn243.Name = "DataGridViewTextBoxColumn243";
                this.DataGridViewTextBoxColumn243.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn244
                // 
                this.DataGridViewTextBoxColumn244.DataPropertyName = "MVoucherName";
                this.DataGridViewTextBoxColumn244.HeaderText = "Voucher";
                this.DataGridViewTextBoxColumn244.Name = "DataGridViewTextBoxColumn244";
                this.DataGridViewTextBoxColumn244.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn245
                // 
                this.DataGridViewTextBoxColumn245.DataPropertyName = "MVoucherType";
                this.DataGridViewTextBoxColumn245.HeaderText = "Voucher Type";
                this.DataGridViewTextBoxColumn245.Name = "DataGridViewTextBoxColumn245";
                this.DataGridViewTextBoxColumn245.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn246
                // 
                this.DataGridViewTextBoxColumn246.DataPropertyName = "MInvNo";
                this.DataGridViewTextBoxColumn246.HeaderText = "Inv No.";
                this.DataGridViewTextBoxColumn246.Name = "DataGridViewTextBoxColumn246";
                this.DataGridViewTextBoxColumn246.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn247
                // 
                this.DataGridViewTextBoxColumn247.DataPropertyName = "MParty";
                this.DataGridViewTextBoxColumn247.HeaderText = "Party";
                this.DataGridViewTextBoxColumn247.Name = "DataGridViewTextBoxColumn247";
                this.DataGridViewTextBoxColumn247.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn248
                // 
                this.DataGridViewTextBoxColumn248.DataPropertyName = "MTaxNo";
                this.DataGridViewTextBoxColumn248.HeaderText = "Tax No";
                this.DataGridViewTextBoxColumn248.Name = "DataGridViewTextBoxColumn248";
                this.DataGridViewTextBoxColumn248.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn249
                // 
                this.DataGridViewTextBoxColumn249.DataPropertyName = "MReference";
                this.DataGridViewTextBoxColumn249.HeaderText = "Reference";
                this.DataGridViewTextBoxColumn249.Name = "DataGridViewTextBoxColumn249";
                this.DataGridViewTextBoxColumn249.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn250
                // 
                this.DataGridViewTextBoxColumn250.DataPropertyName = "MPriceList";
                this.DataGridViewTextBoxColumn250.HeaderText = "PriceList";
                this.DataGridViewTextBoxColumn250.Name = "DataGridViewTextBoxColumn250";
                this.DataGridViewTextBoxColumn250.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn251
                // 
                this.DataGridViewTextBoxColumn251.DataPropertyName = "MEmployee";
                this.DataGridViewTextBoxColumn251.HeaderText = "Employee";
                this.DataGridViewTextBoxColumn251.Name = "DataGridViewTextBoxColumn251";
                this.DataGridViewTextBoxColumn251.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn252
                // 
                this.DataGridViewTextBoxColumn252.DataPropertyName = "MMop";
                this.DataGridViewTextBoxColumn252.HeaderText = "MOP";
                this.DataGridViewTextBoxColumn252.Name = "DataGridViewTextBoxColumn252";
                this.DataGridViewTextBoxColumn252.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn253
                // 
                this.DataGridViewTextBoxColumn253.DataPropertyName = "MUser";
                this.DataGridViewTextBoxColumn253.HeaderText = "User";
                this.DataGridViewTextBoxColumn253.Name = "DataGridViewTextBoxColumn253";
                this.DataGridViewTextBoxColumn253.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn254
                // 
                this.DataGridViewTextBoxColumn254.DataPropertyName = "MItemName";
                this.DataGridViewTextBoxColumn254.HeaderText = "Item Name";
                this.DataGridViewTextBoxColumn254.Name = "DataGridViewTextBoxColumn254";
                this.DataGridViewTextBoxColumn254.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn255
                // 
                this.DataGridViewTextBoxColumn255.DataPropertyName = "MItemNameOthLang";
                this.DataGridViewTextBoxColumn255.HeaderText = "Item Oth Lang";
                this.DataGridViewTextBoxColumn255.Name = "DataGridViewTextBoxColumn255";
                this.DataGridViewTextBoxColumn255.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn256
                // 
                this.DataGridViewTextBoxColumn256.DataPropertyName = "MItemCode";
                this.DataGridViewTextBoxColumn256.HeaderText = "Item Code";
                this.DataGridViewTextBoxColumn256.Name = "DataGridViewTextBoxColumn256";
                this.DataGridViewTextBoxColumn256.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn257
                // 
                this.DataGridViewTextBoxColumn257.DataPropertyName = "MBarcode";
                this.DataGridViewTextBoxColumn257.HeaderText = "Barcode";
                this.DataGridViewTextBoxColumn257.Name = "DataGridViewTextBoxColumn257";
                this.DataGridViewTextBoxColumn257.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn258
                // 
                this.DataGridViewTextBoxColumn258.DataPropertyName = "MModeOfItem";
                this.DataGridViewTextBoxColumn258.HeaderText = "Mode Of Item";
                this.DataGridViewTextBoxColumn258.Name = "DataGridViewTextBoxColumn258";
                this.DataGridViewTextBoxColumn258.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn259
                // 
                this.DataGridViewTextBoxColumn259.DataPropertyName = "MUnit";
                this.DataGridViewTextBoxColumn259.HeaderText = "Unit";
                this.DataGridViewTextBoxColumn259.Name = "DataGridViewTextBoxColumn259";
                this.DataGridViewTextBoxColumn259.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn260
                // 
                this.DataGridViewTextBoxColumn260.DataPropertyName = "MCategory";
                this.DataGridViewTextBoxColumn260.HeaderText = "Category";
                this.DataGridViewTextBoxColumn260.Name = "DataGridViewTextBoxColumn260";
                this.DataGridViewTextBoxColumn260.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn261
                // 
                this.DataGridViewTextBoxColumn261.DataPropertyName = "MManufacturer";
                this.DataGridViewTextBoxColumn261.HeaderText = "Manufacturer";
                this.DataGridViewTextBoxColumn261.Name = "DataGridViewTextBoxColumn261";
                this.DataGridViewTextBoxColumn261.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn262
                // 
                this.DataGridViewTextBoxColumn262.DataPropertyName = "MRack";
                this.DataGridViewTextBoxColumn262.HeaderText = "Rack";
                this.DataGridViewTextBoxColumn262.Name = "DataGridViewTextBoxColumn262";
                this.DataGridViewTextBoxColumn262.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn263
                // 
                this.DataGridViewTextBoxColumn263.DataPropertyName = "MBatchCode";
                this.DataGridViewTextBoxColumn263.HeaderText = "Batch Code";
                this.DataGridViewTextBoxColumn263.Name = "DataGridViewTextBoxColumn263";
                this.DataGridViewTextBoxColumn263.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn264
                // 
                this.DataGridViewTextBoxColumn264.DataPropertyName = "MBatchExpiry";
                this.DataGridViewTextBoxColumn264.HeaderText = "Expiry Date";
                this.DataGridViewTextBoxColumn264.Name = "DataGridViewTextBoxColumn264";
                this.DataGridViewTextBoxColumn264.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn265
                // 
                this.DataGridViewTextBoxColumn265.DataPropertyName = "MTaxClass";
                this.DataGridViewTextBoxColumn265.HeaderText = "Tax Class";
                this.DataGridViewTextBoxColumn265.Name = "DataGridViewTextBoxColumn265";
                this.DataGridViewTextBoxColumn265.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn266
                // 
                this.DataGridViewTextBoxColumn266.DataPropertyName = "MTaxPer";
                this.DataGridViewTextBoxColumn266.HeaderText = "Tax %";
                this.DataGridViewTextBoxColumn266.Name = "DataGridViewTextBoxColumn266";
                this.DataGridViewTextBoxColumn266.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn267
                // 
                this.DataGridViewTextBoxColumn267.DataPropertyName = "MQty";
                this.DataGridViewTextBoxColumn267.HeaderText = "Qty";
                this.DataGridViewTextBoxColumn267.Name = "DataGridViewTextBoxColumn267";
                this.DataGridViewTextBoxColumn267.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn268
                // 
                this.DataGridViewTextBoxColumn268.DataPropertyName = "MRate";
                this.DataGridViewTextBoxColumn268.HeaderText = "Rate";
                this.DataGridViewTextBoxColumn268.Name = "DataGridViewTextBoxColumn268";
                this.DataGridViewTextBoxColumn268.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn269
                // 
                this.DataGridViewTextBoxColumn269.DataPropertyName = "MDiscountPercPerItem";
                this.DataGridViewTextBoxColumn269.HeaderText = "Discount % Per Item";
                this.DataGridViewTextBoxColumn269.Name = "DataGridViewTextBoxColumn269";
                this.DataGridViewTextBoxColumn269.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn270
                // 
                this.DataGridViewTextBoxColumn270.DataPropertyName = "MDiscAmtPerItem";
                this.DataGridViewTextBoxColumn270.HeaderText = "Discount Amt Per Item";
                this.DataGridViewTextBoxColumn270.Name = "DataGridViewTextBoxColumn270";
                this.DataGridViewTextBoxColumn270.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn271
                // 
                this.DataGridViewTextBoxColumn271.DataPropertyName = "MTaxableRatePerItem";
                this.DataGridViewTextBoxColumn271.HeaderText = "Taxable Rate Per Item";
                this.DataGridViewTextBoxColumn271.Name = "DataGridViewTextBoxColumn271";
                this.DataGridViewTextBoxColumn271.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn272
                // 
                this.DataGridViewTextBoxColumn272.DataPropertyName = "MTaxRatePerItem";
                this.DataGridViewTextBoxColumn272.HeaderText = "Tax Rate Per Item";
                this.DataGridViewTextBoxColumn272.Name = "DataGridViewTextBoxColumn272";
                this.DataGridViewTextBoxColumn272.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn273
                // 
                this.DataGridViewTextBoxColumn273.DataPropertyName = "MTaxableRateWithTax";
                this.DataGridViewTextBoxColumn273.HeaderText = "Taxable Rate With Tax";
                this.DataGridViewTextBoxColumn273.Name = "DataGridViewTextBoxColumn273";
                this.DataGridViewTextBoxColumn273.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn274
                // 
                this.DataGridViewTextBoxColumn274.DataPropertyName = "MGrandTotal";
                this.DataGridViewTextBoxColumn274.HeaderText = "Grand Total";
                this.DataGridViewTextBoxColumn274.Name = "DataGridViewTextBoxColumn274";
                this.DataGridViewTextBoxColumn274.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn275
                // 
                this.DataGridViewTextBoxColumn275.DataPropertyName = "MDiscountTotal";
                this.DataGridViewTextBoxColumn275.HeaderText = "Discount Total";
                this.DataGridViewTextBoxColumn275.Name = "DataGridViewTextBoxColumn275";
                this.DataGridViewTextBoxColumn275.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn276
                // 
                this.DataGridViewTextBoxColumn276.DataPropertyName = "MTaxableTotal";
                this.DataGridViewTextBoxColumn276.HeaderText = "Taxable Total";
                this.DataGridViewTextBoxColumn276.Name = "DataGridViewTextBoxColumn276";
                this.DataGridViewTextBoxColumn276.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn277
                // 
                this.DataGridViewTextBoxColumn277.DataPropertyName = "MTaxTotal";
                this.DataGridViewTextBoxColumn277.HeaderText = "Tax Total";
                this.DataGridViewTextBoxColumn277.Name = "DataGridViewTextBoxColumn277";
                this.DataGridViewTextBoxColumn277.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn278
                // 
                this.DataGridViewTextBoxColumn278.DataPropertyName = "MNetTotal";
                this.DataGridViewTextBoxColumn278.HeaderText = "Net Total";
                this.DataGridViewTextBoxColumn278.Name = "DataGridViewTextBoxColumn278";
                this.DataGridViewTextBoxColumn278.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn279
                // 
                this.DataGridViewTextBoxColumn279.DataPropertyName = "MCostRate";
                this.DataGridViewTextBoxColumn279.HeaderText = "Cost Rate";
                this.DataGridViewTextBoxColumn279.Name = "DataGridViewTextBoxColumn279";
                this.DataGridViewTextBoxColumn279.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn280
                // 
                this.DataGridViewTextBoxColumn280.DataPropertyName = "MProfitPerQty";
                this.DataGridViewTextBoxColumn280.HeaderText = "Profit Per Qty";
                this.DataGridViewTextBoxColumn280.Name = "DataGridViewTextBoxColumn280";
                this.DataGridViewTextBoxColumn280.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn281
                // 
                this.DataGridViewTextBoxColumn281.DataPropertyName = "MProfitTotal";
                this.DataGridViewTextBoxColumn281.HeaderText = "Profit Total";
                this.DataGridViewTextBoxColumn281.Name = "DataGridViewTextBoxColumn281";
                this.DataGridViewTextBoxColumn281.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn282
                // 
                this.DataGridViewTextBoxColumn282.DataPropertyName = "MLineDescription";
                this.DataGridViewTextBoxColumn282.HeaderText = "Line Description";
                this.DataGridViewTextBoxColumn282.Name = "DataGridViewTextBoxColumn282";
                this.DataGridViewTextBoxColumn282.ReadOnly = true;
                // 
                // DataGridViewTextBoxColumn283
                // 
                this.DataGridViewTextBoxColumn283.DataPropertyName = "MProcessStatus";
                this.DataGridViewTextBoxColumn283.HeaderText = "Importing Status";
                this.DataGridViewTextBoxColumn283.Name = "DataGridViewTextBoxColumn283";
                this.DataGridViewTextBoxColumn283.ReadOnly = true;
                // 
                // GroupBox1
                // 
                this.GroupBox1.Controls.Add(this.DataGridView5);
                this.GroupBox1.Controls.Add(this.TransactionSingleTBLDataGridView);
                this.GroupBox1.Controls.Add(RptIDLabel);
                this.GroupBox1.Controls.Add(this.RptIDTextBox);
                this.GroupBox1.Controls.Add(RptBranchLabel);
                this.GroupBox1.Controls.Add(this.RptBranchTextBox);
                this.GroupBox1.Controls.Add(RptTittleLabel);
                this.GroupBox1.Controls.Add(this.RptTittleTextBox);
                this.GroupBox1.Controls.Add(RptDateFrmAndToLabel);
                this.GroupBox1.Controls.Add(this.RptDateFrmAndToTextBox);
                this.GroupBox1.Controls.Add(ReportGeneratedAtLabel);
                this.GroupBox1.Controls.Add(this.ReportGeneratedAtTextBox);
                this.GroupBox1.Controls.Add(OpeningBalanceLabel);
                this.GroupBox1.Controls.Add(this.OpeningBalanceTextBox);
                this.GroupBox1.Controls.Add(this.DataGridView4);
                this.GroupBox1.Controls.Add(this.DataGridView3);
                this.GroupBox1.Controls.Add(this.DataGridView2);
                this.GroupBox1.Controls.Add(this.DataGridView1);
                this.GroupBox1.Controls.Add(this.LedgerMainTBLDataGridView);
                this.GroupBox1.Controls.Add(this.TransactionsTBLDataGridView);
                this.GroupBox1.Location = new System.Drawing.Point(1253, 210);
                this.GroupBox1.Name = "GroupBox1";
                this.GroupBox1.Size = new System.Drawing.Size(136, 14);
                this.GroupBox1.TabIndex = 245;
                this.GroupBox1.TabStop = false;
                this.GroupBox1.Text = "GroupBox1";
                // 
                // Timer1
                // 
                this.Timer1.Enabled = true;
                this.Timer1.Interval = 1000;
                // 
                // CashClosingReport
                // 
                this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
                this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
                this.ClientSize = new System.Drawing.Size(1250, 592);
                this.Controls.Add(this.GroupBox1);
                this.Controls.Add(this.ReportViewer1);
                this.Controls.Add(this.Button10);
                this.Controls.Add(this.Button9);
                this.Controls.Add(this.ViewReport);
                this.Controls.Add(this.DateTimePicker2);
                this.Controls.Add(this.DateTimePicker1);
                this.Controls.Add(this.TransactionsTBLBindingNavigator);
                this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow;
                this.Name = "CashClosingReport";
                this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                this.Text = "Collection Report";
                ((System.ComponentModel.ISupportInitialize)this.CompanyTBLBindingSource).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.ReportTittleBindingSource).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource1).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource2).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource3).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.LedgerMainTBLBindingSource1).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.LedgerMainTBLBindingSource).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionSingleTBLBindingSource).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource4).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingNavigator).EndInit();
                this.TransactionsTBLBindingNavigator.ResumeLayout(false);
                this.TransactionsTBLBindingNavigator.PerformLayout();
                ((System.ComponentModel.ISupportInitialize)this.TransactionsTBLDataGridView).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.LedgerMainTBLDataGridView).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.DataGridView1).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.DataGridView2).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.DataGridView3).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.DataGridView4).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.TransactionSingleTBLDataGridView).EndInit();
                ((System.ComponentModel.ISupportInitialize)this.DataGridView5).EndInit();
                this.GroupBox1.ResumeLayout(false);
                this.GroupBox1.PerformLayout();
                this.ResumeLayout(false);
                this.PerformLayout();

            }
        }
    }
}
