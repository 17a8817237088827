using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace DordaFen
{
    [DesignerGenerated()]
    public partial class StockTransferRequestDashboardFrm : System.Windows.Forms.Form
    {
        private System.ComponentModel.IContainer components;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFenDBDataSet _DordaFenDBDataSet;

        internal DordaFenDBDataSet DordaFenDBDataSet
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.BindingSource _StockOrderRequestBindingSource;

        internal System.Windows.Forms.BindingSource StockOrderRequestBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _StockOrderRequestBindingSource;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _StockOrderRequestBindingSource = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFen.DordaFenDBDataSetTableAdapters.StockOrderRequestTableAdapter _StockOrderRequestTableAdapter;

        internal DordaFen.DordaFenDBDataSetTableAdapters.StockOrderRequestTableAdapter StockOrderRequestTableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _StockOrderRequestTableAdapter;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _StockOrderRequestTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        internal DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.BindingNavigator _StockOrderRequestBindingNavigator;

        internal System.Windows.Forms.BindingNavigator StockOrderRequestBindingNavigator
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _StockOrderRequestBindingNavigator;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _StockOrderRequestBindingNavigator = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _BindingNavigatorAddNewItem;

        internal System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _BindingNavigatorCountItem;

        internal System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _BindingNavigatorDeleteItem;

        internal System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveFirstItem;

        internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMovePreviousItem;

        internal System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator;

        internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _BindingNavigatorPositionItem;

        internal System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator1;

        internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveNextItem;

        internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveLastItem;

        internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator2;

        internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _StockOrderRequestBindingNavigatorSaveItem;

        internal System.Windows.Forms.ToolStripButton StockOrderRequestBindingNavigatorSaveItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _StockOrderRequestBindingNavigatorSaveItem;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _StockOrderRequestBindingNavigatorSaveItem = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridView _StockOrderRequestDataGridView;

        internal System.Windows.Forms.DataGridView StockOrderRequestDataGridView
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _StockOrderRequestDataGridView;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _StockOrderRequestDataGridView = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.RadioButton _RadioButton1;

        internal System.Windows.Forms.RadioButton RadioButton1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RadioButton1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _RadioButton1 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.RadioButton _RadioButton2;

        internal System.Windows.Forms.RadioButton RadioButton2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RadioButton2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _RadioButton2 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;

        internal DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ComboBox _BranchCmb;

        internal System.Windows.Forms.ComboBox BranchCmb
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BranchCmb;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BranchCmb = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.BindingSource _BranchHeadTblBindingSource;

        internal System.Windows.Forms.BindingSource BranchHeadTblBindingSource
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStrip _FillByinreqbranchToolStrip;

        internal System.Windows.Forms.ToolStrip FillByinreqbranchToolStrip
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByinreqbranchToolStrip;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByinreqbranchToolStrip = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORToBranchToolStripLabel;

        internal System.Windows.Forms.ToolStripLabel ORToBranchToolStripLabel
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORToBranchToolStripLabel;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORToBranchToolStripLabel = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORToBranchToolStripTextBox;

        internal System.Windows.Forms.ToolStripTextBox ORToBranchToolStripTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORToBranchToolStripTextBox;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORToBranchToolStripTextBox = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORStatusToolStripLabel;

        internal System.Windows.Forms.ToolStripLabel ORStatusToolStripLabel
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripLabel;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripLabel = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORStatusToolStripTextBox;

        internal System.Windows.Forms.ToolStripTextBox ORStatusToolStripTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripTextBox;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripTextBox = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _FillByinreqbranchToolStripButton;

        internal System.Windows.Forms.ToolStripButton FillByinreqbranchToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByinreqbranchToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByinreqbranchToolStripButton = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStrip _FillByinreqlocationToolStrip;

        internal System.Windows.Forms.ToolStrip FillByinreqlocationToolStrip
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByinreqlocationToolStrip;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByinreqlocationToolStrip = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORToLocationToolStripLabel;

        internal System.Windows.Forms.ToolStripLabel ORToLocationToolStripLabel
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORToLocationToolStripLabel;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORToLocationToolStripLabel = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORToLocationToolStripTextBox;

        internal System.Windows.Forms.ToolStripTextBox ORToLocationToolStripTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORToLocationToolStripTextBox;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORToLocationToolStripTextBox = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORStatusToolStripLabel1;

        internal System.Windows.Forms.ToolStripLabel ORStatusToolStripLabel1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripLabel1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripLabel1 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORStatusToolStripTextBox1;

        internal System.Windows.Forms.ToolStripTextBox ORStatusToolStripTextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripTextBox1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripTextBox1 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _FillByinreqlocationToolStripButton;

        internal System.Windows.Forms.ToolStripButton FillByinreqlocationToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByinreqlocationToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByinreqlocationToolStripButton = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ComboBox _RequestSelectionCmb;

        internal System.Windows.Forms.ComboBox RequestSelectionCmb
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RequestSelectionCmb;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _RequestSelectionCmb = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStrip _FillByoutreqbranchToolStrip;

        internal System.Windows.Forms.ToolStrip FillByoutreqbranchToolStrip
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByoutreqbranchToolStrip;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByoutreqbranchToolStrip = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORBranchToolStripLabel;

        internal System.Windows.Forms.ToolStripLabel ORBranchToolStripLabel
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORBranchToolStripLabel;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORBranchToolStripLabel = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORBranchToolStripTextBox;

        internal System.Windows.Forms.ToolStripTextBox ORBranchToolStripTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORBranchToolStripTextBox;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORBranchToolStripTextBox = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORStatusToolStripLabel2;

        internal System.Windows.Forms.ToolStripLabel ORStatusToolStripLabel2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripLabel2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripLabel2 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORStatusToolStripTextBox2;

        internal System.Windows.Forms.ToolStripTextBox ORStatusToolStripTextBox2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripTextBox2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripTextBox2 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _FillByoutreqbranchToolStripButton;

        internal System.Windows.Forms.ToolStripButton FillByoutreqbranchToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByoutreqbranchToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByoutreqbranchToolStripButton = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStrip _FillByoutreqlocationToolStrip;

        internal System.Windows.Forms.ToolStrip FillByoutreqlocationToolStrip
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByoutreqlocationToolStrip;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByoutreqlocationToolStrip = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORLocationToolStripLabel;

        internal System.Windows.Forms.ToolStripLabel ORLocationToolStripLabel
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORLocationToolStripLabel;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORLocationToolStripLabel = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORLocationToolStripTextBox;

        internal System.Windows.Forms.ToolStripTextBox ORLocationToolStripTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORLocationToolStripTextBox;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORLocationToolStripTextBox = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORStatusToolStripLabel3;

        internal System.Windows.Forms.ToolStripLabel ORStatusToolStripLabel3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripLabel3;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripLabel3 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORStatusToolStripTextBox3;

        internal System.Windows.Forms.ToolStripTextBox ORStatusToolStripTextBox3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripTextBox3;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripTextBox3 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _FillByoutreqlocationToolStripButton;

        internal System.Windows.Forms.ToolStripButton FillByoutreqlocationToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByoutreqlocationToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByoutreqlocationToolStripButton = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button4;

        internal System.Windows.Forms.Button Button4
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Label _MoveLbl;

        internal System.Windows.Forms.Label MoveLbl
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MoveLbl;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _MoveLbl = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape2;

        internal Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RectangleShape2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _RectangleShape2 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer1;

        internal Microsoft.VisualBasic.PowerPacks.ShapeContainer ShapeContainer1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ShapeContainer1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ShapeContainer1 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _GenerateBtn;

        internal System.Windows.Forms.Button GenerateBtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _GenerateBtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _GenerateBtn = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Panel _Panel1;

        internal System.Windows.Forms.Panel Panel1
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.TextBox _ORNotesTextBox;

        internal System.Windows.Forms.TextBox ORNotesTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORNotesTextBox;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORNotesTextBox = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ComboBox _LocationCmb;

        internal System.Windows.Forms.ComboBox LocationCmb
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LocationCmb;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _LocationCmb = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.BindingSource _StockLocationHeadBindingSource;

        internal System.Windows.Forms.BindingSource StockLocationHeadBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _StockLocationHeadBindingSource;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _StockLocationHeadBindingSource = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter _StockLocationHeadTableAdapter;

        internal DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter StockLocationHeadTableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _StockLocationHeadTableAdapter;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _StockLocationHeadTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ComboBox _StatusCmb;

        internal System.Windows.Forms.ComboBox StatusCmb
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _StatusCmb;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _StatusCmb = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.RadioButton _RadioButton3;

        internal System.Windows.Forms.RadioButton RadioButton3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RadioButton3;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _RadioButton3 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStrip _FillByoutsupplierToolStrip;

        internal System.Windows.Forms.ToolStrip FillByoutsupplierToolStrip
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByoutsupplierToolStrip;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByoutsupplierToolStrip = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORToSupplierToolStripLabel;

        internal System.Windows.Forms.ToolStripLabel ORToSupplierToolStripLabel
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORToSupplierToolStripLabel;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORToSupplierToolStripLabel = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORToSupplierToolStripTextBox;

        internal System.Windows.Forms.ToolStripTextBox ORToSupplierToolStripTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORToSupplierToolStripTextBox;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORToSupplierToolStripTextBox = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORStatusToolStripLabel4;

        internal System.Windows.Forms.ToolStripLabel ORStatusToolStripLabel4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripLabel4;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripLabel4 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORStatusToolStripTextBox4;

        internal System.Windows.Forms.ToolStripTextBox ORStatusToolStripTextBox4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripTextBox4;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripTextBox4 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _FillByoutsupplierToolStripButton;

        internal System.Windows.Forms.ToolStripButton FillByoutsupplierToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByoutsupplierToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByoutsupplierToolStripButton = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStrip _FillByOutBranchSupplierToolStrip;

        internal System.Windows.Forms.ToolStrip FillByOutBranchSupplierToolStrip
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByOutBranchSupplierToolStrip;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByOutBranchSupplierToolStrip = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORBranchToolStripLabel1;

        internal System.Windows.Forms.ToolStripLabel ORBranchToolStripLabel1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORBranchToolStripLabel1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORBranchToolStripLabel1 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORBranchToolStripTextBox1;

        internal System.Windows.Forms.ToolStripTextBox ORBranchToolStripTextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORBranchToolStripTextBox1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORBranchToolStripTextBox1 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORToSupplierToolStripLabel1;

        internal System.Windows.Forms.ToolStripLabel ORToSupplierToolStripLabel1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORToSupplierToolStripLabel1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORToSupplierToolStripLabel1 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORToSupplierToolStripTextBox1;

        internal System.Windows.Forms.ToolStripTextBox ORToSupplierToolStripTextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORToSupplierToolStripTextBox1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORToSupplierToolStripTextBox1 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripLabel _ORStatusToolStripLabel5;

        internal System.Windows.Forms.ToolStripLabel ORStatusToolStripLabel5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripLabel5;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripLabel5 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripTextBox _ORStatusToolStripTextBox5;

        internal System.Windows.Forms.ToolStripTextBox ORStatusToolStripTextBox5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatusToolStripTextBox5;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatusToolStripTextBox5 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ToolStripButton _FillByOutBranchSupplierToolStripButton;

        internal System.Windows.Forms.ToolStripButton FillByOutBranchSupplierToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByOutBranchSupplierToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FillByOutBranchSupplierToolStripButton = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _Button1;

        internal System.Windows.Forms.Button Button1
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _importBtn;

        internal System.Windows.Forms.Button importBtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _importBtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _importBtn = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Label _RTimeLBL;

        internal System.Windows.Forms.Label RTimeLBL
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RTimeLBL;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _RTimeLBL = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DateTimePicker _RDate;

        internal System.Windows.Forms.DateTimePicker RDate
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RDate;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _RDate = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Timer _Timer1;

        internal System.Windows.Forms.Timer Timer1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Timer1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Timer1 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.LinkLabel _LinkLabel1;

        internal System.Windows.Forms.LinkLabel LinkLabel1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LinkLabel1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _LinkLabel1 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Panel _updatePnl;

        internal System.Windows.Forms.Panel updatePnl
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _updatePnl;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _updatePnl = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _CloseUpdateBtn;

        internal System.Windows.Forms.Button CloseUpdateBtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CloseUpdateBtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _CloseUpdateBtn = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _UpdateBtn;

        internal System.Windows.Forms.Button UpdateBtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UpdateBtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _UpdateBtn = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.TextBox _UpdateNote;

        internal System.Windows.Forms.TextBox UpdateNote
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UpdateNote;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _UpdateNote = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.ComboBox _UpdateCmb;

        internal System.Windows.Forms.ComboBox UpdateCmb
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UpdateCmb;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _UpdateCmb = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Label _Label2;

        internal System.Windows.Forms.Label Label2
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Label _Label1;

        internal System.Windows.Forms.Label Label1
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORBranch;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORBranch
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORBranch;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORBranch = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORLocation;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORLocation
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORLocation;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORLocation = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORToBranch;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORToBranch
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORToBranch;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORToBranch = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORToLocation;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORToLocation
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORToLocation;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORToLocation = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORToSupplier;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORToSupplier
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORToSupplier;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORToSupplier = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn11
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORItemCode;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORItemCode
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORItemCode;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORItemCode = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORBarcode;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORBarcode
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORBarcode;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORBarcode = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn14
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORAvailableQty;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORAvailableQty
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORAvailableQty;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORAvailableQty = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORTransferredQty;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORTransferredQty
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORTransferredQty;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORTransferredQty = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORID;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORID
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORID;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORID = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORStatus;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORStatus
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORStatus;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORStatus = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.DataGridViewTextBoxColumn _ORNotes;

        internal System.Windows.Forms.DataGridViewTextBoxColumn ORNotes
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ORNotes;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ORNotes = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private System.Windows.Forms.Button _SearchBtn;

        internal System.Windows.Forms.Button SearchBtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _SearchBtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _SearchBtn = value;
            }
        }

        private System.Data.SqlClient.SqlConnection con;
        private System.Data.SqlClient.SqlCommand cmd;
        private bool drag;
        private int mousex;
        private int mousey;
    }
}
