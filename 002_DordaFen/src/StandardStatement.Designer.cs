using System.ComponentModel;
using System.Data.SqlClient;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen;

[DesignerGenerated]
public partial class StandardStatement : Form
{
	private IContainer components;

	private DordaFenDBDataSet _DordaFenDBDataSet;

	private BindingSource _LedgerMainTBLBindingSource;

	private DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter _LedgerMainTBLTableAdapter;

	private DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

	private BindingNavigator _LedgerMainTBLBindingNavigator;

	private ToolStripButton _BindingNavigatorAddNewItem;

	private ToolStripLabel _BindingNavigatorCountItem;

	private ToolStripButton _BindingNavigatorDeleteItem;

	private ToolStripButton _BindingNavigatorMoveFirstItem;

	private ToolStripButton _BindingNavigatorMovePreviousItem;

	private ToolStripSeparator _BindingNavigatorSeparator;

	private ToolStripTextBox _BindingNavigatorPositionItem;

	private ToolStripSeparator _BindingNavigatorSeparator1;

	private ToolStripButton _BindingNavigatorMoveNextItem;

	private ToolStripButton _BindingNavigatorMoveLastItem;

	private ToolStripSeparator _BindingNavigatorSeparator2;

	private ToolStripButton _LedgerMainTBLBindingNavigatorSaveItem;

	private DataGridView _LedgerMainTBLDataGridView;

	private DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter _LedgerHeadTblTableAdapter;

	private DateTimePicker _StartDate;

	private DateTimePicker _EndDate;

	private BindingSource _LedgerHeadTblBindingSource;

	private DateTimePicker _VeryOldDate;

	private DateTimePicker _StartDateMin1;

	private Label _Label2;

	private Panel _Panel3;

	private Button _Button4;

	private ComboBox _BranchCombo;

	private BindingSource _BranchHeadTblBindingSource;

	private DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;

	private Label _Label1;

	private Label _OpBal;

	private GroupBox _GroupBox1;

	private Timer _DashBordCalcTimer;

	private Label _Label3;

	private Microsoft.Reporting.WinForms.ReportViewer _ReportViewer1;

	private BindingSource _CompanyTBLBindingSource;

	private BindingSource _ReportTittleBindingSource;

	private DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter _CompanyTBLTableAdapter;

	private DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter _ReportTittleTableAdapter;

	private TextBox _RptIDTextBox;

	private TextBox _RptBranchTextBox;

	private TextBox _RptTittleTextBox;

	private TextBox _RptDateFrmAndToTextBox;

	private TextBox _ReportGeneratedAtTextBox;

	private TextBox _OpeningBalanceTextBox;

	private TextBox _RptIDTextBox1;

	private TextBox _RptBranchTextBox1;

	private TextBox _RptTittleTextBox1;

	private TextBox _RptDateFrmAndToTextBox1;

	private TextBox _ReportGeneratedAtTextBox1;

	private TextBox _OpeningBalanceTextBox1;

	private Button _Button3;

	private ComboBox _TemplateCmb;

	private Button _Button7;

	private PictureBox _TotalBtn;

	private CheckBox _CheckBox2;

	private Button _StatusUpdBtn;

	private Timer _clickload;

	private Panel _Panel1;

	private Timer _Timer1;

	private Label _pdcLBL;

	private Panel _Panel4;

	private DateTimePicker _pdcpicker;

	private CheckBox _AllCheck;

	private ToolStrip _FillByLedLedgerNameStatementToolStrip;

	private ToolStripLabel _LedLedgerNameToolStripLabel;

	private ToolStripTextBox _LedLedgerNameToolStripTextBox;

	private ToolStripButton _FillByLedLedgerNameStatementToolStripButton;

	private ToolStrip _FillByLedLedgerNameLedBranchLedgerToolStrip;

	private ToolStripLabel _LedLedgerNameToolStripLabel1;

	private ToolStripTextBox _LedLedgerNameToolStripTextBox1;

	private ToolStripLabel _LedBranchToolStripLabel;

	private ToolStripTextBox _LedBranchToolStripTextBox;

	private ToolStripButton _FillByLedLedgerNameLedBranchLedgerToolStripButton;

	private ToolStrip _FillByLedLedgerNameLedBranchLedDateToolStrip;

	private ToolStripLabel _LedLedgerNameToolStripLabel2;

	private ToolStripTextBox _LedLedgerNameToolStripTextBox2;

	private ToolStripLabel _LedBranchToolStripLabel1;

	private ToolStripTextBox _LedBranchToolStripTextBox1;

	private ToolStripLabel _LedDateToolStripLabel;

	private ToolStripTextBox _LedDateToolStripTextBox;

	private ToolStripLabel _LedDate2ToolStripLabel;

	private ToolStripTextBox _LedDate2ToolStripTextBox;

