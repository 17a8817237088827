/*
 * Declares the state of a Windows Forms dashboard form: many buttons, three date pickers, panels,
 * labels and a timer, plus a typed DataSet with three table adapters, their BindingSource objects,
 * grids and grid columns, a BindingNavigator, several ToolStrips of label and text box pairs, and
 * two SqlClient connection and command pairs. None of the fields has an initializer, so each holds
 * null until something assigns it, and any member reading one before then gets a
 * NullReferenceException. The class is partial and derives from Form, so these private fields are
 * the state that every member of the form shares.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.ComponentModel;
using System.Diagnostics;
using System.Windows.Forms;

namespace DordaFen
{
    [DesignerGenerated]
    public partial class SalesProcessDashboard : Form
    {
        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Every control field from here on is marked DebuggerBrowsable Never, so the debugger's
        /// variable windows leave it out; a watch expression naming the field still shows it when
        /// it is needed during debugging.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _qotview;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _qotadd;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _qotcount;
        /// <summary>
        /// Button fields named only by number keep their names as they stand; whatever they do is
        /// decided by what is wired to them, not by these declarations.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _Button11;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _addreceipt;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _Button22;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _settledview;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _settledcount;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _Button19;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _dnview;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _dnadd;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _dncount;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _Button16;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _salesorderview;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _salesorderadd;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _salesordercount;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _Button6;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _nonsettlecount;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _nonsettledview;
        /// <summary>
        /// The number words in the bucket button names form the whole-number ranges zero to thirty,
        /// thirty-one to sixty, sixty-one to ninety, and ninety-one and above. Each whole number
        /// therefore falls in exactly one range: for example 30 falls only in the first and 31 only
        /// in the second. Keep that partition without gaps or overlaps if any range changes.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _ninetyoneview;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _ninetyoneabove;
        /// <summary>
        /// Each range has two buttons, one with a btn suffix or view word and one named by its
        /// range, so changing a range means renaming both members of its pair.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _zerobtn;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _zerotothirty;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _thirtyonebtn;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _thirtyonetosixty;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _sixtyonebtn;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _sixtyonetoninety;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _invoiceadd;
        /// <summary>
        /// The calc button sits beside the two pickers declared next; nothing in these declarations
        /// links them, so any calculation reads the pickers through code elsewhere in the class.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _CalcBtn;
        /// <summary>
        /// DateTimePicker.Value carries a time of day as well as a date. Subtracting one Value from
        /// another gives a TimeSpan. For example, 10:00 on one day minus 11:00 on the previous day
        /// is 23 hours, whose Days property is 0. Use the Date part when whole days are meant.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DateTimePicker _DateTimePicker1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DateTimePicker _DateTimePicker2;
        /// <summary>
        /// This third picker is separate from the two above, so its Value can differ from theirs
        /// and from the system clock.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DateTimePicker _todaypic;
        /// <summary>
        /// These partial buttons come in pairs per document prefix, mirroring the count and view
        /// pairs above; the btn suffix marks one member of each pair.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _partionqotbtn;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _qotpartial;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _partialsorderbtn;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _partialso;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _partialdnbtn;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _partialdn;
        /// <summary>
        /// The typed DataSet holds in-memory copies of the tables that the adapters below fill.
        /// Grids bound through the BindingSource fields show and edit these copies, and nothing
        /// reaches the database until an adapter's Update runs.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFenDBDataSet _DordaFenDBDataSet;
        /// <summary>
        /// This BindingSource sits between the TransactionSingleTBL table and the controls bound to
        /// it and tracks a current row. Its Position is zero-based.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private BindingSource _TransactionSingleTBLBindingSource;
        /// <summary>
        /// A table adapter's Fill methods clear and reload the target table by default, so calling
        /// a second FillBy replaces the rows the first one loaded rather than adding to them.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter _TransactionSingleTBLTableAdapter;
        /// <summary>
        /// TableAdapterManager.UpdateAll saves changes across every adapter assigned to it,
        /// ordering inserts, updates and deletes by the DataSet's relations. An adapter property
        /// left null is skipped.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;
        /// <summary>
        /// The BindingNavigator's items below are the standard ones it drives against its
        /// BindingSource: add, delete, count, position and the four move buttons.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private BindingNavigator _TransactionSingleTBLBindingNavigator;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _BindingNavigatorAddNewItem;
        /// <summary>
        /// The count label shows the number of rows in the BindingSource's list, so it changes
        /// whenever a FillBy reloads the bound table.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _BindingNavigatorCountItem;
        /// <summary>
        /// The delete item removes the current row from the DataSet only; the deletion reaches the
        /// database when an adapter update runs.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _BindingNavigatorDeleteItem;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _BindingNavigatorMoveFirstItem;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _BindingNavigatorMovePreviousItem;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripSeparator _BindingNavigatorSeparator;
        /// <summary>
        /// The position box shows and accepts a one-based number while BindingSource.Position is
        /// zero-based. Typing 3 moves to Position 2, the third row.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _BindingNavigatorPositionItem;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripSeparator _BindingNavigatorSeparator1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _BindingNavigatorMoveNextItem;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _BindingNavigatorMoveLastItem;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripSeparator _BindingNavigatorSeparator2;
        /// <summary>
        /// A BindingNavigator has no built-in property for a save button, so this item does nothing
        /// by itself. Before any adapter update, BindingSource.EndEdit must run, or a row still
        /// being edited in a grid is not yet committed to the DataSet and is not saved.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _TransactionSingleTBLBindingNavigatorSaveItem;
        /// <summary>
        /// Each FillBy ToolStrip groups a label, text box pairs and one button.
        /// ToolStripTextBox.Text is always a string, so whatever reads these boxes gets text and
        /// must convert it to the parameter's type itself.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStrip _FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _MSProcessStatusToolStripLabel;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _MSProcessStatusToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _MSBranchToolStripLabel;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _MSBranchToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _MSVoucherTypeToolStripLabel;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _MSVoucherTypeToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton;
        /// <summary>
        /// This second BindingSource serves the LedgerMainTBL table. It is independent of the one
        /// above, so each keeps its own current row and filter.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private BindingSource _LedgerMainTBLBindingSource;
        /// <summary>
        /// This adapter fills and updates LedgerMainTBL in the same DataSet, and it is a separate
        /// object from the transaction adapters.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter _LedgerMainTBLTableAdapter;
        /// <summary>
        /// This strip and the next one both carry LedStatus, LedBranch and LedVoucherType boxes. A
        /// ToolStripItem belongs to only one ToolStrip at a time, so the second strip needs its own
        /// copies, declared with a 1 suffix.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStrip _FillByLedStatusLedBranchLedVoucherTypeToolStrip;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _LedStatusToolStripLabel;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _LedStatusToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _LedBranchToolStripLabel;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _LedBranchToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _LedVoucherTypeToolStripLabel;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _LedVoucherTypeToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _FillByLedStatusLedBranchLedVoucherTypeToolStripButton;
        /// <summary>
        /// This strip adds two date text boxes to the three ledger boxes. Their text must be parsed
        /// into dates before use, and parsing depends on the current culture, so the same text can
        /// give different dates on differently configured machines.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStrip _FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _LedStatusToolStripLabel1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _LedStatusToolStripTextBox1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _LedBranchToolStripLabel1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _LedBranchToolStripTextBox1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _LedVoucherTypeToolStripLabel1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _LedVoucherTypeToolStripTextBox1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _LedDateToolStripLabel;
        /// <summary>
        /// The two date boxes are separate fields, so reading one never changes the other; which of
        /// them bounds which end of a range is fixed only by the code that reads them.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _LedDateToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _LedDate2ToolStripLabel;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _LedDate2ToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton;
        /// <summary>
        /// This grid and the one at the TransactionsTBL fields below have similar names but show
        /// different tables. Swapping their BindingSources would show the wrong rows with
        /// mismatched columns.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridView _TransactionSingleTBLDataGridView;
        /// <summary>
        /// TransactionsTBL is a different table from TransactionSingleTBL, so it has its own
        /// BindingSource and adapter.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private BindingSource _TransactionsTBLBindingSource;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter _TransactionsTBLTableAdapter;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridView _TransactionsTBLDataGridView;
        /// <summary>
        /// Unlike the strip at the next set of M fields, this one includes the party box; both
        /// strips exist, so their boxes hold separate text.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStrip _FillByMVoucherNameMPartyMInvNoMBranchToolStrip;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _MVoucherNameToolStripLabel;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _MVoucherNameToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _MPartyToolStripLabel;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _MPartyToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _MInvNoToolStripLabel;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _MInvNoToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _MBranchToolStripLabel;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _MBranchToolStripTextBox;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _FillByMVoucherNameMPartyMInvNoMBranchToolStripButton;
        /// <summary>
        /// The ledger grid shows LedgerMainTBL rows through the ledger BindingSource, not through
        /// either transaction source.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridView _LedgerMainTBLDataGridView;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _Button7;
        /// <summary>
        /// Timer here resolves to System.Windows.Forms.Timer, which raises Tick on the UI thread
        /// only while Enabled is true. Work inside a Tick handler blocks the form until it returns,
        /// and a Tick that takes longer than the interval delays the next one instead of
        /// overlapping it.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Timer _Timer1;
        /// <summary>
        /// Panels contain child controls, so hiding or showing a panel hides or shows everything
        /// placed in it.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Panel _Panel1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Panel _transactionpnl;
        /// <summary>
        /// Grid columns take their values from the data column named in DataPropertyName. The
        /// numbers in these field names follow designer naming and carry no meaning in these
        /// declarations.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn86;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn89;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn106;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn107;
        /// <summary>
        /// This column is named after a process status field, unlike the numbered columns around
        /// it.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _MProcessStatus;
        /// <summary>
        /// The back button and the journal panel sit alongside the transaction panel above; which
        /// panel is visible at a time is set outside these declarations.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _BackBtn;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Panel _journalpnl;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _Button1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Panel _Panel2;
        /// <summary>
        /// This second group of columns includes one named _MSParyt; that name stays exactly as
        /// declared, since code referring to the field depends on its spelling.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _MSParyt;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn23;
        /// <summary>
        /// As with the earlier status column, this column carries a field name rather than a
        /// number.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _MSProcessStatus;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn146;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn143;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn147;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn148;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn149;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn150;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn156;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn157;
        /// <summary>
        /// These labels are separate controls, so text written to one total label leaves the others
        /// unchanged.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Label _TotalLBL2;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Label _TittleLBL;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Label _jontittle;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Label _jontottal;
        /// <summary>
        /// A Label with empty text takes no visible space when AutoSize is on and still takes its
        /// full size when AutoSize is off.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Label _BlankLBL;
        /// <summary>
        /// This strip repeats the voucher name, invoice number and branch boxes without the party
        /// box. Its items carry a 1 suffix because the items of the strip above cannot be shared
        /// with it.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStrip _FillByMVoucherNameMInvNoMBranchToolStrip;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _MVoucherNameToolStripLabel1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _MVoucherNameToolStripTextBox1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _MInvNoToolStripLabel1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _MInvNoToolStripTextBox1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripLabel _MBranchToolStripLabel1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripTextBox _MBranchToolStripTextBox1;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private ToolStripButton _FillByMVoucherNameMInvNoMBranchToolStripButton;
        /// <summary>
        /// The refresh button is declared like the others; nothing here sets what it reloads.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _refreshBtn;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _Button2;
        /// <summary>
        /// These buttons use a Pi prefix with the same count, view, add and partial pattern as the
        /// document groups above.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _PiviewP;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _PIPartialCount;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _PIView;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _PiViewAdd;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _PICount;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _Button3;
        /// <summary>
        /// The job card buttons follow the same pattern: a count and a view for pending items, an
        /// add button and a partial count and view pair.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _JobcardPartView;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _JobCardCountPartialPending;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _Jobcardpview;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _JobCardAddBtn;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _JobCardCountPending;
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Button _Button12;

        /// <summary>
        /// These connection and command fields have no DebuggerBrowsable attribute, so unlike the
        /// controls they do appear in debugger windows. They are not designer components either, so
        /// nothing registers them with the components container.
        /// </summary>
        private System.Data.SqlClient.SqlConnection con21;
        /// <summary>
        /// A SqlCommand runs only when its Connection property is set and that connection is open.
        /// Otherwise ExecuteReader, ExecuteNonQuery and ExecuteScalar throw
        /// InvalidOperationException.
        /// </summary>
        private System.Data.SqlClient.SqlCommand cmd21;
        /// <summary>
        /// Each SqlConnection borrows a pooled connection while it is open. Leaving it open after
        /// use keeps that pooled connection out of circulation, and the pool's default maximum of
        /// 100 can run out.
        /// </summary>
        private System.Data.SqlClient.SqlConnection cndcon;
        /// <summary>
        /// Without MultipleActiveResultSets, a connection allows one open SqlDataReader at a time.
        /// A second command run on the same connection while a reader is open throws.
        /// </summary>
        private System.Data.SqlClient.SqlCommand cndcmd;
    }
}
