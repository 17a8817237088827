/*
 * Builds a borderless work-in-progress dashboard window. The left column lists WIP stages for the
 * category picked in a combo box. The right side is a five-tab area for the WIP list,
 * transactions, notes, a ledger statement and profit analysis. Every binding source reads from the
 * one DordaFenDBDataSet instance, so the category combo, stage grid, WIP grid and statement grid
 * show tables of a single in-memory dataset, filled through their table adapters.
 * InitializeComponent creates, configures and nests every control, and the fields keep references
 * for the rest of the partial class.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Runtime.Remoting.Messaging;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace DordaFen
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class WIP_Dashboard : System.Windows.Forms.Form
    {
        /// <summary>
        /// Owns every component created with it as the constructor argument: the navigator, binding
        /// sources, context menu and both timers. Disposing this container therefore disposes them
        /// together.
        /// </summary>
        private System.ComponentModel.IContainer components;

        /// <summary>
        /// Created hidden, yet bound to WIPStagesBindingSource with its move, position, count, add
        /// and delete items wired in. Moving through it moves the same current row the stage grid
        /// shows.
        /// </summary>
        internal System.Windows.Forms.BindingNavigator WIPStagesBindingNavigator;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem;
        /// <summary>
        /// Points at the WIPStages table of the shared dataset. The stage grid and the hidden
        /// navigator both read it, so they share one current row.
        /// </summary>
        internal System.Windows.Forms.BindingSource WIPStagesBindingSource;
        /// <summary>
        /// Shows only the WIPStage column, read-only and filling the width, with no headers and
        /// 40-pixel rows. The SortOrder column is bound but hidden. Users cannot add or delete rows
        /// here, so rows change only through the data source.
        /// </summary>
        internal System.Windows.Forms.DataGridView WIPStagesDataGridView;
        /// <summary>
        /// This strip and the other FillBy strips are created with Visible set to false. Each holds
        /// labelled text boxes and a text button, and none appears on the form as laid out.
        /// </summary>
        internal System.Windows.Forms.ToolStrip FillByStatusBranchToolStrip;
        internal System.Windows.Forms.ToolStripLabel ProjectStatusToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox ProjectStatusToolStripTextBox;
        internal System.Windows.Forms.ToolStripLabel ProjBranchToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox ProjBranchToolStripTextBox;
        internal System.Windows.Forms.ToolStripButton FillByStatusBranchToolStripButton;
        internal System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem;
        internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator;
        internal System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem;
        internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem;
        internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2;
        internal System.Windows.Forms.ToolStripButton WIPStagesBindingNavigatorSaveItem;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3;
        internal System.Windows.Forms.Button AddStageButton;
        internal System.Windows.Forms.Button EditStageBtn;
        /// <summary>
        /// Sits in StagePanel, which starts hidden, next to SaveSortOrder, which also starts
        /// hidden.
        /// </summary>
        internal System.Windows.Forms.CheckBox StageReOrderCheck;
        internal System.Windows.Forms.Button SaveSortOrder;
        internal System.Windows.Forms.Button DeletStageBtn;
        /// <summary>
        /// The only button in the WIP tab's bottom strip that starts disabled; New, Attach and Edit
        /// start enabled.
        /// </summary>
        internal System.Windows.Forms.Button DeleteBtn;
        internal System.Windows.Forms.Button NewBtn;
        internal System.Windows.Forms.Button Button7;
        /// <summary>
        /// The "X" button at (1051, 0) lies over the right end of the teal title bar. With
        /// FormBorderStyle set to None, the form has no system caption or close box of its own.
        /// </summary>
        internal System.Windows.Forms.Button Button4;
        /// <summary>
        /// A 33-pixel teal bar docked to the top that serves as the visible title of the borderless
        /// form.
        /// </summary>
        internal System.Windows.Forms.Label MoveLbl;
        /// <summary>
        /// A shape with a 6-pixel teal border at (881, 676). That point is below the 619-pixel
        /// client height, so the shape starts outside the visible area.
        /// </summary>
        internal Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape2;
        internal Microsoft.VisualBasic.PowerPacks.ShapeContainer ShapeContainer1;
        /// <summary>
        /// The left column, 258 wide at (9, 41). Panel8 docks to the top (51 high), while
        /// StagePanel (38) and Panel9 (29) dock to the bottom. The grid fills what is left: 567 -
        /// 51 - 29 - 38 = 449, matching its 258x449 size.
        /// </summary>
        internal System.Windows.Forms.Panel Panel1;
        internal System.Windows.Forms.Panel Panel9;
        internal System.Windows.Forms.LinkLabel LinkLabel2;
        internal System.Windows.Forms.Panel Panel8;
        /// <summary>
        /// Lists the WIPCategory values of WIPCategoryHeadBindingSource. DropDownList allows only
        /// listed entries, and choosing one moves that binding source's current row.
        /// </summary>
        internal System.Windows.Forms.ComboBox ComboBox1;
        internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.Panel StagePanel;
        internal System.Windows.Forms.LinkLabel LinkLabel1;
        /// <summary>
        /// Placed at (1033, 47), just inside TabControl1, which spans x 273 to 1136 from y 44. It
        /// therefore sits on the tab header row.
        /// </summary>
        internal System.Windows.Forms.CheckBox UpdateStagesChk;
        /// <summary>
        /// Bound read-only to TransactionSingleTBL but placed at x 1166, past the 1143-pixel client
        /// width, so it is not in view as laid out.
        /// </summary>
        internal System.Windows.Forms.DataGridView TransactionSingleTBLDataGridView;
        internal System.Windows.Forms.BindingSource TransactionSingleTBLBindingSource;
        /// <summary>
        /// Also placed at x 1166, outside the client area. Unlike the grid above, it is not set
        /// read-only.
        /// </summary>
        internal System.Windows.Forms.DataGridView LedgerVoucherTBLDataGridView;
        internal System.Windows.Forms.BindingSource LedgerVoucherTBLBindingSource;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn110;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn106;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn109;
        internal System.Windows.Forms.DataGridViewTextBoxColumn LedSinDebitLedger;
        internal System.Windows.Forms.DataGridViewTextBoxColumn LedSinCreditLedger;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn118;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSDate;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn5;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn7;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSParyt;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSReference;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn27;
        internal System.Windows.Forms.ToolStrip FillByMSBranchMSWIPRefToolStrip;
        internal System.Windows.Forms.ToolStripLabel MSBranchToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox MSBranchToolStripTextBox;
        internal System.Windows.Forms.ToolStripLabel MSWIPRefToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox MSWIPRefToolStripTextBox;
        internal System.Windows.Forms.ToolStripButton FillByMSBranchMSWIPRefToolStripButton;
        internal System.Windows.Forms.ToolStrip FillByPBToolStrip;
        internal System.Windows.Forms.ToolStripLabel LedSingProjectRefToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox LedSingProjectRefToolStripTextBox;
        internal System.Windows.Forms.ToolStripLabel LedSinBranchToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox LedSinBranchToolStripTextBox;
        internal System.Windows.Forms.ToolStripButton FillByPBToolStripButton;
        /// <summary>
        /// Offers four search modes: WIP Number, Job Ref, Customer and Mob Number. No SelectedIndex
        /// is set, so it starts with no selection.
        /// </summary>
        internal System.Windows.Forms.ComboBox ItemSearchModeComboBox;
        internal System.Windows.Forms.TextBox SearchText2;
        /// <summary>
        /// A 462x32 teal button at (6, 8) whose fore and hover colours equal its back colour, used
        /// as the search bar's backdrop. It is added to TabPage1 after SearchText2 and the mode
        /// combo, so both draw above it. The combo (x 341 to 464) also covers the right part of the
        /// text box (x 49 to 466).
        /// </summary>
        internal System.Windows.Forms.Button Button29;
        /// <summary>
        /// Flat-button tabs with five pages; page 0 (WIP) is selected at start.
        /// </summary>
        internal System.Windows.Forms.TabControl TabControl1;
        internal System.Windows.Forms.TabPage TabPage1;
        internal System.Windows.Forms.TabPage TabPage2;
        internal System.Windows.Forms.TabPage TabPage3;
        internal System.Windows.Forms.TabPage TabPage4;
        internal System.Windows.Forms.TabPage TabPage5;
        /// <summary>
        /// Bound to ProjectHeadBindingSource with 23 columns, of which only seven are visible: WIP
        /// No., Job Ref, Description (fill), Customer, Mobile No, Status and Date Modified. It is
        /// read-only with full-row selection.
        /// </summary>
        internal System.Windows.Forms.DataGridView ProjectHeadDataGridView;
        /// <summary>
        /// Neither the grid nor its columns have a data binding, so its rows must be added
        /// directly. Amount uses "N3", so 1234.5 shows as 1,234.500 in an en-US culture, and Date
        /// uses the short-date "d" format.
        /// </summary>
        internal System.Windows.Forms.DataGridView SummaryGrid;
        internal System.Windows.Forms.DataGridViewTextBoxColumn VcDate;
        internal System.Windows.Forms.DataGridViewTextBoxColumn Voucher;
        internal System.Windows.Forms.DataGridViewTextBoxColumn Number;
        internal System.Windows.Forms.DataGridViewTextBoxColumn Party;
        internal System.Windows.Forms.DataGridViewTextBoxColumn Ref;
        internal System.Windows.Forms.DataGridViewTextBoxColumn Amount;
        internal System.Windows.Forms.Panel Panel2;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.Panel Panel3;
        internal System.Windows.Forms.Button Button3;
        /// <summary>
        /// Holds voucher entries split by separators, with Receipt and Payment sub-menus.
        /// InitializeComponent does not assign it as any control's ContextMenuStrip.
        /// </summary>
        internal System.Windows.Forms.ContextMenuStrip ContextMenuStrip4;
        internal System.Windows.Forms.ToolStripMenuItem SalesToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem CashMemoToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ServiceRegisterToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem POSToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem SalesReturnToolStripMenuItem;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator1;
        internal System.Windows.Forms.ToolStripMenuItem PurchaseToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem LocalPurchaseToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem PurchaseReturnToolStripMenuItem;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator2;
        internal System.Windows.Forms.ToolStripMenuItem ByReceiveReceiptToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ReceiptToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ReceiptFromCustomersToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem DiscountAllowedToCustomersToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem WriteOffUncollectableBillsToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ToPayPaymentToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem PaymentToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem PaymentToSuppliersToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem DiscountReceivedFromSuppliersToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem AccountAdjustmentJournalToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem FundTransferContraToolStripMenuItem;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator4;
        internal System.Windows.Forms.ToolStripMenuItem SalesOrderToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem QuotationToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem PurchaseOrderToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ReceiptNoteToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem DeliveryNoteToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ProformaInvoiceToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ProductionToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem JobCardToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem StockTransferToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem LocationTransferToolStripMenuItem;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator3;
        internal System.Windows.Forms.ToolStripMenuItem OpeningStockToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem StockAdjustmentINToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem StockAdjustmentOUTToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem PhysicalStockToolStripMenuItem;
        /// <summary>
        /// WIPLabel, CutomerLBL and DescriptionLBL start empty. They sit at x 70 beside the
        /// captions "WIP No.:", "Customer :" and "Description:" in rows at y 2, 17 and 32.
        /// </summary>
        internal System.Windows.Forms.Label WIPLabel;
        internal System.Windows.Forms.Label CutomerLBL;
        internal System.Windows.Forms.Label DescriptionLBL;
        /// <summary>
        /// At (286, 546) and 620 wide, this panel is added to the form before TabControl1, so it
        /// draws above the tab pages' bottom strip. It ends at x 906, left of NewBtn, which starts
        /// at 277 + 3 + 632 = 912.
        /// </summary>
        internal System.Windows.Forms.Panel Panel7;
        /// <summary>
        /// Given a 2000 ms interval but not enabled here.
        /// </summary>
        internal System.Windows.Forms.Timer Timer1;
        internal System.Windows.Forms.DataGridView VoucherSummaryGrid;
        internal System.Windows.Forms.DataGridViewTextBoxColumn SMVoucher;
        internal System.Windows.Forms.DataGridViewTextBoxColumn SMTotal;
        /// <summary>
        /// The statement grid shows Date, Voucher, Vc No., two Ledger columns, wrapping Narration,
        /// and Dr, Cr and Balance in "N2". Because NullValue is null, database nulls in those
        /// amount cells show blank.
        /// </summary>
        internal System.Windows.Forms.DataGridView LedgerMainTBLDataGridView;
        internal System.Windows.Forms.BindingSource LedgerMainTBLBindingSource;
        internal System.Windows.Forms.DataGridView ProjectWIPCategoryDataGridView;
        internal System.Windows.Forms.Panel Panel4;
        internal System.Windows.Forms.Button Button1;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.Panel Panel5;
        internal System.Windows.Forms.Button Button2;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn22;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn23;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn24;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn21;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn20;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn6;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn8;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn9;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn10;
        internal System.Windows.Forms.DataGridViewTextBoxColumn Ledger2;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn11;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn12;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn13;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn14;
        internal System.Windows.Forms.DataGridViewTextBoxColumn LedVoucherType;
        internal System.Windows.Forms.DataGridViewTextBoxColumn LedID;
        internal System.Windows.Forms.Button TransactionsBtn;
        /// <summary>
        /// Serializes with IncludeSchema. Every binding source on the form uses this one instance.
        /// </summary>
        internal DordaFenDBDataSet DordaFenDBDataSet;
        /// <summary>
        /// This and the other five table adapters set ClearBeforeFill, so each Fill empties its
        /// table first. Refilling stages for another category therefore replaces rows rather than
        /// appending them.
        /// </summary>
        internal DordaFenDBDataSetTableAdapters.WIPStagesTableAdapter WIPStagesTableAdapter;
        /// <summary>
        /// Only the ProjectHead and WIPStages adapters are assigned; all others are null. UpdateAll
        /// through this manager writes just those two tables, inserting, then updating, then
        /// deleting, with no dataset backup.
        /// </summary>
        internal DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager;
        internal DordaFenDBDataSetTableAdapters.ProjectHeadTableAdapter ProjectHeadTableAdapter;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn26;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectRefNo;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectDescription;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectCustomer;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectCustomerMobile;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectReference;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectSupervaisor;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectAssignedPersons;
        /// <summary>
        /// A button column given automatic sort mode, so clicking its header sorts by status, which
        /// button columns do not do by default.
        /// </summary>
        internal System.Windows.Forms.DataGridViewButtonColumn ProjectStatus;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectCustomerAddress;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectLocation;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectStartDate;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectEndDate;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn1;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectDetails;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectEstimatedAmount;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectCustom1;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectCustom2;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectCustom3;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectCustom4;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectCustom5;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DateModified;
        internal System.Windows.Forms.DataGridViewTextBoxColumn ProjectWIPCategory;
        internal System.Windows.Forms.BindingSource ProjectHeadBindingSource;
        internal System.Windows.Forms.Button EditBtn;
        internal DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter TransactionSingleTBLTableAdapter;
        internal DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter LedgerVoucherTBLTableAdapter;
        internal DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter LedgerMainTBLTableAdapter;
        internal DordaFenDBDataSetTableAdapters.WIPCategoryHeadTableAdapter WIPCategoryHeadTableAdapter;
        /// <summary>
        /// Feeds ComboBox1 from the WIPCategoryHead table of the shared dataset.
        /// </summary>
        internal System.Windows.Forms.BindingSource WIPCategoryHeadBindingSource;
        internal System.Windows.Forms.ToolStrip FillByStatusBranchWIPCategoryToolStrip;
        internal System.Windows.Forms.ToolStripLabel ProjectStatusToolStripLabel1;
        internal System.Windows.Forms.ToolStripTextBox ProjectStatusToolStripTextBox1;
        internal System.Windows.Forms.ToolStripLabel ProjBranchToolStripLabel1;
        internal System.Windows.Forms.ToolStripTextBox ProjBranchToolStripTextBox1;
        internal System.Windows.Forms.ToolStripLabel ProjectWIPCategoryToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox ProjectWIPCategoryToolStripTextBox;
        internal System.Windows.Forms.ToolStripButton FillByStatusBranchWIPCategoryToolStripButton;
        /// <summary>
        /// Enabled from creation at the Timer default interval of 100 ms, unlike Timer1.
        /// </summary>
        internal System.Windows.Forms.Timer Timer2;
        internal System.Windows.Forms.Panel Panel6;
        internal System.Windows.Forms.Button RefreshBtn;
        internal System.Windows.Forms.ToolStrip FillByLedgerBranchWIPRefToolStrip;
        internal System.Windows.Forms.ToolStripLabel LedLedgerNameToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox LedLedgerNameToolStripTextBox;
        internal System.Windows.Forms.ToolStripLabel LedBranchToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox LedBranchToolStripTextBox;
        internal System.Windows.Forms.ToolStripLabel ProjectOrWIPRefToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox ProjectOrWIPRefToolStripTextBox;
        internal System.Windows.Forms.ToolStripButton FillByLedgerBranchWIPRefToolStripButton;

        /// <summary>
        /// Creates every object first, then calls BeginInit on grids, binding sources and the
        /// dataset and SuspendLayout on containers, so bindings and sizes settle once at the end.
        /// EndInit, ResumeLayout and PerformLayout close them in the same order. Controls added
        /// earlier to a collection draw above later ones, which decides the overlaps of Panel7, the
        /// search bar and ShapeContainer1 (added last, so it is bottom-most). Label22, Label24 and
        /// Label26 are locals, reachable afterwards only through Panel7.
        /// </summary>
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            Label Label22;
            Label Label24;
            Label Label26;
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(WIP_Dashboard));
            DataGridViewCellStyle DataGridViewCellStyle1 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle2 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle3 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle4 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle5 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle6 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle7 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle8 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle9 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle10 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle11 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle12 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle13 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle14 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle15 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle16 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle17 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle18 = new DataGridViewCellStyle();
            WIPStagesBindingNavigator = new BindingNavigator(components);
            BindingNavigatorAddNewItem = new ToolStripButton();
            WIPStagesBindingSource = new BindingSource(components);
            this.DordaFenDBDataSet = new DordaFenDBDataSet();
            BindingNavigatorCountItem = new ToolStripLabel();
            BindingNavigatorDeleteItem = new ToolStripButton();
            BindingNavigatorMoveFirstItem = new ToolStripButton();
            BindingNavigatorMovePreviousItem = new ToolStripButton();
            BindingNavigatorSeparator = new ToolStripSeparator();
            BindingNavigatorPositionItem = new ToolStripTextBox();
            BindingNavigatorSeparator1 = new ToolStripSeparator();
            BindingNavigatorMoveNextItem = new ToolStripButton();
            BindingNavigatorMoveLastItem = new ToolStripButton();
            BindingNavigatorSeparator2 = new ToolStripSeparator();
            WIPStagesBindingNavigatorSaveItem = new ToolStripButton();
            WIPStagesDataGridView = new DataGridView();
            DataGridViewTextBoxColumn2 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn3 = new DataGridViewTextBoxColumn();
            FillByStatusBranchToolStrip = new ToolStrip();
            ProjectStatusToolStripLabel = new ToolStripLabel();
            ProjectStatusToolStripTextBox = new ToolStripTextBox();
            ProjBranchToolStripLabel = new ToolStripLabel();
            ProjBranchToolStripTextBox = new ToolStripTextBox();
            FillByStatusBranchToolStripButton = new ToolStripButton();
            AddStageButton = new Button();
            EditStageBtn = new Button();
            StageReOrderCheck = new CheckBox();
            SaveSortOrder = new Button();
            DeletStageBtn = new Button();
            DeleteBtn = new Button();
            NewBtn = new Button();
            Button7 = new Button();
            Button4 = new Button();
            MoveLbl = new Label();
            RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
            ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            Panel1 = new Panel();
            Panel9 = new Panel();
            LinkLabel2 = new LinkLabel();
            Panel8 = new Panel();
            ComboBox1 = new ComboBox();
            WIPCategoryHeadBindingSource = new BindingSource(components);
            Label2 = new Label();
            StagePanel = new Panel();
            LinkLabel1 = new LinkLabel();
            UpdateStagesChk = new CheckBox();
            TransactionSingleTBLDataGridView = new DataGridView();
            MSDate = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn5 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn7 = new DataGridViewTextBoxColumn();
            MSParyt = new DataGridViewTextBoxColumn();
            MSReference = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn27 = new DataGridViewTextBoxColumn();
            TransactionSingleTBLBindingSource = new BindingSource(components);
            LedgerVoucherTBLDataGridView = new DataGridView();
            DataGridViewTextBoxColumn110 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn106 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn109 = new DataGridViewTextBoxColumn();
            LedSinDebitLedger = new DataGridViewTextBoxColumn();
            LedSinCreditLedger = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn118 = new DataGridViewTextBoxColumn();
            LedgerVoucherTBLBindingSource = new BindingSource(components);
            FillByMSBranchMSWIPRefToolStrip = new ToolStrip();
            MSBranchToolStripLabel = new ToolStripLabel();
            MSBranchToolStripTextBox = new ToolStripTextBox();
            MSWIPRefToolStripLabel = new ToolStripLabel();
            MSWIPRefToolStripTextBox = new ToolStripTextBox();
            FillByMSBranchMSWIPRefToolStripButton = new ToolStripButton();
            FillByPBToolStrip = new ToolStrip();
            LedSingProjectRefToolStripLabel = new ToolStripLabel();
            LedSingProjectRefToolStripTextBox = new ToolStripTextBox();
            LedSinBranchToolStripLabel = new ToolStripLabel();
            LedSinBranchToolStripTextBox = new ToolStripTextBox();
            FillByPBToolStripButton = new ToolStripButton();
            ItemSearchModeComboBox = new ComboBox();
            SearchText2 = new TextBox();
            Button29 = new Button();
            TabControl1 = new TabControl();
            TabPage1 = new TabPage();
            ProjectHeadDataGridView = new DataGridView();
            DataGridViewTextBoxColumn26 = new DataGridViewTextBoxColumn();
            ProjectRefNo = new DataGridViewTextBoxColumn();
            ProjectDescription = new DataGridViewTextBoxColumn();
            ProjectCustomer = new DataGridViewTextBoxColumn();
            ProjectCustomerMobile = new DataGridViewTextBoxColumn();
            ProjectReference = new DataGridViewTextBoxColumn();
            ProjectSupervaisor = new DataGridViewTextBoxColumn();
            ProjectAssignedPersons = new DataGridViewTextBoxColumn();
            ProjectStatus = new DataGridViewButtonColumn();
            ProjectCustomerAddress = new DataGridViewTextBoxColumn();
            ProjectLocation = new DataGridViewTextBoxColumn();
            ProjectStartDate = new DataGridViewTextBoxColumn();
            ProjectEndDate = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn1 = new DataGridViewTextBoxColumn();
            ProjectDetails = new DataGridViewTextBoxColumn();
            ProjectEstimatedAmount = new DataGridViewTextBoxColumn();
            ProjectCustom1 = new DataGridViewTextBoxColumn();
            ProjectCustom2 = new DataGridViewTextBoxColumn();
            ProjectCustom3 = new DataGridViewTextBoxColumn();
            ProjectCustom4 = new DataGridViewTextBoxColumn();
            ProjectCustom5 = new DataGridViewTextBoxColumn();
            DateModified = new DataGridViewTextBoxColumn();
            ProjectWIPCategory = new DataGridViewTextBoxColumn();
            ProjectHeadBindingSource = new BindingSource(components);
            Panel6 = new Panel();
            EditBtn = new Button();
            TabPage2 = new TabPage();
            VoucherSummaryGrid = new DataGridView();
            SMVoucher = new DataGridViewTextBoxColumn();
            SMTotal = new DataGridViewTextBoxColumn();
            SummaryGrid = new DataGridView();
            VcDate = new DataGridViewTextBoxColumn();
            Voucher = new DataGridViewTextBoxColumn();
            Number = new DataGridViewTextBoxColumn();
            Party = new DataGridViewTextBoxColumn();
            Ref = new DataGridViewTextBoxColumn();
            Amount = new DataGridViewTextBoxColumn();
            Panel2 = new Panel();
            TransactionsBtn = new Button();
            RefreshBtn = new Button();
            TabPage3 = new TabPage();
            Panel3 = new Panel();
            Button3 = new Button();
            Label3 = new Label();
            TabPage4 = new TabPage();
            LedgerMainTBLDataGridView = new DataGridView();
            DataGridViewTextBoxColumn4 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn23 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn24 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn21 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn6 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn8 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn9 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn10 = new DataGridViewTextBoxColumn();
            Ledger2 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn11 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn12 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn14 = new DataGridViewTextBoxColumn();
            LedVoucherType = new DataGridViewTextBoxColumn();
            LedID = new DataGridViewTextBoxColumn();
            LedgerMainTBLBindingSource = new BindingSource(components);
            Panel4 = new Panel();
            Button1 = new Button();
            TabPage5 = new TabPage();
            Label1 = new Label();
            Panel5 = new Panel();
            Button2 = new Button();
            FillByLedgerBranchWIPRefToolStrip = new ToolStrip();
            LedLedgerNameToolStripLabel = new ToolStripLabel();
            LedLedgerNameToolStripTextBox = new ToolStripTextBox();
            LedBranchToolStripLabel = new ToolStripLabel();
            LedBranchToolStripTextBox = new ToolStripTextBox();
            ProjectOrWIPRefToolStripLabel = new ToolStripLabel();
            ProjectOrWIPRefToolStripTextBox = new ToolStripTextBox();
            FillByLedgerBranchWIPRefToolStripButton = new ToolStripButton();
            ContextMenuStrip4 = new ContextMenuStrip(components);
            SalesToolStripMenuItem = new ToolStripMenuItem();
            CashMemoToolStripMenuItem = new ToolStripMenuItem();
            ServiceRegisterToolStripMenuItem = new ToolStripMenuItem();
            POSToolStripMenuItem = new ToolStripMenuItem();
            SalesReturnToolStripMenuItem = new ToolStripMenuItem();
            ToolStripSeparator1 = new ToolStripSeparator();
            PurchaseToolStripMenuItem = new ToolStripMenuItem();
            LocalPurchaseToolStripMenuItem = new ToolStripMenuItem();
            PurchaseReturnToolStripMenuItem = new ToolStripMenuItem();
            ToolStripSeparator2 = new ToolStripSeparator();
            ByReceiveReceiptToolStripMenuItem = new ToolStripMenuItem();
            ReceiptToolStripMenuItem = new ToolStripMenuItem();
            ReceiptFromCustomersToolStripMenuItem = new ToolStripMenuItem();
            DiscountAllowedToCustomersToolStripMenuItem = new ToolStripMenuItem();
            WriteOffUncollectableBillsToolStripMenuItem = new ToolStripMenuItem();
            ToPayPaymentToolStripMenuItem = new ToolStripMenuItem();
            PaymentToolStripMenuItem = new ToolStripMenuItem();
            PaymentToSuppliersToolStripMenuItem = new ToolStripMenuItem();
            DiscountReceivedFromSuppliersToolStripMenuItem = new ToolStripMenuItem();
            AccountAdjustmentJournalToolStripMenuItem = new ToolStripMenuItem();
            FundTransferContraToolStripMenuItem = new ToolStripMenuItem();
            ToolStripSeparator4 = new ToolStripSeparator();
            SalesOrderToolStripMenuItem = new ToolStripMenuItem();
            QuotationToolStripMenuItem = new ToolStripMenuItem();
            PurchaseOrderToolStripMenuItem = new ToolStripMenuItem();
            ReceiptNoteToolStripMenuItem = new ToolStripMenuItem();
            DeliveryNoteToolStripMenuItem = new ToolStripMenuItem();
            ProformaInvoiceToolStripMenuItem = new ToolStripMenuItem();
            ProductionToolStripMenuItem = new ToolStripMenuItem();
            JobCardToolStripMenuItem = new ToolStripMenuItem();
            StockTransferToolStripMenuItem = new ToolStripMenuItem();
            LocationTransferToolStripMenuItem = new ToolStripMenuItem();
            ToolStripSeparator3 = new ToolStripSeparator();
            OpeningStockToolStripMenuItem = new ToolStripMenuItem();
            StockAdjustmentINToolStripMenuItem = new ToolStripMenuItem();
            StockAdjustmentOUTToolStripMenuItem = new ToolStripMenuItem();
            PhysicalStockToolStripMenuItem = new ToolStripMenuItem();
            WIPLabel = new Label();
            CutomerLBL = new Label();
            DescriptionLBL = new Label();
            Panel7 = new Panel();
            Timer1 = new Timer(components);
            WIPStagesTableAdapter = new DordaFenDBDataSetTableAdapters.WIPStagesTableAdapter();
            TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            ProjectHeadTableAdapter = new DordaFenDBDataSetTableAdapters.ProjectHeadTableAdapter();
            TransactionSingleTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter();
            LedgerVoucherTBLTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter();
            LedgerMainTBLTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter();
            WIPCategoryHeadTableAdapter = new DordaFenDBDataSetTableAdapters.WIPCategoryHeadTableAdapter();
            FillByStatusBranchWIPCategoryToolStrip = new ToolStrip();
            ProjectStatusToolStripLabel1 = new ToolStripLabel();
            ProjectStatusToolStripTextBox1 = new ToolStripTextBox();
            ProjBranchToolStripLabel1 = new ToolStripLabel();
            ProjBranchToolStripTextBox1 = new ToolStripTextBox();
            ProjectWIPCategoryToolStripLabel = new ToolStripLabel();
            ProjectWIPCategoryToolStripTextBox = new ToolStripTextBox();
            FillByStatusBranchWIPCategoryToolStripButton = new ToolStripButton();
            Timer2 = new Timer(components);
            Label22 = new Label();
            Label24 = new Label();
            Label26 = new Label();
            ((ISupportInitialize)WIPStagesBindingNavigator).BeginInit();
            WIPStagesBindingNavigator.SuspendLayout();
            ((ISupportInitialize)WIPStagesBindingSource).BeginInit();
            ((ISupportInitialize)this.DordaFenDBDataSet).BeginInit();
            ((ISupportInitialize)WIPStagesDataGridView).BeginInit();
            FillByStatusBranchToolStrip.SuspendLayout();
            Panel1.SuspendLayout();
            Panel9.SuspendLayout();
            Panel8.SuspendLayout();
            ((ISupportInitialize)WIPCategoryHeadBindingSource).BeginInit();
            StagePanel.SuspendLayout();
            ((ISupportInitialize)TransactionSingleTBLDataGridView).BeginInit();
            ((ISupportInitialize)TransactionSingleTBLBindingSource).BeginInit();
            ((ISupportInitialize)LedgerVoucherTBLDataGridView).BeginInit();
            ((ISupportInitialize)LedgerVoucherTBLBindingSource).BeginInit();
            FillByMSBranchMSWIPRefToolStrip.SuspendLayout();
            FillByPBToolStrip.SuspendLayout();
            TabControl1.SuspendLayout();
            TabPage1.SuspendLayout();
            ((ISupportInitialize)ProjectHeadDataGridView).BeginInit();
            ((ISupportInitialize)ProjectHeadBindingSource).BeginInit();
            Panel6.SuspendLayout();
            TabPage2.SuspendLayout();
            ((ISupportInitialize)VoucherSummaryGrid).BeginInit();
            ((ISupportInitialize)SummaryGrid).BeginInit();
            Panel2.SuspendLayout();
            TabPage3.SuspendLayout();
            Panel3.SuspendLayout();
            TabPage4.SuspendLayout();
            ((ISupportInitialize)LedgerMainTBLDataGridView).BeginInit();
            ((ISupportInitialize)LedgerMainTBLBindingSource).BeginInit();
            Panel4.SuspendLayout();
            TabPage5.SuspendLayout();
            Panel5.SuspendLayout();
            FillByLedgerBranchWIPRefToolStrip.SuspendLayout();
            ContextMenuStrip4.SuspendLayout();
            Panel7.SuspendLayout();
            FillByStatusBranchWIPCategoryToolStrip.SuspendLayout();
            SuspendLayout();
            // 
            // Label22
            // 
            Label22.AutoSize = true;
            Label22.Location = new Point(5, 32);
            Label22.Name = "Label22";
            Label22.Size = new Size(63, 13);
            Label22.TabIndex = 4;
            Label22.Text = "Description:";
            // 
            // Label24
            // 
            Label24.AutoSize = true;
            Label24.Location = new Point(5, 17);
            Label24.Name = "Label24";
            Label24.Size = new Size(57, 13);
            Label24.TabIndex = 2;
            Label24.Text = "Customer :";
            // 
            // Label26
            // 
            Label26.AutoSize = true;
            Label26.Location = new Point(5, 2);
            Label26.Name = "Label26";
            Label26.Size = new Size(51, 13);
            Label26.TabIndex = 0;
            Label26.Text = "WIP No.:";
            // 
            // WIPStagesBindingNavigator
            // 
            WIPStagesBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            WIPStagesBindingNavigator.BindingSource = WIPStagesBindingSource;
            WIPStagesBindingNavigator.CountItem = BindingNavigatorCountItem;
            WIPStagesBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            WIPStagesBindingNavigator.Items.AddRange(new ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, WIPStagesBindingNavigatorSaveItem });
            WIPStagesBindingNavigator.Location = new Point(0, 0);
            WIPStagesBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            WIPStagesBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            WIPStagesBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            WIPStagesBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            WIPStagesBindingNavigator.Name = "WIPStagesBindingNavigator";
            WIPStagesBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            WIPStagesBindingNavigator.Size = new Size(1075, 25);
            WIPStagesBindingNavigator.TabIndex = 0;
            WIPStagesBindingNavigator.Text = "BindingNavigator1";
            WIPStagesBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            BindingNavigatorAddNewItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorAddNewItem.Image = (Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorAddNewItem.Size = new Size(23, 22);
            BindingNavigatorAddNewItem.Text = "Add new";
            // 
            // WIPStagesBindingSource
            // 
            WIPStagesBindingSource.DataMember = "WIPStages";
            WIPStagesBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema;
            // 
            // BindingNavigatorCountItem
            // 
            BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
            BindingNavigatorCountItem.Size = new Size(35, 22);
            BindingNavigatorCountItem.Text = "of {0}";
            BindingNavigatorCountItem.ToolTipText = "Total number of items";
            // 
            // BindingNavigatorDeleteItem
            // 
            BindingNavigatorDeleteItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorDeleteItem.Image = (Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
            BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorDeleteItem.Size = new Size(23, 22);
            BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            BindingNavigatorMoveFirstItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem.Image = (Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem.Size = new Size(23, 22);
            BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            BindingNavigatorMovePreviousItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem.Image = (Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem.Size = new Size(23, 22);
            BindingNavigatorMovePreviousItem.Text = "Move previous";
            // 
            // BindingNavigatorSeparator
            // 
            BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
            BindingNavigatorSeparator.Size = new Size(6, 25);
            // 
            // BindingNavigatorPositionItem
            // 
            BindingNavigatorPositionItem.AccessibleName = "Position";
            BindingNavigatorPositionItem.AutoSize = false;
            BindingNavigatorPositionItem.Font = new Font("Segoe UI", 9F);
            BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
            BindingNavigatorPositionItem.Size = new Size(50, 23);
            BindingNavigatorPositionItem.Text = "0";
            BindingNavigatorPositionItem.ToolTipText = "Current position";
            // 
            // BindingNavigatorSeparator1
            // 
            BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
            BindingNavigatorSeparator1.Size = new Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem
            // 
            BindingNavigatorMoveNextItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveNextItem.Image = (Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
            BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveNextItem.Size = new Size(23, 22);
            BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            BindingNavigatorMoveLastItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem.Image = (Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem.Size = new Size(23, 22);
            BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            BindingNavigatorSeparator2.Size = new Size(6, 25);
            // 
            // WIPStagesBindingNavigatorSaveItem
            // 
            WIPStagesBindingNavigatorSaveItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            WIPStagesBindingNavigatorSaveItem.Image = (Image)resources.GetObject("WIPStagesBindingNavigatorSaveItem.Image");
            WIPStagesBindingNavigatorSaveItem.Name = "WIPStagesBindingNavigatorSaveItem";
            WIPStagesBindingNavigatorSaveItem.Size = new Size(23, 22);
            WIPStagesBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // WIPStagesDataGridView
            // 
            WIPStagesDataGridView.AllowUserToAddRows = false;
            WIPStagesDataGridView.AllowUserToDeleteRows = false;
            WIPStagesDataGridView.AutoGenerateColumns = false;
            WIPStagesDataGridView.BackgroundColor = Color.Gainsboro;
            WIPStagesDataGridView.BorderStyle = BorderStyle.None;
            WIPStagesDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.None;
            WIPStagesDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            WIPStagesDataGridView.ColumnHeadersVisible = false;
            WIPStagesDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn3 });
            WIPStagesDataGridView.DataSource = WIPStagesBindingSource;
            DataGridViewCellStyle1.Alignment = DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle1.BackColor = Color.Gainsboro;
            DataGridViewCellStyle1.Font = new Font("Microsoft Sans Serif", 12F, FontStyle.Regular, GraphicsUnit.Point, 0);
            DataGridViewCellStyle1.ForeColor = SystemColors.ControlText;
            DataGridViewCellStyle1.SelectionBackColor = SystemColors.Highlight;
            DataGridViewCellStyle1.SelectionForeColor = SystemColors.HighlightText;
            DataGridViewCellStyle1.WrapMode = DataGridViewTriState.False;
            WIPStagesDataGridView.DefaultCellStyle = DataGridViewCellStyle1;
            WIPStagesDataGridView.Dock = DockStyle.Fill;
            WIPStagesDataGridView.Location = new Point(0, 51);
            WIPStagesDataGridView.Name = "WIPStagesDataGridView";
            WIPStagesDataGridView.RowHeadersVisible = false;
            WIPStagesDataGridView.RowTemplate.Height = 40;
            WIPStagesDataGridView.Size = new Size(258, 449);
            WIPStagesDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn2
            // 
            DataGridViewTextBoxColumn2.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn2.DataPropertyName = "WIPStage";
            DataGridViewTextBoxColumn2.HeaderText = "Stage";
            DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            DataGridViewTextBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "SortOrder";
            DataGridViewTextBoxColumn3.HeaderText = "Order";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.Visible = false;
            DataGridViewTextBoxColumn3.Width = 50;
            // 
            // FillByStatusBranchToolStrip
            // 
            FillByStatusBranchToolStrip.Items.AddRange(new ToolStripItem[] { ProjectStatusToolStripLabel, ProjectStatusToolStripTextBox, ProjBranchToolStripLabel, ProjBranchToolStripTextBox, FillByStatusBranchToolStripButton });
            FillByStatusBranchToolStrip.Location = new Point(274, 0);
            FillByStatusBranchToolStrip.Name = "FillByStatusBranchToolStrip";
            FillByStatusBranchToolStrip.Size = new Size(809, 25);
            FillByStatusBranchToolStrip.TabIndex = 3;
            FillByStatusBranchToolStrip.Text = "FillByStatusBranchToolStrip";
            FillByStatusBranchToolStrip.Visible = false;
            // 
            // ProjectStatusToolStripLabel
            // 
            ProjectStatusToolStripLabel.Name = "ProjectStatusToolStripLabel";
            ProjectStatusToolStripLabel.Size = new Size(79, 22);
            ProjectStatusToolStripLabel.Text = "ProjectStatus:";
            // 
            // ProjectStatusToolStripTextBox
            // 
            ProjectStatusToolStripTextBox.Font = new Font("Segoe UI", 9F);
            ProjectStatusToolStripTextBox.Name = "ProjectStatusToolStripTextBox";
            ProjectStatusToolStripTextBox.Size = new Size(100, 25);
            // 
            // ProjBranchToolStripLabel
            // 
            ProjBranchToolStripLabel.Name = "ProjBranchToolStripLabel";
            ProjBranchToolStripLabel.Size = new Size(68, 22);
            ProjBranchToolStripLabel.Text = "ProjBranch:";
            // 
            // ProjBranchToolStripTextBox
            // 
            ProjBranchToolStripTextBox.Font = new Font("Segoe UI", 9F);
            ProjBranchToolStripTextBox.Name = "ProjBranchToolStripTextBox";
            ProjBranchToolStripTextBox.Size = new Size(100, 25);
            // 
            // FillByStatusBranchToolStripButton
            // 
            FillByStatusBranchToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByStatusBranchToolStripButton.Name = "FillByStatusBranchToolStripButton";
            FillByStatusBranchToolStripButton.Size = new Size(108, 22);
            FillByStatusBranchToolStripButton.Text = "FillByStatusBranch";
            // 
            // AddStageButton
            // 
            AddStageButton.BackColor = Color.Teal;
            AddStageButton.FlatAppearance.BorderSize = 0;
            AddStageButton.FlatAppearance.MouseDownBackColor = Color.Olive;
            AddStageButton.FlatAppearance.MouseOverBackColor = Color.Olive;
            AddStageButton.FlatStyle = FlatStyle.Flat;
            AddStageButton.ForeColor = Color.White;
            AddStageButton.Location = new Point(5, 8);
            AddStageButton.Name = "AddStageButton";
            AddStageButton.Size = new Size(38, 23);
            AddStageButton.TabIndex = 4;
            AddStageButton.Text = "New";
            AddStageButton.UseVisualStyleBackColor = false;
            // 
            // EditStageBtn
            // 
            EditStageBtn.BackColor = Color.Teal;
            EditStageBtn.FlatAppearance.BorderSize = 0;
            EditStageBtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            EditStageBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            EditStageBtn.FlatStyle = FlatStyle.Flat;
            EditStageBtn.ForeColor = Color.White;
            EditStageBtn.Location = new Point(44, 8);
            EditStageBtn.Name = "EditStageBtn";
            EditStageBtn.Size = new Size(38, 23);
            EditStageBtn.TabIndex = 5;
            EditStageBtn.Text = "Edit";
            EditStageBtn.UseVisualStyleBackColor = false;
            // 
            // StageReOrderCheck
            // 
            StageReOrderCheck.AutoSize = true;
            StageReOrderCheck.BackColor = Color.Gainsboro;
            StageReOrderCheck.FlatStyle = FlatStyle.Flat;
            StageReOrderCheck.ForeColor = Color.Black;
            StageReOrderCheck.Location = new Point(188, 18);
            StageReOrderCheck.Name = "StageReOrderCheck";
            StageReOrderCheck.Size = new Size(73, 17);
            StageReOrderCheck.TabIndex = 6;
            StageReOrderCheck.Text = "Sort Stage";
            StageReOrderCheck.UseVisualStyleBackColor = false;
            // 
            // SaveSortOrder
            // 
            SaveSortOrder.BackColor = Color.Teal;
            SaveSortOrder.FlatAppearance.BorderSize = 0;
            SaveSortOrder.FlatAppearance.MouseDownBackColor = Color.Olive;
            SaveSortOrder.FlatAppearance.MouseOverBackColor = Color.Olive;
            SaveSortOrder.FlatStyle = FlatStyle.Flat;
            SaveSortOrder.ForeColor = Color.White;
            SaveSortOrder.Location = new Point(122, 8);
            SaveSortOrder.Name = "SaveSortOrder";
            SaveSortOrder.Size = new Size(62, 23);
            SaveSortOrder.TabIndex = 7;
            SaveSortOrder.Text = "Save";
            SaveSortOrder.UseVisualStyleBackColor = false;
            SaveSortOrder.Visible = false;
            // 
            // DeletStageBtn
            // 
            DeletStageBtn.BackColor = Color.Teal;
            DeletStageBtn.FlatAppearance.BorderSize = 0;
            DeletStageBtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            DeletStageBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            DeletStageBtn.FlatStyle = FlatStyle.Flat;
            DeletStageBtn.ForeColor = Color.White;
            DeletStageBtn.Location = new Point(83, 8);
            DeletStageBtn.Name = "DeletStageBtn";
            DeletStageBtn.Size = new Size(38, 23);
            DeletStageBtn.TabIndex = 8;
            DeletStageBtn.Text = "Del";
            DeletStageBtn.UseVisualStyleBackColor = false;
            // 
            // DeleteBtn
            // 
            DeleteBtn.BackColor = Color.DarkRed;
            DeleteBtn.BackgroundImageLayout = ImageLayout.Stretch;
            DeleteBtn.Enabled = false;
            DeleteBtn.FlatAppearance.BorderColor = Color.White;
            DeleteBtn.FlatAppearance.BorderSize = 0;
            DeleteBtn.FlatAppearance.MouseDownBackColor = Color.DarkGoldenrod;
            DeleteBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            DeleteBtn.FlatStyle = FlatStyle.Flat;
            DeleteBtn.Font = new Font("Arial", 8.25F);
            DeleteBtn.ForeColor = Color.White;
            DeleteBtn.Image = (Image)resources.GetObject("DeleteBtn.Image");
            DeleteBtn.ImageAlign = ContentAlignment.TopCenter;
            DeleteBtn.Location = new Point(794, 3);
            DeleteBtn.Name = "DeleteBtn";
            DeleteBtn.Size = new Size(52, 55);
            DeleteBtn.TabIndex = 793;
            DeleteBtn.Text = "Delete";
            DeleteBtn.TextAlign = ContentAlignment.BottomCenter;
            DeleteBtn.UseVisualStyleBackColor = false;
            // 
            // NewBtn
            // 
            NewBtn.BackColor = Color.DarkGreen;
            NewBtn.BackgroundImageLayout = ImageLayout.Zoom;
            NewBtn.FlatAppearance.BorderColor = Color.White;
            NewBtn.FlatAppearance.BorderSize = 0;
            NewBtn.FlatAppearance.MouseDownBackColor = Color.DarkGoldenrod;
            NewBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            NewBtn.FlatStyle = FlatStyle.Flat;
            NewBtn.Font = new Font("Arial", 8.25F);
            NewBtn.ForeColor = Color.White;
            NewBtn.Image = (Image)resources.GetObject("NewBtn.Image");
            NewBtn.ImageAlign = ContentAlignment.TopCenter;
            NewBtn.Location = new Point(632, 3);
            NewBtn.Name = "NewBtn";
            NewBtn.Size = new Size(52, 55);
            NewBtn.TabIndex = 791;
            NewBtn.Text = "New";
            NewBtn.TextAlign = ContentAlignment.BottomCenter;
            NewBtn.UseVisualStyleBackColor = false;
            // 
            // Button7
            // 
            Button7.BackColor = Color.Indigo;
            Button7.BackgroundImageLayout = ImageLayout.Stretch;
            Button7.FlatAppearance.BorderColor = Color.White;
            Button7.FlatAppearance.BorderSize = 0;
            Button7.FlatAppearance.MouseDownBackColor = Color.DarkGoldenrod;
            Button7.FlatAppearance.MouseOverBackColor = Color.Olive;
            Button7.FlatStyle = FlatStyle.Flat;
            Button7.Font = new Font("Arial", 8.25F);
            Button7.ForeColor = Color.White;
            Button7.Image = (Image)resources.GetObject("Button7.Image");
            Button7.ImageAlign = ContentAlignment.TopCenter;
            Button7.Location = new Point(686, 3);
            Button7.Name = "Button7";
            Button7.Size = new Size(52, 55);
            Button7.TabIndex = 795;
            Button7.Text = "Attach";
            Button7.TextAlign = ContentAlignment.BottomCenter;
            Button7.UseVisualStyleBackColor = false;
            // 
            // Button4
            // 
            Button4.BackColor = Color.Teal;
            Button4.BackgroundImageLayout = ImageLayout.Stretch;
            Button4.FlatAppearance.BorderColor = Color.White;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = Color.Olive;
            Button4.FlatAppearance.MouseOverBackColor = Color.Olive;
            Button4.FlatStyle = FlatStyle.Flat;
            Button4.Font = new Font("Arial", 14.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button4.ForeColor = Color.White;
            Button4.Location = new Point(1051, 0);
            Button4.Name = "Button4";
            Button4.Size = new Size(93, 33);
            Button4.TabIndex = 796;
            Button4.Text = "X";
            Button4.UseVisualStyleBackColor = false;
            // 
            // MoveLbl
            // 
            MoveLbl.BackColor = Color.Teal;
            MoveLbl.Dock = DockStyle.Top;
            MoveLbl.Font = new Font("Microsoft Sans Serif", 12F, FontStyle.Regular, GraphicsUnit.Point, 0);
            MoveLbl.ForeColor = Color.White;
            MoveLbl.Location = new Point(0, 0);
            MoveLbl.Name = "MoveLbl";
            MoveLbl.Size = new Size(1143, 33);
            MoveLbl.TabIndex = 797;
            MoveLbl.Text = "  Work In Progress";
            MoveLbl.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // RectangleShape2
            // 
            RectangleShape2.BackColor = Color.Transparent;
            RectangleShape2.BorderColor = Color.Teal;
            RectangleShape2.BorderWidth = 6;
            RectangleShape2.Location = new Point(881, 676);
            RectangleShape2.Name = "RectangleShape2";
            RectangleShape2.Size = new Size(105, 68);
            // 
            // ShapeContainer1
            // 
            ShapeContainer1.Location = new Point(0, 0);
            ShapeContainer1.Margin = new Padding(0);
            ShapeContainer1.Name = "ShapeContainer1";
            ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] { RectangleShape2 });
            ShapeContainer1.Size = new Size(1143, 619);
            ShapeContainer1.TabIndex = 798;
            ShapeContainer1.TabStop = false;
            // 
            // Panel1
            // 
            Panel1.BackColor = Color.Gainsboro;
            Panel1.Controls.Add(WIPStagesDataGridView);
            Panel1.Controls.Add(Panel9);
            Panel1.Controls.Add(Panel8);
            Panel1.Controls.Add(StagePanel);
            Panel1.Location = new Point(9, 41);
            Panel1.Name = "Panel1";
            Panel1.Size = new Size(258, 567);
            Panel1.TabIndex = 799;
            // 
            // Panel9
            // 
            Panel9.Controls.Add(LinkLabel2);
            Panel9.Dock = DockStyle.Bottom;
            Panel9.Location = new Point(0, 500);
            Panel9.Name = "Panel9";
            Panel9.Size = new Size(258, 29);
            Panel9.TabIndex = 11;
            // 
            // LinkLabel2
            // 
            LinkLabel2.AutoSize = true;
            LinkLabel2.Location = new Point(5, 7);
            LinkLabel2.Name = "LinkLabel2";
            LinkLabel2.Size = new Size(90, 13);
            LinkLabel2.TabIndex = 0;
            LinkLabel2.TabStop = true;
            LinkLabel2.Text = "Show All Satages";
            // 
            // Panel8
            // 
            Panel8.Controls.Add(ComboBox1);
            Panel8.Controls.Add(Label2);
            Panel8.Dock = DockStyle.Top;
            Panel8.Location = new Point(0, 0);
            Panel8.Name = "Panel8";
            Panel8.Size = new Size(258, 51);
            Panel8.TabIndex = 10;
            // 
            // ComboBox1
            // 
            ComboBox1.DataSource = WIPCategoryHeadBindingSource;
            ComboBox1.DisplayMember = "WIPCategory";
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList;
            ComboBox1.Font = new Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, 0);
            ComboBox1.FormattingEnabled = true;
            ComboBox1.Location = new Point(5, 20);
            ComboBox1.Name = "ComboBox1";
            ComboBox1.Size = new Size(248, 24);
            ComboBox1.TabIndex = 0;
            // 
            // WIPCategoryHeadBindingSource
            // 
            WIPCategoryHeadBindingSource.DataMember = "WIPCategoryHead";
            WIPCategoryHeadBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Location = new Point(5, 5);
            Label2.Name = "Label2";
            Label2.Size = new Size(73, 13);
            Label2.TabIndex = 2;
            Label2.Text = "WIP Category";
            // 
            // StagePanel
            // 
            StagePanel.Controls.Add(AddStageButton);
            StagePanel.Controls.Add(SaveSortOrder);
            StagePanel.Controls.Add(LinkLabel1);
            StagePanel.Controls.Add(DeletStageBtn);
            StagePanel.Controls.Add(EditStageBtn);
            StagePanel.Controls.Add(StageReOrderCheck);
            StagePanel.Dock = DockStyle.Bottom;
            StagePanel.Location = new Point(0, 529);
            StagePanel.Name = "StagePanel";
            StagePanel.Size = new Size(258, 38);
            StagePanel.TabIndex = 9;
            StagePanel.Visible = false;
            // 
            // LinkLabel1
            // 
            LinkLabel1.AutoSize = true;
            LinkLabel1.Location = new Point(185, 5);
            LinkLabel1.Name = "LinkLabel1";
            LinkLabel1.Size = new Size(71, 13);
            LinkLabel1.TabIndex = 1;
            LinkLabel1.TabStop = true;
            LinkLabel1.Text = "Wip Category";
            // 
            // UpdateStagesChk
            // 
            UpdateStagesChk.AutoSize = true;
            UpdateStagesChk.Location = new Point(1033, 47);
            UpdateStagesChk.Name = "UpdateStagesChk";
            UpdateStagesChk.Size = new Size(97, 17);
            UpdateStagesChk.TabIndex = 800;
            UpdateStagesChk.Text = "Update Stages";
            UpdateStagesChk.UseVisualStyleBackColor = true;
            // 
            // TransactionSingleTBLDataGridView
            // 
            TransactionSingleTBLDataGridView.AllowUserToAddRows = false;
            TransactionSingleTBLDataGridView.AllowUserToDeleteRows = false;
            TransactionSingleTBLDataGridView.AutoGenerateColumns = false;
            TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TransactionSingleTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { MSDate, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn7, MSParyt, MSReference, DataGridViewTextBoxColumn27 });
            TransactionSingleTBLDataGridView.DataSource = TransactionSingleTBLBindingSource;
            TransactionSingleTBLDataGridView.Location = new Point(1166, 162);
            TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView";
            TransactionSingleTBLDataGridView.ReadOnly = true;
            TransactionSingleTBLDataGridView.Size = new Size(210, 117);
            TransactionSingleTBLDataGridView.TabIndex = 0;
            // 
            // MSDate
            // 
            MSDate.DataPropertyName = "MSDate";
            MSDate.HeaderText = "MSDate";
            MSDate.Name = "MSDate";
            MSDate.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "MSVoucherName";
            DataGridViewTextBoxColumn5.HeaderText = "MSVoucherName";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.DataPropertyName = "MSInvNo";
            DataGridViewTextBoxColumn7.HeaderText = "MSInvNo";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // MSParyt
            // 
            MSParyt.DataPropertyName = "MSParyt";
            MSParyt.HeaderText = "MSParyt";
            MSParyt.Name = "MSParyt";
            MSParyt.ReadOnly = true;
            // 
            // MSReference
            // 
            MSReference.DataPropertyName = "MSReference";
            MSReference.HeaderText = "MSReference";
            MSReference.Name = "MSReference";
            MSReference.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "MSNetTotal";
            DataGridViewTextBoxColumn27.HeaderText = "MSNetTotal";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // TransactionSingleTBLBindingSource
            // 
            TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
            TransactionSingleTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // LedgerVoucherTBLDataGridView
            // 
            LedgerVoucherTBLDataGridView.AutoGenerateColumns = false;
            LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerVoucherTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn110, DataGridViewTextBoxColumn106, DataGridViewTextBoxColumn109, LedSinDebitLedger, LedSinCreditLedger, DataGridViewTextBoxColumn118 });
            LedgerVoucherTBLDataGridView.DataSource = LedgerVoucherTBLBindingSource;
            LedgerVoucherTBLDataGridView.Location = new Point(1166, 300);
            LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView";
            LedgerVoucherTBLDataGridView.Size = new Size(210, 147);
            LedgerVoucherTBLDataGridView.TabIndex = 0;
            // 
            // DataGridViewTextBoxColumn110
            // 
            DataGridViewTextBoxColumn110.DataPropertyName = "LedSinVoucherDate";
            DataGridViewTextBoxColumn110.HeaderText = "LedSinVoucherDate";
            DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110";
            // 
            // DataGridViewTextBoxColumn106
            // 
            DataGridViewTextBoxColumn106.DataPropertyName = "LedSinVoucherName";
            DataGridViewTextBoxColumn106.HeaderText = "LedSinVoucherName";
            DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106";
            // 
            // DataGridViewTextBoxColumn109
            // 
            DataGridViewTextBoxColumn109.DataPropertyName = "LedSinVoucherNo";
            DataGridViewTextBoxColumn109.HeaderText = "LedSinVoucherNo";
            DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109";
            // 
            // LedSinDebitLedger
            // 
            LedSinDebitLedger.DataPropertyName = "LedSinDebitLedger";
            LedSinDebitLedger.HeaderText = "LedSinDebitLedger";
            LedSinDebitLedger.Name = "LedSinDebitLedger";
            // 
            // LedSinCreditLedger
            // 
            LedSinCreditLedger.DataPropertyName = "LedSinCreditLedger";
            LedSinCreditLedger.HeaderText = "LedSinCreditLedger";
            LedSinCreditLedger.Name = "LedSinCreditLedger";
            // 
            // DataGridViewTextBoxColumn118
            // 
            DataGridViewTextBoxColumn118.DataPropertyName = "LedSinAmount";
            DataGridViewTextBoxColumn118.HeaderText = "LedSinAmount";
            DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118";
            // 
            // LedgerVoucherTBLBindingSource
            // 
            LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL";
            LedgerVoucherTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // FillByMSBranchMSWIPRefToolStrip
            // 
            FillByMSBranchMSWIPRefToolStrip.Items.AddRange(new ToolStripItem[] { MSBranchToolStripLabel, MSBranchToolStripTextBox, MSWIPRefToolStripLabel, MSWIPRefToolStripTextBox, FillByMSBranchMSWIPRefToolStripButton });
            FillByMSBranchMSWIPRefToolStrip.Location = new Point(0, 33);
            FillByMSBranchMSWIPRefToolStrip.Name = "FillByMSBranchMSWIPRefToolStrip";
            FillByMSBranchMSWIPRefToolStrip.Size = new Size(1269, 25);
            FillByMSBranchMSWIPRefToolStrip.TabIndex = 802;
            FillByMSBranchMSWIPRefToolStrip.Text = "FillByMSBranchMSWIPRefToolStrip";
            FillByMSBranchMSWIPRefToolStrip.Visible = false;
            // 
            // MSBranchToolStripLabel
            // 
            MSBranchToolStripLabel.Name = "MSBranchToolStripLabel";
            MSBranchToolStripLabel.Size = new Size(64, 22);
            MSBranchToolStripLabel.Text = "MSBranch:";
            // 
            // MSBranchToolStripTextBox
            // 
            MSBranchToolStripTextBox.Font = new Font("Segoe UI", 9F);
            MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox";
            MSBranchToolStripTextBox.Size = new Size(100, 25);
            // 
            // MSWIPRefToolStripLabel
            // 
            MSWIPRefToolStripLabel.Name = "MSWIPRefToolStripLabel";
            MSWIPRefToolStripLabel.Size = new Size(65, 22);
            MSWIPRefToolStripLabel.Text = "MSWIPRef:";
            // 
            // MSWIPRefToolStripTextBox
            // 
            MSWIPRefToolStripTextBox.Font = new Font("Segoe UI", 9F);
            MSWIPRefToolStripTextBox.Name = "MSWIPRefToolStripTextBox";
            MSWIPRefToolStripTextBox.Size = new Size(100, 25);
            // 
            // FillByMSBranchMSWIPRefToolStripButton
            // 
            FillByMSBranchMSWIPRefToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByMSBranchMSWIPRefToolStripButton.Name = "FillByMSBranchMSWIPRefToolStripButton";
            FillByMSBranchMSWIPRefToolStripButton.Size = new Size(148, 22);
            FillByMSBranchMSWIPRefToolStripButton.Text = "FillByMSBranchMSWIPRef";
            // 
            // FillByPBToolStrip
            // 
            FillByPBToolStrip.Items.AddRange(new ToolStripItem[] { LedSingProjectRefToolStripLabel, LedSingProjectRefToolStripTextBox, LedSinBranchToolStripLabel, LedSinBranchToolStripTextBox, FillByPBToolStripButton });
            FillByPBToolStrip.Location = new Point(0, 33);
            FillByPBToolStrip.Name = "FillByPBToolStrip";
            FillByPBToolStrip.Size = new Size(1269, 25);
            FillByPBToolStrip.TabIndex = 803;
            FillByPBToolStrip.Text = "FillByPBToolStrip";
            FillByPBToolStrip.Visible = false;
            // 
            // LedSingProjectRefToolStripLabel
            // 
            LedSingProjectRefToolStripLabel.Name = "LedSingProjectRefToolStripLabel";
            LedSingProjectRefToolStripLabel.Size = new Size(106, 22);
            LedSingProjectRefToolStripLabel.Text = "LedSingProjectRef:";
            // 
            // LedSingProjectRefToolStripTextBox
            // 
            LedSingProjectRefToolStripTextBox.Font = new Font("Segoe UI", 9F);
            LedSingProjectRefToolStripTextBox.Name = "LedSingProjectRefToolStripTextBox";
            LedSingProjectRefToolStripTextBox.Size = new Size(100, 25);
            // 
            // LedSinBranchToolStripLabel
            // 
            LedSinBranchToolStripLabel.Name = "LedSinBranchToolStripLabel";
            LedSinBranchToolStripLabel.Size = new Size(82, 22);
            LedSinBranchToolStripLabel.Text = "LedSinBranch:";
            // 
            // LedSinBranchToolStripTextBox
            // 
            LedSinBranchToolStripTextBox.Font = new Font("Segoe UI", 9F);
            LedSinBranchToolStripTextBox.Name = "LedSinBranchToolStripTextBox";
            LedSinBranchToolStripTextBox.Size = new Size(100, 25);
            // 
            // FillByPBToolStripButton
            // 
            FillByPBToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByPBToolStripButton.Name = "FillByPBToolStripButton";
            FillByPBToolStripButton.Size = new Size(53, 22);
            FillByPBToolStripButton.Text = "FillByPB";
            // 
            // ItemSearchModeComboBox
            // 
            ItemSearchModeComboBox.BackColor = Color.LightGray;
            ItemSearchModeComboBox.DropDownStyle = ComboBoxStyle.DropDownList;
            ItemSearchModeComboBox.FlatStyle = FlatStyle.Flat;
            ItemSearchModeComboBox.ForeColor = Color.Black;
            ItemSearchModeComboBox.FormattingEnabled = true;
            ItemSearchModeComboBox.Items.AddRange(new object[] { "WIP Number", "Job Ref", "Customer", "Mob Number" });
            ItemSearchModeComboBox.Location = new Point(341, 13);
            ItemSearchModeComboBox.Name = "ItemSearchModeComboBox";
            ItemSearchModeComboBox.Size = new Size(123, 21);
            ItemSearchModeComboBox.TabIndex = 806;
            // 
            // SearchText2
            // 
            SearchText2.BackColor = Color.LightGray;
            SearchText2.BorderStyle = BorderStyle.None;
            SearchText2.Font = new Font("Arial", 18F, FontStyle.Regular, GraphicsUnit.Point, 0);
            SearchText2.ForeColor = Color.Black;
            SearchText2.Location = new Point(49, 10);
            SearchText2.Name = "SearchText2";
            SearchText2.Size = new Size(417, 28);
            SearchText2.TabIndex = 0;
            // 
            // Button29
            // 
            Button29.BackColor = Color.Teal;
            Button29.BackgroundImageLayout = ImageLayout.Stretch;
            Button29.FlatAppearance.BorderColor = Color.White;
            Button29.FlatAppearance.BorderSize = 0;
            Button29.FlatAppearance.MouseDownBackColor = Color.Teal;
            Button29.FlatAppearance.MouseOverBackColor = Color.Teal;
            Button29.FlatStyle = FlatStyle.Flat;
            Button29.Font = new Font("Arial", 14.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button29.ForeColor = Color.Teal;
            Button29.Image = (Image)resources.GetObject("Button29.Image");
            Button29.ImageAlign = ContentAlignment.MiddleLeft;
            Button29.Location = new Point(6, 8);
            Button29.Name = "Button29";
            Button29.Size = new Size(462, 32);
            Button29.TabIndex = 807;
            Button29.TextAlign = ContentAlignment.MiddleLeft;
            Button29.UseVisualStyleBackColor = false;
            // 
            // TabControl1
            // 
            TabControl1.Appearance = TabAppearance.FlatButtons;
            TabControl1.Controls.Add(TabPage1);
            TabControl1.Controls.Add(TabPage2);
            TabControl1.Controls.Add(TabPage3);
            TabControl1.Controls.Add(TabPage4);
            TabControl1.Controls.Add(TabPage5);
            TabControl1.Location = new Point(273, 44);
            TabControl1.Name = "TabControl1";
            TabControl1.SelectedIndex = 0;
            TabControl1.Size = new Size(863, 564);
            TabControl1.TabIndex = 808;
            // 
            // TabPage1
            // 
            TabPage1.Controls.Add(ProjectHeadDataGridView);
            TabPage1.Controls.Add(ItemSearchModeComboBox);
            TabPage1.Controls.Add(SearchText2);
            TabPage1.Controls.Add(Button29);
            TabPage1.Controls.Add(Panel6);
            TabPage1.Location = new Point(4, 25);
            TabPage1.Name = "TabPage1";
            TabPage1.Padding = new Padding(3);
            TabPage1.Size = new Size(855, 535);
            TabPage1.TabIndex = 0;
            TabPage1.Text = "---    WIP    ---";
            TabPage1.UseVisualStyleBackColor = true;
            // 
            // ProjectHeadDataGridView
            // 
            ProjectHeadDataGridView.AllowUserToAddRows = false;
            ProjectHeadDataGridView.AllowUserToDeleteRows = false;
            ProjectHeadDataGridView.AutoGenerateColumns = false;
            ProjectHeadDataGridView.BackgroundColor = SystemColors.Control;
            ProjectHeadDataGridView.BorderStyle = BorderStyle.None;
            ProjectHeadDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal;
            ProjectHeadDataGridView.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None;
            ProjectHeadDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            ProjectHeadDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn26, ProjectRefNo, ProjectDescription, ProjectCustomer, ProjectCustomerMobile, ProjectReference, ProjectSupervaisor, ProjectAssignedPersons, ProjectStatus, ProjectCustomerAddress, ProjectLocation, ProjectStartDate, ProjectEndDate, DataGridViewTextBoxColumn1, ProjectDetails, ProjectEstimatedAmount, ProjectCustom1, ProjectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, DateModified, ProjectWIPCategory });
            ProjectHeadDataGridView.DataSource = ProjectHeadBindingSource;
            DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle2.BackColor = SystemColors.Control;
            DataGridViewCellStyle2.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            DataGridViewCellStyle2.ForeColor = SystemColors.ControlText;
            DataGridViewCellStyle2.SelectionBackColor = Color.Turquoise;
            DataGridViewCellStyle2.SelectionForeColor = Color.Black;
            DataGridViewCellStyle2.WrapMode = DataGridViewTriState.False;
            ProjectHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle2;
            ProjectHeadDataGridView.Dock = DockStyle.Bottom;
            ProjectHeadDataGridView.Location = new Point(3, 46);
            ProjectHeadDataGridView.Name = "ProjectHeadDataGridView";
            ProjectHeadDataGridView.ReadOnly = true;
            ProjectHeadDataGridView.RowHeadersVisible = false;
            ProjectHeadDataGridView.RowTemplate.Height = 30;
            ProjectHeadDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            ProjectHeadDataGridView.Size = new Size(849, 426);
            ProjectHeadDataGridView.TabIndex = 808;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "ProjVcNo";
            DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleLeft;
            DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle3;
            DataGridViewTextBoxColumn26.HeaderText = "WIP No.";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            DataGridViewTextBoxColumn26.ReadOnly = true;
            DataGridViewTextBoxColumn26.Width = 80;
            // 
            // ProjectRefNo
            // 
            ProjectRefNo.DataPropertyName = "ProjectRefNo";
            ProjectRefNo.HeaderText = "Job Ref";
            ProjectRefNo.Name = "ProjectRefNo";
            ProjectRefNo.ReadOnly = true;
            ProjectRefNo.Width = 80;
            // 
            // ProjectDescription
            // 
            ProjectDescription.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            ProjectDescription.DataPropertyName = "ProjectDescription";
            DataGridViewCellStyle4.Alignment = DataGridViewContentAlignment.MiddleLeft;
            ProjectDescription.DefaultCellStyle = DataGridViewCellStyle4;
            ProjectDescription.HeaderText = "Description";
            ProjectDescription.Name = "ProjectDescription";
            ProjectDescription.ReadOnly = true;
            // 
            // ProjectCustomer
            // 
            ProjectCustomer.DataPropertyName = "ProjectCustomer";
            DataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.MiddleLeft;
            ProjectCustomer.DefaultCellStyle = DataGridViewCellStyle5;
            ProjectCustomer.HeaderText = "Customer";
            ProjectCustomer.Name = "ProjectCustomer";
            ProjectCustomer.ReadOnly = true;
            ProjectCustomer.Width = 200;
            // 
            // ProjectCustomerMobile
            // 
            ProjectCustomerMobile.DataPropertyName = "ProjectCustomerMobile";
            DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleLeft;
            ProjectCustomerMobile.DefaultCellStyle = DataGridViewCellStyle6;
            ProjectCustomerMobile.HeaderText = "Mobile No";
            ProjectCustomerMobile.Name = "ProjectCustomerMobile";
            ProjectCustomerMobile.ReadOnly = true;
            ProjectCustomerMobile.Width = 80;
            // 
            // ProjectReference
            // 
            ProjectReference.DataPropertyName = "ProjectReference";
            ProjectReference.HeaderText = "ProjectReference";
            ProjectReference.Name = "ProjectReference";
            ProjectReference.ReadOnly = true;
            ProjectReference.Visible = false;
            ProjectReference.Width = 120;
            // 
            // ProjectSupervaisor
            // 
            ProjectSupervaisor.DataPropertyName = "ProjectSupervaisor";
            ProjectSupervaisor.HeaderText = "Supervisor";
            ProjectSupervaisor.Name = "ProjectSupervaisor";
            ProjectSupervaisor.ReadOnly = true;
            ProjectSupervaisor.Visible = false;
            ProjectSupervaisor.Width = 120;
            // 
            // ProjectAssignedPersons
            // 
            ProjectAssignedPersons.DataPropertyName = "ProjectAssignedPersons";
            ProjectAssignedPersons.HeaderText = "Assigned Persons";
            ProjectAssignedPersons.Name = "ProjectAssignedPersons";
            ProjectAssignedPersons.ReadOnly = true;
            ProjectAssignedPersons.Visible = false;
            ProjectAssignedPersons.Width = 130;
            // 
            // ProjectStatus
            // 
            ProjectStatus.DataPropertyName = "ProjectStatus";
            DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleLeft;
            ProjectStatus.DefaultCellStyle = DataGridViewCellStyle7;
            ProjectStatus.HeaderText = "Status";
            ProjectStatus.Name = "ProjectStatus";
            ProjectStatus.ReadOnly = true;
            ProjectStatus.Resizable = DataGridViewTriState.True;
            ProjectStatus.SortMode = DataGridViewColumnSortMode.Automatic;
            // 
            // ProjectCustomerAddress
            // 
            ProjectCustomerAddress.DataPropertyName = "ProjectCustomerAddress";
            ProjectCustomerAddress.HeaderText = "ProjectCustomerAddress";
            ProjectCustomerAddress.Name = "ProjectCustomerAddress";
            ProjectCustomerAddress.ReadOnly = true;
            ProjectCustomerAddress.Visible = false;
            // 
            // ProjectLocation
            // 
            ProjectLocation.DataPropertyName = "ProjectLocation";
            ProjectLocation.HeaderText = "ProjectLocation";
            ProjectLocation.Name = "ProjectLocation";
            ProjectLocation.ReadOnly = true;
            ProjectLocation.Visible = false;
            // 
            // ProjectStartDate
            // 
            ProjectStartDate.DataPropertyName = "ProjectStartDate";
            ProjectStartDate.HeaderText = "ProjectStartDate";
            ProjectStartDate.Name = "ProjectStartDate";
            ProjectStartDate.ReadOnly = true;
            ProjectStartDate.Visible = false;
            // 
            // ProjectEndDate
            // 
            ProjectEndDate.DataPropertyName = "ProjectEndDate";
            ProjectEndDate.HeaderText = "ProjectEndDate";
            ProjectEndDate.Name = "ProjectEndDate";
            ProjectEndDate.ReadOnly = true;
            ProjectEndDate.Visible = false;
            // 
            // DataGridViewTextBoxColumn1
            // 
            DataGridViewTextBoxColumn1.DataPropertyName = "ProjectReference";
            DataGridViewTextBoxColumn1.HeaderText = "ProjectReference";
            DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            DataGridViewTextBoxColumn1.ReadOnly = true;
            DataGridViewTextBoxColumn1.Visible = false;
            // 
            // ProjectDetails
            // 
            ProjectDetails.DataPropertyName = "ProjectDetails";
            ProjectDetails.HeaderText = "ProjectDetails";
            ProjectDetails.Name = "ProjectDetails";
            ProjectDetails.ReadOnly = true;
            ProjectDetails.Visible = false;
            // 
            // ProjectEstimatedAmount
            // 
            ProjectEstimatedAmount.DataPropertyName = "ProjectEstimatedAmount";
            ProjectEstimatedAmount.HeaderText = "ProjectEstimatedAmount";
            ProjectEstimatedAmount.Name = "ProjectEstimatedAmount";
            ProjectEstimatedAmount.ReadOnly = true;
            ProjectEstimatedAmount.Visible = false;
            // 
            // ProjectCustom1
            // 
            ProjectCustom1.DataPropertyName = "ProjectCustom1";
            ProjectCustom1.HeaderText = "ProjectCustom1";
            ProjectCustom1.Name = "ProjectCustom1";
            ProjectCustom1.ReadOnly = true;
            ProjectCustom1.Visible = false;
            // 
            // ProjectCustom2
            // 
            ProjectCustom2.DataPropertyName = "ProjectCustom2";
            ProjectCustom2.HeaderText = "ProjectCustom2";
            ProjectCustom2.Name = "ProjectCustom2";
            ProjectCustom2.ReadOnly = true;
            ProjectCustom2.Visible = false;
            // 
            // ProjectCustom3
            // 
            ProjectCustom3.DataPropertyName = "ProjectCustom3";
            ProjectCustom3.HeaderText = "ProjectCustom3";
            ProjectCustom3.Name = "ProjectCustom3";
            ProjectCustom3.ReadOnly = true;
            ProjectCustom3.Visible = false;
            // 
            // ProjectCustom4
            // 
            ProjectCustom4.DataPropertyName = "ProjectCustom4";
            ProjectCustom4.HeaderText = "ProjectCustom4";
            ProjectCustom4.Name = "ProjectCustom4";
            ProjectCustom4.ReadOnly = true;
            ProjectCustom4.Visible = false;
            // 
            // ProjectCustom5
            // 
            ProjectCustom5.DataPropertyName = "ProjectCustom5";
            ProjectCustom5.HeaderText = "ProjectCustom5";
            ProjectCustom5.Name = "ProjectCustom5";
            ProjectCustom5.ReadOnly = true;
            ProjectCustom5.Visible = false;
            // 
            // DateModified
            // 
            DateModified.DataPropertyName = "DateModified";
            DateModified.HeaderText = "Date Modified";
            DateModified.Name = "DateModified";
            DateModified.ReadOnly = true;
            DateModified.Width = 150;
            // 
            // ProjectWIPCategory
            // 
            ProjectWIPCategory.DataPropertyName = "ProjectWIPCategory";
            ProjectWIPCategory.HeaderText = "ProjectWIPCategory";
            ProjectWIPCategory.Name = "ProjectWIPCategory";
            ProjectWIPCategory.ReadOnly = true;
            ProjectWIPCategory.Visible = false;
            // 
            // ProjectHeadBindingSource
            // 
            ProjectHeadBindingSource.DataMember = "ProjectHead";
            ProjectHeadBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // Panel6
            // 
            Panel6.Controls.Add(EditBtn);
            Panel6.Controls.Add(NewBtn);
            Panel6.Controls.Add(DeleteBtn);
            Panel6.Controls.Add(Button7);
            Panel6.Dock = DockStyle.Bottom;
            Panel6.Location = new Point(3, 472);
            Panel6.Name = "Panel6";
            Panel6.Size = new Size(849, 60);
            Panel6.TabIndex = 809;
            // 
            // EditBtn
            // 
            EditBtn.BackColor = Color.Navy;
            EditBtn.BackgroundImageLayout = ImageLayout.Stretch;
            EditBtn.FlatAppearance.BorderColor = Color.White;
            EditBtn.FlatAppearance.BorderSize = 0;
            EditBtn.FlatAppearance.MouseDownBackColor = Color.DarkGoldenrod;
            EditBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            EditBtn.FlatStyle = FlatStyle.Flat;
            EditBtn.Font = new Font("Arial", 8.25F);
            EditBtn.ForeColor = Color.White;
            EditBtn.Image = (Image)resources.GetObject("EditBtn.Image");
            EditBtn.ImageAlign = ContentAlignment.TopCenter;
            EditBtn.Location = new Point(740, 3);
            EditBtn.Name = "EditBtn";
            EditBtn.Size = new Size(52, 55);
            EditBtn.TabIndex = 796;
            EditBtn.Text = "Edit";
            EditBtn.TextAlign = ContentAlignment.BottomCenter;
            EditBtn.UseVisualStyleBackColor = false;
            // 
            // TabPage2
            // 
            TabPage2.Controls.Add(VoucherSummaryGrid);
            TabPage2.Controls.Add(SummaryGrid);
            TabPage2.Controls.Add(Panel2);
            TabPage2.Location = new Point(4, 25);
            TabPage2.Name = "TabPage2";
            TabPage2.Padding = new Padding(3);
            TabPage2.Size = new Size(855, 535);
            TabPage2.TabIndex = 1;
            TabPage2.Text = "---   TRANSACTIONS   ---";
            TabPage2.UseVisualStyleBackColor = true;
            // 
            // VoucherSummaryGrid
            // 
            VoucherSummaryGrid.AllowUserToAddRows = false;
            VoucherSummaryGrid.AllowUserToDeleteRows = false;
            VoucherSummaryGrid.BackgroundColor = SystemColors.Control;
            VoucherSummaryGrid.BorderStyle = BorderStyle.None;
            VoucherSummaryGrid.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal;
            VoucherSummaryGrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            VoucherSummaryGrid.ColumnHeadersVisible = false;
            VoucherSummaryGrid.Columns.AddRange(new DataGridViewColumn[] { SMVoucher, SMTotal });
            DataGridViewCellStyle8.Alignment = DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle8.BackColor = SystemColors.Control;
            DataGridViewCellStyle8.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            DataGridViewCellStyle8.ForeColor = SystemColors.ControlText;
            DataGridViewCellStyle8.SelectionBackColor = SystemColors.Control;
            DataGridViewCellStyle8.SelectionForeColor = Color.Black;
            DataGridViewCellStyle8.WrapMode = DataGridViewTriState.False;
            VoucherSummaryGrid.DefaultCellStyle = DataGridViewCellStyle8;
            VoucherSummaryGrid.Location = new Point(16, 320);
            VoucherSummaryGrid.Name = "VoucherSummaryGrid";
            VoucherSummaryGrid.ReadOnly = true;
            VoucherSummaryGrid.RowHeadersVisible = false;
            VoucherSummaryGrid.Size = new Size(315, 146);
            VoucherSummaryGrid.TabIndex = 808;
            // 
            // SMVoucher
            // 
            SMVoucher.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            SMVoucher.HeaderText = "Voucher";
            SMVoucher.Name = "SMVoucher";
            SMVoucher.ReadOnly = true;
            // 
            // SMTotal
            // 
            DataGridViewCellStyle9.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle9.Format = "N3";
            SMTotal.DefaultCellStyle = DataGridViewCellStyle9;
            SMTotal.HeaderText = "Total";
            SMTotal.Name = "SMTotal";
            SMTotal.ReadOnly = true;
            // 
            // SummaryGrid
            // 
            SummaryGrid.AllowUserToAddRows = false;
            SummaryGrid.AllowUserToDeleteRows = false;
            SummaryGrid.BackgroundColor = SystemColors.Control;
            SummaryGrid.BorderStyle = BorderStyle.None;
            SummaryGrid.CellBorderStyle = DataGridViewCellBorderStyle.None;
            SummaryGrid.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None;
            SummaryGrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            SummaryGrid.Columns.AddRange(new DataGridViewColumn[] { VcDate, Voucher, Number, Party, Ref, Amount });
            DataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle10.BackColor = SystemColors.Control;
            DataGridViewCellStyle10.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            DataGridViewCellStyle10.ForeColor = SystemColors.ControlText;
            DataGridViewCellStyle10.SelectionBackColor = Color.Turquoise;
            DataGridViewCellStyle10.SelectionForeColor = Color.Black;
            DataGridViewCellStyle10.WrapMode = DataGridViewTriState.False;
            SummaryGrid.DefaultCellStyle = DataGridViewCellStyle10;
            SummaryGrid.Location = new Point(3, 3);
            SummaryGrid.Name = "SummaryGrid";
            SummaryGrid.ReadOnly = true;
            SummaryGrid.RowHeadersVisible = false;
            SummaryGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            SummaryGrid.Size = new Size(849, 311);
            SummaryGrid.TabIndex = 806;
            // 
            // VcDate
            // 
            DataGridViewCellStyle11.Format = "d";
            DataGridViewCellStyle11.NullValue = null;
            VcDate.DefaultCellStyle = DataGridViewCellStyle11;
            VcDate.HeaderText = "Date";
            VcDate.Name = "VcDate";
            VcDate.ReadOnly = true;
            VcDate.Width = 90;
            // 
            // Voucher
            // 
            Voucher.AutoSizeMode = DataGridViewAutoSizeColumnMode.None;
            Voucher.HeaderText = "Voucher";
            Voucher.Name = "Voucher";
            Voucher.ReadOnly = true;
            // 
            // Number
            // 
            Number.HeaderText = "Number";
            Number.Name = "Number";
            Number.ReadOnly = true;
            // 
            // Party
            // 
            Party.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            Party.HeaderText = "Party";
            Party.Name = "Party";
            Party.ReadOnly = true;
            // 
            // Ref
            // 
            Ref.HeaderText = "Ref";
            Ref.Name = "Ref";
            Ref.ReadOnly = true;
            Ref.Width = 200;
            // 
            // Amount
            // 
            DataGridViewCellStyle12.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle12.Format = "N3";
            Amount.DefaultCellStyle = DataGridViewCellStyle12;
            Amount.HeaderText = "Amount";
            Amount.Name = "Amount";
            Amount.ReadOnly = true;
            // 
            // Panel2
            // 
            Panel2.Controls.Add(TransactionsBtn);
            Panel2.Controls.Add(RefreshBtn);
            Panel2.Dock = DockStyle.Bottom;
            Panel2.Location = new Point(3, 472);
            Panel2.Name = "Panel2";
            Panel2.Size = new Size(849, 60);
            Panel2.TabIndex = 807;
            // 
            // TransactionsBtn
            // 
            TransactionsBtn.BackColor = Color.Teal;
            TransactionsBtn.FlatAppearance.BorderColor = Color.Olive;
            TransactionsBtn.FlatAppearance.BorderSize = 0;
            TransactionsBtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            TransactionsBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            TransactionsBtn.FlatStyle = FlatStyle.Flat;
            TransactionsBtn.Font = new Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, 0);
            TransactionsBtn.ForeColor = Color.White;
            TransactionsBtn.Image = (Image)resources.GetObject("TransactionsBtn.Image");
            TransactionsBtn.ImageAlign = ContentAlignment.MiddleLeft;
            TransactionsBtn.Location = new Point(649, 2);
            TransactionsBtn.Name = "TransactionsBtn";
            TransactionsBtn.Size = new Size(141, 55);
            TransactionsBtn.TabIndex = 22376;
            TransactionsBtn.Text = "Transactions";
            TransactionsBtn.TextAlign = ContentAlignment.MiddleRight;
            TransactionsBtn.UseVisualStyleBackColor = false;
            // 
            // RefreshBtn
            // 
            RefreshBtn.BackColor = Color.DarkSlateGray;
            RefreshBtn.BackgroundImageLayout = ImageLayout.Stretch;
            RefreshBtn.FlatAppearance.BorderColor = Color.White;
            RefreshBtn.FlatAppearance.BorderSize = 0;
            RefreshBtn.FlatAppearance.MouseDownBackColor = Color.DarkGoldenrod;
            RefreshBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            RefreshBtn.FlatStyle = FlatStyle.Flat;
            RefreshBtn.Font = new Font("Arial", 8.25F);
            RefreshBtn.ForeColor = Color.White;
            RefreshBtn.Image = (Image)resources.GetObject("RefreshBtn.Image");
            RefreshBtn.ImageAlign = ContentAlignment.TopCenter;
            RefreshBtn.Location = new Point(791, 2);
            RefreshBtn.Name = "RefreshBtn";
            RefreshBtn.Size = new Size(55, 55);
            RefreshBtn.TabIndex = 22377;
            RefreshBtn.Text = "Refresh";
            RefreshBtn.TextAlign = ContentAlignment.BottomCenter;
            RefreshBtn.UseVisualStyleBackColor = false;
            // 
            // TabPage3
            // 
            TabPage3.Controls.Add(Panel3);
            TabPage3.Controls.Add(Label3);
            TabPage3.Location = new Point(4, 25);
            TabPage3.Name = "TabPage3";
            TabPage3.Padding = new Padding(3);
            TabPage3.Size = new Size(855, 535);
            TabPage3.TabIndex = 2;
            TabPage3.Text = "---   NOTES   ---";
            TabPage3.UseVisualStyleBackColor = true;
            // 
            // Panel3
            // 
            Panel3.Controls.Add(Button3);
            Panel3.Dock = DockStyle.Bottom;
            Panel3.Location = new Point(3, 472);
            Panel3.Name = "Panel3";
            Panel3.Size = new Size(849, 60);
            Panel3.TabIndex = 808;
            // 
            // Button3
            // 
            Button3.BackColor = Color.DarkSlateGray;
            Button3.BackgroundImageLayout = ImageLayout.Stretch;
            Button3.FlatAppearance.BorderColor = Color.White;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = Color.DarkGoldenrod;
            Button3.FlatAppearance.MouseOverBackColor = Color.Olive;
            Button3.FlatStyle = FlatStyle.Flat;
            Button3.Font = new Font("Arial", 8.25F);
            Button3.ForeColor = Color.White;
            Button3.Image = (Image)resources.GetObject("Button3.Image");
            Button3.ImageAlign = ContentAlignment.TopCenter;
            Button3.Location = new Point(791, 3);
            Button3.Name = "Button3";
            Button3.Size = new Size(55, 55);
            Button3.TabIndex = 22379;
            Button3.Text = "Refresh";
            Button3.TextAlign = ContentAlignment.BottomCenter;
            Button3.UseVisualStyleBackColor = false;
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.Font = new Font("Microsoft Sans Serif", 15.75F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Label3.Location = new Point(351, 208);
            Label3.Name = "Label3";
            Label3.Size = new Size(153, 25);
            Label3.TabIndex = 1;
            Label3.Text = "Coming Soon..";
            // 
            // TabPage4
            // 
            TabPage4.Controls.Add(LedgerMainTBLDataGridView);
            TabPage4.Controls.Add(Panel4);
            TabPage4.Location = new Point(4, 25);
            TabPage4.Name = "TabPage4";
            TabPage4.Padding = new Padding(3);
            TabPage4.Size = new Size(855, 535);
            TabPage4.TabIndex = 3;
            TabPage4.Text = "---   STATEMENT   ---";
            TabPage4.UseVisualStyleBackColor = true;
            // 
            // LedgerMainTBLDataGridView
            // 
            LedgerMainTBLDataGridView.AllowUserToAddRows = false;
            LedgerMainTBLDataGridView.AllowUserToDeleteRows = false;
            LedgerMainTBLDataGridView.AutoGenerateColumns = false;
            LedgerMainTBLDataGridView.BackgroundColor = SystemColors.Control;
            LedgerMainTBLDataGridView.BorderStyle = BorderStyle.None;
            LedgerMainTBLDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal;
            LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerMainTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, Ledger2, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, LedVoucherType, LedID });
            LedgerMainTBLDataGridView.DataSource = LedgerMainTBLBindingSource;
            DataGridViewCellStyle13.Alignment = DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle13.BackColor = SystemColors.Control;
            DataGridViewCellStyle13.Font = new Font("Microsoft Sans Serif", 8.25F);
            DataGridViewCellStyle13.ForeColor = SystemColors.ControlText;
            DataGridViewCellStyle13.SelectionBackColor = Color.Turquoise;
            DataGridViewCellStyle13.SelectionForeColor = Color.Black;
            DataGridViewCellStyle13.WrapMode = DataGridViewTriState.False;
            LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle13;
            LedgerMainTBLDataGridView.Dock = DockStyle.Fill;
            LedgerMainTBLDataGridView.Location = new Point(3, 3);
            LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView";
            LedgerMainTBLDataGridView.ReadOnly = true;
            LedgerMainTBLDataGridView.RowHeadersVisible = false;
            LedgerMainTBLDataGridView.RowTemplate.Height = 26;
            LedgerMainTBLDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            LedgerMainTBLDataGridView.Size = new Size(849, 469);
            LedgerMainTBLDataGridView.TabIndex = 809;
            // 
            // DataGridViewTextBoxColumn4
            // 
            DataGridViewTextBoxColumn4.DataPropertyName = "LedDate";
            DataGridViewCellStyle14.Format = "d";
            DataGridViewCellStyle14.NullValue = null;
            DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle14;
            DataGridViewTextBoxColumn4.HeaderText = "Date";
            DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            DataGridViewTextBoxColumn4.ReadOnly = true;
            DataGridViewTextBoxColumn4.Width = 80;
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "LedReconDate";
            DataGridViewTextBoxColumn22.HeaderText = "StatementDt";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            DataGridViewTextBoxColumn22.ReadOnly = true;
            DataGridViewTextBoxColumn22.Visible = false;
            DataGridViewTextBoxColumn22.Width = 80;
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.DataPropertyName = "LedReconStatus";
            DataGridViewTextBoxColumn23.HeaderText = "Status";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            DataGridViewTextBoxColumn23.ReadOnly = true;
            DataGridViewTextBoxColumn23.Visible = false;
            DataGridViewTextBoxColumn23.Width = 80;
            // 
            // DataGridViewTextBoxColumn24
            // 
            DataGridViewTextBoxColumn24.DataPropertyName = "LedReconDescription";
            DataGridViewTextBoxColumn24.HeaderText = "Description";
            DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            DataGridViewTextBoxColumn24.ReadOnly = true;
            DataGridViewTextBoxColumn24.Visible = false;
            // 
            // DataGridViewTextBoxColumn21
            // 
            DataGridViewTextBoxColumn21.DataPropertyName = "LedChqDate";
            DataGridViewTextBoxColumn21.HeaderText = "ChqueDate";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            DataGridViewTextBoxColumn21.ReadOnly = true;
            DataGridViewTextBoxColumn21.Visible = false;
            DataGridViewTextBoxColumn21.Width = 80;
            // 
            // DataGridViewTextBoxColumn20
            // 
            DataGridViewTextBoxColumn20.DataPropertyName = "LedChqNo";
            DataGridViewTextBoxColumn20.HeaderText = "Chq No.";
            DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            DataGridViewTextBoxColumn20.ReadOnly = true;
            DataGridViewTextBoxColumn20.Visible = false;
            DataGridViewTextBoxColumn20.Width = 80;
            // 
            // DataGridViewTextBoxColumn6
            // 
            DataGridViewTextBoxColumn6.DataPropertyName = "LedVoucherName";
            DataGridViewTextBoxColumn6.HeaderText = "Voucher";
            DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            DataGridViewTextBoxColumn6.ReadOnly = true;
            DataGridViewTextBoxColumn6.Width = 80;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "LedBranch";
            DataGridViewTextBoxColumn8.HeaderText = "Branch";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            DataGridViewTextBoxColumn8.Visible = false;
            DataGridViewTextBoxColumn8.Width = 80;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "LedVoucherNumber";
            DataGridViewTextBoxColumn9.HeaderText = "Vc No.";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            DataGridViewTextBoxColumn9.Width = 75;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn10.DataPropertyName = "LedLedgerName";
            DataGridViewTextBoxColumn10.HeaderText = "Ledger";
            DataGridViewTextBoxColumn10.MinimumWidth = 100;
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // Ledger2
            // 
            Ledger2.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            Ledger2.DataPropertyName = "Ledger2";
            Ledger2.HeaderText = "Ledger";
            Ledger2.MinimumWidth = 100;
            Ledger2.Name = "Ledger2";
            Ledger2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn11.DataPropertyName = "LedNarration";
            DataGridViewCellStyle15.WrapMode = DataGridViewTriState.True;
            DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle15;
            DataGridViewTextBoxColumn11.HeaderText = "Narration";
            DataGridViewTextBoxColumn11.MinimumWidth = 100;
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.DataPropertyName = "LedDr";
            DataGridViewCellStyle16.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle16.Format = "N2";
            DataGridViewCellStyle16.NullValue = null;
            DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle16;
            DataGridViewTextBoxColumn12.HeaderText = "Dr";
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            DataGridViewTextBoxColumn12.ReadOnly = true;
            DataGridViewTextBoxColumn12.Width = 80;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "LedCr";
            DataGridViewCellStyle17.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle17.Format = "N2";
            DataGridViewCellStyle17.NullValue = null;
            DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle17;
            DataGridViewTextBoxColumn13.HeaderText = "Cr";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            DataGridViewTextBoxColumn13.Width = 80;
            // 
            // DataGridViewTextBoxColumn14
            // 
            DataGridViewTextBoxColumn14.DataPropertyName = "LedBalance";
            DataGridViewCellStyle18.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle18.Format = "N2";
            DataGridViewCellStyle18.NullValue = null;
            DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle18;
            DataGridViewTextBoxColumn14.HeaderText = "Balance";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            DataGridViewTextBoxColumn14.ReadOnly = true;
            DataGridViewTextBoxColumn14.Width = 80;
            // 
            // LedVoucherType
            // 
            LedVoucherType.DataPropertyName = "LedVoucherType";
            LedVoucherType.HeaderText = "LedVoucherType";
            LedVoucherType.Name = "LedVoucherType";
            LedVoucherType.ReadOnly = true;
            LedVoucherType.Visible = false;
            // 
            // LedID
            // 
            LedID.DataPropertyName = "LedID";
            LedID.HeaderText = "LedID";
            LedID.Name = "LedID";
            LedID.ReadOnly = true;
            LedID.Visible = false;
            // 
            // LedgerMainTBLBindingSource
            // 
            LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL";
            LedgerMainTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // Panel4
            // 
            Panel4.Controls.Add(Button1);
            Panel4.Dock = DockStyle.Bottom;
            Panel4.Location = new Point(3, 472);
            Panel4.Name = "Panel4";
            Panel4.Size = new Size(849, 60);
            Panel4.TabIndex = 808;
            // 
            // Button1
            // 
            Button1.BackColor = Color.DarkSlateGray;
            Button1.BackgroundImageLayout = ImageLayout.Stretch;
            Button1.FlatAppearance.BorderColor = Color.White;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = Color.DarkGoldenrod;
            Button1.FlatAppearance.MouseOverBackColor = Color.Olive;
            Button1.FlatStyle = FlatStyle.Flat;
            Button1.Font = new Font("Arial", 8.25F);
            Button1.ForeColor = Color.White;
            Button1.Image = (Image)resources.GetObject("Button1.Image");
            Button1.ImageAlign = ContentAlignment.TopCenter;
            Button1.Location = new Point(791, 3);
            Button1.Name = "Button1";
            Button1.Size = new Size(55, 55);
            Button1.TabIndex = 22378;
            Button1.Text = "Refresh";
            Button1.TextAlign = ContentAlignment.BottomCenter;
            Button1.UseVisualStyleBackColor = false;
            // 
            // TabPage5
            // 
            TabPage5.Controls.Add(Label1);
            TabPage5.Controls.Add(Panel5);
            TabPage5.Location = new Point(4, 25);
            TabPage5.Name = "TabPage5";
            TabPage5.Padding = new Padding(3);
            TabPage5.Size = new Size(855, 535);
            TabPage5.TabIndex = 4;
            TabPage5.Text = "---   PROFIT ANALYSIS   ---";
            TabPage5.UseVisualStyleBackColor = true;
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Font = new Font("Microsoft Sans Serif", 15.75F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Label1.Location = new Point(351, 205);
            Label1.Name = "Label1";
            Label1.Size = new Size(153, 25);
            Label1.TabIndex = 809;
            Label1.Text = "Coming Soon..";
            // 
            // Panel5
            // 
            Panel5.Controls.Add(Button2);
            Panel5.Dock = DockStyle.Bottom;
            Panel5.Location = new Point(3, 472);
            Panel5.Name = "Panel5";
            Panel5.Size = new Size(849, 60);
            Panel5.TabIndex = 808;
            // 
            // Button2
            // 
            Button2.BackColor = Color.DarkSlateGray;
            Button2.BackgroundImageLayout = ImageLayout.Stretch;
            Button2.FlatAppearance.BorderColor = Color.White;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = Color.DarkGoldenrod;
            Button2.FlatAppearance.MouseOverBackColor = Color.Olive;
            Button2.FlatStyle = FlatStyle.Flat;
            Button2.Font = new Font("Arial", 8.25F);
            Button2.ForeColor = Color.White;
            Button2.Image = (Image)resources.GetObject("Button2.Image");
            Button2.ImageAlign = ContentAlignment.TopCenter;
            Button2.Location = new Point(791, 3);
            Button2.Name = "Button2";
            Button2.Size = new Size(55, 55);
            Button2.TabIndex = 22379;
            Button2.Text = "Refresh";
            Button2.TextAlign = ContentAlignment.BottomCenter;
            Button2.UseVisualStyleBackColor = false;
            // 
            // FillByLedgerBranchWIPRefToolStrip
            // 
            FillByLedgerBranchWIPRefToolStrip.Items.AddRange(new ToolStripItem[] { LedLedgerNameToolStripLabel, LedLedgerNameToolStripTextBox, LedBranchToolStripLabel, LedBranchToolStripTextBox, ProjectOrWIPRefToolStripLabel, ProjectOrWIPRefToolStripTextBox, FillByLedgerBranchWIPRefToolStripButton });
            FillByLedgerBranchWIPRefToolStrip.Location = new Point(0, 33);
            FillByLedgerBranchWIPRefToolStrip.Name = "FillByLedgerBranchWIPRefToolStrip";
            FillByLedgerBranchWIPRefToolStrip.Size = new Size(1396, 25);
            FillByLedgerBranchWIPRefToolStrip.TabIndex = 809;
            FillByLedgerBranchWIPRefToolStrip.Text = "FillByLedgerBranchWIPRefToolStrip";
            FillByLedgerBranchWIPRefToolStrip.Visible = false;
            // 
            // LedLedgerNameToolStripLabel
            // 
            LedLedgerNameToolStripLabel.Name = "LedLedgerNameToolStripLabel";
            LedLedgerNameToolStripLabel.Size = new Size(97, 22);
            LedLedgerNameToolStripLabel.Text = "LedLedgerName:";
            // 
            // LedLedgerNameToolStripTextBox
            // 
            LedLedgerNameToolStripTextBox.Font = new Font("Segoe UI", 9F);
            LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox";
            LedLedgerNameToolStripTextBox.Size = new Size(100, 25);
            // 
            // LedBranchToolStripLabel
            // 
            LedBranchToolStripLabel.Name = "LedBranchToolStripLabel";
            LedBranchToolStripLabel.Size = new Size(66, 22);
            LedBranchToolStripLabel.Text = "LedBranch:";
            // 
            // LedBranchToolStripTextBox
            // 
            LedBranchToolStripTextBox.Font = new Font("Segoe UI", 9F);
            LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox";
            LedBranchToolStripTextBox.Size = new Size(100, 25);
            // 
            // ProjectOrWIPRefToolStripLabel
            // 
            ProjectOrWIPRefToolStripLabel.Name = "ProjectOrWIPRefToolStripLabel";
            ProjectOrWIPRefToolStripLabel.Size = new Size(98, 22);
            ProjectOrWIPRefToolStripLabel.Text = "ProjectOrWIPRef:";
            // 
            // ProjectOrWIPRefToolStripTextBox
            // 
            ProjectOrWIPRefToolStripTextBox.Font = new Font("Segoe UI", 9F);
            ProjectOrWIPRefToolStripTextBox.Name = "ProjectOrWIPRefToolStripTextBox";
            ProjectOrWIPRefToolStripTextBox.Size = new Size(100, 25);
            // 
            // FillByLedgerBranchWIPRefToolStripButton
            // 
            FillByLedgerBranchWIPRefToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByLedgerBranchWIPRefToolStripButton.Name = "FillByLedgerBranchWIPRefToolStripButton";
            FillByLedgerBranchWIPRefToolStripButton.Size = new Size(150, 22);
            FillByLedgerBranchWIPRefToolStripButton.Text = "FillByLedgerBranchWIPRef";
            // 
            // ContextMenuStrip4
            // 
            ContextMenuStrip4.ImageScalingSize = new Size(20, 20);
            ContextMenuStrip4.Items.AddRange(new ToolStripItem[] { SalesToolStripMenuItem, CashMemoToolStripMenuItem, ServiceRegisterToolStripMenuItem, POSToolStripMenuItem, SalesReturnToolStripMenuItem, ToolStripSeparator1, PurchaseToolStripMenuItem, LocalPurchaseToolStripMenuItem, PurchaseReturnToolStripMenuItem, ToolStripSeparator2, ByReceiveReceiptToolStripMenuItem, ToPayPaymentToolStripMenuItem, AccountAdjustmentJournalToolStripMenuItem, FundTransferContraToolStripMenuItem, ToolStripSeparator4, SalesOrderToolStripMenuItem, QuotationToolStripMenuItem, PurchaseOrderToolStripMenuItem, ReceiptNoteToolStripMenuItem, DeliveryNoteToolStripMenuItem, ProformaInvoiceToolStripMenuItem, ProductionToolStripMenuItem, JobCardToolStripMenuItem, StockTransferToolStripMenuItem, LocationTransferToolStripMenuItem, ToolStripSeparator3, OpeningStockToolStripMenuItem, StockAdjustmentINToolStripMenuItem, StockAdjustmentOUTToolStripMenuItem, PhysicalStockToolStripMenuItem });
            ContextMenuStrip4.Name = "ContextMenuStrip1";
            ContextMenuStrip4.Size = new Size(196, 600);
            // 
            // SalesToolStripMenuItem
            // 
            SalesToolStripMenuItem.Name = "SalesToolStripMenuItem";
            SalesToolStripMenuItem.Size = new Size(195, 22);
            SalesToolStripMenuItem.Text = "Sales";
            // 
            // CashMemoToolStripMenuItem
            // 
            CashMemoToolStripMenuItem.Name = "CashMemoToolStripMenuItem";
            CashMemoToolStripMenuItem.Size = new Size(195, 22);
            CashMemoToolStripMenuItem.Text = ">>> Cash Memo";
            // 
            // ServiceRegisterToolStripMenuItem
            // 
            ServiceRegisterToolStripMenuItem.Name = "ServiceRegisterToolStripMenuItem";
            ServiceRegisterToolStripMenuItem.Size = new Size(195, 22);
            ServiceRegisterToolStripMenuItem.Text = ">>> Service Register";
            // 
            // POSToolStripMenuItem
            // 
            POSToolStripMenuItem.Name = "POSToolStripMenuItem";
            POSToolStripMenuItem.Size = new Size(195, 22);
            POSToolStripMenuItem.Text = ">>> POS";
            // 
            // SalesReturnToolStripMenuItem
            // 
            SalesReturnToolStripMenuItem.Name = "SalesReturnToolStripMenuItem";
            SalesReturnToolStripMenuItem.Size = new Size(195, 22);
            SalesReturnToolStripMenuItem.Text = "Sales Return";
            // 
            // ToolStripSeparator1
            // 
            ToolStripSeparator1.Name = "ToolStripSeparator1";
            ToolStripSeparator1.Size = new Size(192, 6);
            // 
            // PurchaseToolStripMenuItem
            // 
            PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem";
            PurchaseToolStripMenuItem.Size = new Size(195, 22);
            PurchaseToolStripMenuItem.Text = "Purchase";
            // 
            // LocalPurchaseToolStripMenuItem
            // 
            LocalPurchaseToolStripMenuItem.Name = "LocalPurchaseToolStripMenuItem";
            LocalPurchaseToolStripMenuItem.Size = new Size(195, 22);
            LocalPurchaseToolStripMenuItem.Text = ">>> Local Purchase";
            // 
            // PurchaseReturnToolStripMenuItem
            // 
            PurchaseReturnToolStripMenuItem.Name = "PurchaseReturnToolStripMenuItem";
            PurchaseReturnToolStripMenuItem.Size = new Size(195, 22);
            PurchaseReturnToolStripMenuItem.Text = "Purchase Return";
            // 
            // ToolStripSeparator2
            // 
            ToolStripSeparator2.Name = "ToolStripSeparator2";
            ToolStripSeparator2.Size = new Size(192, 6);
            // 
            // ByReceiveReceiptToolStripMenuItem
            // 
            ByReceiveReceiptToolStripMenuItem.DropDownItems.AddRange(new ToolStripItem[] { ReceiptToolStripMenuItem, ReceiptFromCustomersToolStripMenuItem, DiscountAllowedToCustomersToolStripMenuItem, WriteOffUncollectableBillsToolStripMenuItem });
            ByReceiveReceiptToolStripMenuItem.Name = "ByReceiveReceiptToolStripMenuItem";
            ByReceiveReceiptToolStripMenuItem.Size = new Size(195, 22);
            ByReceiveReceiptToolStripMenuItem.Text = "By Receive - Receipt";
            // 
            // ReceiptToolStripMenuItem
            // 
            ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem";
            ReceiptToolStripMenuItem.Size = new Size(243, 22);
            ReceiptToolStripMenuItem.Text = "Receipt";
            // 
            // ReceiptFromCustomersToolStripMenuItem
            // 
            ReceiptFromCustomersToolStripMenuItem.Name = "ReceiptFromCustomersToolStripMenuItem";
            ReceiptFromCustomersToolStripMenuItem.Size = new Size(243, 22);
            ReceiptFromCustomersToolStripMenuItem.Text = "Receipt From Customers";
            // 
            // DiscountAllowedToCustomersToolStripMenuItem
            // 
            DiscountAllowedToCustomersToolStripMenuItem.Name = "DiscountAllowedToCustomersToolStripMenuItem";
            DiscountAllowedToCustomersToolStripMenuItem.Size = new Size(243, 22);
            DiscountAllowedToCustomersToolStripMenuItem.Text = "Discount Allowed To Customers";
            // 
            // WriteOffUncollectableBillsToolStripMenuItem
            // 
            WriteOffUncollectableBillsToolStripMenuItem.Name = "WriteOffUncollectableBillsToolStripMenuItem";
            WriteOffUncollectableBillsToolStripMenuItem.Size = new Size(243, 22);
            WriteOffUncollectableBillsToolStripMenuItem.Text = "Write Off Uncollectable Bills";
            // 
            // ToPayPaymentToolStripMenuItem
            // 
            ToPayPaymentToolStripMenuItem.DropDownItems.AddRange(new ToolStripItem[] { PaymentToolStripMenuItem, PaymentToSuppliersToolStripMenuItem, DiscountReceivedFromSuppliersToolStripMenuItem });
            ToPayPaymentToolStripMenuItem.Name = "ToPayPaymentToolStripMenuItem";
            ToPayPaymentToolStripMenuItem.Size = new Size(195, 22);
            ToPayPaymentToolStripMenuItem.Text = "To Pay - Payment";
            // 
            // PaymentToolStripMenuItem
            // 
            PaymentToolStripMenuItem.Name = "PaymentToolStripMenuItem";
            PaymentToolStripMenuItem.Size = new Size(253, 22);
            PaymentToolStripMenuItem.Text = "Payment";
            // 
            // PaymentToSuppliersToolStripMenuItem
            // 
            PaymentToSuppliersToolStripMenuItem.Name = "PaymentToSuppliersToolStripMenuItem";
            PaymentToSuppliersToolStripMenuItem.Size = new Size(253, 22);
            PaymentToSuppliersToolStripMenuItem.Text = "Payment To Suppliers";
            // 
            // DiscountReceivedFromSuppliersToolStripMenuItem
            // 
            DiscountReceivedFromSuppliersToolStripMenuItem.Name = "DiscountReceivedFromSuppliersToolStripMenuItem";
            DiscountReceivedFromSuppliersToolStripMenuItem.Size = new Size(253, 22);
            DiscountReceivedFromSuppliersToolStripMenuItem.Text = "Discount Received From Suppliers";
            // 
            // AccountAdjustmentJournalToolStripMenuItem
            // 
            AccountAdjustmentJournalToolStripMenuItem.Name = "AccountAdjustmentJournalToolStripMenuItem";
            AccountAdjustmentJournalToolStripMenuItem.Size = new Size(195, 22);
            AccountAdjustmentJournalToolStripMenuItem.Text = "Journal";
            // 
            // FundTransferContraToolStripMenuItem
            // 
            FundTransferContraToolStripMenuItem.Name = "FundTransferContraToolStripMenuItem";
            FundTransferContraToolStripMenuItem.Size = new Size(195, 22);
            FundTransferContraToolStripMenuItem.Text = "Fund Transfer - Contra";
            // 
            // ToolStripSeparator4
            // 
            ToolStripSeparator4.Name = "ToolStripSeparator4";
            ToolStripSeparator4.Size = new Size(192, 6);
            // 
            // SalesOrderToolStripMenuItem
            // 
            SalesOrderToolStripMenuItem.Name = "SalesOrderToolStripMenuItem";
            SalesOrderToolStripMenuItem.Size = new Size(195, 22);
            SalesOrderToolStripMenuItem.Text = "Sales Order";
            // 
            // QuotationToolStripMenuItem
            // 
            QuotationToolStripMenuItem.Name = "QuotationToolStripMenuItem";
            QuotationToolStripMenuItem.Size = new Size(195, 22);
            QuotationToolStripMenuItem.Text = "Quotation";
            // 
            // PurchaseOrderToolStripMenuItem
            // 
            PurchaseOrderToolStripMenuItem.Name = "PurchaseOrderToolStripMenuItem";
            PurchaseOrderToolStripMenuItem.Size = new Size(195, 22);
            PurchaseOrderToolStripMenuItem.Text = "Purchase Order";
            // 
            // ReceiptNoteToolStripMenuItem
            // 
            ReceiptNoteToolStripMenuItem.Name = "ReceiptNoteToolStripMenuItem";
            ReceiptNoteToolStripMenuItem.Size = new Size(195, 22);
            ReceiptNoteToolStripMenuItem.Text = "Receipt Note";
            // 
            // DeliveryNoteToolStripMenuItem
            // 
            DeliveryNoteToolStripMenuItem.Name = "DeliveryNoteToolStripMenuItem";
            DeliveryNoteToolStripMenuItem.Size = new Size(195, 22);
            DeliveryNoteToolStripMenuItem.Text = "Delivery Note";
            // 
            // ProformaInvoiceToolStripMenuItem
            // 
            ProformaInvoiceToolStripMenuItem.Name = "ProformaInvoiceToolStripMenuItem";
            ProformaInvoiceToolStripMenuItem.Size = new Size(195, 22);
            ProformaInvoiceToolStripMenuItem.Text = "Proforma Invoice";
            // 
            // ProductionToolStripMenuItem
            // 
            ProductionToolStripMenuItem.Name = "ProductionToolStripMenuItem";
            ProductionToolStripMenuItem.Size = new Size(195, 22);
            ProductionToolStripMenuItem.Text = "Production";
            // 
            // JobCardToolStripMenuItem
            // 
            JobCardToolStripMenuItem.Name = "JobCardToolStripMenuItem";
            JobCardToolStripMenuItem.Size = new Size(195, 22);
            JobCardToolStripMenuItem.Text = "Job Card";
            // 
            // StockTransferToolStripMenuItem
            // 
            StockTransferToolStripMenuItem.Name = "StockTransferToolStripMenuItem";
            StockTransferToolStripMenuItem.Size = new Size(195, 22);
            StockTransferToolStripMenuItem.Text = "Stock Transfer";
            // 
            // LocationTransferToolStripMenuItem
            // 
            LocationTransferToolStripMenuItem.Name = "LocationTransferToolStripMenuItem";
            LocationTransferToolStripMenuItem.Size = new Size(195, 22);
            LocationTransferToolStripMenuItem.Text = "Location Transfer";
            // 
            // ToolStripSeparator3
            // 
            ToolStripSeparator3.Name = "ToolStripSeparator3";
            ToolStripSeparator3.Size = new Size(192, 6);
            // 
            // OpeningStockToolStripMenuItem
            // 
            OpeningStockToolStripMenuItem.Name = "OpeningStockToolStripMenuItem";
            OpeningStockToolStripMenuItem.Size = new Size(195, 22);
            OpeningStockToolStripMenuItem.Text = "Opening Stock";
            // 
            // StockAdjustmentINToolStripMenuItem
            // 
            StockAdjustmentINToolStripMenuItem.Name = "StockAdjustmentINToolStripMenuItem";
            StockAdjustmentINToolStripMenuItem.Size = new Size(195, 22);
            StockAdjustmentINToolStripMenuItem.Text = "Stock Adjustment IN";
            // 
            // StockAdjustmentOUTToolStripMenuItem
            // 
            StockAdjustmentOUTToolStripMenuItem.Name = "StockAdjustmentOUTToolStripMenuItem";
            StockAdjustmentOUTToolStripMenuItem.Size = new Size(195, 22);
            StockAdjustmentOUTToolStripMenuItem.Text = "Stock Adjustment OUT";
            // 
            // PhysicalStockToolStripMenuItem
            // 
            PhysicalStockToolStripMenuItem.Name = "PhysicalStockToolStripMenuItem";
            PhysicalStockToolStripMenuItem.Size = new Size(195, 22);
            PhysicalStockToolStripMenuItem.Text = "Physical Stock";
            // 
            // WIPLabel
            // 
            WIPLabel.Location = new Point(70, 2);
            WIPLabel.Name = "WIPLabel";
            WIPLabel.Size = new Size(542, 13);
            WIPLabel.TabIndex = 810;
            // 
            // CutomerLBL
            // 
            CutomerLBL.Location = new Point(70, 17);
            CutomerLBL.Name = "CutomerLBL";
            CutomerLBL.Size = new Size(542, 13);
            CutomerLBL.TabIndex = 811;
            // 
            // DescriptionLBL
            // 
            DescriptionLBL.Location = new Point(70, 32);
            DescriptionLBL.Name = "DescriptionLBL";
            DescriptionLBL.Size = new Size(542, 13);
            DescriptionLBL.TabIndex = 812;
            // 
            // Panel7
            // 
            Panel7.Controls.Add(Label22);
            Panel7.Controls.Add(Label24);
            Panel7.Controls.Add(Label26);
            Panel7.Controls.Add(DescriptionLBL);
            Panel7.Controls.Add(CutomerLBL);
            Panel7.Controls.Add(WIPLabel);
            Panel7.Location = new Point(286, 546);
            Panel7.Name = "Panel7";
            Panel7.Size = new Size(620, 51);
            Panel7.TabIndex = 813;
            // 
            // Timer1
            // 
            Timer1.Interval = 2000;
            // 
            // WIPStagesTableAdapter
            // 
            WIPStagesTableAdapter.ClearBeforeFill = true;
            // 
            // TableAdapterManager
            // 
            TableAdapterManager.AccountGroupHeadTableAdapter = null;
            TableAdapterManager.AccountUndersTblTableAdapter = null;
            TableAdapterManager.AccTBtblTableAdapter = null;
            TableAdapterManager.ActivityMonitor2TableAdapter = null;
            TableAdapterManager.AlternativeItemsTableAdapter = null;
            TableAdapterManager.AMCTBLTableAdapter = null;
            TableAdapterManager.AreaPartyTBLTableAdapter = null;
            TableAdapterManager.AttachDocTblTableAdapter = null;
            TableAdapterManager.BackupDataSetBeforeUpdate = false;
            TableAdapterManager.BalanceSheetAssetsTableAdapter = null;
            TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = null;
            TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = null;
            TableAdapterManager.BarcodeImageTblTableAdapter = null;
            TableAdapterManager.BatchAutoGenTableAdapter = null;
            TableAdapterManager.BatchHeadTableAdapter = null;
            TableAdapterManager.BranchHeadTblTableAdapter = null;
            TableAdapterManager.BudgetAssignTableAdapter = null;
            TableAdapterManager.BudgetMainTableAdapter = null;
            TableAdapterManager.BVSettleTableAdapter = null;
            TableAdapterManager.CategoryHeadTableAdapter = null;
            TableAdapterManager.ChartOfAccountsTableAdapter = null;
            TableAdapterManager.CLTraItmRptTableAdapter = null;
            TableAdapterManager.CLTraSingleRptTableAdapter = null;
            TableAdapterManager.CompanyTBLTableAdapter = null;
            TableAdapterManager.CounterClossingTableAdapter = null;
            TableAdapterManager.CounterTrSummaryTableAdapter = null;
            TableAdapterManager.CounterUserLoginTableAdapter = null;
            TableAdapterManager.CountryListTBLTableAdapter = null;
            TableAdapterManager.CurrencyHeadTableAdapter = null;
            TableAdapterManager.CusTAndCTableAdapter = null;
            TableAdapterManager.DataEntryUpdTableAdapter = null;
            TableAdapterManager.DaySummaryCategoryTableAdapter = null;
            TableAdapterManager.DaySummaryItemTableAdapter = null;
            TableAdapterManager.DBverTBLTableAdapter = null;
            TableAdapterManager.ERGTableAdapter = null;
            TableAdapterManager.FinancialYearTBLTableAdapter = null;
            TableAdapterManager.FTP_TblTableAdapter = null;
            TableAdapterManager.InquiryListTblTableAdapter = null;
            TableAdapterManager.InquiryStatusTblTableAdapter = null;
            TableAdapterManager.ItemAddonsTableAdapter = null;
            TableAdapterManager.ItemDescriptionTableAdapter = null;
            TableAdapterManager.ItemGroupTblTableAdapter = null;
            TableAdapterManager.ItemHeadSettingsTableAdapter = null;
            TableAdapterManager.ItemHeadTblTableAdapter = null;
            TableAdapterManager.KOTStatusTBLTableAdapter = null;
            TableAdapterManager.LedgerAllMainTableAdapter = null;
            TableAdapterManager.LedgerHeadTblTableAdapter = null;
            TableAdapterManager.LedgerMainTBLTableAdapter = null;
            TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
            TableAdapterManager.ManufacturerTblTableAdapter = null;
            TableAdapterManager.MOPBankSummaryTableAdapter = null;
            TableAdapterManager.MOPCreditSummaryTableAdapter = null;
            TableAdapterManager.MOPEmployeeSummaryTableAdapter = null;
            TableAdapterManager.MOPSummaryTableAdapter = null;
            TableAdapterManager.MOPUserSummaryTableAdapter = null;
            TableAdapterManager.NotesTBLTableAdapter = null;
            TableAdapterManager.OrderMgmtTableAdapter = null;
            TableAdapterManager.OrderTBLTableAdapter = null;
            TableAdapterManager.PandLAccountTableAdapter = null;
            TableAdapterManager.PandLVerticalTBLTableAdapter = null;
            TableAdapterManager.PartyDataTableAdapter = null;
            TableAdapterManager.PaymentFileTBLTableAdapter = null;
            TableAdapterManager.PayRollTableAdapter = null;
            TableAdapterManager.PhysicalInventoryRegisterTableAdapter = null;
            TableAdapterManager.PRAttendanceTBLTableAdapter = null;
            TableAdapterManager.PREmployeeTBLTableAdapter = null;
            TableAdapterManager.ProfitMarginTBLTableAdapter = null;
            TableAdapterManager.ProjectHeadTableAdapter = ProjectHeadTableAdapter;
            TableAdapterManager.ProjectItemHeadTableAdapter = null;
            TableAdapterManager.ProjectLabelsTBLTableAdapter = null;
            TableAdapterManager.RackHeadTblTableAdapter = null;
            TableAdapterManager.ReminderTableAdapter = null;
            TableAdapterManager.ReportTittleTableAdapter = null;
            TableAdapterManager.SectionsTBLTableAdapter = null;
            TableAdapterManager.SerialsLedTBLTableAdapter = null;
            TableAdapterManager.SerialsTBLTableAdapter = null;
            TableAdapterManager.ShiftsTableAdapter = null;
            TableAdapterManager.ShiftTenderTblTableAdapter = null;
            TableAdapterManager.SMSSettingsTBLTableAdapter = null;
            TableAdapterManager.SMSStoreTBLTableAdapter = null;
            TableAdapterManager.SMSTemplateTBLTableAdapter = null;
            TableAdapterManager.StateListTBLTableAdapter = null;
            TableAdapterManager.StkRptWidthRpTableAdapter = null;
            TableAdapterManager.StockLocationHeadTableAdapter = null;
            TableAdapterManager.StockOrderRequestTableAdapter = null;
            TableAdapterManager.SummarisedTraItmRptTableAdapter = null;
            TableAdapterManager.SummariseSingleRptTableAdapter = null;
            TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            TableAdapterManager.TaxHeadTblTableAdapter = null;
            TableAdapterManager.TaxSummaryTBLTableAdapter = null;
            TableAdapterManager.TradingAccountTableAdapter = null;
            TableAdapterManager.TransactionSingleTBLTableAdapter = null;
            TableAdapterManager.TransactionsTBLTableAdapter = null;
            TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            TableAdapterManager.UnitTblTableAdapter = null;
            TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            TableAdapterManager.WIPCategoryHeadTableAdapter = null;
            TableAdapterManager.WIPStagesTableAdapter = WIPStagesTableAdapter;
            TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // ProjectHeadTableAdapter
            // 
            ProjectHeadTableAdapter.ClearBeforeFill = true;
            // 
            // TransactionSingleTBLTableAdapter
            // 
            TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
            // 
            // LedgerVoucherTBLTableAdapter
            // 
            LedgerVoucherTBLTableAdapter.ClearBeforeFill = true;
            // 
            // LedgerMainTBLTableAdapter
            // 
            LedgerMainTBLTableAdapter.ClearBeforeFill = true;
            // 
            // WIPCategoryHeadTableAdapter
            // 
            WIPCategoryHeadTableAdapter.ClearBeforeFill = true;
            // 
            // FillByStatusBranchWIPCategoryToolStrip
            // 
            FillByStatusBranchWIPCategoryToolStrip.Items.AddRange(new ToolStripItem[] { ProjectStatusToolStripLabel1, ProjectStatusToolStripTextBox1, ProjBranchToolStripLabel1, ProjBranchToolStripTextBox1, ProjectWIPCategoryToolStripLabel, ProjectWIPCategoryToolStripTextBox, FillByStatusBranchWIPCategoryToolStripButton });
            FillByStatusBranchWIPCategoryToolStrip.Location = new Point(0, 33);
            FillByStatusBranchWIPCategoryToolStrip.Name = "FillByStatusBranchWIPCategoryToolStrip";
            FillByStatusBranchWIPCategoryToolStrip.Size = new Size(1396, 25);
            FillByStatusBranchWIPCategoryToolStrip.TabIndex = 814;
            FillByStatusBranchWIPCategoryToolStrip.Text = "FillByStatusBranchWIPCategoryToolStrip";
            FillByStatusBranchWIPCategoryToolStrip.Visible = false;
            // 
            // ProjectStatusToolStripLabel1
            // 
            ProjectStatusToolStripLabel1.Name = "ProjectStatusToolStripLabel1";
            ProjectStatusToolStripLabel1.Size = new Size(79, 22);
            ProjectStatusToolStripLabel1.Text = "ProjectStatus:";
            // 
            // ProjectStatusToolStripTextBox1
            // 
            ProjectStatusToolStripTextBox1.Font = new Font("Segoe UI", 9F);
            ProjectStatusToolStripTextBox1.Name = "ProjectStatusToolStripTextBox1";
            ProjectStatusToolStripTextBox1.Size = new Size(100, 25);
            // 
            // ProjBranchToolStripLabel1
            // 
            ProjBranchToolStripLabel1.Name = "ProjBranchToolStripLabel1";
            ProjBranchToolStripLabel1.Size = new Size(68, 22);
            ProjBranchToolStripLabel1.Text = "ProjBranch:";
            // 
            // ProjBranchToolStripTextBox1
            // 
            ProjBranchToolStripTextBox1.Font = new Font("Segoe UI", 9F);
            ProjBranchToolStripTextBox1.Name = "ProjBranchToolStripTextBox1";
            ProjBranchToolStripTextBox1.Size = new Size(100, 25);
            // 
            // ProjectWIPCategoryToolStripLabel
            // 
            ProjectWIPCategoryToolStripLabel.Name = "ProjectWIPCategoryToolStripLabel";
            ProjectWIPCategoryToolStripLabel.Size = new Size(116, 22);
            ProjectWIPCategoryToolStripLabel.Text = "ProjectWIPCategory:";
            // 
            // ProjectWIPCategoryToolStripTextBox
            // 
            ProjectWIPCategoryToolStripTextBox.Font = new Font("Segoe UI", 9F);
            ProjectWIPCategoryToolStripTextBox.Name = "ProjectWIPCategoryToolStripTextBox";
            ProjectWIPCategoryToolStripTextBox.Size = new Size(100, 25);
            // 
            // FillByStatusBranchWIPCategoryToolStripButton
            // 
            FillByStatusBranchWIPCategoryToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByStatusBranchWIPCategoryToolStripButton.Name = "FillByStatusBranchWIPCategoryToolStripButton";
            FillByStatusBranchWIPCategoryToolStripButton.Size = new Size(177, 22);
            FillByStatusBranchWIPCategoryToolStripButton.Text = "FillByStatusBranchWIPCategory";
            // 
            // Timer2
            // 
            Timer2.Enabled = true;
            // 
            // WIP_Dashboard
            // 
            AutoScaleDimensions = new SizeF(6F, 13F);
            AutoScaleMode = AutoScaleMode.Font;
            BackColor = SystemColors.Control;
            ClientSize = new Size(1143, 619);
            Controls.Add(FillByStatusBranchWIPCategoryToolStrip);
            Controls.Add(Panel7);
            Controls.Add(UpdateStagesChk);
            Controls.Add(TabControl1);
            Controls.Add(LedgerVoucherTBLDataGridView);
            Controls.Add(TransactionSingleTBLDataGridView);
            Controls.Add(Panel1);
            Controls.Add(Button4);
            Controls.Add(MoveLbl);
            Controls.Add(WIPStagesBindingNavigator);
            Controls.Add(FillByStatusBranchToolStrip);
            Controls.Add(FillByMSBranchMSWIPRefToolStrip);
            Controls.Add(FillByPBToolStrip);
            Controls.Add(FillByLedgerBranchWIPRefToolStrip);
            Controls.Add(ShapeContainer1);
            FormBorderStyle = FormBorderStyle.None;
            Icon = (Icon)resources.GetObject("$this.Icon");
            Name = "WIP_Dashboard";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "WIP_Dashboard";
            ((ISupportInitialize)WIPStagesBindingNavigator).EndInit();
            WIPStagesBindingNavigator.ResumeLayout(false);
            WIPStagesBindingNavigator.PerformLayout();
            ((ISupportInitialize)WIPStagesBindingSource).EndInit();
            ((ISupportInitialize)this.DordaFenDBDataSet).EndInit();
            ((ISupportInitialize)WIPStagesDataGridView).EndInit();
            FillByStatusBranchToolStrip.ResumeLayout(false);
            FillByStatusBranchToolStrip.PerformLayout();
            Panel1.ResumeLayout(false);
            Panel9.ResumeLayout(false);
            Panel9.PerformLayout();
            Panel8.ResumeLayout(false);
            Panel8.PerformLayout();
            ((ISupportInitialize)WIPCategoryHeadBindingSource).EndInit();
            StagePanel.ResumeLayout(false);
            StagePanel.PerformLayout();
            ((ISupportInitialize)TransactionSingleTBLDataGridView).EndInit();
            ((ISupportInitialize)TransactionSingleTBLBindingSource).EndInit();
            ((ISupportInitialize)LedgerVoucherTBLDataGridView).EndInit();
            ((ISupportInitialize)LedgerVoucherTBLBindingSource).EndInit();
            FillByMSBranchMSWIPRefToolStrip.ResumeLayout(false);
            FillByMSBranchMSWIPRefToolStrip.PerformLayout();
            FillByPBToolStrip.ResumeLayout(false);
            FillByPBToolStrip.PerformLayout();
            TabControl1.ResumeLayout(false);
            TabPage1.ResumeLayout(false);
            TabPage1.PerformLayout();
            ((ISupportInitialize)ProjectHeadDataGridView).EndInit();
            ((ISupportInitialize)ProjectHeadBindingSource).EndInit();
            Panel6.ResumeLayout(false);
            TabPage2.ResumeLayout(false);
            ((ISupportInitialize)VoucherSummaryGrid).EndInit();
            ((ISupportInitialize)SummaryGrid).EndInit();
            Panel2.ResumeLayout(false);
            TabPage3.ResumeLayout(false);
            TabPage3.PerformLayout();
            Panel3.ResumeLayout(false);
            TabPage4.ResumeLayout(false);
            ((ISupportInitialize)LedgerMainTBLDataGridView).EndInit();
            ((ISupportInitialize)LedgerMainTBLBindingSource).EndInit();
            Panel4.ResumeLayout(false);
            TabPage5.ResumeLayout(false);
            TabPage5.PerformLayout();
            Panel5.ResumeLayout(false);
            FillByLedgerBranchWIPRefToolStrip.ResumeLayout(false);
            FillByLedgerBranchWIPRefToolStrip.PerformLayout();
            ContextMenuStrip4.ResumeLayout(false);
            Panel7.ResumeLayout(false);
            Panel7.PerformLayout();
            FillByStatusBranchWIPCategoryToolStrip.ResumeLayout(false);
            FillByStatusBranchWIPCategoryToolStrip.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
