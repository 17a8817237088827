using System.ComponentModel;
using System.Windows.Forms;
using DordaFen.Properties;
using Microsoft.Reporting.WinForms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;

namespace DordaFen
{
    [DesignerGenerated()]
    public partial class ZReportFrm : Form
    {
        private IContainer components;

        private System.Windows.Forms.BindingSource _UserAcc2BindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter _UserAcc2TableAdapter;

        private DordaFenDBDataSet _DordaFenDBDataSet;

        private System.Windows.Forms.BindingSource _ZPOSReportBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.ZPOSReportTableAdapter _ZPOSReportTableAdapter;

        private DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        private System.Windows.Forms.ToolStrip _FillByBranchUserDateToolStrip;

        private System.Windows.Forms.ToolStripLabel _ZBranchToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _ZBranchToolStripTextBox;

        private System.Windows.Forms.ToolStripLabel _ZUserToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _ZUserToolStripTextBox;

        private System.Windows.Forms.ToolStripLabel _ZdateToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _ZdateToolStripTextBox;

        private System.Windows.Forms.ToolStripButton _FillByBranchUserDateToolStripButton;

        private System.Windows.Forms.BindingSource _TransactionSingleTBLBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter _TransactionSingleTBLTableAdapter;

        private System.Windows.Forms.ToolStrip _FillByBranchUserShiftDateToolStrip;

        private System.Windows.Forms.ToolStripLabel _MSBranchToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _MSBranchToolStripTextBox;

        private System.Windows.Forms.ToolStripLabel _MSUserToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _MSUserToolStripTextBox;

        private System.Windows.Forms.ToolStripLabel _MSShiftToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _MSShiftToolStripTextBox;

        private System.Windows.Forms.ToolStripLabel _MSDateToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _MSDateToolStripTextBox;

        private System.Windows.Forms.ToolStripLabel _MSDate2ToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _MSDate2ToolStripTextBox;

        private System.Windows.Forms.ToolStripButton _FillByBranchUserShiftDateToolStripButton;

        private System.Windows.Forms.Panel _Panel1;

        private System.Windows.Forms.Panel _Panel10;

        private System.Windows.Forms.Button _CloseBtn;

        private System.Windows.Forms.BindingSource _TransactionSingleTBLBindingSource1;

        private System.Windows.Forms.Label _Label27;

        private System.Windows.Forms.BindingSource _CompanyTBLBindingSource;

        private System.Windows.Forms.DataGridView _CompanyTBLDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;

        private System.Windows.Forms.DataGridViewImageColumn _DataGridViewImageColumn1;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn23;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn35;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn39;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn40;

        private DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter _CompanyTBLTableAdapter;

        private System.Windows.Forms.BindingSource _ReportTittleBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter _ReportTittleTableAdapter;

        private System.Windows.Forms.DataGridView _ReportTittleDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn41;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;

        private ContextMenuStrip _ContextMenuStrip1;

        private ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;

        private ToolStripMenuItem _CopyTemplateToolStripMenuItem;

        private ToolStripMenuItem _DeleteTemplateToolStripMenuItem;

        private ToolStripMenuItem _RefreshTemplateToolStripMenuItem;

        private ToolStripMenuItem _DownloadTemplatesToolStripMenuItem;

        private ToolStripMenuItem _ImportTemplateToolStripMenuItem;

        private System.Windows.Forms.Panel _Panel11;

        private System.Windows.Forms.DateTimePicker _reportgeneratedtime;

        private System.Windows.Forms.DateTimePicker _generatedatpicker;

        private System.Windows.Forms.ToolStrip _FillByBranchUserDateEqToolStrip;

        private System.Windows.Forms.ToolStripLabel _ZBranchToolStripLabel1;

        private System.Windows.Forms.ToolStripTextBox _ZBranchToolStripTextBox1;

        private System.Windows.Forms.ToolStripLabel _ZUserToolStripLabel1;

        private System.Windows.Forms.ToolStripTextBox _ZUserToolStripTextBox1;

        private System.Windows.Forms.ToolStripLabel _ZdateToolStripLabel1;

        private System.Windows.Forms.ToolStripTextBox _ZdateToolStripTextBox1;

        private System.Windows.Forms.ToolStripButton _FillByBranchUserDateEqToolStripButton;

        private System.Windows.Forms.BindingSource _MOPSummaryBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.MOPSummaryTableAdapter _MOPSummaryTableAdapter;

        private System.Windows.Forms.BindingSource _MOPBankSummaryBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.MOPBankSummaryTableAdapter _MOPBankSummaryTableAdapter;

        private System.Windows.Forms.BindingSource _MOPCreditSummaryBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.MOPCreditSummaryTableAdapter _MOPCreditSummaryTableAdapter;

        private System.Windows.Forms.Button _SummaryBTN;

        private System.Windows.Forms.BindingSource _BranchHeadTblBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;

        private System.Windows.Forms.ToolStrip _FillByDateRangeToolStrip;

        private System.Windows.Forms.ToolStripLabel _ZdateToolStripLabel2;

        private System.Windows.Forms.ToolStripTextBox _ZdateToolStripTextBox2;

        private System.Windows.Forms.ToolStripLabel _Zdate2ToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _Zdate2ToolStripTextBox;

        private System.Windows.Forms.ToolStripButton _FillByDateRangeToolStripButton;

        private System.Windows.Forms.Button _SearchBtn;

        private System.Windows.Forms.DateTimePicker _ToDT;

        private System.Windows.Forms.DateTimePicker _FromDT;

        private System.Windows.Forms.ComboBox _UserCmb;

        private System.Windows.Forms.ComboBox _BranchCombo;

