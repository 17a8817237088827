namespace DordaFen;

using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

[DesignerGenerated()]
public partial class RebateAnalysisReport : Form
{

    //Form overrides dispose to clean up the component list.
    [System.Diagnostics.DebuggerNonUserCode()]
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
    private System.Data.SqlClient.SqlConnection con21;

    private System.Data.SqlClient.SqlCommand cmd21;
    private System.Data.SqlClient.SqlConnection conRT;

    private System.Data.SqlClient.SqlCommand cmdRT;

    private Button _Button10;

    internal virtual Button Button10
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Button10;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = Button10_Click;
            if (_Button10 != null)
            {
                _Button10.Click -= value_Click;
            }

            _Button10 = value;
            if (_Button10 != null)
            {
                _Button10.Click += value_Click;
            }
        }
    }

    private Button _Button9;

    internal virtual Button Button9
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Button9;
        }
        [System.Diagnostics.DebuggerNonUserCode()]

        set
        {
            EventHandler value_Click = Button9_Click;
            if (_Button9 != null)
            {
                _Button9.Click -= value_Click;
            }

            _Button9 = value;
            if (_Button9 != null)
            {
                _Button9.Click += value_Click;
            }
        }
    }

    private DateTimePicker _DateTimePicker2;

    internal virtual DateTimePicker DateTimePicker2
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DateTimePicker2;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_ValueChanged = DateTimePicker2_ValueChanged;
            if (_DateTimePicker2 != null)
            {
                _DateTimePicker2.ValueChanged -= value_ValueChanged;
            }

            _DateTimePicker2 = value;
            if (_DateTimePicker2 != null)
            {
                _DateTimePicker2.ValueChanged += value_ValueChanged;
            }
        }
    }

    private DateTimePicker _DateTimePicker1;

    internal virtual DateTimePicker DateTimePicker1
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DateTimePicker1;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_ValueChanged = DateTimePicker1_ValueChanged;
            if (_DateTimePicker1 != null)
            {
                _DateTimePicker1.ValueChanged -= value_ValueChanged;
            }

            _DateTimePicker1 = value;
            if (_DateTimePicker1 != null)
            {
                _DateTimePicker1.ValueChanged += value_ValueChanged;
            }
        }
    }

    private DordaFenDBDataSet _DordaFenDBDataSet;

    internal virtual DordaFenDBDataSet DordaFenDBDataSet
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

    private BindingSource _VoucherSettingTBLBindingSource;

    internal virtual BindingSource VoucherSettingTBLBindingSource
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _VoucherSettingTBLBindingSource;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _VoucherSettingTBLBindingSource = value;
        }
    }

    private DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter _VoucherSettingTBLTableAdapter;

    internal virtual DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter VoucherSettingTBLTableAdapter
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _VoucherSettingTBLTableAdapter;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _VoucherSettingTBLTableAdapter = value;
        }
    }

    private BindingSource _BranchHeadTblBindingSource;

    internal virtual BindingSource BranchHeadTblBindingSource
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

    private DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;

    internal virtual DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter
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

    private BindingSource _TransactionsTBLBindingSource;

    internal virtual BindingSource TransactionsTBLBindingSource
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _TransactionsTBLBindingSource;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _TransactionsTBLBindingSource = value;
        }
    }

    private DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter _TransactionsTBLTableAdapter;

    internal virtual DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter TransactionsTBLTableAdapter
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _TransactionsTBLTableAdapter;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _TransactionsTBLTableAdapter = value;
        }
    }

    private DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

    internal virtual DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager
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

    private DataGridView _TransactionsTBLDataGridView;

    internal virtual DataGridView TransactionsTBLDataGridView
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _TransactionsTBLDataGridView;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            DataGridViewCellEventHandler value_CellContentClick = TransactionsTBLDataGridView_CellContentClick;
            DataGridViewCellFormattingEventHandler value_CellFormatting = TransactionsTBLDataGridView_CellFormatting;
            DataGridViewCellEventHandler value_CellClick = TransactionsTBLDataGridView_CellDoubleClick;
            KeyEventHandler value_KeyDown = TransactionsTBLDataGridView_KeyDown;
            EventHandler value_Enter = TransactionsTBLDataGridView_Enter;
            if (_TransactionsTBLDataGridView != null)
            {
                _TransactionsTBLDataGridView.CellContentClick -= value_CellContentClick;
                _TransactionsTBLDataGridView.CellFormatting -= value_CellFormatting;
                _TransactionsTBLDataGridView.CellDoubleClick -= value_CellClick;
                _TransactionsTBLDataGridView.KeyDown -= value_KeyDown;
                _TransactionsTBLDataGridView.Enter -= value_Enter;
            }

            _TransactionsTBLDataGridView = value;
            if (_TransactionsTBLDataGridView != null)
            {
                _TransactionsTBLDataGridView.CellContentClick += value_CellContentClick;
                _TransactionsTBLDataGridView.CellFormatting += value_CellFormatting;
                _TransactionsTBLDataGridView.CellDoubleClick += value_CellClick;
                _TransactionsTBLDataGridView.KeyDown += value_KeyDown;
                _TransactionsTBLDataGridView.Enter += value_Enter;
            }
        }
    }

    private ToolStrip _FillByDateRangeToolStrip;

    internal virtual ToolStrip FillByDateRangeToolStrip
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _FillByDateRangeToolStrip;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _FillByDateRangeToolStrip = value;
        }
    }

    private ToolStripLabel _MDateToolStripLabel;

    internal virtual ToolStripLabel MDateToolStripLabel
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MDateToolStripLabel;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MDateToolStripLabel = value;
        }
    }

    private ToolStripTextBox _MDateToolStripTextBox;

    internal virtual ToolStripTextBox MDateToolStripTextBox
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MDateToolStripTextBox;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MDateToolStripTextBox = value;
        }
    }

    private ToolStripLabel _MDate2ToolStripLabel;

    internal virtual ToolStripLabel MDate2ToolStripLabel
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MDate2ToolStripLabel;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MDate2ToolStripLabel = value;
        }
    }

    private ToolStripTextBox _MDate2ToolStripTextBox;

    internal virtual ToolStripTextBox MDate2ToolStripTextBox
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MDate2ToolStripTextBox;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MDate2ToolStripTextBox = value;
        }
    }

    private ToolStripButton _FillByDateRangeToolStripButton;

    internal virtual ToolStripButton FillByDateRangeToolStripButton
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _FillByDateRangeToolStripButton;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _FillByDateRangeToolStripButton = value;
        }
    }

    private Label _pvrptgenat;

    internal virtual Label pvrptgenat
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _pvrptgenat;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _pvrptgenat = value;
        }
    }

    private Label _pvdatebetween;

    internal virtual Label pvdatebetween
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _pvdatebetween;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _pvdatebetween = value;
        }
    }

    private LinkLabel _pttempsettlink;

    internal virtual LinkLabel pttempsettlink
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _pttempsettlink;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _pttempsettlink = value;
        }
    }

    private Button _pvtemplatepreviewbtn;

    internal virtual Button pvtemplatepreviewbtn
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _pvtemplatepreviewbtn;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = pvtemplatepreviewbtn_Click;
            if (_pvtemplatepreviewbtn != null)
            {
                _pvtemplatepreviewbtn.Click -= value_Click;
            }

            _pvtemplatepreviewbtn = value;
            if (_pvtemplatepreviewbtn != null)
            {
                _pvtemplatepreviewbtn.Click += value_Click;
            }
        }
    }

    private Button _Button53;

    internal virtual Button Button53
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Button53;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = Button53_Click;
            if (_Button53 != null)
            {
                _Button53.Click -= value_Click;
            }

            _Button53 = value;
            if (_Button53 != null)
            {
                _Button53.Click += value_Click;
            }
        }
    }

    private ComboBox _pvtemplatescmb;

    internal virtual ComboBox pvtemplatescmb
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _pvtemplatescmb;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_SelectedIndexChanged = pvtemplatescmb_SelectedIndexChanged;
            if (_pvtemplatescmb != null)
            {
                _pvtemplatescmb.SelectedIndexChanged -= value_SelectedIndexChanged;
            }

            _pvtemplatescmb = value;
            if (_pvtemplatescmb != null)
            {
                _pvtemplatescmb.SelectedIndexChanged += value_SelectedIndexChanged;
            }
        }
    }

    private Panel _Panel1;

    internal virtual Panel Panel1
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

    private Panel _Panel2;

    internal virtual Panel Panel2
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

    private Timer _Timer1;

    internal virtual Timer Timer1
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Timer1;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Tick = Timer1_Tick;
            if (_Timer1 != null)
            {
                _Timer1.Tick -= value_Tick;
            }

            _Timer1 = value;
            if (_Timer1 != null)
            {
                _Timer1.Tick += value_Tick;
            }
        }
    }

    private Button _CloseBtn;

    internal virtual Button CloseBtn
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _CloseBtn;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = CloseBtn_Click;
            if (_CloseBtn != null)
            {
                _CloseBtn.Click -= value_Click;
            }

            _CloseBtn = value;
            if (_CloseBtn != null)
            {
                _CloseBtn.Click += value_Click;
            }
        }
    }

    private Panel _Panel7;

    internal virtual Panel Panel7
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Panel7;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _Panel7 = value;
        }
    }

    private BindingSource _CompanyTBLBindingSource;

    internal virtual BindingSource CompanyTBLBindingSource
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

    private DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter _CompanyTBLTableAdapter;

    internal virtual DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter CompanyTBLTableAdapter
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

    private DataGridView _CompanyTBLDataGridView;

    internal virtual DataGridView CompanyTBLDataGridView
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _CompanyTBLDataGridView;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            DataGridViewCellEventHandler value_CellContentClick = CompanyTBLDataGridView_CellContentClick;
            DataGridViewCellFormattingEventHandler value_CellFormatting = CompanyTBLDataGridView_CellFormatting;
            if (_CompanyTBLDataGridView != null)
            {
                _CompanyTBLDataGridView.CellContentClick -= value_CellContentClick;
                _CompanyTBLDataGridView.CellFormatting -= value_CellFormatting;
            }

            _CompanyTBLDataGridView = value;
            if (_CompanyTBLDataGridView != null)
            {
                _CompanyTBLDataGridView.CellContentClick += value_CellContentClick;
                _CompanyTBLDataGridView.CellFormatting += value_CellFormatting;
            }
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn1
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn2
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn3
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn4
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn5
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn6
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

    private DataGridViewImageColumn _DataGridViewImageColumn1;

    internal virtual DataGridViewImageColumn DataGridViewImageColumn1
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn7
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn8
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn9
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn10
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn11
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn12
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn13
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn14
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn15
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn16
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

    private BindingSource _ReportTittleBindingSource;

    internal virtual BindingSource ReportTittleBindingSource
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

    private DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter _ReportTittleTableAdapter;

    internal virtual DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter ReportTittleTableAdapter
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

    private DataGridView _ReportTittleDataGridView;

    internal virtual DataGridView ReportTittleDataGridView
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ReportTittleDataGridView;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            DataGridViewCellFormattingEventHandler value_CellFormatting = ReportTittleDataGridView_CellFormatting;
            if (_ReportTittleDataGridView != null)
            {
                _ReportTittleDataGridView.CellFormatting -= value_CellFormatting;
            }

            _ReportTittleDataGridView = value;
            if (_ReportTittleDataGridView != null)
            {
                _ReportTittleDataGridView.CellFormatting += value_CellFormatting;
            }
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn17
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn18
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn19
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn20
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn21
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn22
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

    private Microsoft.Reporting.WinForms.ReportViewer _ReportViewer1;

    internal virtual Microsoft.Reporting.WinForms.ReportViewer ReportViewer1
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

    private Button _Button3;

    internal virtual Button Button3
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Button3;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = Button3_Click;
            if (_Button3 != null)
            {
                _Button3.Click -= value_Click;
            }

            _Button3 = value;
            if (_Button3 != null)
            {
                _Button3.Click += value_Click;
            }
        }
    }

    private TableLayoutPanel _TableLayoutPanel1;

    internal virtual TableLayoutPanel TableLayoutPanel1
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

    private Panel _Panel4;

    internal virtual Panel Panel4
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Panel4;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _Panel4 = value;
        }
    }

    private Panel _Panel3;

    internal virtual Panel Panel3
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

    private Panel _Panel5;

    internal virtual Panel Panel5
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

    private Panel _Panel6;

    internal virtual Panel Panel6
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Panel6;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _Panel6 = value;
        }
    }

    private Panel _Panel8;

    internal virtual Panel Panel8
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Panel8;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _Panel8 = value;
        }
    }

    private PictureBox _logopnl;

    internal virtual PictureBox logopnl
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

    private Panel _Panel9;

    internal virtual Panel Panel9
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

    private Panel _Panel10;

    internal virtual Panel Panel10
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

    private Button _Button5;

    internal virtual Button Button5
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Button5;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = Button5_Click;
            if (_Button5 != null)
            {
                _Button5.Click -= value_Click;
            }

            _Button5 = value;
            if (_Button5 != null)
            {
                _Button5.Click += value_Click;
            }
        }
    }

    private ContextMenuStrip _ContextMenuStrip1;

    internal virtual ContextMenuStrip ContextMenuStrip1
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

    private ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;

    internal virtual ToolStripMenuItem ReDesignTemplateToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ReDesignTemplateToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ReDesignTemplateToolStripMenuItem_Click;
            if (_ReDesignTemplateToolStripMenuItem != null)
            {
                _ReDesignTemplateToolStripMenuItem.Click -= value_Click;
            }

            _ReDesignTemplateToolStripMenuItem = value;
            if (_ReDesignTemplateToolStripMenuItem != null)
            {
                _ReDesignTemplateToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _ImportNewTemplatesFromStoreToolStripMenuItem;

    internal virtual ToolStripMenuItem ImportNewTemplatesFromStoreToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ImportNewTemplatesFromStoreToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ImportNewTemplatesFromStoreToolStripMenuItem_Click;
            if (_ImportNewTemplatesFromStoreToolStripMenuItem != null)
            {
                _ImportNewTemplatesFromStoreToolStripMenuItem.Click -= value_Click;
            }

            _ImportNewTemplatesFromStoreToolStripMenuItem = value;
            if (_ImportNewTemplatesFromStoreToolStripMenuItem != null)
            {
                _ImportNewTemplatesFromStoreToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _ImportTemplatesFromFileToolStripMenuItem;

    internal virtual ToolStripMenuItem ImportTemplatesFromFileToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ImportTemplatesFromFileToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ImportTemplatesFromFileToolStripMenuItem_Click;
            if (_ImportTemplatesFromFileToolStripMenuItem != null)
            {
                _ImportTemplatesFromFileToolStripMenuItem.Click -= value_Click;
            }

            _ImportTemplatesFromFileToolStripMenuItem = value;
            if (_ImportTemplatesFromFileToolStripMenuItem != null)
            {
                _ImportTemplatesFromFileToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _CopyTemplateToolStripMenuItem;

    internal virtual ToolStripMenuItem CopyTemplateToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _CopyTemplateToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = CopyTemplateToolStripMenuItem_Click;
            if (_CopyTemplateToolStripMenuItem != null)
            {
                _CopyTemplateToolStripMenuItem.Click -= value_Click;
            }

            _CopyTemplateToolStripMenuItem = value;
            if (_CopyTemplateToolStripMenuItem != null)
            {
                _CopyTemplateToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _DeleteTemplateToolStripMenuItem;

    internal virtual ToolStripMenuItem DeleteTemplateToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DeleteTemplateToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = DeleteTemplateToolStripMenuItem_Click;
            if (_DeleteTemplateToolStripMenuItem != null)
            {
                _DeleteTemplateToolStripMenuItem.Click -= value_Click;
            }

            _DeleteTemplateToolStripMenuItem = value;
            if (_DeleteTemplateToolStripMenuItem != null)
            {
                _DeleteTemplateToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _RefreshTemplateToolStripMenuItem;

    internal virtual ToolStripMenuItem RefreshTemplateToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _RefreshTemplateToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = RefreshTemplateToolStripMenuItem_Click;
            if (_RefreshTemplateToolStripMenuItem != null)
            {
                _RefreshTemplateToolStripMenuItem.Click -= value_Click;
            }

            _RefreshTemplateToolStripMenuItem = value;
            if (_RefreshTemplateToolStripMenuItem != null)
            {
                _RefreshTemplateToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private DateTimePicker _reportgeneratedtime;

    internal virtual DateTimePicker reportgeneratedtime
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _reportgeneratedtime;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_ValueChanged = reportgeneratedtime_ValueChanged;
            if (_reportgeneratedtime != null)
            {
                _reportgeneratedtime.ValueChanged -= value_ValueChanged;
            }

            _reportgeneratedtime = value;
            if (_reportgeneratedtime != null)
            {
                _reportgeneratedtime.ValueChanged += value_ValueChanged;
            }
        }
    }

    private DateTimePicker _generatedatpicker;

    internal virtual DateTimePicker generatedatpicker
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _generatedatpicker;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_ValueChanged = generatedatpicker_ValueChanged;
            if (_generatedatpicker != null)
            {
                _generatedatpicker.ValueChanged -= value_ValueChanged;
            }

            _generatedatpicker = value;
            if (_generatedatpicker != null)
            {
                _generatedatpicker.ValueChanged += value_ValueChanged;
            }
        }
    }

    private ToolStrip _FillByMVoucherNameDateRangeToolStrip;

    internal virtual ToolStrip FillByMVoucherNameDateRangeToolStrip
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _FillByMVoucherNameDateRangeToolStrip;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _FillByMVoucherNameDateRangeToolStrip = value;
        }
    }

    private ToolStripLabel _MVoucherNameToolStripLabel;

    internal virtual ToolStripLabel MVoucherNameToolStripLabel
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MVoucherNameToolStripLabel;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MVoucherNameToolStripLabel = value;
        }
    }

    private ToolStripTextBox _MVoucherNameToolStripTextBox;

    internal virtual ToolStripTextBox MVoucherNameToolStripTextBox
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MVoucherNameToolStripTextBox;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MVoucherNameToolStripTextBox = value;
        }
    }

    private ToolStripLabel _MDateToolStripLabel1;

    internal virtual ToolStripLabel MDateToolStripLabel1
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MDateToolStripLabel1;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MDateToolStripLabel1 = value;
        }
    }

    private ToolStripTextBox _MDateToolStripTextBox1;

    internal virtual ToolStripTextBox MDateToolStripTextBox1
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MDateToolStripTextBox1;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MDateToolStripTextBox1 = value;
        }
    }

    private ToolStripLabel _MDate2ToolStripLabel1;

    internal virtual ToolStripLabel MDate2ToolStripLabel1
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MDate2ToolStripLabel1;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MDate2ToolStripLabel1 = value;
        }
    }

    private ToolStripTextBox _MDate2ToolStripTextBox1;

    internal virtual ToolStripTextBox MDate2ToolStripTextBox1
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MDate2ToolStripTextBox1;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MDate2ToolStripTextBox1 = value;
        }
    }

    private ToolStripButton _FillByMVoucherNameDateRangeToolStripButton;

    internal virtual ToolStripButton FillByMVoucherNameDateRangeToolStripButton
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _FillByMVoucherNameDateRangeToolStripButton;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _FillByMVoucherNameDateRangeToolStripButton = value;
        }
    }

    private BindingSource _LedgerHeadTblBindingSource;

    internal virtual BindingSource LedgerHeadTblBindingSource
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

    private DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter _LedgerHeadTblTableAdapter;

    internal virtual DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter LedgerHeadTblTableAdapter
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

    private Panel _Panel11;

    internal virtual Panel Panel11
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

    private TextBox _ViewTxt;

    internal virtual TextBox ViewTxt
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ViewTxt;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _ViewTxt = value;
        }
    }

    private Timer _Timer2;

    internal virtual Timer Timer2
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Timer2;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Tick = Timer2_Tick;
            if (_Timer2 != null)
            {
                _Timer2.Tick -= value_Tick;
            }

            _Timer2 = value;
            if (_Timer2 != null)
            {
                _Timer2.Tick += value_Tick;
            }
        }
    }

    private Label _Label1;

    internal virtual Label Label1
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

    private Button _ColumnBtn;

    internal virtual Button ColumnBtn
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ColumnBtn;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _ColumnBtn = value;
        }
    }

    private Button _Button18;

    internal virtual Button Button18
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Button18;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = Button18_Click;
            if (_Button18 != null)
            {
                _Button18.Click -= value_Click;
            }

            _Button18 = value;
            if (_Button18 != null)
            {
                _Button18.Click += value_Click;
            }
        }
    }

    private Button _PrintBtn;

    internal virtual Button PrintBtn
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _PrintBtn;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = PrintBtn_Click;
            if (_PrintBtn != null)
            {
                _PrintBtn.Click -= value_Click;
            }

            _PrintBtn = value;
            if (_PrintBtn != null)
            {
                _PrintBtn.Click += value_Click;
            }
        }
    }

    private BindingSource _CLTraItmRptBindingSource;

    internal virtual BindingSource CLTraItmRptBindingSource
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _CLTraItmRptBindingSource;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _CLTraItmRptBindingSource = value;
        }
    }

    private DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter _CLTraItmRptTableAdapter;

    internal virtual DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter CLTraItmRptTableAdapter
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _CLTraItmRptTableAdapter;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _CLTraItmRptTableAdapter = value;
        }
    }

    private DataGridView _CLTraItmRptDataGridView;

    internal virtual DataGridView CLTraItmRptDataGridView
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _CLTraItmRptDataGridView;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _CLTraItmRptDataGridView = value;
        }
    }

    private Button _ColumnsBtn;

    internal virtual Button ColumnsBtn
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ColumnsBtn;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _ColumnsBtn = value;
        }
    }

    private Panel _Panel12;

    internal virtual Panel Panel12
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

    private Label _Label2;

    internal virtual Label Label2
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

    private Label _taxtxt;

    internal virtual Label taxtxt
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _taxtxt;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _taxtxt = value;
        }
    }

    private Label _Label8;

    internal virtual Label Label8
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Label8;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _Label8 = value;
        }
    }

    private Label _Label7;

    internal virtual Label Label7
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Label7;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _Label7 = value;
        }
    }

    private Label _Label6;

    internal virtual Label Label6
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Label6;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _Label6 = value;
        }
    }

    private Label _grandtotaltxt;

    internal virtual Label grandtotaltxt
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _grandtotaltxt;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _grandtotaltxt = value;
        }
    }

    private Label _taxabletxt;

    internal virtual Label taxabletxt
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _taxabletxt;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _taxabletxt = value;
        }
    }

    private Label _discoundtxt;

    internal virtual Label discoundtxt
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _discoundtxt;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _discoundtxt = value;
        }
    }

    private Label _Label9;

    internal virtual Label Label9
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Label9;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _Label9 = value;
        }
    }

    private Label _nontaxabletxt;

    internal virtual Label nontaxabletxt
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _nontaxabletxt;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _nontaxabletxt = value;
        }
    }

    private ToolTip _ToolTip1;

    internal virtual ToolTip ToolTip1
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ToolTip1;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _ToolTip1 = value;
        }
    }

    private Button _SummarizeBtn;

    internal virtual Button SummarizeBtn
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _SummarizeBtn;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = SummarizeBtn_Click;
            if (_SummarizeBtn != null)
            {
                _SummarizeBtn.Click -= value_Click;
            }

            _SummarizeBtn = value;
            if (_SummarizeBtn != null)
            {
                _SummarizeBtn.Click += value_Click;
            }
        }
    }

    private ContextMenuStrip _SummarizeMenu;

    internal virtual ContextMenuStrip SummarizeMenu
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _SummarizeMenu;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _SummarizeMenu = value;
        }
    }

    private ToolStripMenuItem _ByItemSummarizedToolStripMenuItem;

    internal virtual ToolStripMenuItem ByItemSummarizedToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ByItemSummarizedToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ByItemSummarizedToolStripMenuItem_Click;
            if (_ByItemSummarizedToolStripMenuItem != null)
            {
                _ByItemSummarizedToolStripMenuItem.Click -= value_Click;
            }

            _ByItemSummarizedToolStripMenuItem = value;
            if (_ByItemSummarizedToolStripMenuItem != null)
            {
                _ByItemSummarizedToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _ByCategoryToolStripMenuItem;

    internal virtual ToolStripMenuItem ByCategoryToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ByCategoryToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ByCategoryToolStripMenuItem_Click;
            if (_ByCategoryToolStripMenuItem != null)
            {
                _ByCategoryToolStripMenuItem.Click -= value_Click;
            }

            _ByCategoryToolStripMenuItem = value;
            if (_ByCategoryToolStripMenuItem != null)
            {
                _ByCategoryToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _ByManufacturerSummarizedToolStripMenuItem;

    internal virtual ToolStripMenuItem ByManufacturerSummarizedToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ByManufacturerSummarizedToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ByManufacturerSummarizedToolStripMenuItem_Click;
            if (_ByManufacturerSummarizedToolStripMenuItem != null)
            {
                _ByManufacturerSummarizedToolStripMenuItem.Click -= value_Click;
            }

            _ByManufacturerSummarizedToolStripMenuItem = value;
            if (_ByManufacturerSummarizedToolStripMenuItem != null)
            {
                _ByManufacturerSummarizedToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _BySectionSummarizedToolStripMenuItem;

    internal virtual ToolStripMenuItem BySectionSummarizedToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _BySectionSummarizedToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = BySectionSummarizedToolStripMenuItem_Click;
            if (_BySectionSummarizedToolStripMenuItem != null)
            {
                _BySectionSummarizedToolStripMenuItem.Click -= value_Click;
            }

            _BySectionSummarizedToolStripMenuItem = value;
            if (_BySectionSummarizedToolStripMenuItem != null)
            {
                _BySectionSummarizedToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _ByPartySummarizedToolStripMenuItem;

    internal virtual ToolStripMenuItem ByPartySummarizedToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ByPartySummarizedToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ByPartySummarizedToolStripMenuItem_Click;
            if (_ByPartySummarizedToolStripMenuItem != null)
            {
                _ByPartySummarizedToolStripMenuItem.Click -= value_Click;
            }

            _ByPartySummarizedToolStripMenuItem = value;
            if (_ByPartySummarizedToolStripMenuItem != null)
            {
                _ByPartySummarizedToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _ByEmployeeSummarizedToolStripMenuItem;

    internal virtual ToolStripMenuItem ByEmployeeSummarizedToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ByEmployeeSummarizedToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ByEmployeeSummarizedToolStripMenuItem_Click;
            if (_ByEmployeeSummarizedToolStripMenuItem != null)
            {
                _ByEmployeeSummarizedToolStripMenuItem.Click -= value_Click;
            }

            _ByEmployeeSummarizedToolStripMenuItem = value;
            if (_ByEmployeeSummarizedToolStripMenuItem != null)
            {
                _ByEmployeeSummarizedToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _ByUserSummarizedToolStripMenuItem;

    internal virtual ToolStripMenuItem ByUserSummarizedToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ByUserSummarizedToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ByUserSummarizedToolStripMenuItem_Click;
            if (_ByUserSummarizedToolStripMenuItem != null)
            {
                _ByUserSummarizedToolStripMenuItem.Click -= value_Click;
            }

            _ByUserSummarizedToolStripMenuItem = value;
            if (_ByUserSummarizedToolStripMenuItem != null)
            {
                _ByUserSummarizedToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _ByRackSummarizedToolStripMenuItem;

    internal virtual ToolStripMenuItem ByRackSummarizedToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ByRackSummarizedToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ByRackSummarizedToolStripMenuItem_Click;
            if (_ByRackSummarizedToolStripMenuItem != null)
            {
                _ByRackSummarizedToolStripMenuItem.Click -= value_Click;
            }

            _ByRackSummarizedToolStripMenuItem = value;
            if (_ByRackSummarizedToolStripMenuItem != null)
            {
                _ByRackSummarizedToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private ToolStripMenuItem _ByTaxClassSummarizedToolStripMenuItem;

    internal virtual ToolStripMenuItem ByTaxClassSummarizedToolStripMenuItem
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ByTaxClassSummarizedToolStripMenuItem;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ByTaxClassSummarizedToolStripMenuItem_Click;
            if (_ByTaxClassSummarizedToolStripMenuItem != null)
            {
                _ByTaxClassSummarizedToolStripMenuItem.Click -= value_Click;
            }

            _ByTaxClassSummarizedToolStripMenuItem = value;
            if (_ByTaxClassSummarizedToolStripMenuItem != null)
            {
                _ByTaxClassSummarizedToolStripMenuItem.Click += value_Click;
            }
        }
    }

    private Button _StockBtn;

    internal virtual Button StockBtn
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _StockBtn;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = StockBtn_Click;
            if (_StockBtn != null)
            {
                _StockBtn.Click -= value_Click;
            }

            _StockBtn = value;
            if (_StockBtn != null)
            {
                _StockBtn.Click += value_Click;
            }
        }
    }

    private DateTimePicker _OldDt;

    internal virtual DateTimePicker OldDt
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _OldDt;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_TextChanged = OldDt_TextChanged;
            if (_OldDt != null)
            {
                _OldDt.TextChanged -= value_TextChanged;
            }

            _OldDt = value;
            if (_OldDt != null)
            {
                _OldDt.TextChanged += value_TextChanged;
            }
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn24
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn25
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn26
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn27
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn28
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn29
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn30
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn31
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn32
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn33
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn34;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn34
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn35;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn35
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn36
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn37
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn38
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn39;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn39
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn40;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn40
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn41;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn41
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn42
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn43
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn44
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn52;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn52
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn52;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn52 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn58;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn58
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn58;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn58 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn73;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn73
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn73;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn73 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn74;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn74
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn74;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn74 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn81;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn81
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn81;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn81 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn82;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn82
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn82;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn82 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn83;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn83
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn83;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn83 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn84;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn84
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn84;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn84 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn85;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn85
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn85;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn85 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn86;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn86
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn86;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn86 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn87;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn87
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn87;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn87 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn88;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn88
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn88;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn88 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn95;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn95
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn95;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn95 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn96;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn96
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn96;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn96 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn97;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn97
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn97;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn97 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn101;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn101
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn101;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn101 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn102;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn102
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn102;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn102 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn103;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn103
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn103;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn103 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn104;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn104
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn104;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn104 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn105;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn105
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn105;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn105 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn106;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn106
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn106;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn106 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn108;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn108
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn108;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn108 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn109;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn109
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn109;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn109 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn110;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn110
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn110;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn110 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn111;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn111
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn111;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn111 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn112;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn112
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn112;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn112 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn113;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn113
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn113;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn113 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn114;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn114
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn114;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn114 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn115;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn115
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn115;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn115 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn116;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn116
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn116;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn116 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn117;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn117
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn117;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn117 = value;
        }
    }

    private DataGridViewTextBoxColumn _iProfitPer;

    internal virtual DataGridViewTextBoxColumn iProfitPer
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _iProfitPer;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _iProfitPer = value;
        }
    }

    private DataGridViewTextBoxColumn _iNonTaxableAmt;

    internal virtual DataGridViewTextBoxColumn iNonTaxableAmt
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _iNonTaxableAmt;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _iNonTaxableAmt = value;
        }
    }

    private DataGridViewTextBoxColumn _iFreeQty;

    internal virtual DataGridViewTextBoxColumn iFreeQty
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _iFreeQty;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _iFreeQty = value;
        }
    }

    private DataGridViewTextBoxColumn _iFreeAmt;

    internal virtual DataGridViewTextBoxColumn iFreeAmt
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _iFreeAmt;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _iFreeAmt = value;
        }
    }

    private DataGridViewTextBoxColumn _iStockInHand;

    internal virtual DataGridViewTextBoxColumn iStockInHand
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _iStockInHand;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _iStockInHand = value;
        }
    }

    private Button _ToExcel;

    internal virtual Button ToExcel
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ToExcel;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = ToExcel_Click;
            if (_ToExcel != null)
            {
                _ToExcel.Click -= value_Click;
            }

            _ToExcel = value;
            if (_ToExcel != null)
            {
                _ToExcel.Click += value_Click;
            }
        }
    }

    private DataGridView _LedgerHeadTblDataGridView;

    internal virtual DataGridView LedgerHeadTblDataGridView
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _LedgerHeadTblDataGridView;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            DataGridViewCellEventHandler value_CellContentClick = LedgerHeadTblDataGridView_CellContentClick;
            if (_LedgerHeadTblDataGridView != null)
            {
                _LedgerHeadTblDataGridView.CellContentClick -= value_CellContentClick;
            }

            _LedgerHeadTblDataGridView = value;
            if (_LedgerHeadTblDataGridView != null)
            {
                _LedgerHeadTblDataGridView.CellContentClick += value_CellContentClick;
            }
        }
    }

    private Panel _Panel13;

    internal virtual Panel Panel13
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

    private Label _pvtittle;

    internal virtual Label pvtittle
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _pvtittle;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _pvtittle = value;
        }
    }

    private CheckBox _allbranchcheck;

    internal virtual CheckBox allbranchcheck
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _allbranchcheck;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_CheckedChanged = allbranchcheck_CheckedChanged;
            if (_allbranchcheck != null)
            {
                _allbranchcheck.CheckedChanged -= value_CheckedChanged;
            }

            _allbranchcheck = value;
            if (_allbranchcheck != null)
            {
                _allbranchcheck.CheckedChanged += value_CheckedChanged;
            }
        }
    }

    private Button _Button1;

    internal virtual Button Button1
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Button1;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = Button1_Click;
            if (_Button1 != null)
            {
                _Button1.Click -= value_Click;
            }

            _Button1 = value;
            if (_Button1 != null)
            {
                _Button1.Click += value_Click;
            }
        }
    }

    private Button _Button4;

    internal virtual Button Button4
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Button4;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = Button4_Click;
            if (_Button4 != null)
            {
                _Button4.Click -= value_Click;
            }

            _Button4 = value;
            if (_Button4 != null)
            {
                _Button4.Click += value_Click;
            }
        }
    }

    private Button _Button2;

    internal virtual Button Button2
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Button2;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = Button2_Click;
            if (_Button2 != null)
            {
                _Button2.Click -= value_Click;
            }

            _Button2 = value;
            if (_Button2 != null)
            {
                _Button2.Click += value_Click;
            }
        }
    }

    private ComboBox _ConditionCmb;

    internal virtual ComboBox ConditionCmb
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ConditionCmb;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_SelectedIndexChanged = ConditionCmb_SelectedIndexChanged;
            if (_ConditionCmb != null)
            {
                _ConditionCmb.SelectedIndexChanged -= value_SelectedIndexChanged;
            }

            _ConditionCmb = value;
            if (_ConditionCmb != null)
            {
                _ConditionCmb.SelectedIndexChanged += value_SelectedIndexChanged;
            }
        }
    }

    private ComboBox _VoucherCmb;

    internal virtual ComboBox VoucherCmb
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _VoucherCmb;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_SelectedIndexChanged = VoucherCmb_SelectedIndexChanged;
            if (_VoucherCmb != null)
            {
                _VoucherCmb.SelectedIndexChanged -= value_SelectedIndexChanged;
            }

            _VoucherCmb = value;
            if (_VoucherCmb != null)
            {
                _VoucherCmb.SelectedIndexChanged += value_SelectedIndexChanged;
            }
        }
    }

    private ComboBox _ComboBox1;

    internal virtual ComboBox ComboBox1
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _ComboBox1;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_SelectedIndexChanged = ComboBox1_SelectedIndexChanged;
            if (_ComboBox1 != null)
            {
                _ComboBox1.SelectedIndexChanged -= value_SelectedIndexChanged;
            }

            _ComboBox1 = value;
            if (_ComboBox1 != null)
            {
                _ComboBox1.SelectedIndexChanged += value_SelectedIndexChanged;
            }
        }
    }

    private Panel _Panel14;

    internal virtual Panel Panel14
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

    private Panel _Panel15;

    internal virtual Panel Panel15
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Panel15;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _Panel15 = value;
        }
    }

    private TextBox _SearchText2;

    internal virtual TextBox SearchText2
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _SearchText2;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            KeyEventHandler value_KeyDown = SearchText2_KeyDown;
            if (_SearchText2 != null)
            {
                _SearchText2.KeyDown -= value_KeyDown;
            }

            _SearchText2 = value;
            if (_SearchText2 != null)
            {
                _SearchText2.KeyDown += value_KeyDown;
            }
        }
    }

    private Button _Button29;

    internal virtual Button Button29
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Button29;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = Button29_Click;
            if (_Button29 != null)
            {
                _Button29.Click -= value_Click;
            }

            _Button29 = value;
            if (_Button29 != null)
            {
                _Button29.Click += value_Click;
            }
        }
    }

    private Label _Label3;

    internal virtual Label Label3
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Label3;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _Label3 = value;
        }
    }

    private Label _RebateTotal;

    internal virtual Label RebateTotal
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _RebateTotal;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _RebateTotal = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn118;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn118
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn118;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn118 = value;
        }
    }

    private DataGridViewTextBoxColumn _LedShelfRent;

    internal virtual DataGridViewTextBoxColumn LedShelfRent
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _LedShelfRent;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _LedShelfRent = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn51;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn51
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn57;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn57
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn57;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn57 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn45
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn46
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn47;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn47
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn48;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn48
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn49;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn49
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn50;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn50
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

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn53;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn53
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn53;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn53 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn54;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn54
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn54;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn54 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn55;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn55
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn55;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn55 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn56;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn56
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn56;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn56 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn59;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn59
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn59;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn59 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn60;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn60
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn60;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn60 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn61;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn61
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn61;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn61 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn62;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn62
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn62;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn62 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn63;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn63
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn63;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn63 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn64;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn64
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn64;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn64 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn65;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn65
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn65;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn65 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn66;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn66
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn66;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn66 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn67;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn67
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn67;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn67 = value;
        }
    }

    private DataGridViewTextBoxColumn _MSection;

    internal virtual DataGridViewTextBoxColumn MSection
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MSection;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MSection = value;
        }
    }

    private DataGridViewTextBoxColumn _MCountryOfOrigin;

    internal virtual DataGridViewTextBoxColumn MCountryOfOrigin
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MCountryOfOrigin;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MCountryOfOrigin = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn68;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn68
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn68;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn68 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn69;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn69
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn69;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn69 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn70;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn70
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn70;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn70 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn71;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn71
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn71;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn71 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn72;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn72
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn72;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn72 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn75;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn75
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn75;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn75 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn76;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn76
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn76;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn76 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn77;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn77
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn77;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn77 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn78;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn78
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn78;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn78 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn79;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn79
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn79;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn79 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn80;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn80
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn80;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn80 = value;
        }
    }

    private DataGridViewTextBoxColumn _MSgstPer;

    internal virtual DataGridViewTextBoxColumn MSgstPer
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MSgstPer;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MSgstPer = value;
        }
    }

    private DataGridViewTextBoxColumn _MSgstAmtTotal;

    internal virtual DataGridViewTextBoxColumn MSgstAmtTotal
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MSgstAmtTotal;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MSgstAmtTotal = value;
        }
    }

    private DataGridViewTextBoxColumn _MCgstPer;

    internal virtual DataGridViewTextBoxColumn MCgstPer
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MCgstPer;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MCgstPer = value;
        }
    }

    private DataGridViewTextBoxColumn _MCgstAmtTotal;

    internal virtual DataGridViewTextBoxColumn MCgstAmtTotal
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MCgstAmtTotal;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MCgstAmtTotal = value;
        }
    }

    private DataGridViewTextBoxColumn _MIGstPer;

    internal virtual DataGridViewTextBoxColumn MIGstPer
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MIGstPer;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MIGstPer = value;
        }
    }

    private DataGridViewTextBoxColumn _MIgstAmtTotal;

    internal virtual DataGridViewTextBoxColumn MIgstAmtTotal
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MIgstAmtTotal;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MIgstAmtTotal = value;
        }
    }

    private DataGridViewTextBoxColumn _MCessPer;

    internal virtual DataGridViewTextBoxColumn MCessPer
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MCessPer;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MCessPer = value;
        }
    }

    private DataGridViewTextBoxColumn _MCessAmtTotal;

    internal virtual DataGridViewTextBoxColumn MCessAmtTotal
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MCessAmtTotal;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MCessAmtTotal = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn89;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn89
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn89;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn89 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn90;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn90
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn90;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn90 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn91;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn91
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn91;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn91 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn92;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn92
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn92;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn92 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn93;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn93
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn93;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn93 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn100;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn100
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn100;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn100 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn107;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn107
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn107;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn107 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn94;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn94
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn94;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn94 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn98;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn98
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn98;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn98 = value;
        }
    }

    private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn99;

    internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn99
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _DataGridViewTextBoxColumn99;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _DataGridViewTextBoxColumn99 = value;
        }
    }

    private DataGridViewTextBoxColumn _MProfitPer;

    internal virtual DataGridViewTextBoxColumn MProfitPer
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MProfitPer;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MProfitPer = value;
        }
    }

    private DataGridViewTextBoxColumn _MNonTaxableValue;

    internal virtual DataGridViewTextBoxColumn MNonTaxableValue
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MNonTaxableValue;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MNonTaxableValue = value;
        }
    }

    private DataGridViewTextBoxColumn _MFreeQty;

    internal virtual DataGridViewTextBoxColumn MFreeQty
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MFreeQty;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MFreeQty = value;
        }
    }

    private DataGridViewTextBoxColumn _MFreeAmt;

    internal virtual DataGridViewTextBoxColumn MFreeAmt
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MFreeAmt;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MFreeAmt = value;
        }
    }

    private DataGridViewTextBoxColumn _MStockInHand;

    internal virtual DataGridViewTextBoxColumn MStockInHand
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MStockInHand;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MStockInHand = value;
        }
    }

    private DataGridViewTextBoxColumn _MRebatePer;

    internal virtual DataGridViewTextBoxColumn MRebatePer
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MRebatePer;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MRebatePer = value;
        }
    }

    private DataGridViewTextBoxColumn _MRebateAmt;

    internal virtual DataGridViewTextBoxColumn MRebateAmt
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MRebateAmt;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MRebateAmt = value;
        }
    }

    private DataGridViewTextBoxColumn _MTotalAfterDisc;

    internal virtual DataGridViewTextBoxColumn MTotalAfterDisc
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _MTotalAfterDisc;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _MTotalAfterDisc = value;
        }
    }

    private Button _send;

    internal virtual Button send
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _send;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            EventHandler value_Click = send_Click;
            if (_send != null)
            {
                _send.Click -= value_Click;
            }

            _send = value;
            if (_send != null)
            {
                _send.Click += value_Click;
            }
        }
    }

    private TextBox _LedMobNoTextBox;

    internal virtual TextBox LedMobNoTextBox
    {
        [System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _LedMobNoTextBox;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _LedMobNoTextBox = value;
        }
    }
}