	private ToolStripButton _FillByLedLedgerNameLedBranchLedDateToolStripButton;

	private DateTimePicker _pdcpickerstart;

	private ToolStrip _FillByLedLedgerNameLedDateRangeToolStrip;

	private ToolStripLabel _LedLedgerNameToolStripLabel3;

	private ToolStripTextBox _LedLedgerNameToolStripTextBox3;

	private ToolStripLabel _LedDateToolStripLabel1;

	private ToolStripTextBox _LedDateToolStripTextBox1;

	private ToolStripLabel _LedDate2ToolStripLabel1;

	private ToolStripTextBox _LedDate2ToolStripTextBox1;

	private ToolStripButton _FillByLedLedgerNameLedDateRangeToolStripButton;

	private CheckBox _CheckBox3;

	private ContextMenuStrip _ContextMenuStrip1;

	private ToolStripMenuItem _ImportNewTemplatesFromStoreToolStripMenuItem;

	private ToolStripMenuItem _ImportTemplatesFromFileToolStripMenuItem;

	private ToolStripMenuItem _CopyTemplateToolStripMenuItem;

	private ToolStripMenuItem _DeleteTemplateToolStripMenuItem;

	private LinkLabel _LinkLabel2;

	private ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;

	private ToolStripMenuItem _RefreshTemplateToolStripMenuItem;

	private ToolStrip _FillByLedNameAnyWhereToolStrip;

	private ToolStripLabel _LedNameToolStripLabel;

	private ToolStripTextBox _LedNameToolStripTextBox;

	private ToolStripButton _FillByLedNameAnyWhereToolStripButton;

	private Button _Button2;

	private Label _MoveLbl;

	private Timer _SerchTimer;

	private Label _AccountNameLBL;

	private TableLayoutPanel _TableLayoutPanel1;

	private Button _Button9;

	private Button _Button10;

	private Panel _Panel2;

	private Panel _Panel5;

	private Panel _Panel10;

	private Button _Button1;

	private Button _CloseBtn;

	private Panel _Panel6;

	private Panel _Panel7;

	private Panel _Panel8;

	private Panel _Panel9;

	private Panel _Panel12;

	private Button _LedgerSelectBtn;

	private Timer _showtimer;

	private TextBox _LedNameTextBox;

	private ToolStrip _FillByEqlLedNameToolStrip;

	private ToolStripLabel _LedNameToolStripLabel1;

	private ToolStripTextBox _LedNameToolStripTextBox1;

	private ToolStripButton _FillByEqlLedNameToolStripButton;

	private Button _PrintBtn;

	private Panel _Panel13;

	private Button _Button5;

	private Button _Button6;

	private Button _Button8;

	private ToolTip _ToolTip1;

	private Timer _BlinkTimer;

	private TextBox _cashorbanktxt;

	private Panel _Panel11;

	private Label _totalcr;

	private Label _totaldr;

	private Label _openingg;

	private Label _bal;

	private Label _Label9;

	private Label _Label8;

	private Label _Label7;

	private Label _Label6;

	private Label _Label10;

	private Button _ToExcel;

	private ComboBox _StatusCombo;

	private Button _Button11;

	private BindingSource _TransactionsTBLBindingSource;

	private DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter _TransactionsTBLTableAdapter;

	private DataGridView _TransactionsTBLDataGridView;

	private ToolStrip _FillByVCNameBranchVcNoToolStrip;

	private ToolStripLabel _MVoucherNameToolStripLabel;

	private ToolStripTextBox _MVoucherNameToolStripTextBox;

	private ToolStripLabel _MBranchToolStripLabel;

	private ToolStripTextBox _MBranchToolStripTextBox;

	private ToolStripLabel _MInvNoToolStripLabel;

	private ToolStripTextBox _MInvNoToolStripTextBox;

	private ToolStripButton _FillByVCNameBranchVcNoToolStripButton;

	private RichTextBox _RichTextBox1;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn66;

	private DataGridViewTextBoxColumn _MTotalCost;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn23;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

	private DataGridViewTextBoxColumn _Ledger2;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

	private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

	private DataGridViewTextBoxColumn _LedVoucherType;

	private DataGridViewTextBoxColumn _LedID;

	private LinkLabel _LinkLabel1;

	private LinkLabel _SentWhatsAppLink;

	private SqlConnection con250;

	private SqlCommand cmd250;

	private SqlConnection con251;

	private SqlCommand cmd251;

	private SqlConnection con252;

	private SqlCommand cmd252;

	private SqlConnection con253;

	private SqlCommand cmd253;

	private SqlConnection con254;

	private SqlCommand cmd254;

	private SqlConnection con;

	private SqlCommand cmd;

	private SqlConnection con2;

	private SqlCommand cmd2;

	private bool drag;

	private int mousex;

	private int mousey;
}