        private System.Windows.Forms.DataGridView _ZPOSReportDataGridView;

        private System.Windows.Forms.TabControl _TabControl2;

        private System.Windows.Forms.TabPage _TabPage1;

        private System.Windows.Forms.Panel _Panel6;

        private System.Windows.Forms.Label _ZCollectionCountedLabel1;

        private System.Windows.Forms.Label _ZCollectionSysLabel1;

        private System.Windows.Forms.Label _ZClosingTimeLabel1;

        private System.Windows.Forms.Label _ZOpeningTimeLabel1;

        private System.Windows.Forms.Label _ZBranchLabel1;

        private System.Windows.Forms.Label _ZShiftLabel1;

        private System.Windows.Forms.Label _ZUserLabel1;

        private System.Windows.Forms.Label _Label21;

        private System.Windows.Forms.Label _Label4;

        private System.Windows.Forms.Label _Label3;

        private System.Windows.Forms.Label _ZVariationsLabel1;

        private System.Windows.Forms.Label _ZClosingBankLabel2;

        private System.Windows.Forms.Label _ZClosingCashLabel2;

        private System.Windows.Forms.Label _ZNetBankLabel1;

        private System.Windows.Forms.Label _ZNetBankSalesLabel1;

        private System.Windows.Forms.Label _ZBankReturnLabel1;

        private System.Windows.Forms.Label _ZBankSalesLabel1;

        private System.Windows.Forms.Label _ZOpeningBankLabel2;

        private System.Windows.Forms.Label _ZNetCashLabel1;

        private System.Windows.Forms.Label _ZNetCashSalesLabel1;

        private System.Windows.Forms.Label _ZCashReturnLabel1;

        private System.Windows.Forms.Label _ZCashSalesLabel1;

        private System.Windows.Forms.Label _ZOpeningCashLabel2;

        private System.Windows.Forms.TabPage _TabPage2;

        private System.Windows.Forms.DataGridView _TransactionSingleTBLDataGridView;

        private System.Windows.Forms.TabPage _TabPage4;

        private System.Windows.Forms.DataGridView _DataGridView1;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn47;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn48;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn49;

        private System.Windows.Forms.TabPage _TabPage5;

        private System.Windows.Forms.DataGridView _MOPSummaryDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn96;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn97;

        private System.Windows.Forms.DataGridViewTextBoxColumn _MOPSalesRtn;

        private System.Windows.Forms.TabPage _TabPage7;

        private System.Windows.Forms.DataGridView _MOPBankSummaryDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn98;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn99;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn100;

        private System.Windows.Forms.TabPage _TabPage8;

        private System.Windows.Forms.DataGridView _MOPCreditSummaryDataGridView;

        private System.Windows.Forms.TabPage _TabPage9;

        private System.Windows.Forms.Panel _Panel12;

        private System.Windows.Forms.Button _pvtemplagridbtn;

        private System.Windows.Forms.Button _Button4;

        private System.Windows.Forms.LinkLabel _MoreTemplate;

        private System.Windows.Forms.ComboBox _templates;

        private Microsoft.Reporting.WinForms.ReportViewer _ReportViewer1;

        private System.Windows.Forms.Button _Button1;

        private System.Windows.Forms.Button _Button2;

        private System.Windows.Forms.Button _Button3;

        private System.Windows.Forms.Label _Label1;

        private System.Windows.Forms.Panel _Panel2;

        private RectangleShape _RectangleShape2;

        private ShapeContainer _ShapeContainer1;

        private System.Windows.Forms.Panel _Panel3;

        private System.Windows.Forms.CheckBox _CheckBox1;

        private System.Windows.Forms.CheckBox _AllCheck;

        private System.Windows.Forms.BindingSource _MOPEmployeeSummaryBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.MOPEmployeeSummaryTableAdapter _MOPEmployeeSummaryTableAdapter;

        private System.Windows.Forms.DataGridView _MOPEmployeeSummaryDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn50;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn103;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn104;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn105;

        private System.Windows.Forms.DataGridViewTextBoxColumn _MSDateTime;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn34;

        private System.Windows.Forms.DataGridViewTextBoxColumn _MSMOPCashAccount;

        private System.Windows.Forms.DataGridViewTextBoxColumn _MSMOPBankAccount;

        private System.Windows.Forms.DataGridViewTextBoxColumn _MSMOPCreditAccount;

        private System.Windows.Forms.TabPage _TabPage3;

        private System.Windows.Forms.Label _Label2;

        private System.Windows.Forms.Button _Button6;

        private System.Windows.Forms.Button _Button5;

        private System.Data.SqlClient.SqlConnection conRT;

        private System.Data.SqlClient.SqlCommand cmdRT;

        private bool drag;

        private int mousex;

        private int mousey;

        private System.Windows.Forms.DataGridViewTextBoxColumn _Zdate;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZUser;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZShift;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZBranch;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZOpeningTime;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZClosingTime;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZCollectionSys;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZCollectionCounted;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZVariations;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZOpeningSave;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZClosingSave;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZIDDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZdateDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZUserDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZShiftDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZOpeningCashDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZOpeningBankDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZOpeningSaveDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZClosingCashDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZClosingBankDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZClosingSaveDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZCashSalesDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZCashReturnDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZNetCashSalesDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZNetCashDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZBankSalesDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZBankReturnDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZNetBankSalesDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZNetBankDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZCollectionSysDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZCollectionCountedDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZVariationsDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZBranchDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZOpeningTimeDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZClosingTimeDataGridViewTextBoxColumn;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZClosingdateDataGridViewTextBoxColumn;
    }
}
