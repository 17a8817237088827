using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
	[DesignerGenerated()]
	public partial class FinanceReportFrm : Form
	{
		public FinanceReportFrm()
		{
			Load += new EventHandler(FinanceReportFrm_Load);
			InitializeComponent();
		}

		//Form overrides dispose to clean up the component list.
		[DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			try
			{
				if (disposing && components != null)
				{
					components.Dispose();
				}
			}
			finally
			{
				base.Dispose(disposing);
			}
		}

		//Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;

		private DordaFenDBDataSet _DordaFenDBDataSet;

		public DordaFenDBDataSet DordaFenDBDataSet
		{
			get
			{
				return _DordaFenDBDataSet;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DordaFenDBDataSet = value;
			}
		}

		private BindingSource _LedgerHeadTblBindingSource;

		public BindingSource LedgerHeadTblBindingSource
		{
			get
			{
				return _LedgerHeadTblBindingSource;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedgerHeadTblBindingSource = value;
			}
		}

		private DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter _LedgerHeadTblTableAdapter;

		public DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter LedgerHeadTblTableAdapter
		{
			get
			{
				return _LedgerHeadTblTableAdapter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedgerHeadTblTableAdapter = value;
			}
		}

		private DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

		public DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager
		{
			get
			{
				return _TableAdapterManager;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TableAdapterManager = value;
			}
		}

		private BindingNavigator _LedgerHeadTblBindingNavigator;

		public BindingNavigator LedgerHeadTblBindingNavigator
		{
			get
			{
				return _LedgerHeadTblBindingNavigator;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedgerHeadTblBindingNavigator = value;
			}
		}

		private ToolStripButton _BindingNavigatorAddNewItem;

		public ToolStripButton BindingNavigatorAddNewItem
		{
			get
			{
				return _BindingNavigatorAddNewItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BindingNavigatorAddNewItem = value;
			}
		}

		private ToolStripLabel _BindingNavigatorCountItem;

		public ToolStripLabel BindingNavigatorCountItem
		{
			get
			{
				return _BindingNavigatorCountItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BindingNavigatorCountItem = value;
			}
		}

		private ToolStripButton _BindingNavigatorDeleteItem;

		public ToolStripButton BindingNavigatorDeleteItem
		{
			get
			{
				return _BindingNavigatorDeleteItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BindingNavigatorDeleteItem = value;
			}
		}

		private ToolStripButton _BindingNavigatorMoveFirstItem;

		public ToolStripButton BindingNavigatorMoveFirstItem
		{
			get
			{
				return _BindingNavigatorMoveFirstItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BindingNavigatorMoveFirstItem = value;
			}
		}

		private ToolStripButton _BindingNavigatorMovePreviousItem;

		public ToolStripButton BindingNavigatorMovePreviousItem
		{
			get
			{
				return _BindingNavigatorMovePreviousItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BindingNavigatorMovePreviousItem = value;
			}
		}

		private ToolStripSeparator _BindingNavigatorSeparator;

		public ToolStripSeparator BindingNavigatorSeparator
		{
			get
			{
				return _BindingNavigatorSeparator;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BindingNavigatorSeparator = value;
			}
		}

		private ToolStripTextBox _BindingNavigatorPositionItem;

		public ToolStripTextBox BindingNavigatorPositionItem
		{
			get
			{
				return _BindingNavigatorPositionItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BindingNavigatorPositionItem = value;
			}
		}

		private ToolStripSeparator _BindingNavigatorSeparator1;

		public ToolStripSeparator BindingNavigatorSeparator1
		{
			get
			{
				return _BindingNavigatorSeparator1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BindingNavigatorSeparator1 = value;
			}
		}

		private ToolStripButton _BindingNavigatorMoveNextItem;

		public ToolStripButton BindingNavigatorMoveNextItem
		{
			get
			{
				return _BindingNavigatorMoveNextItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BindingNavigatorMoveNextItem = value;
			}
		}

		private ToolStripButton _BindingNavigatorMoveLastItem;

		public ToolStripButton BindingNavigatorMoveLastItem
		{
			get
			{
				return _BindingNavigatorMoveLastItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BindingNavigatorMoveLastItem = value;
			}
		}

		private ToolStripSeparator _BindingNavigatorSeparator2;

		public ToolStripSeparator BindingNavigatorSeparator2
		{
			get
			{
				return _BindingNavigatorSeparator2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BindingNavigatorSeparator2 = value;
			}
		}

		private ToolStripButton _LedgerHeadTblBindingNavigatorSaveItem;

		public ToolStripButton LedgerHeadTblBindingNavigatorSaveItem
		{
			get
			{
				return _LedgerHeadTblBindingNavigatorSaveItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedgerHeadTblBindingNavigatorSaveItem = value;
			}
		}

		private DataGridView _LedgerHeadTblDataGridView;

		public DataGridView LedgerHeadTblDataGridView
		{
			get
			{
				return _LedgerHeadTblDataGridView;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedgerHeadTblDataGridView = value;
			}
		}

		private DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;

		public DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter
		{
			get
			{
				return _BranchHeadTblTableAdapter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BranchHeadTblTableAdapter = value;
			}
		}

		private BindingSource _BranchHeadTblBindingSource;

		public BindingSource BranchHeadTblBindingSource
		{
			get
			{
				return _BranchHeadTblBindingSource;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BranchHeadTblBindingSource = value;
			}
		}

		private DateTimePicker _EndDate;

		public DateTimePicker EndDate
		{
			get
			{
				return _EndDate;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_EndDate = value;
			}
		}

		private Button _Button8;

		public Button Button8
		{
			get
			{
				return _Button8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Button8 = value;
			}
		}

		private DateTimePicker _StartDate;

		public DateTimePicker StartDate
		{
			get
			{
				return _StartDate;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_StartDate = value;
			}
		}

		private Button _Button9;

		public Button Button9
		{
			get
			{
				return _Button9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Button9 = value;
			}
		}

		private ComboBox _BranchCombo;

		public ComboBox BranchCombo
		{
			get
			{
				return _BranchCombo;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BranchCombo = value;
			}
		}

		private Button _Button2;

		public Button Button2
		{
			get
			{
				return _Button2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Button2 = value;
			}
		}

		private CheckBox _AllCheck;

		public CheckBox AllCheck
		{
			get
			{
				return _AllCheck;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_AllCheck = value;
			}
		}

		private DateTimePicker _OldDate;

		public DateTimePicker OldDate
		{
			get
			{
				return _OldDate;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_OldDate = value;
			}
		}

		private ToolStrip _FillByLedgerUnderToolStrip;

		public ToolStrip FillByLedgerUnderToolStrip
		{
			get
			{
				return _FillByLedgerUnderToolStrip;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_FillByLedgerUnderToolStrip = value;
			}
		}

		private ToolStripLabel _LedgerUnderToolStripLabel;

		public ToolStripLabel LedgerUnderToolStripLabel
		{
			get
			{
				return _LedgerUnderToolStripLabel;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedgerUnderToolStripLabel = value;
			}
		}

		private ToolStripTextBox _LedgerUnderToolStripTextBox;

		public ToolStripTextBox LedgerUnderToolStripTextBox
		{
			get
			{
				return _LedgerUnderToolStripTextBox;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedgerUnderToolStripTextBox = value;
			}
		}

		private ToolStripButton _FillByLedgerUnderToolStripButton;

		public ToolStripButton FillByLedgerUnderToolStripButton
		{
			get
			{
				return _FillByLedgerUnderToolStripButton;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_FillByLedgerUnderToolStripButton = value;
			}
		}

		private BindingSource _AccTBtblBindingSource;

		public BindingSource AccTBtblBindingSource
		{
			get
			{
				return _AccTBtblBindingSource;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_AccTBtblBindingSource = value;
			}
		}

		private DordaFen.DordaFenDBDataSetTableAdapters.AccTBtblTableAdapter _AccTBtblTableAdapter;

		public DordaFen.DordaFenDBDataSetTableAdapters.AccTBtblTableAdapter AccTBtblTableAdapter
		{
			get
			{
				return _AccTBtblTableAdapter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_AccTBtblTableAdapter = value;
			}
		}

		private DataGridView _AccTBtblDataGridView;

		public DataGridView AccTBtblDataGridView
		{
			get
			{
				return _AccTBtblDataGridView;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_AccTBtblDataGridView = value;
			}
		}

		private Panel _Panel1;

		public Panel Panel1
		{
			get
			{
				return _Panel1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel1 = value;
			}
		}

		private TextBox _diffbaltxt;

		public TextBox diffbaltxt
		{
			get
			{
				return _diffbaltxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_diffbaltxt = value;
			}
		}

		private Button _PandLPreviousPeriod;

		public Button PandLPreviousPeriod
		{
			get
			{
				return _PandLPreviousPeriod;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_PandLPreviousPeriod = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn12
		{
			get
			{
				return _DataGridViewTextBoxColumn12;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn12 = value;
			}
		}

		private DataGridViewTextBoxColumn _LedLedgerType;

		public DataGridViewTextBoxColumn LedLedgerType
		{
			get
			{
				return _LedLedgerType;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedLedgerType = value;
			}
		}

		private DataGridViewTextBoxColumn _LedStatementBalance;

		public DataGridViewTextBoxColumn LedStatementBalance
		{
			get
			{
				return _LedStatementBalance;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedStatementBalance = value;
			}
		}

		private DataGridViewTextBoxColumn _LedgerUnder;

		public DataGridViewTextBoxColumn LedgerUnder
		{
			get
			{
				return _LedgerUnder;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedgerUnder = value;
			}
		}

		private DataGridViewTextBoxColumn _TotalDebit;

		public DataGridViewTextBoxColumn TotalDebit
		{
			get
			{
				return _TotalDebit;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TotalDebit = value;
			}
		}

		private DataGridViewTextBoxColumn _TotalCredit;

		public DataGridViewTextBoxColumn TotalCredit
		{
			get
			{
				return _TotalCredit;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TotalCredit = value;
			}
		}

		private DataGridViewTextBoxColumn _LedAct;

		public DataGridViewTextBoxColumn LedAct
		{
			get
			{
				return _LedAct;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedAct = value;
			}
		}

		private DataGridViewTextBoxColumn _LED_TITTLE;

		public DataGridViewTextBoxColumn LED_TITTLE
		{
			get
			{
				return _LED_TITTLE;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LED_TITTLE = value;
			}
		}

		private DataGridViewTextBoxColumn _LED_MAINGROUP;

		public DataGridViewTextBoxColumn LED_MAINGROUP
		{
			get
			{
				return _LED_MAINGROUP;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LED_MAINGROUP = value;
			}
		}

		private DataGridViewTextBoxColumn _LED_GROUP;

		public DataGridViewTextBoxColumn LED_GROUP
		{
			get
			{
				return _LED_GROUP;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LED_GROUP = value;
			}
		}

		private DataGridViewTextBoxColumn _LED_SUBGROUP;

		public DataGridViewTextBoxColumn LED_SUBGROUP
		{
			get
			{
				return _LED_SUBGROUP;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LED_SUBGROUP = value;
			}
		}

		private TreeView _TreeView1;

		public TreeView TreeView1
		{
			get
			{
				return _TreeView1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TreeView1 = value;
			}
		}

		private TextBox _TextBox4;

		public TextBox TextBox4
		{
			get
			{
				return _TextBox4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TextBox4 = value;
			}
		}

		private TextBox _TextBox3;

		public TextBox TextBox3
		{
			get
			{
				return _TextBox3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TextBox3 = value;
			}
		}

		private TextBox _TextBox2;

		public TextBox TextBox2
		{
			get
			{
				return _TextBox2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TextBox2 = value;
			}
		}

		private TextBox _TextBox1;

		public TextBox TextBox1
		{
			get
			{
				return _TextBox1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TextBox1 = value;
			}
		}

		private TableLayoutPanel _TableLayoutPanel1;

		public TableLayoutPanel TableLayoutPanel1
		{
			get
			{
				return _TableLayoutPanel1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TableLayoutPanel1 = value;
			}
		}

		private Panel _Panel2;

		public Panel Panel2
		{
			get
			{
				return _Panel2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel2 = value;
			}
		}

		private Panel _Panel3;

		public Panel Panel3
		{
			get
			{
				return _Panel3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel3 = value;
			}
		}

		private Panel _Panel10;

		public Panel Panel10
		{
			get
			{
				return _Panel10;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel10 = value;
			}
		}

		private Button _Button5;

		public Button Button5
		{
			get
			{
				return _Button5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Button5 = value;
			}
		}

		private Label _pvrptgenat;

		public Label pvrptgenat
		{
			get
			{
				return _pvrptgenat;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_pvrptgenat = value;
			}
		}

		private Button _CloseBtn;

		public Button CloseBtn
		{
			get
			{
				return _CloseBtn;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_CloseBtn = value;
			}
		}

		private Label _pvdatebetween;

		public Label pvdatebetween
		{
			get
			{
				return _pvdatebetween;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_pvdatebetween = value;
			}
		}

		private CheckBox _inclzerovaluechk;

		public CheckBox inclzerovaluechk
		{
			get
			{
				return _inclzerovaluechk;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_inclzerovaluechk = value;
			}
		}

		private BindingSource _LedgerMainTBLBindingSource;

		public BindingSource LedgerMainTBLBindingSource
		{
			get
			{
				return _LedgerMainTBLBindingSource;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedgerMainTBLBindingSource = value;
			}
		}

		private DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter _LedgerMainTBLTableAdapter;

		public DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter LedgerMainTBLTableAdapter
		{
			get
			{
				return _LedgerMainTBLTableAdapter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedgerMainTBLTableAdapter = value;
			}
		}

		private DataGridView _LedgerMainTBLDataGridView;

		public DataGridView LedgerMainTBLDataGridView
		{
			get
			{
				return _LedgerMainTBLDataGridView;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedgerMainTBLDataGridView = value;
			}
		}

		private ToolStrip _FillByLedLedgerNameLedDateRangeToolStrip;

		public ToolStrip FillByLedLedgerNameLedDateRangeToolStrip
		{
			get
			{
				return _FillByLedLedgerNameLedDateRangeToolStrip;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_FillByLedLedgerNameLedDateRangeToolStrip = value;
			}
		}

		private ToolStripLabel _LedLedgerNameToolStripLabel;

		public ToolStripLabel LedLedgerNameToolStripLabel
		{
			get
			{
				return _LedLedgerNameToolStripLabel;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedLedgerNameToolStripLabel = value;
			}
		}

		private ToolStripTextBox _LedLedgerNameToolStripTextBox;

		public ToolStripTextBox LedLedgerNameToolStripTextBox
		{
			get
			{
				return _LedLedgerNameToolStripTextBox;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedLedgerNameToolStripTextBox = value;
			}
		}

		private ToolStripLabel _LedDateToolStripLabel;

		public ToolStripLabel LedDateToolStripLabel
		{
			get
			{
				return _LedDateToolStripLabel;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedDateToolStripLabel = value;
			}
		}

		private ToolStripTextBox _LedDateToolStripTextBox;

		public ToolStripTextBox LedDateToolStripTextBox
		{
			get
			{
				return _LedDateToolStripTextBox;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedDateToolStripTextBox = value;
			}
		}

		private ToolStripLabel _LedDate2ToolStripLabel;

		public ToolStripLabel LedDate2ToolStripLabel
		{
			get
			{
				return _LedDate2ToolStripLabel;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedDate2ToolStripLabel = value;
			}
		}

		private ToolStripTextBox _LedDate2ToolStripTextBox;

		public ToolStripTextBox LedDate2ToolStripTextBox
		{
			get
			{
				return _LedDate2ToolStripTextBox;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedDate2ToolStripTextBox = value;
			}
		}

		private ToolStripButton _FillByLedLedgerNameLedDateRangeToolStripButton;

		public ToolStripButton FillByLedLedgerNameLedDateRangeToolStripButton
		{
			get
			{
				return _FillByLedLedgerNameLedDateRangeToolStripButton;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_FillByLedLedgerNameLedDateRangeToolStripButton = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn6
		{
			get
			{
				return _DataGridViewTextBoxColumn6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn6 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn4
		{
			get
			{
				return _DataGridViewTextBoxColumn4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn4 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn2
		{
			get
			{
				return _DataGridViewTextBoxColumn2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn2 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn7
		{
			get
			{
				return _DataGridViewTextBoxColumn7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn7 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn17
		{
			get
			{
				return _DataGridViewTextBoxColumn17;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn17 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn10
		{
			get
			{
				return _DataGridViewTextBoxColumn10;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn10 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn11
		{
			get
			{
				return _DataGridViewTextBoxColumn11;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn11 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn16
		{
			get
			{
				return _DataGridViewTextBoxColumn16;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn16 = value;
			}
		}

		private Panel _Panel4;

		public Panel Panel4
		{
			get
			{
				return _Panel4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel4 = value;
			}
		}

		private Panel _Panel5;

		public Panel Panel5
		{
			get
			{
				return _Panel5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel5 = value;
			}
		}

		private Label _OpeningBalLBL;

		public Label OpeningBalLBL
		{
			get
			{
				return _OpeningBalLBL;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_OpeningBalLBL = value;
			}
		}

		private Panel _Panel6;

		public Panel Panel6
		{
			get
			{
				return _Panel6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel6 = value;
			}
		}

		private DataGridViewTextBoxColumn _TBId;

		public DataGridViewTextBoxColumn TBId
		{
			get
			{
				return _TBId;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TBId = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn5
		{
			get
			{
				return _DataGridViewTextBoxColumn5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn5 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn13
		{
			get
			{
				return _DataGridViewTextBoxColumn13;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn13 = value;
			}
		}

		private DataGridViewTextBoxColumn _LedGroup;

		public DataGridViewTextBoxColumn LedGroup
		{
			get
			{
				return _LedGroup;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LedGroup = value;
			}
		}

		private DataGridViewTextBoxColumn _PreviousPeriod;

		public DataGridViewTextBoxColumn PreviousPeriod
		{
			get
			{
				return _PreviousPeriod;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_PreviousPeriod = value;
			}
		}

		private DataGridViewTextBoxColumn _CurrentPeriod;

		public DataGridViewTextBoxColumn CurrentPeriod
		{
			get
			{
				return _CurrentPeriod;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_CurrentPeriod = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn14
		{
			get
			{
				return _DataGridViewTextBoxColumn14;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn14 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn15
		{
			get
			{
				return _DataGridViewTextBoxColumn15;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn15 = value;
			}
		}

		private DataGridViewTextBoxColumn _AccLedgerName;

		public DataGridViewTextBoxColumn AccLedgerName
		{
			get
			{
				return _AccLedgerName;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_AccLedgerName = value;
			}
		}

		private DataGridViewTextBoxColumn _Tittle;

		public DataGridViewTextBoxColumn Tittle
		{
			get
			{
				return _Tittle;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Tittle = value;
			}
		}

		private DateTimePicker _PandLEndDate;

		public DateTimePicker PandLEndDate
		{
			get
			{
				return _PandLEndDate;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_PandLEndDate = value;
			}
		}

		private BindingSource _FinancialYearTBLBindingSource;

		public BindingSource FinancialYearTBLBindingSource
		{
			get
			{
				return _FinancialYearTBLBindingSource;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_FinancialYearTBLBindingSource = value;
			}
		}

		private DordaFen.DordaFenDBDataSetTableAdapters.FinancialYearTBLTableAdapter _FinancialYearTBLTableAdapter;

		public DordaFen.DordaFenDBDataSetTableAdapters.FinancialYearTBLTableAdapter FinancialYearTBLTableAdapter
		{
			get
			{
				return _FinancialYearTBLTableAdapter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_FinancialYearTBLTableAdapter = value;
			}
		}

		private DataGridView _FinancialYearTBLDataGridView;

		public DataGridView FinancialYearTBLDataGridView
		{
			get
			{
				return _FinancialYearTBLDataGridView;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_FinancialYearTBLDataGridView = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn1
		{
			get
			{
				return _DataGridViewTextBoxColumn1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn1 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn3
		{
			get
			{
				return _DataGridViewTextBoxColumn3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn3 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn8
		{
			get
			{
				return _DataGridViewTextBoxColumn8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn8 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn9
		{
			get
			{
				return _DataGridViewTextBoxColumn9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn9 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn18
		{
			get
			{
				return _DataGridViewTextBoxColumn18;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn18 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn19
		{
			get
			{
				return _DataGridViewTextBoxColumn19;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn19 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn20
		{
			get
			{
				return _DataGridViewTextBoxColumn20;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn20 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn21
		{
			get
			{
				return _DataGridViewTextBoxColumn21;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn21 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn22
		{
			get
			{
				return _DataGridViewTextBoxColumn22;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn22 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn23;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn23
		{
			get
			{
				return _DataGridViewTextBoxColumn23;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn23 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn24
		{
			get
			{
				return _DataGridViewTextBoxColumn24;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn24 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn25
		{
			get
			{
				return _DataGridViewTextBoxColumn25;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn25 = value;
			}
		}

		private BindingSource _YearEndBalanceTBLBindingSource;

		public BindingSource YearEndBalanceTBLBindingSource
		{
			get
			{
				return _YearEndBalanceTBLBindingSource;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_YearEndBalanceTBLBindingSource = value;
			}
		}

		private DordaFen.DordaFenDBDataSetTableAdapters.YearEndBalanceTBLTableAdapter _YearEndBalanceTBLTableAdapter;

		public DordaFen.DordaFenDBDataSetTableAdapters.YearEndBalanceTBLTableAdapter YearEndBalanceTBLTableAdapter
		{
			get
			{
				return _YearEndBalanceTBLTableAdapter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_YearEndBalanceTBLTableAdapter = value;
			}
		}

		private DataGridView _YearEndBalanceTBLDataGridView;

		public DataGridView YearEndBalanceTBLDataGridView
		{
			get
			{
				return _YearEndBalanceTBLDataGridView;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_YearEndBalanceTBLDataGridView = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn26
		{
			get
			{
				return _DataGridViewTextBoxColumn26;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn26 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn27
		{
			get
			{
				return _DataGridViewTextBoxColumn27;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn27 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn28
		{
			get
			{
				return _DataGridViewTextBoxColumn28;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn28 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn29
		{
			get
			{
				return _DataGridViewTextBoxColumn29;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn29 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn30
		{
			get
			{
				return _DataGridViewTextBoxColumn30;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn30 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn31
		{
			get
			{
				return _DataGridViewTextBoxColumn31;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn31 = value;
			}
		}

		private TabControl _TabControl1;

		public TabControl TabControl1
		{
			get
			{
				return _TabControl1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabControl1 = value;
			}
		}

		private TabPage _TabPage1;

		public TabPage TabPage1
		{
			get
			{
				return _TabPage1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabPage1 = value;
			}
		}

		private Panel _Panel7;

		public Panel Panel7
		{
			get
			{
				return _Panel7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel7 = value;
			}
		}

		private CheckBox _SummaryChk;

		public CheckBox SummaryChk
		{
			get
			{
				return _SummaryChk;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_SummaryChk = value;
			}
		}

		private BindingSource _CompanyTBLBindingSource;

		public BindingSource CompanyTBLBindingSource
		{
			get
			{
				return _CompanyTBLBindingSource;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_CompanyTBLBindingSource = value;
			}
		}

		private DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter _CompanyTBLTableAdapter;

		public DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter CompanyTBLTableAdapter
		{
			get
			{
				return _CompanyTBLTableAdapter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_CompanyTBLTableAdapter = value;
			}
		}

		private DataGridView _CompanyTBLDataGridView;

		public DataGridView CompanyTBLDataGridView
		{
			get
			{
				return _CompanyTBLDataGridView;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_CompanyTBLDataGridView = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn32
		{
			get
			{
				return _DataGridViewTextBoxColumn32;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn32 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn33
		{
			get
			{
				return _DataGridViewTextBoxColumn33;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn33 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn34;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn34
		{
			get
			{
				return _DataGridViewTextBoxColumn34;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn34 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn35;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn35
		{
			get
			{
				return _DataGridViewTextBoxColumn35;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn35 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn36
		{
			get
			{
				return _DataGridViewTextBoxColumn36;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn36 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn37
		{
			get
			{
				return _DataGridViewTextBoxColumn37;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn37 = value;
			}
		}

		private DataGridViewImageColumn _DataGridViewImageColumn1;

		public DataGridViewImageColumn DataGridViewImageColumn1
		{
			get
			{
				return _DataGridViewImageColumn1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewImageColumn1 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn38
		{
			get
			{
				return _DataGridViewTextBoxColumn38;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn38 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn39;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn39
		{
			get
			{
				return _DataGridViewTextBoxColumn39;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn39 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn40;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn40
		{
			get
			{
				return _DataGridViewTextBoxColumn40;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn40 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn41;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn41
		{
			get
			{
				return _DataGridViewTextBoxColumn41;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn41 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn42
		{
			get
			{
				return _DataGridViewTextBoxColumn42;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn42 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn43
		{
			get
			{
				return _DataGridViewTextBoxColumn43;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn43 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn44
		{
			get
			{
				return _DataGridViewTextBoxColumn44;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn44 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn45
		{
			get
			{
				return _DataGridViewTextBoxColumn45;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn45 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn46
		{
			get
			{
				return _DataGridViewTextBoxColumn46;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn46 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn47;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn47
		{
			get
			{
				return _DataGridViewTextBoxColumn47;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn47 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn48;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn48
		{
			get
			{
				return _DataGridViewTextBoxColumn48;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn48 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn49;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn49
		{
			get
			{
				return _DataGridViewTextBoxColumn49;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn49 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn50;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn50
		{
			get
			{
				return _DataGridViewTextBoxColumn50;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn50 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn51;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn51
		{
			get
			{
				return _DataGridViewTextBoxColumn51;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn51 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn52;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn52
		{
			get
			{
				return _DataGridViewTextBoxColumn52;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn52 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn53;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn53
		{
			get
			{
				return _DataGridViewTextBoxColumn53;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn53 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn54;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn54
		{
			get
			{
				return _DataGridViewTextBoxColumn54;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn54 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn55;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn55
		{
			get
			{
				return _DataGridViewTextBoxColumn55;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn55 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn56;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn56
		{
			get
			{
				return _DataGridViewTextBoxColumn56;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn56 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn57;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn57
		{
			get
			{
				return _DataGridViewTextBoxColumn57;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn57 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn58;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn58
		{
			get
			{
				return _DataGridViewTextBoxColumn58;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn58 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn59;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn59
		{
			get
			{
				return _DataGridViewTextBoxColumn59;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn59 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn60;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn60
		{
			get
			{
				return _DataGridViewTextBoxColumn60;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn60 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn61;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn61
		{
			get
			{
				return _DataGridViewTextBoxColumn61;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn61 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn62;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn62
		{
			get
			{
				return _DataGridViewTextBoxColumn62;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn62 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn63;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn63
		{
			get
			{
				return _DataGridViewTextBoxColumn63;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn63 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn64;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn64
		{
			get
			{
				return _DataGridViewTextBoxColumn64;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn64 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn65;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn65
		{
			get
			{
				return _DataGridViewTextBoxColumn65;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn65 = value;
			}
		}

		private DataGridViewImageColumn _DataGridViewImageColumn2;

		public DataGridViewImageColumn DataGridViewImageColumn2
		{
			get
			{
				return _DataGridViewImageColumn2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewImageColumn2 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn66;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn66
		{
			get
			{
				return _DataGridViewTextBoxColumn66;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn66 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn67;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn67
		{
			get
			{
				return _DataGridViewTextBoxColumn67;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn67 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn68;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn68
		{
			get
			{
				return _DataGridViewTextBoxColumn68;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn68 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn69;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn69
		{
			get
			{
				return _DataGridViewTextBoxColumn69;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn69 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn70;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn70
		{
			get
			{
				return _DataGridViewTextBoxColumn70;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn70 = value;
			}
		}

		private BindingSource _ReportTittleBindingSource;

		public BindingSource ReportTittleBindingSource
		{
			get
			{
				return _ReportTittleBindingSource;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ReportTittleBindingSource = value;
			}
		}

		private DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter _ReportTittleTableAdapter;

		public DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter ReportTittleTableAdapter
		{
			get
			{
				return _ReportTittleTableAdapter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ReportTittleTableAdapter = value;
			}
		}

		private DataGridView _ReportTittleDataGridView;

		public DataGridView ReportTittleDataGridView
		{
			get
			{
				return _ReportTittleDataGridView;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ReportTittleDataGridView = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn71;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn71
		{
			get
			{
				return _DataGridViewTextBoxColumn71;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn71 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn72;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn72
		{
			get
			{
				return _DataGridViewTextBoxColumn72;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn72 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn73;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn73
		{
			get
			{
				return _DataGridViewTextBoxColumn73;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn73 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn74;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn74
		{
			get
			{
				return _DataGridViewTextBoxColumn74;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn74 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn75;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn75
		{
			get
			{
				return _DataGridViewTextBoxColumn75;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn75 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn76;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn76
		{
			get
			{
				return _DataGridViewTextBoxColumn76;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn76 = value;
			}
		}

		private Label _pvtittle;

		public Label pvtittle
		{
			get
			{
				return _pvtittle;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_pvtittle = value;
			}
		}

		private LinkLabel _LinkLabel1;

		public LinkLabel LinkLabel1
		{
			get
			{
				return _LinkLabel1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LinkLabel1 = value;
			}
		}

		private Label _notelbl;

		public Label notelbl
		{
			get
			{
				return _notelbl;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_notelbl = value;
			}
		}

		private Panel _Panel12;

		public Panel Panel12
		{
			get
			{
				return _Panel12;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel12 = value;
			}
		}

		private ContextMenuStrip _ContextMenuStrip1;

		public ContextMenuStrip ContextMenuStrip1
		{
			get
			{
				return _ContextMenuStrip1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ContextMenuStrip1 = value;
			}
		}

		private ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;

		public ToolStripMenuItem ReDesignTemplateToolStripMenuItem
		{
			get
			{
				return _ReDesignTemplateToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ReDesignTemplateToolStripMenuItem = value;
			}
		}

		private ToolStripMenuItem _DownloadTemplatesToolStripMenuItem;

		public ToolStripMenuItem DownloadTemplatesToolStripMenuItem
		{
			get
			{
				return _DownloadTemplatesToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DownloadTemplatesToolStripMenuItem = value;
			}
		}

		private ToolStripMenuItem _DeleteTemplateToolStripMenuItem;

		public ToolStripMenuItem DeleteTemplateToolStripMenuItem
		{
			get
			{
				return _DeleteTemplateToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DeleteTemplateToolStripMenuItem = value;
			}
		}

		private ToolStripMenuItem _RefreshTemplateToolStripMenuItem;

		public ToolStripMenuItem RefreshTemplateToolStripMenuItem
		{
			get
			{
				return _RefreshTemplateToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RefreshTemplateToolStripMenuItem = value;
			}
		}

		private ToolStripMenuItem _OpenTemplateFolderToolStripMenuItem;

		public ToolStripMenuItem OpenTemplateFolderToolStripMenuItem
		{
			get
			{
				return _OpenTemplateFolderToolStripMenuItem;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_OpenTemplateFolderToolStripMenuItem = value;
			}
		}

		private RadioButton _PLRadio;

		public RadioButton PLRadio
		{
			get
			{
				return _PLRadio;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_PLRadio = value;
			}
		}

		private RadioButton _TbRadio;

		public RadioButton TbRadio
		{
			get
			{
				return _TbRadio;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TbRadio = value;
			}
		}

		private TabPage _TabPage3;

		public TabPage TabPage3
		{
			get
			{
				return _TabPage3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabPage3 = value;
			}
		}

		private BindingSource _PandLVerticalTBLBindingSource;

		public BindingSource PandLVerticalTBLBindingSource
		{
			get
			{
				return _PandLVerticalTBLBindingSource;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_PandLVerticalTBLBindingSource = value;
			}
		}

		private DordaFen.DordaFenDBDataSetTableAdapters.PandLVerticalTBLTableAdapter _PandLVerticalTBLTableAdapter;

		public DordaFen.DordaFenDBDataSetTableAdapters.PandLVerticalTBLTableAdapter PandLVerticalTBLTableAdapter
		{
			get
			{
				return _PandLVerticalTBLTableAdapter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_PandLVerticalTBLTableAdapter = value;
			}
		}

		private DataGridView _PandLVerticalTBLDataGridView;

		public DataGridView PandLVerticalTBLDataGridView
		{
			get
			{
				return _PandLVerticalTBLDataGridView;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_PandLVerticalTBLDataGridView = value;
			}
		}

		private TreeView _TreeView2;

		public TreeView TreeView2
		{
			get
			{
				return _TreeView2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TreeView2 = value;
			}
		}

		private TreeView _TreeView3;

		public TreeView TreeView3
		{
			get
			{
				return _TreeView3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TreeView3 = value;
			}
		}

		private TextBox _DirectIncCrTXT;

		public TextBox DirectIncCrTXT
		{
			get
			{
				return _DirectIncCrTXT;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DirectIncCrTXT = value;
			}
		}

		private TextBox _DirectIncDrTXT;

		public TextBox DirectIncDrTXT
		{
			get
			{
				return _DirectIncDrTXT;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DirectIncDrTXT = value;
			}
		}

		private TreeView _TreeView4;

		public TreeView TreeView4
		{
			get
			{
				return _TreeView4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TreeView4 = value;
			}
		}

		private TextBox _DirectExpCrTxt;

		public TextBox DirectExpCrTxt
		{
			get
			{
				return _DirectExpCrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DirectExpCrTxt = value;
			}
		}

		private TextBox _DirectExpDrTxt;

		public TextBox DirectExpDrTxt
		{
			get
			{
				return _DirectExpDrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DirectExpDrTxt = value;
			}
		}

		private TextBox _IndirectIncCrTxt;

		public TextBox IndirectIncCrTxt
		{
			get
			{
				return _IndirectIncCrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_IndirectIncCrTxt = value;
			}
		}

		private TextBox _IndirectIncDrTxt;

		public TextBox IndirectIncDrTxt
		{
			get
			{
				return _IndirectIncDrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_IndirectIncDrTxt = value;
			}
		}

		private TreeView _TreeView5;

		public TreeView TreeView5
		{
			get
			{
				return _TreeView5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TreeView5 = value;
			}
		}

		private TextBox _IndirectExpCrTxt;

		public TextBox IndirectExpCrTxt
		{
			get
			{
				return _IndirectExpCrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_IndirectExpCrTxt = value;
			}
		}

		private TextBox _IndirectExpDrTxt;

		public TextBox IndirectExpDrTxt
		{
			get
			{
				return _IndirectExpDrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_IndirectExpDrTxt = value;
			}
		}

		private TextBox _GrossProfitTxt;

		public TextBox GrossProfitTxt
		{
			get
			{
				return _GrossProfitTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GrossProfitTxt = value;
			}
		}

		private TextBox _IndirectIncTxt;

		public TextBox IndirectIncTxt
		{
			get
			{
				return _IndirectIncTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_IndirectIncTxt = value;
			}
		}

		private TextBox _IndirectExpTxt;

		public TextBox IndirectExpTxt
		{
			get
			{
				return _IndirectExpTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_IndirectExpTxt = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn87;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn87
		{
			get
			{
				return _DataGridViewTextBoxColumn87;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn87 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn88;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn88
		{
			get
			{
				return _DataGridViewTextBoxColumn88;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn88 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn89;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn89
		{
			get
			{
				return _DataGridViewTextBoxColumn89;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn89 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn93;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn93
		{
			get
			{
				return _DataGridViewTextBoxColumn93;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn93 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn95;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn95
		{
			get
			{
				return _DataGridViewTextBoxColumn95;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn95 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn96;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn96
		{
			get
			{
				return _DataGridViewTextBoxColumn96;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn96 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn90;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn90
		{
			get
			{
				return _DataGridViewTextBoxColumn90;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn90 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn91;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn91
		{
			get
			{
				return _DataGridViewTextBoxColumn91;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn91 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn94;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn94
		{
			get
			{
				return _DataGridViewTextBoxColumn94;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn94 = value;
			}
		}

		private DataGridViewTextBoxColumn _Tittle2;

		public DataGridViewTextBoxColumn Tittle2
		{
			get
			{
				return _Tittle2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Tittle2 = value;
			}
		}

		private TabControl _TabControl2;

		public TabControl TabControl2
		{
			get
			{
				return _TabControl2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabControl2 = value;
			}
		}

		private TabPage _TabPage5;

		public TabPage TabPage5
		{
			get
			{
				return _TabPage5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabPage5 = value;
			}
		}

		private TabPage _TabPage6;

		public TabPage TabPage6
		{
			get
			{
				return _TabPage6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabPage6 = value;
			}
		}

		private Microsoft.Reporting.WinForms.ReportViewer _ReportViewer1;

		public Microsoft.Reporting.WinForms.ReportViewer ReportViewer1
		{
			get
			{
				return _ReportViewer1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ReportViewer1 = value;
			}
		}

		private Panel _Panel8;

		public Panel Panel8
		{
			get
			{
				return _Panel8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel8 = value;
			}
		}

		private Panel _Panel11;

		public Panel Panel11
		{
			get
			{
				return _Panel11;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel11 = value;
			}
		}

		private Button _Button53;

		public Button Button53
		{
			get
			{
				return _Button53;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Button53 = value;
			}
		}

		private Button _pvtemplatepreviewbtn;

		public Button pvtemplatepreviewbtn
		{
			get
			{
				return _pvtemplatepreviewbtn;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_pvtemplatepreviewbtn = value;
			}
		}

		private LinkLabel _pttempsettlink;

		public LinkLabel pttempsettlink
		{
			get
			{
				return _pttempsettlink;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_pttempsettlink = value;
			}
		}

		private ComboBox _pvtemplatescmb;

		public ComboBox pvtemplatescmb
		{
			get
			{
				return _pvtemplatescmb;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_pvtemplatescmb = value;
			}
		}

		private Panel _Panel9;

		public Panel Panel9
		{
			get
			{
				return _Panel9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel9 = value;
			}
		}

		private Button _ToExcel;

		public Button ToExcel
		{
			get
			{
				return _ToExcel;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToExcel = value;
			}
		}

		private Button _PrintBtn;

		public Button PrintBtn
		{
			get
			{
				return _PrintBtn;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_PrintBtn = value;
			}
		}

		private TabControl _TabControl3;

		public TabControl TabControl3
		{
			get
			{
				return _TabControl3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabControl3 = value;
			}
		}

		private TabPage _TabPage2;

		public TabPage TabPage2
		{
			get
			{
				return _TabPage2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabPage2 = value;
			}
		}

		private TabPage _TabPage7;

		public TabPage TabPage7
		{
			get
			{
				return _TabPage7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabPage7 = value;
			}
		}

		private Microsoft.Reporting.WinForms.ReportViewer _ReportViewer2;

		public Microsoft.Reporting.WinForms.ReportViewer ReportViewer2
		{
			get
			{
				return _ReportViewer2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ReportViewer2 = value;
			}
		}

		private Panel _Panel13;

		public Panel Panel13
		{
			get
			{
				return _Panel13;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel13 = value;
			}
		}

		private Panel _Panel14;

		public Panel Panel14
		{
			get
			{
				return _Panel14;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel14 = value;
			}
		}

		private Button _Button1;

		public Button Button1
		{
			get
			{
				return _Button1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Button1 = value;
			}
		}

		private Button _PandLPreviewBtn;

		public Button PandLPreviewBtn
		{
			get
			{
				return _PandLPreviewBtn;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_PandLPreviewBtn = value;
			}
		}

		private LinkLabel _LinkLabel2;

		public LinkLabel LinkLabel2
		{
			get
			{
				return _LinkLabel2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LinkLabel2 = value;
			}
		}

		private ComboBox _PanLTemplateCombo;

		public ComboBox PanLTemplateCombo
		{
			get
			{
				return _PanLTemplateCombo;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_PanLTemplateCombo = value;
			}
		}

		private ContextMenuStrip _ContextMenuStrip2;

		public ContextMenuStrip ContextMenuStrip2
		{
			get
			{
				return _ContextMenuStrip2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ContextMenuStrip2 = value;
			}
		}

		private ToolStripMenuItem _ToolStripMenuItem1;

		public ToolStripMenuItem ToolStripMenuItem1
		{
			get
			{
				return _ToolStripMenuItem1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripMenuItem1 = value;
			}
		}

		private ToolStripMenuItem _ToolStripMenuItem2;

		public ToolStripMenuItem ToolStripMenuItem2
		{
			get
			{
				return _ToolStripMenuItem2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripMenuItem2 = value;
			}
		}

		private ToolStripMenuItem _ToolStripMenuItem3;

		public ToolStripMenuItem ToolStripMenuItem3
		{
			get
			{
				return _ToolStripMenuItem3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripMenuItem3 = value;
			}
		}

		private ToolStripMenuItem _ToolStripMenuItem4;

		public ToolStripMenuItem ToolStripMenuItem4
		{
			get
			{
				return _ToolStripMenuItem4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripMenuItem4 = value;
			}
		}

		private ToolStripMenuItem _ToolStripMenuItem5;

		public ToolStripMenuItem ToolStripMenuItem5
		{
			get
			{
				return _ToolStripMenuItem5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripMenuItem5 = value;
			}
		}

		private Button _GridBtn;

		public Button GridBtn
		{
			get
			{
				return _GridBtn;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GridBtn = value;
			}
		}

		private RadioButton _BSRadio;

		public RadioButton BSRadio
		{
			get
			{
				return _BSRadio;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BSRadio = value;
			}
		}

		private TabPage _TabPage4;

		public TabPage TabPage4
		{
			get
			{
				return _TabPage4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabPage4 = value;
			}
		}

		private TabControl _TabControl4;

		public TabControl TabControl4
		{
			get
			{
				return _TabControl4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabControl4 = value;
			}
		}

		private TabPage _TabPage8;

		public TabPage TabPage8
		{
			get
			{
				return _TabPage8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabPage8 = value;
			}
		}

		private TabPage _TabPage9;

		public TabPage TabPage9
		{
			get
			{
				return _TabPage9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabPage9 = value;
			}
		}

		private BindingSource _BalanceSheetVerticalTBLBindingSource;

		public BindingSource BalanceSheetVerticalTBLBindingSource
		{
			get
			{
				return _BalanceSheetVerticalTBLBindingSource;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BalanceSheetVerticalTBLBindingSource = value;
			}
		}

		private DordaFen.DordaFenDBDataSetTableAdapters.BalanceSheetVerticalTBLTableAdapter _BalanceSheetVerticalTBLTableAdapter;

		public DordaFen.DordaFenDBDataSetTableAdapters.BalanceSheetVerticalTBLTableAdapter BalanceSheetVerticalTBLTableAdapter
		{
			get
			{
				return _BalanceSheetVerticalTBLTableAdapter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BalanceSheetVerticalTBLTableAdapter = value;
			}
		}

		private DataGridView _BalanceSheetVerticalTBLDataGridView;

		public DataGridView BalanceSheetVerticalTBLDataGridView
		{
			get
			{
				return _BalanceSheetVerticalTBLDataGridView;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BalanceSheetVerticalTBLDataGridView = value;
			}
		}

		private TreeView _TreeView8;

		public TreeView TreeView8
		{
			get
			{
				return _TreeView8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TreeView8 = value;
			}
		}

		private TreeView _TreeView7;

		public TreeView TreeView7
		{
			get
			{
				return _TreeView7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TreeView7 = value;
			}
		}

		private TreeView _TreeView6;

		public TreeView TreeView6
		{
			get
			{
				return _TreeView6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TreeView6 = value;
			}
		}

		private TabPage _TabPage10;

		public TabPage TabPage10
		{
			get
			{
				return _TabPage10;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabPage10 = value;
			}
		}

		private TextBox _AssetCrTxt;

		public TextBox AssetCrTxt
		{
			get
			{
				return _AssetCrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_AssetCrTxt = value;
			}
		}

		private TextBox _AssetDrTxt;

		public TextBox AssetDrTxt
		{
			get
			{
				return _AssetDrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_AssetDrTxt = value;
			}
		}

		private TextBox _EquityCrTxt;

		public TextBox EquityCrTxt
		{
			get
			{
				return _EquityCrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_EquityCrTxt = value;
			}
		}

		private TextBox _EquityDrTxt;

		public TextBox EquityDrTxt
		{
			get
			{
				return _EquityDrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_EquityDrTxt = value;
			}
		}

		private TextBox _LiabilityCrTxt;

		public TextBox LiabilityCrTxt
		{
			get
			{
				return _LiabilityCrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LiabilityCrTxt = value;
			}
		}

		private TextBox _LiabilityDrTxt;

		public TextBox LiabilityDrTxt
		{
			get
			{
				return _LiabilityDrTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LiabilityDrTxt = value;
			}
		}

		private TextBox _NetProfitTxt;

		public TextBox NetProfitTxt
		{
			get
			{
				return _NetProfitTxt;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_NetProfitTxt = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn77;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn77
		{
			get
			{
				return _DataGridViewTextBoxColumn77;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn77 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn78;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn78
		{
			get
			{
				return _DataGridViewTextBoxColumn78;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn78 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn79;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn79
		{
			get
			{
				return _DataGridViewTextBoxColumn79;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn79 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn83;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn83
		{
			get
			{
				return _DataGridViewTextBoxColumn83;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn83 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn85;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn85
		{
			get
			{
				return _DataGridViewTextBoxColumn85;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn85 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn86;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn86
		{
			get
			{
				return _DataGridViewTextBoxColumn86;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn86 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn80;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn80
		{
			get
			{
				return _DataGridViewTextBoxColumn80;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn80 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn81;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn81
		{
			get
			{
				return _DataGridViewTextBoxColumn81;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn81 = value;
			}
		}

		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn84;

		public DataGridViewTextBoxColumn DataGridViewTextBoxColumn84
		{
			get
			{
				return _DataGridViewTextBoxColumn84;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_DataGridViewTextBoxColumn84 = value;
			}
		}

		private DataGridViewTextBoxColumn _BSTittle2;

		public DataGridViewTextBoxColumn BSTittle2
		{
			get
			{
				return _BSTittle2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BSTittle2 = value;
			}
		}

		private Microsoft.Reporting.WinForms.ReportViewer _ReportViewer3;

		public Microsoft.Reporting.WinForms.ReportViewer ReportViewer3
		{
			get
			{
				return _ReportViewer3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ReportViewer3 = value;
			}
		}

		private Panel _Panel15;

		public Panel Panel15
		{
			get
			{
				return _Panel15;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel15 = value;
			}
		}

		private Panel _Panel16;

		public Panel Panel16
		{
			get
			{
				return _Panel16;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Panel16 = value;
			}
		}

		private Button _Button3;

		public Button Button3
		{
			get
			{
				return _Button3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Button3 = value;
			}
		}

		private Button _BSPreviewBtn;

		public Button BSPreviewBtn
		{
			get
			{
				return _BSPreviewBtn;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BSPreviewBtn = value;
			}
		}

		private LinkLabel _LinkLabel3;

		public LinkLabel LinkLabel3
		{
			get
			{
				return _LinkLabel3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LinkLabel3 = value;
			}
		}

		private ComboBox _BSTemplateCombo;

		public ComboBox BSTemplateCombo
		{
			get
			{
				return _BSTemplateCombo;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_BSTemplateCombo = value;
			}
		}

		private ContextMenuStrip _ContextMenuStrip3;

		public ContextMenuStrip ContextMenuStrip3
		{
			get
			{
				return _ContextMenuStrip3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ContextMenuStrip3 = value;
			}
		}

		private ToolStripMenuItem _ToolStripMenuItem6;

		public ToolStripMenuItem ToolStripMenuItem6
		{
			get
			{
				return _ToolStripMenuItem6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripMenuItem6 = value;
			}
		}

		private ToolStripMenuItem _ToolStripMenuItem7;

		public ToolStripMenuItem ToolStripMenuItem7
		{
			get
			{
				return _ToolStripMenuItem7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripMenuItem7 = value;
			}
		}

		private ToolStripMenuItem _ToolStripMenuItem8;

		public ToolStripMenuItem ToolStripMenuItem8
		{
			get
			{
				return _ToolStripMenuItem8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripMenuItem8 = value;
			}
		}

		private ToolStripMenuItem _ToolStripMenuItem9;

		public ToolStripMenuItem ToolStripMenuItem9
		{
			get
			{
				return _ToolStripMenuItem9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripMenuItem9 = value;
			}
		}

		private ToolStripMenuItem _ToolStripMenuItem10;

		public ToolStripMenuItem ToolStripMenuItem10
		{
			get
			{
				return _ToolStripMenuItem10;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_ToolStripMenuItem10 = value;
			}
		}

		private CheckBox _MoreChk;

		public CheckBox MoreChk
		{
			get
			{
				return _MoreChk;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_MoreChk = value;
			}
		}

		private System.Data.SqlClient.SqlConnection con;

		private System.Data.SqlClient.SqlCommand cmd;

		private System.Data.SqlClient.SqlConnection con2;
	}
}
