using System.Runtime.CompilerServices;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class ProfitItemWiseTransactionReport : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components;

        private System.Data.SqlClient.SqlConnection con21;
        private System.Data.SqlClient.SqlCommand cmd21;
        private global::System.Windows.Forms.ComboBox _ConditionCmb;

        internal global::System.Windows.Forms.ComboBox ConditionCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ConditionCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ConditionCmb = value;
            }
        }

        private global::System.Windows.Forms.Button _Button10;

        internal global::System.Windows.Forms.Button Button10
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button10;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button10 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button9;

        internal global::System.Windows.Forms.Button Button9
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button9;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button9 = value;
            }
        }

        private global::System.Windows.Forms.DateTimePicker _DateTimePicker2;

        internal global::System.Windows.Forms.DateTimePicker DateTimePicker2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DateTimePicker2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DateTimePicker2 = value;
            }
        }

        private global::System.Windows.Forms.DateTimePicker _DateTimePicker1;

        internal global::System.Windows.Forms.DateTimePicker DateTimePicker1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DateTimePicker1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DateTimePicker1 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _ComboBox4;

        internal global::System.Windows.Forms.ComboBox ComboBox4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ComboBox4;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ComboBox4 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button12;

        internal global::System.Windows.Forms.Button Button12
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button12;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button12 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button2;

        internal global::System.Windows.Forms.Button Button2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button2 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button1;

        internal global::System.Windows.Forms.Button Button1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button1 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _VoucherCmb;

        internal global::System.Windows.Forms.ComboBox VoucherCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _VoucherCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _VoucherCmb = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _ComboBox1;

        internal global::System.Windows.Forms.ComboBox ComboBox1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ComboBox1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ComboBox1 = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSet _DordaFenDBDataSet;

        internal global::DordaFen.DordaFenDBDataSet DordaFenDBDataSet
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DordaFenDBDataSet;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DordaFenDBDataSet = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _VoucherSettingTBLBindingSource;

        internal global::System.Windows.Forms.BindingSource VoucherSettingTBLBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _VoucherSettingTBLBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _VoucherSettingTBLBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter _VoucherSettingTBLTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter VoucherSettingTBLTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _VoucherSettingTBLTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _VoucherSettingTBLTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _BranchHeadTblBindingSource;

        internal global::System.Windows.Forms.BindingSource BranchHeadTblBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BranchHeadTblBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _BranchHeadTblBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BranchHeadTblTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _BranchHeadTblTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _BranchHeadTblBindingSource1;

        internal global::System.Windows.Forms.BindingSource BranchHeadTblBindingSource1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BranchHeadTblBindingSource1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _BranchHeadTblBindingSource1 = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _TransactionsTBLBindingSource;

        internal global::System.Windows.Forms.BindingSource TransactionsTBLBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TransactionsTBLBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TransactionsTBLBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter _TransactionsTBLTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter TransactionsTBLTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TransactionsTBLTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TransactionsTBLTableAdapter = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TableAdapterManager;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TableAdapterManager = value;
            }
        }

        private global::System.Windows.Forms.ToolStrip _FillByDateRangeToolStrip;

        internal global::System.Windows.Forms.ToolStrip FillByDateRangeToolStrip
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByDateRangeToolStrip;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _FillByDateRangeToolStrip = value;
            }
        }

        private global::System.Windows.Forms.ToolStripLabel _MDateToolStripLabel;

        internal global::System.Windows.Forms.ToolStripLabel MDateToolStripLabel
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MDateToolStripLabel;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MDateToolStripLabel = value;
            }
        }

        private global::System.Windows.Forms.ToolStripTextBox _MDateToolStripTextBox;

        internal global::System.Windows.Forms.ToolStripTextBox MDateToolStripTextBox
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MDateToolStripTextBox;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MDateToolStripTextBox = value;
            }
        }

        private global::System.Windows.Forms.ToolStripLabel _MDate2ToolStripLabel;

        internal global::System.Windows.Forms.ToolStripLabel MDate2ToolStripLabel
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MDate2ToolStripLabel;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MDate2ToolStripLabel = value;
            }
        }

        private global::System.Windows.Forms.ToolStripTextBox _MDate2ToolStripTextBox;

        internal global::System.Windows.Forms.ToolStripTextBox MDate2ToolStripTextBox
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MDate2ToolStripTextBox;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MDate2ToolStripTextBox = value;
            }
        }

        private global::System.Windows.Forms.ToolStripButton _FillByDateRangeToolStripButton;

        internal global::System.Windows.Forms.ToolStripButton FillByDateRangeToolStripButton
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByDateRangeToolStripButton;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _FillByDateRangeToolStripButton = value;
            }
        }

        private global::System.Windows.Forms.Label _pvrptgenat;

        internal global::System.Windows.Forms.Label pvrptgenat
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _pvrptgenat;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _pvrptgenat = value;
            }
        }

        private global::System.Windows.Forms.Label _pvdatebetween;

        internal global::System.Windows.Forms.Label pvdatebetween
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _pvdatebetween;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _pvdatebetween = value;
            }
        }

        private global::System.Windows.Forms.Label _pvtittle;

        internal global::System.Windows.Forms.Label pvtittle
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _pvtittle;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _pvtittle = value;
            }
        }

        private global::System.Windows.Forms.LinkLabel _pttempsettlink;

        internal global::System.Windows.Forms.LinkLabel pttempsettlink
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _pttempsettlink;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _pttempsettlink = value;
            }
        }

        private global::System.Windows.Forms.Button _pvtemplatepreviewbtn;

        internal global::System.Windows.Forms.Button pvtemplatepreviewbtn
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _pvtemplatepreviewbtn;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _pvtemplatepreviewbtn = value;
            }
        }

        private global::System.Windows.Forms.Button _Button53;

        internal global::System.Windows.Forms.Button Button53
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button53;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button53 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _pvtemplatescmb;

        internal global::System.Windows.Forms.ComboBox pvtemplatescmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _pvtemplatescmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _pvtemplatescmb = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel1;

        internal global::System.Windows.Forms.Panel Panel1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel1 = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel2;

        internal global::System.Windows.Forms.Panel Panel2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel2 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button4;

        internal global::System.Windows.Forms.Button Button4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button4;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button4 = value;
            }
        }

        private global::System.Windows.Forms.Timer _Timer1;

        internal global::System.Windows.Forms.Timer Timer1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Timer1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Timer1 = value;
            }
        }

        private global::System.Windows.Forms.Button _CloseBtn;

        internal global::System.Windows.Forms.Button CloseBtn
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CloseBtn;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CloseBtn = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel7;

        internal global::System.Windows.Forms.Panel Panel7
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel7;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel7 = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _CompanyTBLBindingSource;

        internal global::System.Windows.Forms.BindingSource CompanyTBLBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CompanyTBLBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CompanyTBLBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter _CompanyTBLTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter CompanyTBLTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CompanyTBLTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CompanyTBLTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.DataGridView _CompanyTBLDataGridView;

        internal global::System.Windows.Forms.DataGridView CompanyTBLDataGridView
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CompanyTBLDataGridView;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CompanyTBLDataGridView = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn1 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn2 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn3;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn3 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn4;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn4 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn5
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn5;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn5 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn6
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn6;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn6 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewImageColumn _DataGridViewImageColumn1;

        internal global::System.Windows.Forms.DataGridViewImageColumn DataGridViewImageColumn1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewImageColumn1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewImageColumn1 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn7
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn7;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn7 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn8
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn8;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn8 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn9
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn9;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn9 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn10
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn10;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn10 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn11
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn11;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn11 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn12
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn12;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn12 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn13
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn13;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn13 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn14
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn14;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn14 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn15
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn15;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn15 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn16
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn16;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn16 = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _ReportTittleBindingSource;

        internal global::System.Windows.Forms.BindingSource ReportTittleBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ReportTittleBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ReportTittleBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter _ReportTittleTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter ReportTittleTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ReportTittleTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ReportTittleTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.DataGridView _ReportTittleDataGridView;

        internal global::System.Windows.Forms.DataGridView ReportTittleDataGridView
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ReportTittleDataGridView;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ReportTittleDataGridView = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn17
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn17;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn17 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn18
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn18;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn18 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn19
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn19;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn19 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn20
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn20;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn20 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn21
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn21;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn21 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn22
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn22;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn22 = value;
            }
        }

        private global::Microsoft.Reporting.WinForms.ReportViewer _ReportViewer1;

        internal global::Microsoft.Reporting.WinForms.ReportViewer ReportViewer1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ReportViewer1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ReportViewer1 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button3;

        internal global::System.Windows.Forms.Button Button3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button3;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button3 = value;
            }
        }

        private global::System.Windows.Forms.TableLayoutPanel _TableLayoutPanel1;

        internal global::System.Windows.Forms.TableLayoutPanel TableLayoutPanel1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TableLayoutPanel1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TableLayoutPanel1 = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel4;

        internal global::System.Windows.Forms.Panel Panel4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel4;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel4 = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel3;

        internal global::System.Windows.Forms.Panel Panel3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel3;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel3 = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel5;

        internal global::System.Windows.Forms.Panel Panel5
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel5;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel5 = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel6;

        internal global::System.Windows.Forms.Panel Panel6
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel6;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel6 = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel8;

        internal global::System.Windows.Forms.Panel Panel8
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel8;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel8 = value;
            }
        }

        private global::System.Windows.Forms.PictureBox _logopnl;

        internal global::System.Windows.Forms.PictureBox logopnl
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _logopnl;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _logopnl = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel9;

        internal global::System.Windows.Forms.Panel Panel9
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel9;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel9 = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel10;

        internal global::System.Windows.Forms.Panel Panel10
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel10;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel10 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button5;

        internal global::System.Windows.Forms.Button Button5
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button5;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button5 = value;
            }
        }

        private global::System.Windows.Forms.ContextMenuStrip _ContextMenuStrip1;

        internal global::System.Windows.Forms.ContextMenuStrip ContextMenuStrip1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ContextMenuStrip1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ContextMenuStrip1 = value;
            }
        }

        private global::System.Windows.Forms.ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem ReDesignTemplateToolStripMenuItem
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ReDesignTemplateToolStripMenuItem;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ReDesignTemplateToolStripMenuItem = value;
            }
        }

        private global::System.Windows.Forms.ToolStripMenuItem _ImportNewTemplatesFromStoreToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem ImportNewTemplatesFromStoreToolStripMenuItem
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ImportNewTemplatesFromStoreToolStripMenuItem;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ImportNewTemplatesFromStoreToolStripMenuItem = value;
            }
        }

        private global::System.Windows.Forms.ToolStripMenuItem _ImportTemplatesFromFileToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem ImportTemplatesFromFileToolStripMenuItem
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ImportTemplatesFromFileToolStripMenuItem;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ImportTemplatesFromFileToolStripMenuItem = value;
            }
        }

        private global::System.Windows.Forms.ToolStripMenuItem _CopyTemplateToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem CopyTemplateToolStripMenuItem
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CopyTemplateToolStripMenuItem;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CopyTemplateToolStripMenuItem = value;
            }
        }

        private global::System.Windows.Forms.ToolStripMenuItem _DeleteTemplateToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem DeleteTemplateToolStripMenuItem
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DeleteTemplateToolStripMenuItem;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DeleteTemplateToolStripMenuItem = value;
            }
        }

        private global::System.Windows.Forms.ToolStripMenuItem _RefreshTemplateToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem RefreshTemplateToolStripMenuItem
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RefreshTemplateToolStripMenuItem;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _RefreshTemplateToolStripMenuItem = value;
            }
        }

        private global::System.Windows.Forms.DateTimePicker _reportgeneratedtime;

        internal global::System.Windows.Forms.DateTimePicker reportgeneratedtime
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _reportgeneratedtime;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _reportgeneratedtime = value;
            }
        }

        private global::System.Windows.Forms.DateTimePicker _generatedatpicker;

        internal global::System.Windows.Forms.DateTimePicker generatedatpicker
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _generatedatpicker;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _generatedatpicker = value;
            }
        }

        private global::System.Windows.Forms.ToolStrip _FillByMVoucherNameDateRangeToolStrip;

        internal global::System.Windows.Forms.ToolStrip FillByMVoucherNameDateRangeToolStrip
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByMVoucherNameDateRangeToolStrip;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _FillByMVoucherNameDateRangeToolStrip = value;
            }
        }

        private global::System.Windows.Forms.ToolStripLabel _MVoucherNameToolStripLabel;

        internal global::System.Windows.Forms.ToolStripLabel MVoucherNameToolStripLabel
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MVoucherNameToolStripLabel;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MVoucherNameToolStripLabel = value;
            }
        }

        private global::System.Windows.Forms.ToolStripTextBox _MVoucherNameToolStripTextBox;

        internal global::System.Windows.Forms.ToolStripTextBox MVoucherNameToolStripTextBox
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MVoucherNameToolStripTextBox;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MVoucherNameToolStripTextBox = value;
            }
        }

        private global::System.Windows.Forms.ToolStripLabel _MDateToolStripLabel1;

        internal global::System.Windows.Forms.ToolStripLabel MDateToolStripLabel1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MDateToolStripLabel1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MDateToolStripLabel1 = value;
            }
        }

        private global::System.Windows.Forms.ToolStripTextBox _MDateToolStripTextBox1;

        internal global::System.Windows.Forms.ToolStripTextBox MDateToolStripTextBox1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MDateToolStripTextBox1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MDateToolStripTextBox1 = value;
            }
        }

        private global::System.Windows.Forms.ToolStripLabel _MDate2ToolStripLabel1;

        internal global::System.Windows.Forms.ToolStripLabel MDate2ToolStripLabel1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MDate2ToolStripLabel1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MDate2ToolStripLabel1 = value;
            }
        }

        private global::System.Windows.Forms.ToolStripTextBox _MDate2ToolStripTextBox1;

        internal global::System.Windows.Forms.ToolStripTextBox MDate2ToolStripTextBox1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MDate2ToolStripTextBox1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MDate2ToolStripTextBox1 = value;
            }
        }

        private global::System.Windows.Forms.ToolStripButton _FillByMVoucherNameDateRangeToolStripButton;

        internal global::System.Windows.Forms.ToolStripButton FillByMVoucherNameDateRangeToolStripButton
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByMVoucherNameDateRangeToolStripButton;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _FillByMVoucherNameDateRangeToolStripButton = value;
            }
        }

        private global::System.Windows.Forms.Button _ContTitHead;

        internal global::System.Windows.Forms.Button ContTitHead
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ContTitHead;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ContTitHead = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _MOPCmb;

        internal global::System.Windows.Forms.ComboBox MOPCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MOPCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MOPCmb = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _PartyCombo;

        internal global::System.Windows.Forms.ComboBox PartyCombo
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _PartyCombo;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _PartyCombo = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _LedgerHeadTblBindingSource;

        internal global::System.Windows.Forms.BindingSource LedgerHeadTblBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LedgerHeadTblBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LedgerHeadTblBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter _LedgerHeadTblTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter LedgerHeadTblTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LedgerHeadTblTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LedgerHeadTblTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _EmployeeCmb;

        internal global::System.Windows.Forms.ComboBox EmployeeCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _EmployeeCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _EmployeeCmb = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _UserCmb;

        internal global::System.Windows.Forms.ComboBox UserCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UserCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UserCmb = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _UserAcc2BindingSource;

        internal global::System.Windows.Forms.BindingSource UserAcc2BindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UserAcc2BindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UserAcc2BindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter _UserAcc2TableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter UserAcc2TableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UserAcc2TableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UserAcc2TableAdapter = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _StatusCmb;

        internal global::System.Windows.Forms.ComboBox StatusCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _StatusCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _StatusCmb = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _ItemCombo;

        internal global::System.Windows.Forms.ComboBox ItemCombo
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ItemCombo;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ItemCombo = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _ItemHeadTblBindingSource;

        internal global::System.Windows.Forms.BindingSource ItemHeadTblBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ItemHeadTblBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ItemHeadTblBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter _ItemHeadTblTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter ItemHeadTblTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ItemHeadTblTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ItemHeadTblTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _CategoryCmb;

        internal global::System.Windows.Forms.ComboBox CategoryCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CategoryCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CategoryCmb = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _CategoryHeadBindingSource;

        internal global::System.Windows.Forms.BindingSource CategoryHeadBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CategoryHeadBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CategoryHeadBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter _CategoryHeadTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter CategoryHeadTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CategoryHeadTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CategoryHeadTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _ManufactCmb;

        internal global::System.Windows.Forms.ComboBox ManufactCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ManufactCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ManufactCmb = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _ManufacturerTblBindingSource;

        internal global::System.Windows.Forms.BindingSource ManufacturerTblBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ManufacturerTblBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ManufacturerTblBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter _ManufacturerTblTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter ManufacturerTblTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ManufacturerTblTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ManufacturerTblTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _TaxClassCmb;

        internal global::System.Windows.Forms.ComboBox TaxClassCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TaxClassCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TaxClassCmb = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _TaxHeadTblBindingSource;

        internal global::System.Windows.Forms.BindingSource TaxHeadTblBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TaxHeadTblBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TaxHeadTblBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter _TaxHeadTblTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter TaxHeadTblTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TaxHeadTblTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TaxHeadTblTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _Modeofitemcmb;

        internal global::System.Windows.Forms.ComboBox Modeofitemcmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Modeofitemcmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Modeofitemcmb = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel11;

        internal global::System.Windows.Forms.Panel Panel11
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel11;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel11 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button111;

        internal global::System.Windows.Forms.Button Button111
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button111;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button111 = value;
            }
        }

        private global::System.Windows.Forms.Button _TaxClass;

        internal global::System.Windows.Forms.Button TaxClass
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TaxClass;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TaxClass = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _TaxClassCombo;

        internal global::System.Windows.Forms.ComboBox TaxClassCombo
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TaxClassCombo;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TaxClassCombo = value;
            }
        }

        private global::System.Windows.Forms.Button _Button8;

        internal global::System.Windows.Forms.Button Button8
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button8;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button8 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button7;

        internal global::System.Windows.Forms.Button Button7
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button7;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button7 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _ComboBox2;

        internal global::System.Windows.Forms.ComboBox ComboBox2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ComboBox2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ComboBox2 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _CategoryCombo;

        internal global::System.Windows.Forms.ComboBox CategoryCombo
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CategoryCombo;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CategoryCombo = value;
            }
        }

        private global::System.Windows.Forms.Button _Button6;

        internal global::System.Windows.Forms.Button Button6
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button6;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button6 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button11;

        internal global::System.Windows.Forms.Button Button11
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button11;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button11 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button13;

        internal global::System.Windows.Forms.Button Button13
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button13;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button13 = value;
            }
        }

        private global::System.Windows.Forms.Button _Button14;

        internal global::System.Windows.Forms.Button Button14
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button14;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button14 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _PartyCmb;

        internal global::System.Windows.Forms.ComboBox PartyCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _PartyCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _PartyCmb = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _StatusCombo;

        internal global::System.Windows.Forms.ComboBox StatusCombo
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _StatusCombo;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _StatusCombo = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _ComboBox3;

        internal global::System.Windows.Forms.ComboBox ComboBox3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ComboBox3;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ComboBox3 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _ComboBox5;

        internal global::System.Windows.Forms.ComboBox ComboBox5
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ComboBox5;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ComboBox5 = value;
            }
        }

        private global::System.Windows.Forms.TextBox _ViewTxt;

        internal global::System.Windows.Forms.TextBox ViewTxt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ViewTxt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ViewTxt = value;
            }
        }

        private global::System.Windows.Forms.CheckBox _allbranchcheck;

        internal global::System.Windows.Forms.CheckBox allbranchcheck
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _allbranchcheck;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _allbranchcheck = value;
            }
        }

        private global::System.Windows.Forms.Timer _Timer2;

        internal global::System.Windows.Forms.Timer Timer2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Timer2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Timer2 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label1;

        internal global::System.Windows.Forms.Label Label1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _EmployeeConsoleCmb;

        internal global::System.Windows.Forms.ComboBox EmployeeConsoleCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _EmployeeConsoleCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _EmployeeConsoleCmb = value;
            }
        }

        private global::System.Windows.Forms.Button _Button15;

        internal global::System.Windows.Forms.Button Button15
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button15;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button15 = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _LedgerHeadTblBindingSource1;

        internal global::System.Windows.Forms.BindingSource LedgerHeadTblBindingSource1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LedgerHeadTblBindingSource1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LedgerHeadTblBindingSource1 = value;
            }
        }

        private global::System.Windows.Forms.Button _itemselection1;

        internal global::System.Windows.Forms.Button itemselection1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _itemselection1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _itemselection1 = value;
            }
        }

        private global::System.Windows.Forms.Button _itemSelection2;

        internal global::System.Windows.Forms.Button itemSelection2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _itemSelection2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _itemSelection2 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _SectionCmb;

        internal global::System.Windows.Forms.ComboBox SectionCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _SectionCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _SectionCmb = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _SectionsTBLBindingSource;

        internal global::System.Windows.Forms.BindingSource SectionsTBLBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _SectionsTBLBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _SectionsTBLBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter _SectionsTBLTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter SectionsTBLTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _SectionsTBLTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _SectionsTBLTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.Button _Button16;

        internal global::System.Windows.Forms.Button Button16
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button16;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button16 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _Secton2cmb;

        internal global::System.Windows.Forms.ComboBox Secton2cmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Secton2cmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Secton2cmb = value;
            }
        }

        private global::System.Windows.Forms.Button _Button17;

        internal global::System.Windows.Forms.Button Button17
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button17;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button17 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _PriceListCmb;

        internal global::System.Windows.Forms.ComboBox PriceListCmb
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _PriceListCmb;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _PriceListCmb = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _priselistcmb2;

        internal global::System.Windows.Forms.ComboBox priselistcmb2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _priselistcmb2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _priselistcmb2 = value;
            }
        }

        private global::System.Windows.Forms.DataGridView _TransactionsTBLDataGridView;

        internal global::System.Windows.Forms.DataGridView TransactionsTBLDataGridView
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TransactionsTBLDataGridView;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TransactionsTBLDataGridView = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel12;

        internal global::System.Windows.Forms.Panel Panel12
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel12;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel12 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label10;

        internal global::System.Windows.Forms.Label Label10
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label10;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label10 = value;
            }
        }

        private global::System.Windows.Forms.Label _qtytxt;

        internal global::System.Windows.Forms.Label qtytxt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _qtytxt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _qtytxt = value;
            }
        }

        private global::System.Windows.Forms.Label _Label12;

        internal global::System.Windows.Forms.Label Label12
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label12;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label12 = value;
            }
        }

        private global::System.Windows.Forms.Label _totalgst;

        internal global::System.Windows.Forms.Label totalgst
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _totalgst;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _totalgst = value;
            }
        }

        private global::System.Windows.Forms.Label _Label14;

        internal global::System.Windows.Forms.Label Label14
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label14;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label14 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label15;

        internal global::System.Windows.Forms.Label Label15
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label15;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label15 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label16;

        internal global::System.Windows.Forms.Label Label16
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label16;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label16 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label17;

        internal global::System.Windows.Forms.Label Label17
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label17;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label17 = value;
            }
        }

        private global::System.Windows.Forms.Label _cesstxt;

        internal global::System.Windows.Forms.Label cesstxt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _cesstxt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _cesstxt = value;
            }
        }

        private global::System.Windows.Forms.Label _sgst;

        internal global::System.Windows.Forms.Label sgst
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _sgst;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _sgst = value;
            }
        }

        private global::System.Windows.Forms.Label _igsttxt;

        internal global::System.Windows.Forms.Label igsttxt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _igsttxt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _igsttxt = value;
            }
        }

        private global::System.Windows.Forms.Label _cgst;

        internal global::System.Windows.Forms.Label cgst
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _cgst;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _cgst = value;
            }
        }

        private global::System.Windows.Forms.Label _Label4;

        internal global::System.Windows.Forms.Label Label4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label4;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label4 = value;
            }
        }

        private global::System.Windows.Forms.Label _netamt;

        internal global::System.Windows.Forms.Label netamt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _netamt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _netamt = value;
            }
        }

        private global::System.Windows.Forms.Label _Label2;

        internal global::System.Windows.Forms.Label Label2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2 = value;
            }
        }

        private global::System.Windows.Forms.Label _taxtxt;

        internal global::System.Windows.Forms.Label taxtxt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _taxtxt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _taxtxt = value;
            }
        }

        private global::System.Windows.Forms.Label _Label9;

        internal global::System.Windows.Forms.Label Label9
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label9;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label9 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label8;

        internal global::System.Windows.Forms.Label Label8
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label8;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label8 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label7;

        internal global::System.Windows.Forms.Label Label7
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label7;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label7 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label6;

        internal global::System.Windows.Forms.Label Label6
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label6;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label6 = value;
            }
        }

        private global::System.Windows.Forms.Label _nontaxabletxt;

        internal global::System.Windows.Forms.Label nontaxabletxt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _nontaxabletxt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _nontaxabletxt = value;
            }
        }

        private global::System.Windows.Forms.Label _grandtotaltxt;

        internal global::System.Windows.Forms.Label grandtotaltxt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _grandtotaltxt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _grandtotaltxt = value;
            }
        }

        private global::System.Windows.Forms.Label _taxabletxt;

        internal global::System.Windows.Forms.Label taxabletxt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _taxabletxt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _taxabletxt = value;
            }
        }

        private global::System.Windows.Forms.Label _discoundtxt;

        internal global::System.Windows.Forms.Label discoundtxt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _discoundtxt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _discoundtxt = value;
            }
        }

        private global::System.Windows.Forms.Button _ColumnBtn;

        internal global::System.Windows.Forms.Button ColumnBtn
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ColumnBtn;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ColumnBtn = value;
            }
        }

        private global::System.Windows.Forms.Button _PrintBtn;

        internal global::System.Windows.Forms.Button PrintBtn
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _PrintBtn;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _PrintBtn = value;
            }
        }

        private global::System.Windows.Forms.Button _Button18;

        internal global::System.Windows.Forms.Button Button18
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button18;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button18 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label3;

        internal global::System.Windows.Forms.Label Label3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label3;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label3 = value;
            }
        }

        private global::System.Windows.Forms.Label _ProfitTxt;

        internal global::System.Windows.Forms.Label ProfitTxt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProfitTxt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ProfitTxt = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _CLTraItmRptBindingSource;

        internal global::System.Windows.Forms.BindingSource CLTraItmRptBindingSource
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CLTraItmRptBindingSource;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CLTraItmRptBindingSource = value;
            }
        }

        private global::DordaFen.DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter _CLTraItmRptTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter CLTraItmRptTableAdapter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CLTraItmRptTableAdapter;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CLTraItmRptTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.DataGridView _CLTraItmRptDataGridView;

        internal global::System.Windows.Forms.DataGridView CLTraItmRptDataGridView
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CLTraItmRptDataGridView;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CLTraItmRptDataGridView = value;
            }
        }

        private global::System.Windows.Forms.Button _ColumnsBtn;

        internal global::System.Windows.Forms.Button ColumnsBtn
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ColumnsBtn;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ColumnsBtn = value;
            }
        }

        private global::System.Windows.Forms.ToolTip _ToolTip1;

        internal global::System.Windows.Forms.ToolTip ToolTip1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ToolTip1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ToolTip1 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn24
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn24;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn24 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn25
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn25;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn25 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn26
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn26;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn26 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn27
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn27;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn27 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn28
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn28;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn28 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn29
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn29;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn29 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn30
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn30;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn30 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn31
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn31;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn31 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn32
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn32;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn32 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn33
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn33;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn33 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn34;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn34
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn34;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn34 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn35;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn35
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn35;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn35 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn36
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn36;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn36 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn37
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn37;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn37 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn38
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn38;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn38 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn39;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn39
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn39;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn39 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn40;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn40
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn40;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn40 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn41;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn41
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn41;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn41 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn42
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn42;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn42 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn43
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn43;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn43 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn44
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn44;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn44 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn52;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn52
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn52;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn52 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn58;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn58
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn58;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn58 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn73;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn73
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn73;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn73 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn74;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn74
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn74;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn74 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn81;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn81
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn81;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn81 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn82;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn82
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn82;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn82 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn83;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn83
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn83;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn83 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn84;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn84
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn84;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn84 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn85;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn85
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn85;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn85 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn86;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn86
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn86;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn86 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn87;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn87
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn87;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn87 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn88;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn88
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn88;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn88 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn95;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn95
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn95;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn95 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn96;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn96
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn96;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn96 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn97;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn97
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn97;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn97 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn101;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn101
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn101;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn101 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn102;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn102
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn102;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn102 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn103;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn103
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn103;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn103 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn104;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn104
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn104;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn104 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn105;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn105
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn105;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn105 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn106;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn106
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn106;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn106 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn108;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn108
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn108;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn108 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn109;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn109
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn109;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn109 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn110;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn110
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn110;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn110 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn111;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn111
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn111;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn111 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn112;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn112
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn112;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn112 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn113;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn113
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn113;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn113 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn114;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn114
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn114;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn114 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn115;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn115
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn115;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn115 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn116;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn116
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn116;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn116 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn117;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn117
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn117;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn117 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _iProfitPer;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn iProfitPer
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _iProfitPer;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _iProfitPer = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _iNonTaxableAmt;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn iNonTaxableAmt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _iNonTaxableAmt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _iNonTaxableAmt = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _iFreeQty;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn iFreeQty
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _iFreeQty;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _iFreeQty = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _iFreeAmt;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn iFreeAmt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _iFreeAmt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _iFreeAmt = value;
            }
        }

        private global::System.Windows.Forms.Button _ProfInclVATBtn;

        internal global::System.Windows.Forms.Button ProfInclVATBtn
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ProfInclVATBtn;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ProfInclVATBtn = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn51;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn51
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn51;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn51 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn57;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn57
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn57;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn57 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn45
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn45;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn45 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn46
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn46;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn46 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn47;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn47
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn47;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn47 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn48;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn48
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn48;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn48 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn49;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn49
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn49;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn49 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn50;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn50
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn50;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn50 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn53;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn53
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn53;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn53 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn54;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn54
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn54;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn54 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn55;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn55
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn55;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn55 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn56;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn56
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn56;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn56 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn59;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn59
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn59;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn59 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn60;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn60
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn60;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn60 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn61;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn61
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn61;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn61 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn62;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn62
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn62;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn62 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn63;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn63
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn63;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn63 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn64;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn64
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn64;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn64 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn65;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn65
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn65;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn65 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn66;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn66
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn66;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn66 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn67;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn67
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn67;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn67 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MSection;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSection
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MSection;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSection = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MCountryOfOrigin;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MCountryOfOrigin
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MCountryOfOrigin;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MCountryOfOrigin = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn68;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn68
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn68;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn68 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn69;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn69
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn69;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn69 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn70;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn70
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn70;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn70 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn71;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn71
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn71;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn71 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn72;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn72
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn72;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn72 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn75;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn75
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn75;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn75 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn76;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn76
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn76;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn76 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn77;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn77
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn77;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn77 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn78;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn78
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn78;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn78 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn79;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn79
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn79;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn79 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn80;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn80
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn80;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn80 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MSgstPer;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSgstPer
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MSgstPer;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSgstPer = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MSgstAmtTotal;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSgstAmtTotal
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MSgstAmtTotal;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MSgstAmtTotal = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MCgstPer;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MCgstPer
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MCgstPer;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MCgstPer = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MCgstAmtTotal;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MCgstAmtTotal
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MCgstAmtTotal;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MCgstAmtTotal = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MIGstPer;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MIGstPer
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MIGstPer;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MIGstPer = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MIgstAmtTotal;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MIgstAmtTotal
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MIgstAmtTotal;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MIgstAmtTotal = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MCessPer;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MCessPer
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MCessPer;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MCessPer = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MCessAmtTotal;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MCessAmtTotal
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MCessAmtTotal;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MCessAmtTotal = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn89;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn89
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn89;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn89 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn90;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn90
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn90;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn90 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn91;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn91
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn91;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn91 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn92;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn92
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn92;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn92 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn93;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn93
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn93;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn93 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn100;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn100
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn100;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn100 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn107;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn107
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn107;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn107 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn94;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn94
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn94;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn94 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn98;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn98
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn98;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn98 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn99;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn99
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DataGridViewTextBoxColumn99;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn99 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MProfitPer;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MProfitPer
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MProfitPer;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MProfitPer = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MNonTaxableValue;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MNonTaxableValue
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MNonTaxableValue;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MNonTaxableValue = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MFreeQty;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MFreeQty
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MFreeQty;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MFreeQty = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MFreeAmt;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MFreeAmt
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MFreeAmt;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MFreeAmt = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MUnitCostInclVAT;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MUnitCostInclVAT
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MUnitCostInclVAT;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MUnitCostInclVAT = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MTotalCostInclVAT;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MTotalCostInclVAT
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MTotalCostInclVAT;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MTotalCostInclVAT = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MUnitSalesinclVAT;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MUnitSalesinclVAT
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MUnitSalesinclVAT;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MUnitSalesinclVAT = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MTotalSalesinclVAT;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MTotalSalesinclVAT
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MTotalSalesinclVAT;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MTotalSalesinclVAT = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MUnitProfitAsInclVAT;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MUnitProfitAsInclVAT
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MUnitProfitAsInclVAT;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MUnitProfitAsInclVAT = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _MTotalProfitAsInclVAT;

        internal global::System.Windows.Forms.DataGridViewTextBoxColumn MTotalProfitAsInclVAT
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MTotalProfitAsInclVAT;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MTotalProfitAsInclVAT = value;
            }
        }

        private global::System.Windows.Forms.Button _ToExcel;

        internal global::System.Windows.Forms.Button ToExcel
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ToExcel;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ToExcel = value;
            }
        }
    }
}
