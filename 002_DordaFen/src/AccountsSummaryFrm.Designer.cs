using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft;
using System.Data.SqlClient;

namespace DordaFen
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class AccountsSummaryFrm : System.Windows.Forms.Form
	{
		// Form overrides dispose to clean up the component list.
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			base.Dispose(disposing);
		}

		// Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;

		private System.Data.SqlClient.SqlConnection con;
		private System.Data.SqlClient.SqlCommand cmd;
		private System.Data.SqlClient.SqlConnection con2;
		private System.Data.SqlClient.SqlCommand cmd2;

		private global::DordaFen.DordaFenDBDataSet _DordaFenDBDataSet;

		internal global::DordaFen.DordaFenDBDataSet DordaFenDBDataSet
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DordaFenDBDataSet;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DordaFenDBDataSet = value;
			}
		}

		private global::System.Windows.Forms.BindingSource _LedgerHeadTblBindingSource;

		internal global::System.Windows.Forms.BindingSource LedgerHeadTblBindingSource
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerHeadTblBindingSource;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerHeadTblBindingSource = value;
			}
		}

		private global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter _LedgerHeadTblTableAdapter;

		internal global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter LedgerHeadTblTableAdapter
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerHeadTblTableAdapter;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerHeadTblTableAdapter = value;
			}
		}

		private global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

		internal global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _TableAdapterManager;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_TableAdapterManager = value;
			}
		}

		private global::System.Windows.Forms.BindingNavigator _LedgerHeadTblBindingNavigator;

		internal global::System.Windows.Forms.BindingNavigator LedgerHeadTblBindingNavigator
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerHeadTblBindingNavigator;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerHeadTblBindingNavigator = value;
			}
		}

		private global::System.Windows.Forms.ToolStripButton _BindingNavigatorAddNewItem;

		internal global::System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BindingNavigatorAddNewItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BindingNavigatorAddNewItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripLabel _BindingNavigatorCountItem;

		internal global::System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BindingNavigatorCountItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BindingNavigatorCountItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripButton _BindingNavigatorDeleteItem;

		internal global::System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BindingNavigatorDeleteItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BindingNavigatorDeleteItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveFirstItem;

		internal global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BindingNavigatorMoveFirstItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BindingNavigatorMoveFirstItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMovePreviousItem;

		internal global::System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BindingNavigatorMovePreviousItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BindingNavigatorMovePreviousItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator;

		internal global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BindingNavigatorSeparator;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BindingNavigatorSeparator = value;
			}
		}

		private global::System.Windows.Forms.ToolStripTextBox _BindingNavigatorPositionItem;

		internal global::System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BindingNavigatorPositionItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BindingNavigatorPositionItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator1;

		internal global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BindingNavigatorSeparator1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BindingNavigatorSeparator1 = value;
			}
		}

		private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveNextItem;

		internal global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BindingNavigatorMoveNextItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BindingNavigatorMoveNextItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveLastItem;

		internal global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BindingNavigatorMoveLastItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BindingNavigatorMoveLastItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator2;

		internal global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BindingNavigatorSeparator2;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BindingNavigatorSeparator2 = value;
			}
		}

		private global::System.Windows.Forms.ToolStripButton _LedgerHeadTblBindingNavigatorSaveItem;

		internal global::System.Windows.Forms.ToolStripButton LedgerHeadTblBindingNavigatorSaveItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerHeadTblBindingNavigatorSaveItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerHeadTblBindingNavigatorSaveItem = value;
			}
		}

		private global::System.Windows.Forms.DataGridView _LedgerHeadTblDataGridView;

		internal global::System.Windows.Forms.DataGridView LedgerHeadTblDataGridView
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerHeadTblDataGridView;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerHeadTblDataGridView = value;
			}
		}

		private global::DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;

		internal global::DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BranchHeadTblTableAdapter;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BranchHeadTblTableAdapter = value;
			}
		}

		private global::System.Windows.Forms.BindingSource _BranchHeadTblBindingSource;

		internal global::System.Windows.Forms.BindingSource BranchHeadTblBindingSource
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BranchHeadTblBindingSource;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BranchHeadTblBindingSource = value;
			}
		}

		private global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter _LedgerMainTBLTableAdapter;

		internal global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter LedgerMainTBLTableAdapter
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerMainTBLTableAdapter;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerMainTBLTableAdapter = value;
			}
		}

		private global::System.Windows.Forms.BindingSource _LedgerMainTBLBindingSource;

		internal global::System.Windows.Forms.BindingSource LedgerMainTBLBindingSource
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerMainTBLBindingSource;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerMainTBLBindingSource = value;
			}
		}

		private global::System.Windows.Forms.DataGridView _LedgerMainTBLDataGridView;

		internal global::System.Windows.Forms.DataGridView LedgerMainTBLDataGridView
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerMainTBLDataGridView;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerMainTBLDataGridView = value;
			}
		}

		private System.Windows.Forms.GroupBox _GroupBox1;

		internal System.Windows.Forms.GroupBox GroupBox1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_GroupBox1 = value;
			}
		}

		private global::System.Windows.Forms.TextBox _RptBranchTextBox1;

		internal global::System.Windows.Forms.TextBox RptBranchTextBox1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RptBranchTextBox1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_RptBranchTextBox1 = value;
			}
		}

		private global::System.Windows.Forms.TextBox _RptIDTextBox1;

		internal global::System.Windows.Forms.TextBox RptIDTextBox1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RptIDTextBox1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_RptIDTextBox1 = value;
			}
		}

		private global::System.Windows.Forms.TextBox _RptTittleTextBox1;

		internal global::System.Windows.Forms.TextBox RptTittleTextBox1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RptTittleTextBox1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_RptTittleTextBox1 = value;
			}
		}

		private global::System.Windows.Forms.Label _Label1;

		internal global::System.Windows.Forms.Label Label1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Label1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Label1 = value;
			}
		}

		private global::System.Windows.Forms.TextBox _RptDateFrmAndToTextBox1;

		internal global::System.Windows.Forms.TextBox RptDateFrmAndToTextBox1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RptDateFrmAndToTextBox1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_RptDateFrmAndToTextBox1 = value;
			}
		}

		private global::System.Windows.Forms.Label _Label2;

		internal global::System.Windows.Forms.Label Label2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Label2;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Label2 = value;
			}
		}

		private global::System.Windows.Forms.DateTimePicker _VeryOldDate;

		internal global::System.Windows.Forms.DateTimePicker VeryOldDate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _VeryOldDate;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_VeryOldDate = value;
			}
		}

		private global::System.Windows.Forms.TextBox _ReportGeneratedAtTextBox1;

		internal global::System.Windows.Forms.TextBox ReportGeneratedAtTextBox1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _ReportGeneratedAtTextBox1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_ReportGeneratedAtTextBox1 = value;
			}
		}

		private global::System.Windows.Forms.DateTimePicker _StartDateMin1;

		internal global::System.Windows.Forms.DateTimePicker StartDateMin1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _StartDateMin1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_StartDateMin1 = value;
			}
		}

		private global::System.Windows.Forms.TextBox _OpeningBalanceTextBox1;

		internal global::System.Windows.Forms.TextBox OpeningBalanceTextBox1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _OpeningBalanceTextBox1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_OpeningBalanceTextBox1 = value;
			}
		}

		private global::System.Windows.Forms.TextBox _OpBal;

		internal global::System.Windows.Forms.TextBox OpBal
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _OpBal;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_OpBal = value;
			}
		}

		private global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerAllMainTableAdapter _LedgerAllMainTableAdapter;

		internal global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerAllMainTableAdapter LedgerAllMainTableAdapter
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerAllMainTableAdapter;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerAllMainTableAdapter = value;
			}
		}

		private global::System.Windows.Forms.BindingSource _LedgerAllMainBindingSource;

		internal global::System.Windows.Forms.BindingSource LedgerAllMainBindingSource
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerAllMainBindingSource;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerAllMainBindingSource = value;
			}
		}

		private global::System.Windows.Forms.DataGridView _LedgerAllMainDataGridView;

		internal global::System.Windows.Forms.DataGridView LedgerAllMainDataGridView
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerAllMainDataGridView;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerAllMainDataGridView = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn5;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn5 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn22
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn22;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn22 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn23;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn23
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn23;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn23 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn24
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn24;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn24 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn21
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn21;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn21 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn20
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn20;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn20 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn2;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn2 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn4;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn4 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn6
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn6;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn6 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn7
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn7;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn7 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _Ledger2;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn Ledger2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Ledger2;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Ledger2 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn11
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn11;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn11 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn8
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn8;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn8 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn9
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn9;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn9 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn10
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn10;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn10 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedVoucherType;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedVoucherType
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedVoucherType;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedVoucherType = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedID;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedID
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedID;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedID = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedUnder;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedUnder
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedUnder;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedUnder = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedSettledAmt;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedSettledAmt
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedSettledAmt;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedSettledAmt = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedBalanceAmt;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedBalanceAmt
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedBalanceAmt;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedBalanceAmt = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedStatus;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedStatus
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedStatus;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedStatus = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedChqNo;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedChqNo
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedChqNo;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedChqNo = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedEmployee;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedEmployee
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedEmployee;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedEmployee = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedOverdueDays;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedOverdueDays
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedOverdueDays;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedOverdueDays = value;
			}
		}

		private global::System.Windows.Forms.TextBox _billwisetotaltxt;

		internal global::System.Windows.Forms.TextBox billwisetotaltxt
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _billwisetotaltxt;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_billwisetotaltxt = value;
			}
		}

		private global::System.Windows.Forms.TableLayoutPanel _TableLayoutPanel1;

		internal global::System.Windows.Forms.TableLayoutPanel TableLayoutPanel1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _TableLayoutPanel1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_TableLayoutPanel1 = value;
			}
		}

		private global::System.Windows.Forms.Panel _Panel2;

		internal global::System.Windows.Forms.Panel Panel2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Panel2;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Panel2 = value;
			}
		}

		private global::System.Windows.Forms.Panel _Panel10;

		internal global::System.Windows.Forms.Panel Panel10
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Panel10;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Panel10 = value;
			}
		}

		private global::System.Windows.Forms.Button _Button3;

		internal global::System.Windows.Forms.Button Button3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Button3;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Button3 = value;
			}
		}

		private global::System.Windows.Forms.Button _CloseBtn;

		internal global::System.Windows.Forms.Button CloseBtn
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _CloseBtn;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_CloseBtn = value;
			}
		}

		private global::System.Windows.Forms.Panel _Panel3;

		internal global::System.Windows.Forms.Panel Panel3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Panel3;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Panel3 = value;
			}
		}

		private global::System.Windows.Forms.Panel _Panel9;

		internal global::System.Windows.Forms.Panel Panel9
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Panel9;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Panel9 = value;
			}
		}

		private global::System.Windows.Forms.Panel _Panel11;

		internal global::System.Windows.Forms.Panel Panel11
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Panel11;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Panel11 = value;
			}
		}

		private global::System.Windows.Forms.Panel _Panel13;

		internal global::System.Windows.Forms.Panel Panel13
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Panel13;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Panel13 = value;
			}
		}

		private global::System.Windows.Forms.Button _Button12;

		internal global::System.Windows.Forms.Button Button12
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Button12;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Button12 = value;
			}
		}

		private global::System.Windows.Forms.LinkLabel _MoreTemplate;

		internal global::System.Windows.Forms.LinkLabel MoreTemplate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _MoreTemplate;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_MoreTemplate = value;
			}
		}

		private global::System.Windows.Forms.Button _Button5;

		internal global::System.Windows.Forms.Button Button5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Button5;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Button5 = value;
			}
		}

		private global::System.Windows.Forms.ComboBox _ComboBox2;

		internal global::System.Windows.Forms.ComboBox ComboBox2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _ComboBox2;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_ComboBox2 = value;
			}
		}

		private global::System.Windows.Forms.Panel _Panel14;

		internal global::System.Windows.Forms.Panel Panel14
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Panel14;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Panel14 = value;
			}
		}

		private global::System.Windows.Forms.FlowLayoutPanel _FlowLayoutPanel1;

		internal global::System.Windows.Forms.FlowLayoutPanel FlowLayoutPanel1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _FlowLayoutPanel1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_FlowLayoutPanel1 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn12
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn12;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn12 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedLedgerType;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedLedgerType
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedLedgerType;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedLedgerType = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedStatementBalance;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedStatementBalance
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedStatementBalance;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedStatementBalance = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _LedgerUnder;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn LedgerUnder
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerUnder;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerUnder = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _TotalDebit;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn TotalDebit
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _TotalDebit;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_TotalDebit = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _TotalCredit;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn TotalCredit
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _TotalCredit;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_TotalCredit = value;
			}
		}

		private global::System.Windows.Forms.PictureBox _logopnl;

		internal global::System.Windows.Forms.PictureBox logopnl
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _logopnl;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_logopnl = value;
			}
		}

		private global::System.Windows.Forms.ContextMenuStrip _ContextMenuStrip1;

		internal global::System.Windows.Forms.ContextMenuStrip ContextMenuStrip1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _ContextMenuStrip1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_ContextMenuStrip1 = value;
			}
		}

		private global::System.Windows.Forms.ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;

		internal global::System.Windows.Forms.ToolStripMenuItem ReDesignTemplateToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _ReDesignTemplateToolStripMenuItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_ReDesignTemplateToolStripMenuItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripMenuItem _ImportNewTemplatesFromStoreToolStripMenuItem;

		internal global::System.Windows.Forms.ToolStripMenuItem ImportNewTemplatesFromStoreToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _ImportNewTemplatesFromStoreToolStripMenuItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_ImportNewTemplatesFromStoreToolStripMenuItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripMenuItem _ImportTemplatesFromFileToolStripMenuItem;

		internal global::System.Windows.Forms.ToolStripMenuItem ImportTemplatesFromFileToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _ImportTemplatesFromFileToolStripMenuItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_ImportTemplatesFromFileToolStripMenuItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripMenuItem _CopyTemplateToolStripMenuItem;

		internal global::System.Windows.Forms.ToolStripMenuItem CopyTemplateToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _CopyTemplateToolStripMenuItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_CopyTemplateToolStripMenuItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripMenuItem _DeleteTemplateToolStripMenuItem;

		internal global::System.Windows.Forms.ToolStripMenuItem DeleteTemplateToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DeleteTemplateToolStripMenuItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DeleteTemplateToolStripMenuItem = value;
			}
		}

		private global::System.Windows.Forms.ToolStripMenuItem _RefreshTemplateToolStripMenuItem;

		internal global::System.Windows.Forms.ToolStripMenuItem RefreshTemplateToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RefreshTemplateToolStripMenuItem;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_RefreshTemplateToolStripMenuItem = value;
			}
		}

		private global::Microsoft.Reporting.WinForms.ReportViewer _ReportViewer1;

		internal global::Microsoft.Reporting.WinForms.ReportViewer ReportViewer1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _ReportViewer1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_ReportViewer1 = value;
			}
		}

		private global::System.Windows.Forms.BindingSource _CompanyTBLBindingSource;

		internal global::System.Windows.Forms.BindingSource CompanyTBLBindingSource
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _CompanyTBLBindingSource;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_CompanyTBLBindingSource = value;
			}
		}

		private global::System.Windows.Forms.DataGridView _CompanyTBLDataGridView;

		internal global::System.Windows.Forms.DataGridView CompanyTBLDataGridView
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _CompanyTBLDataGridView;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_CompanyTBLDataGridView = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn1 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn34;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn34
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn34;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn34 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn35;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn35
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn35;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn35 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn36
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn36;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn36 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn37
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn37;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn37 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn38
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn38;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn38 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewImageColumn _DataGridViewImageColumn1;

		internal global::System.Windows.Forms.DataGridViewImageColumn DataGridViewImageColumn1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewImageColumn1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewImageColumn1 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn39;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn39
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn39;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn39 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn40;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn40
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn40;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn40 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn41;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn41
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn41;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn41 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn42
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn42;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn42 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn43
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn43;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn43 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn44
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn44;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn44 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn45
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn45;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn45 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn46
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn46;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn46 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn47;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn47
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn47;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn47 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn48;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn48
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn48;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn48 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn49;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn49
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn49;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn49 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn50;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn50
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn50;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn50 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn51;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn51
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn51;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn51 = value;
			}
		}

		private global::DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter _CompanyTBLTableAdapter;

		internal global::DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter CompanyTBLTableAdapter
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _CompanyTBLTableAdapter;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_CompanyTBLTableAdapter = value;
			}
		}

		private global::System.Windows.Forms.BindingSource _ReportTittleBindingSource;

		internal global::System.Windows.Forms.BindingSource ReportTittleBindingSource
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _ReportTittleBindingSource;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_ReportTittleBindingSource = value;
			}
		}

		private global::DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter _ReportTittleTableAdapter;

		internal global::DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter ReportTittleTableAdapter
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _ReportTittleTableAdapter;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_ReportTittleTableAdapter = value;
			}
		}

		private global::System.Windows.Forms.TextBox _ReportGeneratedAtTextBox;

		internal global::System.Windows.Forms.TextBox ReportGeneratedAtTextBox
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _ReportGeneratedAtTextBox;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_ReportGeneratedAtTextBox = value;
			}
		}

		private global::System.Windows.Forms.TextBox _RptDateFrmAndToTextBox;

		internal global::System.Windows.Forms.TextBox RptDateFrmAndToTextBox
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RptDateFrmAndToTextBox;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_RptDateFrmAndToTextBox = value;
			}
		}

		private global::System.Windows.Forms.TextBox _RptTittleTextBox;

		internal global::System.Windows.Forms.TextBox RptTittleTextBox
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RptTittleTextBox;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_RptTittleTextBox = value;
			}
		}

		private global::System.Windows.Forms.TextBox _RptBranchTextBox;

		internal global::System.Windows.Forms.TextBox RptBranchTextBox
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RptBranchTextBox;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_RptBranchTextBox = value;
			}
		}

		private global::System.Windows.Forms.BindingSource _LedgerHeadTblBindingSource1;

		internal global::System.Windows.Forms.BindingSource LedgerHeadTblBindingSource1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LedgerHeadTblBindingSource1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LedgerHeadTblBindingSource1 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn3;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn3 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn13
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn13;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn13 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn14
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn14;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn14 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn15
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn15;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn15 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn16
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn16;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn16 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn17
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn17;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn17 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn18
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn18;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn18 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn19
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn19;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn19 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn25
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn25;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn25 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn26
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn26;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn26 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn27
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn27;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn27 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn28
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn28;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn28 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn29
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn29;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn29 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn30
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn30;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn30 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn31
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn31;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn31 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn32
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn32;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn32 = value;
			}
		}

		private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;

		internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn33
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataGridViewTextBoxColumn33;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_DataGridViewTextBoxColumn33 = value;
			}
		}

		private global::System.Windows.Forms.Panel _Panel1;

		internal global::System.Windows.Forms.Panel Panel1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Panel1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Panel1 = value;
			}
		}

		private global::System.Windows.Forms.CheckBox _CarryChk;

		internal global::System.Windows.Forms.CheckBox CarryChk
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _CarryChk;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_CarryChk = value;
			}
		}

		private global::System.Windows.Forms.Button _Button9;

		internal global::System.Windows.Forms.Button Button9
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Button9;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Button9 = value;
			}
		}

		private global::System.Windows.Forms.DateTimePicker _StartDate;

		internal global::System.Windows.Forms.DateTimePicker StartDate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _StartDate;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_StartDate = value;
			}
		}

		private global::System.Windows.Forms.CheckBox _AllCheck;

		internal global::System.Windows.Forms.CheckBox AllCheck
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _AllCheck;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_AllCheck = value;
			}
		}

		private global::System.Windows.Forms.Button _Button1;

		internal global::System.Windows.Forms.Button Button1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Button1;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Button1 = value;
			}
		}

		private global::System.Windows.Forms.ComboBox _BranchCombo;

		internal global::System.Windows.Forms.ComboBox BranchCombo
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BranchCombo;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_BranchCombo = value;
			}
		}

		private global::System.Windows.Forms.DateTimePicker _EndDate;

		internal global::System.Windows.Forms.DateTimePicker EndDate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _EndDate;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_EndDate = value;
			}
		}

		private global::System.Windows.Forms.Button _Button2;

		internal global::System.Windows.Forms.Button Button2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Button2;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Button2 = value;
			}
		}

		private global::System.Windows.Forms.Button _Button4;

		internal global::System.Windows.Forms.Button Button4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Button4;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Button4 = value;
			}
		}

		private global::System.Windows.Forms.Panel _Panel5;

		internal global::System.Windows.Forms.Panel Panel5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Panel5;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Panel5 = value;
			}
		}

		private global::System.Windows.Forms.Panel _Panel12;

		internal global::System.Windows.Forms.Panel Panel12
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Panel12;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Panel12 = value;
			}
		}

		private global::System.Windows.Forms.Button _PrintBtn;

		internal global::System.Windows.Forms.Button PrintBtn
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _PrintBtn;
			}

			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_PrintBtn = value;
			}
		}
	}
}
