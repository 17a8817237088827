/*
 * Declares the fields of a Windows Forms window, ZReportPOS, that holds the controls and data
 * objects for a point-of-sale Z report. There are twelve numbered rows of currency and quantity
 * text boxes with total labels, tab pages and grids, and date and time pickers for opening and
 * closing figures. It also holds a typed DataSet with table adapters and binding sources for
 * report, transaction, company, title and summary tables, plus filter tool strips and a report
 * viewer. The fields only declare storage: none has an initializer, so every field is null until
 * code assigns it, and private access keeps them visible only inside ZReportPOS.
 */
using System.ComponentModel;
using System.Windows.Forms;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class ZReportPOS : System.Windows.Forms.Form
    {
        /// <summary>
        /// The container that tracks components owned by the form; like every field here it starts
        /// null, so code that walks or disposes it must check for null first.
        /// </summary>
        private System.ComponentModel.IContainer components;

        /// <summary>
        /// First of twelve numbered rows, 01 to 12, each made of a _CurrencyNN TextBox, a _QtyNN
        /// TextBox and a _TotalNN Label. The declarations run out of numeric order (04 before 03,
        /// 08 down to 05, 12 before 11), so a row is matched only by its two-digit suffix. A Label
        /// cannot be typed into, so each row's total is only ever set from code.
        /// </summary>
        private System.Windows.Forms.TextBox _Currency01;

        private System.Windows.Forms.TextBox _Qty01;

        private System.Windows.Forms.Label _Total01;

        private System.Windows.Forms.Label _Total02;

        private System.Windows.Forms.TextBox _Qty02;

        private System.Windows.Forms.TextBox _Currency02;

        private System.Windows.Forms.Label _Total04;

        private System.Windows.Forms.TextBox _Qty04;

        private System.Windows.Forms.TextBox _Currency04;

        private System.Windows.Forms.Label _Total03;

        private System.Windows.Forms.TextBox _Qty03;

        private System.Windows.Forms.TextBox _Currency03;

        private System.Windows.Forms.Label _Total08;

        private System.Windows.Forms.TextBox _Qty08;

        private System.Windows.Forms.TextBox _Currency08;

        private System.Windows.Forms.Label _Total07;

        private System.Windows.Forms.TextBox _Qty07;

        private System.Windows.Forms.TextBox _Currency07;

        private System.Windows.Forms.Label _Total06;

        private System.Windows.Forms.TextBox _Qty06;

        private System.Windows.Forms.TextBox _Currency06;

        private System.Windows.Forms.Label _Total05;

        private System.Windows.Forms.TextBox _Qty05;

        private System.Windows.Forms.TextBox _Currency05;

        /// <summary>
        /// _Currency12 is declared apart from _Qty12 and _Total12, which come after row 09; it
        /// still belongs to row 12 because rows are matched by suffix.
        /// </summary>
        private System.Windows.Forms.TextBox _Currency12;

        private System.Windows.Forms.Label _Total11;

        private System.Windows.Forms.TextBox _Qty11;

        private System.Windows.Forms.TextBox _Currency11;

        private System.Windows.Forms.Label _Total10;

        private System.Windows.Forms.TextBox _Qty10;

        private System.Windows.Forms.TextBox _Currency10;

        private System.Windows.Forms.Label _Total09;

        private System.Windows.Forms.TextBox _Qty09;

        private System.Windows.Forms.TextBox _Currency09;

        private System.Windows.Forms.TextBox _Qty12;

        private System.Windows.Forms.Label _Total12;

        /// <summary>
        /// Unlike the twelve row totals, _Total13 is a TextBox, so the user can edit it; any value
        /// read back from it is free text and has to be parsed before arithmetic.
        /// </summary>
        private System.Windows.Forms.TextBox _Total13;

        private System.Windows.Forms.Label _Label13;

        /// <summary>
        /// _TabControl1 and _TabControl2 are separate tab sets. Each TabPage shows only inside the
        /// TabControl whose TabPages collection holds it, so the page number in a field name does
        /// not say which control owns the page.
        /// </summary>
        private System.Windows.Forms.TabControl _TabControl1;

        private System.Windows.Forms.TabPage _TabPage1;

        private System.Windows.Forms.TabPage _TabPage2;

        private System.Windows.Forms.ComboBox _ComboBox1;

        /// <summary>
        /// A DateTimePicker's Value is a non-null DateTime bounded by its MinDate and MaxDate.
        /// Assigning a Value outside that range throws ArgumentOutOfRangeException instead of
        /// clamping.
        /// </summary>
        private System.Windows.Forms.DateTimePicker _DatePic;

        /// <summary>
        /// A single typed DataSet instance that the typed table adapters below can fill. Tables
        /// filled through different adapters live side by side in this one object, so refilling one
        /// table leaves the others as they are.
        /// </summary>
        private DordaFenDBDataSet _DordaFenDBDataSet;

        /// <summary>
        /// A BindingSource keeps no rows of its own; it passes on whatever DataSource and
        /// DataMember it is given, along with its own current position, sort and filter.
        /// </summary>
        private System.Windows.Forms.BindingSource _UserAcc2BindingSource;

        /// <summary>
        /// Typed table adapter for the UserAcc2 table; its type lives in the
        /// DordaFenDBDataSetTableAdapters namespace that belongs to the typed DataSet.
        /// </summary>
        private DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter _UserAcc2TableAdapter;

        private System.Windows.Forms.BindingSource _ZPOSReportBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.ZPOSReportTableAdapter _ZPOSReportTableAdapter;

        /// <summary>
        /// Typed-dataset manager that coordinates saves across the table adapters assigned to its
        /// adapter properties. Only adapters actually assigned to it take part in its updates.
        /// </summary>
        private DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        private System.Windows.Forms.DataGridView _ZPOSReportDataGridView;

        /// <summary>
        /// Designer-style query strip: labelled text boxes for branch, user and date next to a
        /// button. ToolStripTextBox.Text is a plain string, so a date typed here carries no date
        /// type until code parses it, and a bad entry fails only at that point.
        /// </summary>
        private System.Windows.Forms.ToolStrip _FillByBranchUserDateToolStrip;

        private System.Windows.Forms.ToolStripLabel _ZBranchToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _ZBranchToolStripTextBox;

        private System.Windows.Forms.ToolStripLabel _ZUserToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _ZUserToolStripTextBox;

        private System.Windows.Forms.ToolStripLabel _ZdateToolStripLabel;

        private System.Windows.Forms.ToolStripTextBox _ZdateToolStripTextBox;

        private System.Windows.Forms.ToolStripButton _FillByBranchUserDateToolStripButton;

        private System.Windows.Forms.Button _Button3;

        private System.Windows.Forms.Label _Total;

        /// <summary>
        /// Opening and closing cash and bank amounts are entered in TextBoxes, so they arrive as
        /// text. The Save labels nearby are Labels and cannot be edited by the user.
        /// </summary>
        private System.Windows.Forms.TextBox _ZOpeningBankTextBox;

        private System.Windows.Forms.TextBox _ZOpeningCashTextBox;

        private System.Windows.Forms.Label _ZOpeningSaveLabel1;

        /// <summary>
        /// _Shift1Btn and _Shift2Btn are two separate buttons; any link between them and the radio
        /// buttons or _ShiftLBL is made by event handlers, not by these declarations.
        /// </summary>
        private System.Windows.Forms.Button _Shift2Btn;

        private System.Windows.Forms.Button _Shift1Btn;

        /// <summary>
        /// RadioButtons with AutoCheck clear each other only when they share the same parent
        /// container. The adjacent declarations of _RadioButton1 and _RadioButton2, or of
        /// _CloseRadio and _Openradio, do not group them by themselves.
        /// </summary>
        private System.Windows.Forms.RadioButton _RadioButton2;

        private System.Windows.Forms.RadioButton _RadioButton1;

        private System.Windows.Forms.TextBox _ZOpeningTimeTextBox;

        /// <summary>
        /// Date and time pickers for the shift window: _starttimepicker and _startdatepicker on the
        /// opening side, _ZClosingdateDateTimePicker on the closing side. _ZOpeningTimeTextBox and
        /// _ZClosingTimeTextBox hold times as text.
        /// </summary>
        private System.Windows.Forms.DateTimePicker _starttimepicker;

        private System.Windows.Forms.TextBox _ZClosingTimeTextBox;

        private System.Windows.Forms.Label _ZClosingSaveLabel1;

        private System.Windows.Forms.TextBox _ZClosingBankTextBox;

        private System.Windows.Forms.TextBox _ZClosingCashTextBox;

        private System.Windows.Forms.DateTimePicker _startdatepicker;

        private System.Windows.Forms.DateTimePicker _ZClosingdateDateTimePicker;

        private System.Windows.Forms.TabPage _TabPage3;

        /// <summary>
        /// Typed adapter and grid for the TransactionSingleTBL table; its rows reach a grid through
        /// one of the three TransactionSingleTBL binding sources.
        /// </summary>
        private System.Windows.Forms.BindingSource _TransactionSingleTBLBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter _TransactionSingleTBLTableAdapter;

        private System.Windows.Forms.DataGridView _TransactionSingleTBLDataGridView;

        /// <summary>
        /// Second query strip, with branch, user, shift and two date boxes; the two date boxes
        /// (_MSDate and _MSDate2) are entered as separate strings.
        /// </summary>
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

        /// <summary>
        /// _MSDate2ToolStripTextBox is a second date entry on the same strip as
        /// _MSDateToolStripTextBox; both are plain text until parsed.
        /// </summary>
        private System.Windows.Forms.ToolStripTextBox _MSDate2ToolStripTextBox;

        private System.Windows.Forms.ToolStripButton _FillByBranchUserShiftDateToolStripButton;

        private System.Windows.Forms.Label _ShiftLBL;

        /// <summary>
        /// Panels 1 to 14 and TableLayoutPanels 1 to 4 only arrange other controls. Which controls
        /// sit in which container is set through their Controls collections, not by the order of
        /// these fields.
        /// </summary>
        private System.Windows.Forms.Panel _Panel1;

        private System.Windows.Forms.Panel _Panel10;

        private System.Windows.Forms.Button _CloseBtn;

        private System.Windows.Forms.TableLayoutPanel _TableLayoutPanel1;

        private System.Windows.Forms.Panel _Panel2;

        private System.Windows.Forms.Panel _Panel3;

        private System.Windows.Forms.Label _Label2;

        private System.Windows.Forms.Label _Label1;

        private System.Windows.Forms.TableLayoutPanel _TableLayoutPanel2;

        private System.Windows.Forms.Panel _Panel4;

        private System.Windows.Forms.Panel _Panel5;

        private System.Windows.Forms.Button _Button1;

        /// <summary>
        /// Second binding source over the same base name as _TransactionSingleTBLBindingSource.
        /// Each BindingSource keeps its own position, sort and filter, so two grids on the same
        /// table can move through it independently.
        /// </summary>
        private System.Windows.Forms.BindingSource _TransactionSingleTBLBindingSource1;

        private System.Windows.Forms.TableLayoutPanel _TableLayoutPanel3;

        private System.Windows.Forms.TabControl _TabControl2;

        private System.Windows.Forms.TabPage _TabPage4;

        private System.Windows.Forms.TabPage _TabPage5;

        private System.Windows.Forms.TableLayoutPanel _TableLayoutPanel4;

        private System.Windows.Forms.Panel _Panel6;

        /// <summary>
        /// Labels in the Z report area for times, branch, shift, user, opening, sales, returns, net
        /// and variation figures. Like all Labels they are set only from code, so each shown value
        /// is whatever code last wrote there.
        /// </summary>
        private System.Windows.Forms.Label _ZClosingTimeLabel1;

        private System.Windows.Forms.Label _ZOpeningTimeLabel1;

        private System.Windows.Forms.Label _ZBranchLabel1;

        private System.Windows.Forms.Label _ZShiftLabel1;

        private System.Windows.Forms.Label _ZUserLabel1;

        private System.Windows.Forms.Label _Label21;

        private System.Windows.Forms.Label _Label17;

        private System.Windows.Forms.Label _Label10;

        private System.Windows.Forms.Label _Label4;

        private System.Windows.Forms.Label _Label3;

        private System.Windows.Forms.Label _ZVariationsLabel1;

        private System.Windows.Forms.Label _ZClosingBankLabel2;

        private System.Windows.Forms.Label _ZClosingCashLabel2;

        private System.Windows.Forms.Label _ZNetBankSalesLabel3;

        private System.Windows.Forms.Label _ZNetCashSalesLabel3;

        private System.Windows.Forms.Label _ZOpeningBankLabel4;

        private System.Windows.Forms.Label _ZOpeningCashLabel4;

        private System.Windows.Forms.Label _ZNetBankLabel1;

        private System.Windows.Forms.Label _ZNetBankSalesLabel1;

        private System.Windows.Forms.Label _ZBankReturnLabel1;

        private System.Windows.Forms.Label _ZBankSalesLabel1;

        private System.Windows.Forms.Label _ZOpeningBankLabel2;

        private System.Windows.Forms.Label _ZNetCashLabel1;

        private System.Windows.Forms.Button _Button2;

        private System.Windows.Forms.Label _ZNetCashSalesLabel1;

        private System.Windows.Forms.Label _ZCashReturnLabel1;

        private System.Windows.Forms.Label _ZCashSalesLabel1;

        private System.Windows.Forms.Label _ZOpeningCashLabel2;

        /// <summary>
        /// _DataGridView1, _DataGridView2 and _DataGridView3 are grids whose data source is
        /// assigned elsewhere in the class; their column fields are among the numbered
        /// DataGridViewTextBoxColumn fields.
        /// </summary>
        private System.Windows.Forms.DataGridView _DataGridView1;

        private System.Windows.Forms.Button _doneBtn;

        private System.Windows.Forms.Label _Label27;

        private System.Windows.Forms.Panel _Panel7;

        private System.Windows.Forms.TabPage _TabPage6;

        private System.Windows.Forms.Panel _Panel9;

        /// <summary>
        /// Report viewer from the Microsoft.Reporting.WinForms library. The form type depends on
        /// that assembly at run time, so it must be present wherever ZReportPOS is loaded.
        /// </summary>
        private Microsoft.Reporting.WinForms.ReportViewer _ReportViewer1;

        private System.Windows.Forms.Panel _Panel8;

        /// <summary>
        /// Binding source, grid and adapter for the CompanyTBL table. Its column set includes one
        /// DataGridViewImageColumn, _DataGridViewImageColumn1, which shows image cell values rather
        /// than text.
        /// </summary>
        private System.Windows.Forms.BindingSource _CompanyTBLBindingSource;

        private System.Windows.Forms.DataGridView _CompanyTBLDataGridView;

        /// <summary>
        /// Grid columns are numbered without gaps being meaningful: numbers skip (26 and 27 sit
        /// apart, 64 to 95 do not appear) and are interleaved across grids. A column belongs to a
        /// grid only through that grid's Columns collection.
        /// </summary>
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

        /// <summary>
        /// Adapter, binding source and grid for the ReportTittle table, spelled as it stands;
        /// _DataGridViewTextBoxColumn41 to 46 are declared right after it.
        /// </summary>
        private System.Windows.Forms.BindingSource _ReportTittleBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter _ReportTittleTableAdapter;

        private System.Windows.Forms.DataGridView _ReportTittleDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn41;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;

        /// <summary>
        /// Template controls: _templates is a ComboBox for choosing a template, and _MoreTemplate
        /// is a LinkLabel that raises a LinkClicked event when clicked.
        /// </summary>
        private System.Windows.Forms.Button _pvtemplagridbtn;

        private System.Windows.Forms.Button _Button4;

        private System.Windows.Forms.LinkLabel _MoreTemplate;

        private System.Windows.Forms.ComboBox _templates;

        /// <summary>
        /// The context menu holds six template items: redesign, copy, delete, refresh, download and
        /// import. A ContextMenuStrip appears only on controls whose ContextMenuStrip property
        /// points at it.
        /// </summary>
        private System.Windows.Forms.ContextMenuStrip _ContextMenuStrip1;

        private System.Windows.Forms.ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;

        private System.Windows.Forms.ToolStripMenuItem _CopyTemplateToolStripMenuItem;

        private System.Windows.Forms.ToolStripMenuItem _DeleteTemplateToolStripMenuItem;

        private System.Windows.Forms.ToolStripMenuItem _RefreshTemplateToolStripMenuItem;

        private System.Windows.Forms.ToolStripMenuItem _DownloadTemplatesToolStripMenuItem;

        private System.Windows.Forms.ToolStripMenuItem _ImportTemplateToolStripMenuItem;

        private System.Windows.Forms.Panel _Panel11;

        /// <summary>
        /// _reportgeneratedtime and _generatedatpicker are two separate pickers; each keeps its own
        /// Value, so setting one does not change the other.
        /// </summary>
        private System.Windows.Forms.DateTimePicker _reportgeneratedtime;

        private System.Windows.Forms.DateTimePicker _generatedatpicker;

        private System.Windows.Forms.Button _PrintBtn;

        private System.Windows.Forms.Panel _Panel12;

        private System.Windows.Forms.RadioButton _CloseRadio;

        private System.Windows.Forms.RadioButton _Openradio;

        private System.Windows.Forms.Label _ZCollectionSysLabel1;

        private System.Windows.Forms.Label _ZCollectionCountedLabel1;

        private System.Windows.Forms.Panel _Panel13;

        /// <summary>
        /// A third query strip that repeats branch, user and date entries; its fields carry a
        /// trailing 1 so they do not clash with the earlier strip's field names.
        /// </summary>
        private System.Windows.Forms.ToolStrip _FillByBranchUserDateEqToolStrip;

        private System.Windows.Forms.ToolStripLabel _ZBranchToolStripLabel1;

        private System.Windows.Forms.ToolStripTextBox _ZBranchToolStripTextBox1;

        private System.Windows.Forms.ToolStripLabel _ZUserToolStripLabel1;

        private System.Windows.Forms.ToolStripTextBox _ZUserToolStripTextBox1;

        private System.Windows.Forms.ToolStripLabel _ZdateToolStripLabel1;

        private System.Windows.Forms.ToolStripTextBox _ZdateToolStripTextBox1;

        private System.Windows.Forms.ToolStripButton _FillByBranchUserDateEqToolStripButton;

        private System.Windows.Forms.TabPage _TabPage7;

        private System.Windows.Forms.TabPage _TabPage8;

        private System.Windows.Forms.TabPage _TabPage9;

        /// <summary>
        /// Adapters and binding sources for four summary tables: MOPSummary, MOPBankSummary,
        /// MOPCreditSummary and MOPEmployeeSummary. Each adapter fills only its own table in the
        /// shared DataSet.
        /// </summary>
        private System.Windows.Forms.BindingSource _MOPSummaryBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.MOPSummaryTableAdapter _MOPSummaryTableAdapter;

        private System.Windows.Forms.BindingSource _MOPBankSummaryBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.MOPBankSummaryTableAdapter _MOPBankSummaryTableAdapter;

        private System.Windows.Forms.BindingSource _MOPCreditSummaryBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.MOPCreditSummaryTableAdapter _MOPCreditSummaryTableAdapter;

        private System.Windows.Forms.DataGridView _MOPBankSummaryDataGridView;

        private System.Windows.Forms.DataGridView _MOPCreditSummaryDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn98;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn99;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn100;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn103;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn104;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn105;

        /// <summary>
        /// _SummaryBTN is a Button; any fill of the summary tables it starts is wired through its
        /// Click event.
        /// </summary>
        private System.Windows.Forms.Button _SummaryBTN;

        private System.Windows.Forms.DataGridView _MOPSummaryDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn96;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn97;

        /// <summary>
        /// Some columns carry descriptive names (_MOPSalesRtn, _MSDateTime, _MSMOPCashAccount,
        /// _MSMOPBankAccount, _MSMOPCreditAccount, _ZBranch) in place of numbers. They are still
        /// plain DataGridViewTextBoxColumn fields and follow the same Columns-collection rule.
        /// </summary>
        private System.Windows.Forms.DataGridViewTextBoxColumn _MOPSalesRtn;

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

        private System.Windows.Forms.TabPage _TabPage10;

        private System.Windows.Forms.BindingSource _MOPEmployeeSummaryBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.MOPEmployeeSummaryTableAdapter _MOPEmployeeSummaryTableAdapter;

        private System.Windows.Forms.DataGridView _MOPEmployeeSummaryDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn108;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn109;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn110;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn111;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn112;

        private System.Windows.Forms.Panel _Panel14;

        private System.Windows.Forms.DataGridView _DataGridView2;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn50;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn51;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn52;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn53;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn54;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn55;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn56;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn57;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn58;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn59;

        /// <summary>
        /// Third binding source over the TransactionSingleTBL name, with its own independent
        /// position, sort and filter like the other two.
        /// </summary>
        private System.Windows.Forms.BindingSource _TransactionSingleTBLBindingSource2;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

        private System.Windows.Forms.DataGridViewTextBoxColumn _ZBranch;

        private System.Windows.Forms.Label _ZClosingSaveLabel3;

        private System.Windows.Forms.DataGridView _DataGridView3;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn60;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn61;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn62;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn63;

        /// <summary>
        /// A second binding source over the ZPOSReport name; as a separate BindingSource it can
        /// show the same report table with its own current row, sort and filter.
        /// </summary>
        private System.Windows.Forms.BindingSource _ZPOSReportBindingSource1;

        private System.Windows.Forms.Label _ZClosingSaveLabel5;

        private System.Windows.Forms.Label _ZOpeningSaveLabel3;

        /// <summary>
        /// SqlConnection held as a field with no initializer, so it is null until assigned.
        /// SqlConnection is IDisposable and keeps an open server connection until Close or Dispose
        /// is called on it.
        /// </summary>
        private global::System.Data.SqlClient.SqlConnection conRT;
        /// <summary>
        /// SqlCommand field, null until assigned; it can run only after its Connection property is
        /// set to an open SqlConnection such as conRT.
        /// </summary>
        private global::System.Data.SqlClient.SqlCommand cmdRT;
    }
}
