/*
 * Declares the fields behind a Windows Forms window: a typed data set with its table adapters and
 * adapter manager, the binding sources and grids that show its tables, and the date pickers, combo
 * boxes, text boxes, buttons, radio buttons, context menu and report viewer. The declarations hold
 * no logic of their own. In the typed-DataSet pattern these types follow, a table adapter fills a
 * table of the shared data set, and a binding source hands that table's rows to a grid or
 * navigator. A SqlConnection and SqlCommand pair and three plain fields named for dragging sit
 * alongside them.
 */
using System.ComponentModel;
using System.Windows.Forms;
using Microsoft.Reporting.WinForms;
using Microsoft.VisualBasic.PowerPacks;

namespace DordaFen
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class TrialBalanceFrm : Form
    {
        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        /// <summary>
        /// One in-memory data set shared by every table adapter and binding source below. Rows
        /// loaded into it by one adapter are visible to all bindings that read the same table.
        /// </summary>
        private DordaFenDBDataSet _DordaFenDBDataSet;
        private BindingSource _LedgerHeadTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter _LedgerHeadTblTableAdapter;
        /// <summary>
        /// In the typed-DataSet pattern, this manager's UpdateAll saves pending changes of several
        /// tables in one call. It orders inserts, updates and deletes so related rows are written
        /// in a consistent sequence.
        /// </summary>
        private DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;
        /// <summary>
        /// A BindingNavigator drives whatever BindingSource is assigned to it. Its add, delete,
        /// move and position items act on that source's current row. The position box shows a
        /// 1-based index, so the first row reads 1, not 0.
        /// </summary>
        private BindingNavigator _LedgerHeadTblBindingNavigator;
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
        /// <summary>
        /// BindingNavigator has no built-in save action, unlike the add, delete and move items. A
        /// button like this one does nothing until a Click handler is attached to it.
        /// </summary>
        private ToolStripButton _LedgerHeadTblBindingNavigatorSaveItem;
        private DataGridView _LedgerHeadTblDataGridView;
        private DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter _LedgerMainTBLTableAdapter;
        private BindingSource _LedgerMainTBLBindingSource;
        private DataGridView _LedgerMainTBLDataGridView;
        /// <summary>
        /// Each text box column shows the table field named by its DataPropertyName. The field name
        /// here does not tell which table field that is.
        /// </summary>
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
        /// <summary>
        /// DateTimePicker.Value carries a time of day as well as a date. Code that compares it with
        /// stored dates has to account for that time part.
        /// </summary>
        private DateTimePicker _StartDate;
        private DateTimePicker _EndDate;
        /// <summary>
        /// A bound ComboBox takes its list from a DataSource and shows DisplayMember for each item.
        /// SelectedValue then returns the ValueMember of the chosen item.
        /// </summary>
        private ComboBox _BranchCombo;
        private DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;
        private BindingSource _BranchHeadTblBindingSource;
        private BindingSource _AccTBtblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.AccTBtblTableAdapter _AccTBtblTableAdapter;
        private DataGridView _AccTBtblDataGridView;
        private GroupBox _GroupBox1;
        private Panel _Panel3;
        private Button _Button2;
        private Button _Button13;
        private Label _HedderLabel;
        private Panel _Panel1;
        private Button _Button3;
        private Button _Button12;
        private Button _Button11;
        /// <summary>
        /// A PowerPacks RectangleShape is drawn only while it sits inside a ShapeContainer such as
        /// the one declared on the next line.
        /// </summary>
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape2;
        private Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer1;
        private Panel _Panel2;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;
        private DataGridViewTextBoxColumn _LedLedgerType;
        private DataGridViewTextBoxColumn _LedStatementBalance;
        private DataGridViewTextBoxColumn _LedAct;
        private DataGridViewTextBoxColumn _LedgerUnder;
        private DataGridViewTextBoxColumn _LedGroup;
        private Button _Bsheet;
        private Button _TBBtn;
        private Button _PLBtn;
        private TextBox _NetProfitTxt;
        private BindingSource _ItemHeadTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter _ItemHeadTblTableAdapter;
        private BindingSource _TransactionsTBLBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter _TransactionsTBLTableAdapter;
        private DataGridView _ItemHeadTblDataGridView;
        private DataGridViewTextBoxColumn _ItemName;
        private DataGridViewTextBoxColumn _ItemCode;
        private DataGridViewTextBoxColumn _ItemBarcode;
        private DataGridViewTextBoxColumn _ItemAvailableQty;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;
        private DataGridViewTextBoxColumn _ItemCategory;
        private DataGridViewTextBoxColumn _ItemManufacturer;
        private DataGridViewTextBoxColumn _ItemRack;
        private DataGridViewTextBoxColumn _ItemStockValue;
        private Panel _Panel4;
        private DateTimePicker _OldDate;
        private DataGridView _TransactionsTBLDataGridView;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;
        private Button _ViewReport;
        private TextBox _OpeningStk;
        private TextBox _ClosingStk;
        private RadioButton _RadioButton1;
        private RadioButton _RadioButton2;
        private RadioButton _RadioButton3;
        /// <summary>
        /// The WinForms ReportViewer renders a report from the data sources given to it. A local
        /// report shows nothing until its data sources are set and it is refreshed.
        /// </summary>
        private Microsoft.Reporting.WinForms.ReportViewer _ReportViewer1;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;
        private BindingSource _CompanyTBLBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter _CompanyTBLTableAdapter;
        private DataGridView _CompanyTBLDataGridView;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn34;
        /// <summary>
        /// An image column shows either an Image or a byte array holding image data. It does not
        /// show text.
        /// </summary>
        private DataGridViewImageColumn _DataGridViewImageColumn1;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn35;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn39;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn40;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn41;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn47;
        private BindingSource _ReportTittleBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter _ReportTittleTableAdapter;
        private Button _Button4;
        private ComboBox _TemplateCmb;
        private LinkLabel _MoreTemplate;
        private TextBox _RptDateFrmAndToTextBox;
        private TextBox _RptTittleTextBox;
        private TextBox _RptBranchTextBox;
        private GroupBox _GroupBox2;
        private PictureBox _PictureBox1;
        /// <summary>
        /// A System.Windows.Forms.Timer raises Tick on the UI thread, so a Tick handler can touch
        /// controls directly. Ticks only start after Enabled is set to true or Start is called.
        /// </summary>
        private System.Windows.Forms.Timer _Timer1;
        private Button _Button26;
        private Button _Button27;
        private Button _Button28;
        private Button _Button29;
        private Button _Button30;
        private Button _Button24;
        private Button _Button25;
        private Button _Button22;
        private Button _Button23;
        private Button _Button21;
        private Button _Button20;
        private TextBox _PurchaseTot;
        private Button _Button16;
        private Button _Button15;
        private Button _StkValTot;
        private Button _TotStockoutVal;
        private Button _Button17;
        private Button _TotStkinVal;
        private Button _Button14;
        private Button _Button1;
        private TextBox _StoTranOutTxt;
        private Button _Button5;
        private TextBox _DeliveryNoteTxt;
        private Button _Button6;
        private TextBox _JobCardsTxt;
        private Button _Button10;
        private TextBox _StockOutTxt;
        private Button _Button9;
        private TextBox _PurchasertnTxt;
        private Button _Button8;
        private TextBox _ReceiptNotes;
        private Button _Button7;
        private TextBox _StockTransferInTxt;
        private Button _Button18;
        private TextBox _StockInTxt;
        private Button _Button19;
        private TextBox _OpeningStkTxt;
        private Button _Button31;
        private Button _Button32;
        private TextBox _SalesRtnTxt;
        private Button _Button33;
        private TextBox _SalesAmtTxt;
        private DateTimePicker _OpeningstkLastDate;
        private Button _OpeningStockBtn;
        private Button _ClosingStkBtn;
        private Panel _Panel5;
        /// <summary>
        /// This strip groups the template menu items declared below. It opens only for a control
        /// whose ContextMenuStrip property points at it.
        /// </summary>
        private ContextMenuStrip _ContextMenuStrip1;
        private ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;
        private ToolStripMenuItem _ImportNewTemplatesFromStoreToolStripMenuItem;
        private ToolStripMenuItem _ImportTemplatesFromFileToolStripMenuItem;
        private ToolStripMenuItem _CopyTemplateToolStripMenuItem;
        private ToolStripMenuItem _DeleteTemplateToolStripMenuItem;
        private ToolStripMenuItem _RefreshTemplateToolStripMenuItem;
        /// <summary>
        /// The connection starts as null. A SqlCommand runs only after its Connection is set to an
        /// open SqlConnection, and ExecuteReader or ExecuteNonQuery throws if the connection is
        /// closed.
        /// </summary>
        private System.Data.SqlClient.SqlConnection con;
        private System.Data.SqlClient.SqlCommand cmd;
        /// <summary>
        /// Per C# field defaults, drag starts false and both coordinates start at zero until
        /// something assigns them.
        /// </summary>
        private bool drag;
        private int mousex;
        private int mousey;
    }
}
