/*
 * Holds the state of the UpdateDB form: a typed data set with a binding source, a table adapter,
 * an adapter manager and a binding navigator, plus buttons, check boxes, labels, text boxes,
 * panels, two timers and a link label. Each control lives in a private field behind an internal
 * virtual property. For buttons, check boxes, the link label, the navigator's save item and the
 * starting panel, the setter removes the form's handler from the old control and adds it to the
 * new one, so events follow whichever control is stored. The constructor subscribes the Load
 * handler and then calls InitializeComponent. One OleDb connection, three strings, a data reader
 * and a long series of numbered SqlConnection and SqlCommand pairs are declared as form-wide
 * state, and no value is given to any of them here.
 */
using System.Data.OleDb;
using System.Data.SqlClient;
using DordaFen;

namespace DordaFen
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class UpdateDB : System.Windows.Forms.Form
    {
        /// <summary>
        /// Builds the form. Load is subscribed before InitializeComponent runs, but UpdateDB_Load
        /// does not run inside this constructor. WinForms raises Load only when the form is about
        /// to be shown for the first time, so an UpdateDB that is constructed and never shown never
        /// runs that handler.
        /// </summary>
        public UpdateDB()
        {
            // This += gives each new instance one Load subscription. A second UpdateDB gets its
            // own subscription on its own Load event and leaves the first instance unaffected.
            Load += UpdateDB_Load;
            // Controls assigned through the internal properties during this call get their event
            // handlers from the property setters below. A control written straight into a backing
            // field would still appear on screen, but its events would have no subscriber from
            // this form.
            InitializeComponent();
        }

        /// <summary>
        /// Container for components the form owns that do not belong to the Controls collection. It
        /// stays null until something assigns it, which is why Dispose checks it before using it.
        /// </summary>
        private System.ComponentModel.IContainer components;

        // Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            // The try/finally makes the base Form dispose run even when releasing the component
            // container throws. Without it, an exception there would skip base.Dispose and leave
            // the window handle and the child controls undisposed.
            try
            {
                // disposing is true for an explicit Dispose or Close and false when the finalizer
                // calls this method. On the false path other managed objects may already be
                // finalized, so the container is touched only on the true path, and only when it
                // is not null.
                if (disposing && components != null)
                    components.Dispose();
            }
            finally
            {
                // Reached on both paths. Form's own dispose releases the window handle and
                // disposes the controls in its Controls collection, so controls held there need no
                // separate call in this override.
                base.Dispose(disposing);
            }
        }

        /// <summary>
        /// Backing store for Button1. Code that writes _Button1 directly bypasses the setter, so it
        /// adds or removes no Click handler.
        /// </summary>
        private System.Windows.Forms.Button _Button1;

        /// <summary>
        /// Exposes Button1 to the assembly. Because the property is virtual, a derived form can
        /// override it, and an override that stores the button without calling this setter leaves
        /// Button1_Click unattached.
        /// </summary>
        internal virtual System.Windows.Forms.Button Button1
        {
            // Marks the getter as non-user code, so a debugger with Just My Code enabled steps
            // over it instead of into it. It has no effect when the program runs.
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button1;
            }

            // MethodImplOptions.Synchronized makes the setter hold a lock on the form instance for
            // its whole body. Two threads assigning Button1 at once therefore cannot interleave
            // the remove, store and add steps. The getter takes no lock.
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // On the first assignment the field is still null, and applying -= to a null
                // reference would throw NullReferenceException, so the removal is skipped in that
                // case.
                if (_Button1 != null)
                {
                    // Detaches the form's handler from the button being replaced. Clicks on that
                    // button no longer reach Button1_Click, and the old button no longer
                    // references this form through the delegate.
                    _Button1.Click -= Button1_Click;
                }

                // The new value is stored between the removal and the addition, so the handler
                // always comes off the outgoing control and goes onto the incoming one.
                _Button1 = value;
                // A null value leaves the property empty with no handler attached. Trace:
                // assigning button A and then button B leaves one handler on B and none on A.
                // Assigning A and then A again removes the handler and adds it back, so one click
                // on A still calls Button1_Click exactly once.
                if (_Button1 != null)
                {
                    // Attaches Button1_Click to Click. Click is raised by a mouse click, by
                    // keyboard activation while the button has focus, and by PerformClick.
                    _Button1.Click += Button1_Click;
                }
            }
        }

        /// <summary>
        /// Backing store for Label1. Labels here carry no handlers, so the property differs from
        /// the field only in the lock taken on write.
        /// </summary>
        private System.Windows.Forms.Label _Label1;

        /// <summary>
        /// A plain holder with no event wiring. Reads and writes of Text go through the returned
        /// control, not through this property.
        /// </summary>
        internal virtual System.Windows.Forms.Label Label1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Only stores the reference. Replacing Label1 does not copy the old label's text
                // or position to the new one, and it does not remove the old label from any
                // Controls collection it was added to.
                _Label1 = value;
            }
        }

        /// <summary>
        /// Backing store for the first WinForms timer. This kind of timer raises Tick on the UI
        /// thread through the message loop, so a Tick handler can change controls directly, but a
        /// slow handler blocks painting and input while it runs.
        /// </summary>
        private System.Windows.Forms.Timer _Timer1;

        /// <summary>
        /// Unlike the button properties, this setter attaches no Tick handler. A timer stored here
        /// fires only if Tick has a subscriber and the timer has been started with Enabled = true
        /// or Start().
        /// </summary>
        internal virtual System.Windows.Forms.Timer Timer1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Timer1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Storing a new timer does not stop or dispose the old one. A Timer1 that was
                // already started keeps ticking for whatever handlers it already has.
                _Timer1 = value;
            }
        }

        /// <summary>
        /// Backing store for Label2. Like Label1, it carries no event wiring.
        /// </summary>
        private System.Windows.Forms.Label _Label2;

        internal virtual System.Windows.Forms.Label Label2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label2 = value;
            }
        }

        /// <summary>
        /// Backing store for the typed data set. Its tables live in this form's memory and stay
        /// separate from the database until an adapter writes the changes back.
        /// </summary>
        private DordaFenDBDataSet _DordaFenDBDataSet;

        /// <summary>
        /// The property and its type are both named DordaFenDBDataSet. C# resolves that name by
        /// context, so both uses compile, but a reader has to check whether a given line means the
        /// type or this instance.
        /// </summary>
        internal virtual DordaFenDBDataSet DordaFenDBDataSet
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DordaFenDBDataSet;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Assigning a different data set does not rebind the binding source. A binding
                // source whose DataSource still points at the old set keeps showing the old rows.
                _DordaFenDBDataSet = value;
            }
        }

        /// <summary>
        /// Backing store for the binding source that sits between its data source and the controls
        /// bound to it. Every control bound through it shows the row at its Position.
        /// </summary>
        private System.Windows.Forms.BindingSource _DBverTBLBindingSource;

        /// <summary>
        /// Position is zero-based. With three rows, moving to the last row sets Position to 2, and
        /// an empty list gives Position -1.
        /// </summary>
        internal virtual System.Windows.Forms.BindingSource DBverTBLBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DBverTBLBindingSource;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Stores the reference only. The navigator keeps using whatever binding source its
                // own BindingSource property holds, so replacing this one alone does not move the
                // navigator over.
                _DBverTBLBindingSource = value;
            }
        }

        /// <summary>
        /// Backing store for the table adapter typed as DBverTBLTableAdapter. It is the object that
        /// reads rows from the database into that data-set table and writes changed rows back.
        /// </summary>
        private DordaFenDBDataSetTableAdapters.DBverTBLTableAdapter _DBverTBLTableAdapter;

        internal virtual DordaFenDBDataSetTableAdapters.DBverTBLTableAdapter DBverTBLTableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DBverTBLTableAdapter;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Replacing the adapter here does not register it with the TableAdapterManager.
                // The manager writes through whichever adapter its own property for this table
                // holds.
                _DBverTBLTableAdapter = value;
            }
        }

        /// <summary>
        /// Backing store for the TableAdapterManager. Its UpdateAll call saves changes through
        /// every table adapter assigned to it, in an order that respects the relations between
        /// tables.
        /// </summary>
        private DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        /// <summary>
        /// UpdateAll writes only rows whose RowState is Added, Modified or Deleted and skips rows
        /// marked Unchanged. Edits still pending in the binding source must first be pushed into
        /// the data set, for example by EndEdit, or nothing reaches the database.
        /// </summary>
        internal virtual DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TableAdapterManager;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TableAdapterManager = value;
            }
        }

        /// <summary>
        /// Backing store for the navigator toolbar. Its move, add and delete items below act on its
        /// binding source without any handler in this class, because BindingNavigator handles
        /// clicks on items assigned to its own item properties.
        /// </summary>
        private System.Windows.Forms.BindingNavigator _DBverTBLBindingNavigator;

        /// <summary>
        /// The navigator enables and disables its buttons itself. On the first row Move First and
        /// Move Previous are disabled, and on the last row Move Next and Move Last are.
        /// </summary>
        internal virtual System.Windows.Forms.BindingNavigator DBverTBLBindingNavigator
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DBverTBLBindingNavigator;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DBverTBLBindingNavigator = value;
            }
        }

        /// <summary>
        /// Clicking this item calls AddNew on the binding source, which appends a new row and moves
        /// Position to it. The row stays pending until the binding source ends the edit.
        /// </summary>
        private System.Windows.Forms.ToolStripButton _BindingNavigatorAddNewItem;

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BindingNavigatorAddNewItem;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorAddNewItem = value;
            }
        }

        /// <summary>
        /// Shows the row count through the navigator's CountItemFormat, which defaults to "of {0}".
        /// With 12 rows it reads "of 12".
        /// </summary>
        private System.Windows.Forms.ToolStripLabel _BindingNavigatorCountItem;

        internal virtual System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BindingNavigatorCountItem;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorCountItem = value;
            }
        }

        /// <summary>
        /// Removes the current row through the binding source. A row that came from the database is
        /// only marked Deleted, and it leaves the database when changes are saved. A row added
        /// since the last save is dropped outright.
        /// </summary>
        private System.Windows.Forms.ToolStripButton _BindingNavigatorDeleteItem;

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BindingNavigatorDeleteItem;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorDeleteItem = value;
            }
        }

        /// <summary>
        /// Clicking sets Position to 0, the first row.
        /// </summary>
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveFirstItem;

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BindingNavigatorMoveFirstItem;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorMoveFirstItem = value;
            }
        }

        /// <summary>
        /// Clicking lowers Position by one, so Position 3 becomes 2. The item is disabled at
        /// Position 0.
        /// </summary>
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMovePreviousItem;

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BindingNavigatorMovePreviousItem;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorMovePreviousItem = value;
            }
        }

        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator;

        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BindingNavigatorSeparator;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorSeparator = value;
            }
        }

        /// <summary>
        /// Shows Position plus one, so Position 0 appears as 1. Entering a number moves to that
        /// number minus one, and text that is not a valid row number is replaced by the current
        /// value.
        /// </summary>
        private System.Windows.Forms.ToolStripTextBox _BindingNavigatorPositionItem;

        internal virtual System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BindingNavigatorPositionItem;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorPositionItem = value;
            }
        }

        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator1;

        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BindingNavigatorSeparator1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorSeparator1 = value;
            }
        }

        /// <summary>
        /// Clicking raises Position by one. With 5 rows, Position 3 becomes 4, the last row, and
        /// this item is then disabled.
        /// </summary>
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveNextItem;

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BindingNavigatorMoveNextItem;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorMoveNextItem = value;
            }
        }

        /// <summary>
        /// Clicking sets Position to Count minus one, so Position becomes 4 when there are five
        /// rows.
        /// </summary>
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveLastItem;

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BindingNavigatorMoveLastItem;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorMoveLastItem = value;
            }
        }

        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator2;

        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BindingNavigatorSeparator2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BindingNavigatorSeparator2 = value;
            }
        }

        /// <summary>
        /// The only navigator item whose setter wires a handler. BindingNavigator has no built-in
        /// save action, so clicking this item runs DBverTBLBindingNavigatorSaveItem_Click.
        /// </summary>
        private System.Windows.Forms.ToolStripButton _DBverTBLBindingNavigatorSaveItem;

        internal virtual System.Windows.Forms.ToolStripButton DBverTBLBindingNavigatorSaveItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DBverTBLBindingNavigatorSaveItem;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Same remove, store and add sequence as Button1. Replacing the save button can
                // never leave both the old and the new button calling the save handler.
                if (_DBverTBLBindingNavigatorSaveItem != null)
                {
                    _DBverTBLBindingNavigatorSaveItem.Click -= DBverTBLBindingNavigatorSaveItem_Click;
                }

                _DBverTBLBindingNavigatorSaveItem = value;
                if (_DBverTBLBindingNavigatorSaveItem != null)
                {
                    // One subscription per stored button. If the same button is assigned again,
                    // the handler is removed first, so a click still runs the save handler once
                    // rather than twice.
                    _DBverTBLBindingNavigatorSaveItem.Click += DBverTBLBindingNavigatorSaveItem_Click;
                }
            }
        }

        /// <summary>
        /// A text box holds text only. What it shows is the last string placed in Text, with no
        /// date parsing or checking of its own.
        /// </summary>
        private System.Windows.Forms.TextBox _DBLastUpdTextBox;

        internal virtual System.Windows.Forms.TextBox DBLastUpdTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DBLastUpdTextBox;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DBLastUpdTextBox = value;
            }
        }

        /// <summary>
        /// Backing store for the link label. Its handler is attached to Click, not LinkClicked.
        /// </summary>
        private System.Windows.Forms.LinkLabel _LinkLabel1;

        /// <summary>
        /// Click is raised for a mouse click anywhere on the control, including text outside any
        /// link area, so LinkLabel1_Click sees every click on the label.
        /// </summary>
        internal virtual System.Windows.Forms.LinkLabel LinkLabel1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LinkLabel1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_LinkLabel1 != null)
                {
                    _LinkLabel1.Click -= LinkLabel1_Click;
                }

                _LinkLabel1 = value;
                if (_LinkLabel1 != null)
                {
                    // Attaches LinkLabel1_Click. Like the button setters, it first removes the
                    // handler from the control being replaced, so at most one stored link label
                    // calls it.
                    _LinkLabel1.Click += LinkLabel1_Click;
                }
            }
        }

        /// <summary>
        /// Backing store for CheckBox1. The handler runs on CheckedChanged, not on Click.
        /// </summary>
        private System.Windows.Forms.CheckBox _CheckBox1;

        /// <summary>
        /// CheckedChanged is raised whenever Checked changes, whether from a user click or from
        /// code. Setting Checked to the value it already has raises nothing, so each time code
        /// flips the box, CheckBox1_CheckedChanged runs again.
        /// </summary>
        internal virtual System.Windows.Forms.CheckBox CheckBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CheckBox1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_CheckBox1 != null)
                {
                    _CheckBox1.CheckedChanged -= CheckBox1_CheckedChanged;
                }

                _CheckBox1 = value;
                if (_CheckBox1 != null)
                {
                    // Attaches CheckBox1_CheckedChanged. A CheckBox with ThreeState enabled also
                    // raises this event when it moves between Checked and Indeterminate.
                    _CheckBox1.CheckedChanged += CheckBox1_CheckedChanged;
                }
            }
        }

        /// <summary>
        /// Backing store for Label3, with no event wiring.
        /// </summary>
        private System.Windows.Forms.Label _Label3;

        internal virtual System.Windows.Forms.Label Label3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label3;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label3 = value;
            }
        }

        /// <summary>
        /// MaxLength limits typed input to 32767 characters by default, but text set from code is
        /// not truncated to that limit, so a long status string written from code is kept in full.
        /// </summary>
        private System.Windows.Forms.TextBox _DBUpdStatusTextBox;

        internal virtual System.Windows.Forms.TextBox DBUpdStatusTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _DBUpdStatusTextBox;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DBUpdStatusTextBox = value;
            }
        }

        /// <summary>
        /// Backing store for Panel1. A panel's children are shown and hidden together through its
        /// Visible property, and replacing the panel here does not move them to the new one.
        /// </summary>
        private System.Windows.Forms.Panel _Panel1;

        internal virtual System.Windows.Forms.Panel Panel1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Panel1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Panel1 = value;
            }
        }

        /// <summary>
        /// Backing store for the adminPass text box. Text returns an empty string, never null, when
        /// nothing has been typed, so a null check alone does not detect an empty box.
        /// </summary>
        private System.Windows.Forms.TextBox _adminPass;

        internal virtual System.Windows.Forms.TextBox adminPass
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _adminPass;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _adminPass = value;
            }
        }

        /// <summary>
        /// Text here is a string. Turning it into a number needs int.Parse or TryParse: Parse
        /// throws FormatException on empty or non-numeric text such as "abc", and OverflowException
        /// for values above 2147483647.
        /// </summary>
        private System.Windows.Forms.TextBox _startfromTxt;

        internal virtual System.Windows.Forms.TextBox startfromTxt
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _startfromTxt;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _startfromTxt = value;
            }
        }

        /// <summary>
        /// Backing store for Button3. Button3_Click is a handler separate from the other buttons'
        /// handlers, so changing this button's behaviour does not affect Button1, Button2 or
        /// Button4.
        /// </summary>
        private System.Windows.Forms.Button _Button3;

        internal virtual System.Windows.Forms.Button Button3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button3;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Same null guard as the other buttons. On the first assignment there is no old
                // button to detach from.
                if (_Button3 != null)
                {
                    _Button3.Click -= Button3_Click;
                }

                _Button3 = value;
                if (_Button3 != null)
                {
                    // Attaches Button3_Click. A second +=, without the removal above it, would
                    // make one click run the handler twice.
                    _Button3.Click += Button3_Click;
                }
            }
        }

        /// <summary>
        /// Backing store for Button2, wired to Button2_Click through its setter.
        /// </summary>
        private System.Windows.Forms.Button _Button2;

        /// <summary>
        /// If this button is made the form's AcceptButton, pressing Enter on the form raises its
        /// Click and runs Button2_Click, the same as a mouse click.
        /// </summary>
        internal virtual System.Windows.Forms.Button Button2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_Button2 != null)
                {
                    _Button2.Click -= Button2_Click;
                }

                _Button2 = value;
                if (_Button2 != null)
                {
                    // Attaches Button2_Click after the new button is stored. Assigning null after
                    // a real button leaves the old button detached and nothing attached.
                    _Button2.Click += Button2_Click;
                }
            }
        }

        /// <summary>
        /// Backing store for CheckBox2. Check boxes are not mutually exclusive, so CheckBox1 and
        /// CheckBox2 can both be checked at once, unlike radio buttons in one container.
        /// </summary>
        private System.Windows.Forms.CheckBox _CheckBox2;

        internal virtual System.Windows.Forms.CheckBox CheckBox2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CheckBox2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_CheckBox2 != null)
                {
                    _CheckBox2.CheckedChanged -= CheckBox2_CheckedChanged;
                }

                _CheckBox2 = value;
                if (_CheckBox2 != null)
                {
                    // Attaches CheckBox2_CheckedChanged. Its handler and CheckBox1's run
                    // independently, and each fires only for its own box.
                    _CheckBox2.CheckedChanged += CheckBox2_CheckedChanged;
                }
            }
        }

        /// <summary>
        /// Backing store for Label4, with no event wiring.
        /// </summary>
        private System.Windows.Forms.Label _Label4;

        internal virtual System.Windows.Forms.Label Label4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label4;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label4 = value;
            }
        }

        /// <summary>
        /// Backing store for Button4, wired to Button4_Click through its setter.
        /// </summary>
        private System.Windows.Forms.Button _Button4;

        /// <summary>
        /// While Button4.Enabled is false, a mouse click on it raises no Click, so Button4_Click
        /// does not run from the mouse until the button is enabled again.
        /// </summary>
        internal virtual System.Windows.Forms.Button Button4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button4;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_Button4 != null)
                {
                    _Button4.Click -= Button4_Click;
                }

                _Button4 = value;
                if (_Button4 != null)
                {
                    // Attaches Button4_Click. The lock from the Synchronized attribute makes this
                    // addition atomic with the store above it.
                    _Button4.Click += Button4_Click;
                }
            }
        }

        /// <summary>
        /// Backing store for MoveLbl. Changing its Text repaints the label on the UI thread.
        /// </summary>
        private System.Windows.Forms.Label _MoveLbl;

        internal virtual System.Windows.Forms.Label MoveLbl
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MoveLbl;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MoveLbl = value;
            }
        }

        /// <summary>
        /// Backing store for UpdatingNumberTextBox. Like the other text boxes, its Text is an empty
        /// string rather than null when nothing is in it.
        /// </summary>
        private System.Windows.Forms.TextBox _UpdatingNumberTextBox;

        internal virtual System.Windows.Forms.TextBox UpdatingNumberTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UpdatingNumberTextBox;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _UpdatingNumberTextBox = value;
            }
        }

        /// <summary>
        /// Second timer, independent of Timer1. Interval is in milliseconds, so 1000 gives roughly
        /// one Tick per second. Ticks never overlap, because a Tick handler still running on the UI
        /// thread holds back the next one.
        /// </summary>
        private System.Windows.Forms.Timer _Timer2;

        internal virtual System.Windows.Forms.Timer Timer2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Timer2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Stores the timer without starting, stopping or subscribing it. The default
                // Interval of 100 applies until something sets a different one.
                _Timer2 = value;
            }
        }

        /// <summary>
        /// Backing store for LoadingTimeNumberTXT. Any number shown in it is only text until
        /// parsed, and parsing depends on the current culture's number format unless a culture is
        /// passed.
        /// </summary>
        private System.Windows.Forms.TextBox _LoadingTimeNumberTXT;

        internal virtual System.Windows.Forms.TextBox LoadingTimeNumberTXT
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LoadingTimeNumberTXT;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _LoadingTimeNumberTXT = value;
            }
        }

        /// <summary>
        /// Backing store for UpdatingTimeNumberTXT, with no event wiring. Values entered here
        /// change nothing by themselves.
        /// </summary>
        private System.Windows.Forms.TextBox _UpdatingTimeNumberTXT;

        internal virtual System.Windows.Forms.TextBox UpdatingTimeNumberTXT
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _UpdatingTimeNumberTXT;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _UpdatingTimeNumberTXT = value;
            }
        }

        /// <summary>
        /// Backing store for countlbl. Setting Text on a control from a thread other than the UI
        /// thread throws InvalidOperationException while the debugger's cross-thread check is on,
        /// so updates belong on the UI thread, where the WinForms timers already run.
        /// </summary>
        private System.Windows.Forms.Label _countlbl;

        internal virtual System.Windows.Forms.Label countlbl
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _countlbl;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _countlbl = value;
            }
        }

        /// <summary>
        /// Backing store for startingpnl, whose setter wires a Paint handler instead of a click
        /// handler.
        /// </summary>
        private System.Windows.Forms.Panel _startingpnl;

        /// <summary>
        /// Paint is raised whenever the panel needs redrawing: on first show, after being
        /// uncovered, and after Invalidate. startingpnl_Paint therefore runs many times, not once.
        /// </summary>
        internal virtual System.Windows.Forms.Panel startingpnl
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _startingpnl;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_startingpnl != null)
                {
                    _startingpnl.Paint -= startingpnl_Paint;
                }

                _startingpnl = value;
                if (_startingpnl != null)
                {
                    // Attaches startingpnl_Paint. Drawing in that handler has to use the
                    // e.Graphics passed in, which is valid only for the duration of that call.
                    _startingpnl.Paint += startingpnl_Paint;
                }
            }
        }

        /// <summary>
        /// Backing store for Label5, the last control field, with no event wiring.
        /// </summary>
        private System.Windows.Forms.Label _Label5;

        internal virtual System.Windows.Forms.Label Label5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label5;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label5 = value;
            }
        }

        /// <summary>
        /// These three strings start as null. Concatenating a null string in C# simply leaves out
        /// that operand, so building text from them before they are set throws no exception and
        /// only produces a shorter string.
        /// </summary>
        private string provider;
        private string dataFile;
        /// <summary>
        /// SqlConnection rejects a Provider keyword in its connection string with
        /// ArgumentException, while OleDbConnection requires one. A single string therefore cannot
        /// open both the OleDb connection and the SqlClient connections below.
        /// </summary>
        private string connString;
        /// <summary>
        /// OleDb connection, from a provider separate from the SqlClient fields below. It is null
        /// until created and starts Closed, and calling Open a second time without Close throws
        /// InvalidOperationException.
        /// </summary>
        private OleDbConnection myConnection;
        /// <summary>
        /// upcon and upcmd form a pair like the numbered fields. A command runs on whatever
        /// connection its Connection property refers to, so pairing by name is a convention that
        /// the types do not enforce.
        /// </summary>
        private SqlConnection upcon;
        private SqlCommand upcmd;
        /// <summary>
        /// The first group breaks the pattern: con and con2 are declared before cmd and cmd2, and
        /// from con3 on, each connection is followed directly by its command.
        /// </summary>
        private SqlConnection con;
        private SqlConnection con2;
        /// <summary>
        /// SqlCommand.CommandTimeout defaults to 30 seconds, and a statement running longer throws
        /// SqlException. This is separate from the connection's Connect Timeout, 15 seconds by
        /// default, which limits only Open.
        /// </summary>
        private SqlCommand cmd;
        private SqlCommand cmd2;
        /// <summary>
        /// Each SqlConnection here is a separate object, but connections with an identical
        /// connection string share one pool. Close returns the physical connection to that pool
        /// instead of ending it, and Dispose does the same.
        /// </summary>
        private SqlConnection con3;
        private SqlCommand cmd3;
        private SqlConnection con4;
        private SqlCommand cmd4;
        private SqlConnection con5;
        private SqlCommand cmd5;
        private SqlConnection con6;
        private SqlCommand cmd6;
        private SqlConnection con7;
        private SqlCommand cmd7;
        private SqlConnection con8;
        private SqlCommand cmd8;
        private SqlConnection con9;
        private SqlCommand cmd9;
        private SqlConnection con10;
        private SqlCommand cmd10;
        private SqlConnection con11;
        private SqlCommand cmd11;
        private SqlConnection con12;
        private SqlCommand cmd12;
        private SqlConnection con13;
        private SqlCommand cmd13;
        private SqlConnection con14;
        private SqlCommand cmd14;
        private SqlConnection con15;
        private SqlCommand cmd15;
        private SqlConnection con16;
        private SqlCommand cmd16;
        private SqlConnection con17;
        private SqlCommand cmd17;
        private SqlConnection con18;
        private SqlCommand cmd18;
        private SqlConnection con19;
        private SqlCommand cmd19;
        private SqlConnection con20;
        private SqlCommand cmd20;
        private SqlConnection con21;
        private SqlCommand cmd21;
        private SqlConnection con22;
        private SqlCommand cmd22;
        private SqlConnection con23;
        private SqlCommand cmd23;
        /// <summary>
        /// The numbering is not contiguous. 23 is followed here by 30, and 53, 80, 81, 242 to 245,
        /// 393 and 421 have no pair either, so a name such as con25 does not exist even though its
        /// neighbours do.
        /// </summary>
        private SqlConnection con30;
        private SqlCommand cmd30;
        private SqlConnection con31;
        private SqlCommand cmd31;
        private SqlConnection con32;
        private SqlCommand cmd32;
        private SqlConnection con33;
        private SqlCommand cmd33;
        private SqlConnection con34;
        private SqlCommand cmd34;
        private SqlConnection con35;
        private SqlCommand cmd35;
        private SqlConnection con36;
        private SqlCommand cmd36;
        private SqlConnection con37;
        private SqlCommand cmd37;
        private SqlConnection con38;
        private SqlCommand cmd38;
        private SqlConnection con39;
        private SqlCommand cmd39;
        private SqlConnection con40;
        private SqlCommand cmd40;
        private SqlConnection con41;
        private SqlCommand cmd41;
        private SqlConnection con42;
        private SqlCommand cmd42;
        private SqlConnection con43;
        private SqlCommand cmd43;
        private SqlConnection con44;
        private SqlCommand cmd44;
        private SqlConnection con45;
        private SqlCommand cmd45;
        private SqlConnection con46;
        private SqlCommand cmd46;
        private SqlConnection con47;
        private SqlCommand cmd47;
        private SqlConnection con48;
        private SqlCommand cmd48;
        private SqlConnection con49;
        private SqlCommand cmd49;
        private SqlConnection con50;
        private SqlCommand cmd50;
        private SqlConnection con51;
        private SqlCommand cmd51;
        private SqlConnection con52;
        private SqlCommand cmd52;
        private SqlConnection con54;
        private SqlCommand cmd54;
        private SqlConnection con55;
        private SqlCommand cmd55;
        private SqlConnection con56;
        private SqlCommand cmd56;
        private SqlConnection con57;
        private SqlCommand cmd57;
        private SqlConnection con58;
        private SqlCommand cmd58;
        private SqlConnection con59;
        private SqlCommand cmd59;
        private SqlConnection con60;
        private SqlCommand cmd60;
        private SqlConnection con61;
        private SqlCommand cmd61;
        private SqlConnection con62;
        private SqlCommand cmd62;
        private SqlConnection con63;
        private SqlCommand cmd63;
        private SqlConnection con64;
        private SqlCommand cmd64;
        private SqlConnection con65;
        private SqlCommand cmd65;
        private SqlConnection con66;
        private SqlCommand cmd66;
        private SqlConnection con67;
        private SqlCommand cmd67;
        private SqlConnection con68;
        private SqlCommand cmd68;
        private SqlConnection con69;
        private SqlCommand cmd69;
        private SqlConnection con70;
        private SqlCommand cmd70;
        private SqlConnection con71;
        private SqlCommand cmd71;
        private SqlConnection con72;
        private SqlCommand cmd72;
        private SqlConnection con73;
        private SqlCommand cmd73;
        private SqlConnection con74;
        private SqlCommand cmd74;
        private SqlConnection con75;
        private SqlCommand cmd75;
        private SqlConnection con76;
        private SqlCommand cmd76;
        private SqlConnection con77;
        private SqlCommand cmd77;
        private SqlConnection con78;
        private SqlCommand cmd78;
        private SqlConnection con79;
        private SqlCommand cmd79;
        private SqlConnection con82;
        private SqlCommand cmd82;
        private SqlConnection con83;
        private SqlCommand cmd83;
        private SqlConnection con84;
        private SqlCommand cmd84;
        private SqlConnection con85;
        private SqlCommand cmd85;
        private SqlConnection con86;
        private SqlCommand cmd86;
        private SqlConnection con87;
        private SqlCommand cmd87;
        private SqlConnection con88;
        private SqlCommand cmd88;
        private SqlConnection con89;
        private SqlCommand cmd89;
        private SqlConnection con90;
        private SqlCommand cmd90;
        private SqlConnection con91;
        private SqlCommand cmd91;
        private SqlConnection con92;
        private SqlCommand cmd92;
        private SqlConnection con93;
        private SqlCommand cmd93;
        private SqlConnection con94;
        private SqlCommand cmd94;
        private SqlConnection con95;
        private SqlCommand cmd95;
        private SqlConnection con96;
        private SqlCommand cmd96;
        private SqlConnection con97;
        private SqlCommand cmd97;
        private SqlConnection con98;
        private SqlCommand cmd98;
        private SqlConnection con99;
        private SqlCommand cmd99;
        /// <summary>
        /// The default Max Pool Size is 100. If con1 through con100 all held open connections with
        /// the same connection string, one more Open would wait for a free one and throw after
        /// Connect Timeout expired.
        /// </summary>
        private SqlConnection con100;
        private SqlCommand cmd100;
        private SqlConnection con101;
        private SqlCommand cmd101;
        private SqlConnection con102;
        private SqlCommand cmd102;
        private SqlConnection con103;
        private SqlCommand cmd103;
        private SqlConnection con104;
        private SqlCommand cmd104;
        private SqlConnection con105;
        private SqlCommand cmd105;
        private SqlConnection con106;
        private SqlCommand cmd106;
        private SqlConnection con107;
        private SqlCommand cmd107;
        private SqlConnection con108;
        private SqlCommand cmd108;
        private SqlConnection con109;
        private SqlCommand cmd109;
        private SqlConnection con110;
        private SqlCommand cmd110;
        private SqlConnection con111;
        private SqlCommand cmd111;
        private SqlConnection con112;
        private SqlCommand cmd112;
        private SqlConnection con113;
        private SqlCommand cmd113;
        private SqlConnection con114;
        private SqlCommand cmd114;
        private SqlConnection con115;
        private SqlCommand cmd115;
        private SqlConnection con116;
        private SqlCommand cmd116;
        private SqlConnection con117;
        private SqlCommand cmd117;
        private SqlConnection con118;
        private SqlCommand cmd118;
        private SqlConnection con119;
        private SqlCommand cmd119;
        private SqlConnection con120;
        private SqlCommand cmd120;
        private SqlConnection con121;
        private SqlCommand cmd121;
        private SqlConnection con122;
        private SqlCommand cmd122;
        private SqlConnection con123;
        private SqlCommand cmd123;
        private SqlConnection con124;
        private SqlCommand cmd124;
        private SqlConnection con125;
        private SqlCommand cmd125;
        private SqlConnection con126;
        private SqlCommand cmd126;
        private SqlConnection con127;
        private SqlCommand cmd127;
        private SqlConnection con128;
        private SqlCommand cmd128;
        private SqlConnection con129;
        private SqlCommand cmd129;
        private SqlConnection con130;
        private SqlCommand cmd130;
        private SqlConnection con131;
        private SqlCommand cmd131;
        private SqlConnection con132;
        private SqlCommand cmd132;
        private SqlConnection con133;
        private SqlCommand cmd133;
        private SqlConnection con134;
        private SqlCommand cmd134;
        private SqlConnection con135;
        private SqlCommand cmd135;
        private SqlConnection con136;
        private SqlCommand cmd136;
        private SqlConnection con137;
        private SqlCommand cmd137;
        private SqlConnection con138;
        private SqlCommand cmd138;
        private SqlConnection con139;
        private SqlCommand cmd139;
        private SqlConnection con140;
        private SqlCommand cmd140;
        private SqlConnection con141;
        private SqlCommand cmd141;
        private SqlConnection con142;
        private SqlCommand cmd142;
        private SqlConnection con143;
        private SqlCommand cmd143;
        private SqlConnection con144;
        private SqlCommand cmd144;
        private SqlConnection con145;
        private SqlCommand cmd145;
        private SqlConnection con146;
        private SqlCommand cmd146;
        private SqlConnection con147;
        private SqlCommand cmd147;
        private SqlConnection con148;
        private SqlCommand cmd148;
        private SqlConnection con149;
        private SqlCommand cmd149;
        private SqlConnection con150;
        private SqlCommand cmd150;
        private SqlConnection con151;
        private SqlCommand cmd151;
        private SqlConnection con152;
        private SqlCommand cmd152;
        private SqlConnection con153;
        private SqlCommand cmd153;
        private SqlConnection con154;
        private SqlCommand cmd154;
        private SqlConnection con155;
        private SqlCommand cmd155;
        private SqlConnection con156;
        private SqlCommand cmd156;
        private SqlConnection con157;
        private SqlCommand cmd157;
        private SqlConnection con158;
        private SqlCommand cmd158;
        private SqlConnection con159;
        private SqlCommand cmd159;
        private SqlConnection con160;
        private SqlCommand cmd160;
        private SqlConnection con161;
        private SqlCommand cmd161;
        private SqlConnection con162;
        private SqlCommand cmd162;
        private SqlConnection con163;
        private SqlCommand cmd163;
        private SqlConnection con164;
        private SqlCommand cmd164;
        private SqlConnection con165;
        private SqlCommand cmd165;
        private SqlConnection con166;
        private SqlCommand cmd166;
        private SqlConnection con167;
        private SqlCommand cmd167;
        private SqlConnection con168;
        private SqlCommand cmd168;
        private SqlConnection con169;
        private SqlCommand cmd169;
        private SqlConnection con170;
        private SqlCommand cmd170;
        private SqlConnection con171;
        private SqlCommand cmd171;
        private SqlConnection con172;
        private SqlCommand cmd172;
        private SqlConnection con173;
        private SqlCommand cmd173;
        private SqlConnection con174;
        private SqlCommand cmd174;
        private SqlConnection con175;
        private SqlCommand cmd175;
        private SqlConnection con176;
        private SqlCommand cmd176;
        private SqlConnection con177;
        private SqlCommand cmd177;
        private SqlConnection con178;
        private SqlCommand cmd178;
        private SqlConnection con179;
        private SqlCommand cmd179;
        private SqlConnection con180;
        private SqlCommand cmd180;
        private SqlConnection con181;
        private SqlCommand cmd181;
        private SqlConnection con182;
        private SqlCommand cmd182;
        private SqlConnection con183;
        private SqlCommand cmd183;
        private SqlConnection con184;
        private SqlCommand cmd184;
        private SqlConnection con185;
        private SqlCommand cmd185;
        private SqlConnection con186;
        private SqlCommand cmd186;
        private SqlConnection con187;
        private SqlCommand cmd187;
        private SqlConnection con188;
        private SqlCommand cmd188;
        private SqlConnection con189;
        private SqlCommand cmd189;
        private SqlConnection con190;
        private SqlCommand cmd190;
        private SqlConnection con191;
        private SqlCommand cmd191;
        private SqlConnection con192;
        private SqlCommand cmd192;
        private SqlConnection con193;
        private SqlCommand cmd193;
        private SqlConnection con194;
        private SqlCommand cmd194;
        private SqlConnection con195;
        private SqlCommand cmd195;
        private SqlConnection con196;
        private SqlCommand cmd196;
        private SqlConnection con197;
        private SqlCommand cmd197;
        private SqlConnection con198;
        private SqlCommand cmd198;
        private SqlConnection con199;
        private SqlCommand cmd199;
        private SqlConnection con200;
        private SqlCommand cmd200;
        private SqlConnection con201;
        private SqlCommand cmd201;
        private SqlConnection con202;
        private SqlCommand cmd202;
        private SqlConnection con203;
        private SqlCommand cmd203;
        private SqlConnection con204;
        private SqlCommand cmd204;
        private SqlConnection con205;
        private SqlCommand cmd205;
        private SqlConnection con206;
        private SqlCommand cmd206;
        private SqlConnection con207;
        private SqlCommand cmd207;
        private SqlConnection con208;
        private SqlCommand cmd208;
        private SqlConnection con209;
        private SqlCommand cmd209;
        private SqlConnection con210;
        private SqlCommand cmd210;
        private SqlConnection con211;
        private SqlCommand cmd211;
        private SqlConnection con212;
        private SqlCommand cmd212;
        private SqlConnection con213;
        private SqlCommand cmd213;
        private SqlConnection con214;
        private SqlCommand cmd214;
        private SqlConnection con215;
        private SqlCommand cmd215;
        private SqlConnection con216;
        private SqlCommand cmd216;
        private SqlConnection con217;
        private SqlCommand cmd217;
        private SqlConnection con218;
        private SqlCommand cmd218;
        private SqlConnection con219;
        private SqlCommand cmd219;
        private SqlConnection con220;
        private SqlCommand cmd220;
        private SqlConnection con221;
        private SqlCommand cmd221;
        private SqlConnection con222;
        private SqlCommand cmd222;
        private SqlConnection con223;
        private SqlCommand cmd223;
        private SqlConnection con224;
        private SqlCommand cmd224;
        private SqlConnection con225;
        private SqlCommand cmd225;
        private SqlConnection con226;
        private SqlCommand cmd226;
        private SqlConnection con227;
        private SqlCommand cmd227;
        private SqlConnection con228;
        private SqlCommand cmd228;
        private SqlConnection con229;
        private SqlCommand cmd229;
        private SqlConnection con230;
        private SqlCommand cmd230;
        private SqlConnection con231;
        private SqlCommand cmd231;
        private SqlConnection con232;
        private SqlCommand cmd232;
        private SqlConnection con233;
        private SqlCommand cmd233;
        private SqlConnection con234;
        private SqlCommand cmd234;
        private SqlConnection con235;
        private SqlCommand cmd235;
        private SqlConnection con236;
        private SqlCommand cmd236;
        private SqlConnection con237;
        private SqlCommand cmd237;
        private SqlConnection con238;
        private SqlCommand cmd238;
        private SqlConnection con239;
        private SqlCommand cmd239;
        private SqlConnection con240;
        private SqlCommand cmd240;
        private SqlConnection con241;
        private SqlCommand cmd241;
        private SqlConnection con246;
        private SqlCommand cmd246;
        private SqlConnection con247;
        private SqlCommand cmd247;
        private SqlConnection con248;
        private SqlCommand cmd248;
        private SqlConnection con249;
        private SqlCommand cmd249;
        private SqlConnection con250;
        private SqlCommand cmd250;
        private SqlConnection con251;
        private SqlCommand cmd251;
        private SqlConnection con252;
        private SqlCommand cmd252;
        private SqlConnection con253;
        private SqlCommand cmd253;
        private SqlConnection con254;
        private SqlCommand cmd254;
        private SqlConnection con255;
        private SqlCommand cmd255;
        private SqlConnection con256;
        private SqlCommand cmd256;
        private SqlConnection con257;
        private SqlCommand cmd257;
        private SqlConnection con258;
        private SqlCommand cmd258;
        private SqlConnection con259;
        private SqlCommand cmd259;
        private SqlConnection con260;
        private SqlCommand cmd260;
        private SqlConnection con261;
        private SqlCommand cmd261;
        private SqlConnection con262;
        private SqlCommand cmd262;
        private SqlConnection con263;
        private SqlCommand cmd263;
        private SqlConnection con264;
        private SqlCommand cmd264;
        private SqlConnection con265;
        private SqlCommand cmd265;
        private SqlConnection con266;
        private SqlCommand cmd266;
        private SqlConnection con267;
        private SqlCommand cmd267;
        private SqlConnection con268;
        private SqlCommand cmd268;
        private SqlConnection con269;
        private SqlCommand cmd269;
        private SqlConnection con270;
        private SqlCommand cmd270;
        private SqlConnection con271;
        private SqlCommand cmd271;
        private SqlConnection con272;
        private SqlCommand cmd272;
        private SqlConnection con273;
        private SqlCommand cmd273;
        private SqlConnection con274;
        private SqlCommand cmd274;
        private SqlConnection con275;
        private SqlCommand cmd275;
        private SqlConnection con276;
        private SqlCommand cmd276;
        private SqlConnection con277;
        private SqlCommand cmd277;
        private SqlConnection con278;
        private SqlCommand cmd278;
        private SqlConnection con279;
        private SqlCommand cmd279;
        private SqlConnection con280;
        private SqlCommand cmd280;
        private SqlConnection con281;
        private SqlCommand cmd281;
        private SqlConnection con282;
        private SqlCommand cmd282;
        private SqlConnection con283;
        private SqlCommand cmd283;
        private SqlConnection con284;
        private SqlCommand cmd284;
        private SqlConnection con285;
        private SqlCommand cmd285;
        private SqlConnection con286;
        private SqlCommand cmd286;
        private SqlConnection con287;
        private SqlCommand cmd287;
        private SqlConnection con288;
        private SqlCommand cmd288;
        private SqlConnection con289;
        private SqlCommand cmd289;
        private SqlConnection con290;
        private SqlCommand cmd290;
        private SqlConnection con291;
        private SqlCommand cmd291;
        private SqlConnection con292;
        private SqlCommand cmd292;
        private SqlConnection con293;
        private SqlCommand cmd293;
        private SqlConnection con294;
        private SqlCommand cmd294;
        private SqlConnection con295;
        private SqlCommand cmd295;
        private SqlConnection con296;
        private SqlCommand cmd296;
        private SqlConnection con297;
        private SqlCommand cmd297;
        private SqlConnection con298;
        private SqlCommand cmd298;
        private SqlConnection con299;
        private SqlCommand cmd299;
        private SqlConnection con300;
        private SqlCommand cmd300;
        private SqlConnection con301;
        private SqlCommand cmd301;
        private SqlConnection con302;
        private SqlCommand cmd302;
        private SqlConnection con303;
        private SqlCommand cmd303;
        private SqlConnection con304;
        private SqlCommand cmd304;
        private SqlConnection con305;
        private SqlCommand cmd305;
        private SqlConnection con306;
        private SqlCommand cmd306;
        private SqlConnection con307;
        private SqlCommand cmd307;
        private SqlConnection con308;
        private SqlCommand cmd308;
        private SqlConnection con309;
        private SqlCommand cmd309;
        private SqlConnection con310;
        private SqlCommand cmd310;
        private SqlConnection con311;
        private SqlCommand cmd311;
        private SqlConnection con312;
        private SqlCommand cmd312;
        private SqlConnection con313;
        private SqlCommand cmd313;
        private SqlConnection con314;
        private SqlCommand cmd314;
        private SqlConnection con315;
        private SqlCommand cmd315;
        private SqlConnection con316;
        private SqlCommand cmd316;
        private SqlConnection con317;
        private SqlCommand cmd317;
        private SqlConnection con318;
        private SqlCommand cmd318;
        private SqlConnection con319;
        private SqlCommand cmd319;
        private SqlConnection con320;
        private SqlCommand cmd320;
        private SqlConnection con321;
        private SqlCommand cmd321;
        private SqlConnection con322;
        private SqlCommand cmd322;
        private SqlConnection con323;
        private SqlCommand cmd323;
        private SqlConnection con324;
        private SqlCommand cmd324;
        private SqlConnection con325;
        private SqlCommand cmd325;
        /// <summary>
        /// ConnectionString can be changed only while the connection is Closed; setting it on an
        /// open connection throws InvalidOperationException. Calling Close on a connection that is
        /// already closed is harmless.
        /// </summary>
        private SqlConnection con326;
        private SqlCommand cmd326;
        private SqlConnection con327;
        private SqlCommand cmd327;
        private SqlConnection con328;
        private SqlCommand cmd328;
        private SqlConnection con329;
        private SqlCommand cmd329;
        private SqlConnection con330;
        private SqlCommand cmd330;
        private SqlConnection con331;
        private SqlCommand cmd331;
        private SqlConnection con332;
        private SqlCommand cmd332;
        private SqlConnection con333;
        private SqlCommand cmd333;
        private SqlConnection con334;
        private SqlCommand cmd334;
        private SqlConnection con335;
        private SqlCommand cmd335;
        private SqlConnection con336;
        private SqlCommand cmd336;
        private SqlConnection con337;
        private SqlCommand cmd337;
        private SqlConnection con338;
        private SqlCommand cmd338;
        private SqlConnection con339;
        private SqlCommand cmd339;
        private SqlConnection con340;
        private SqlCommand cmd340;
        private SqlConnection con341;
        private SqlCommand cmd341;
        private SqlConnection con342;
        private SqlCommand cmd342;
        private SqlConnection con343;
        private SqlCommand cmd343;
        private SqlConnection con344;
        private SqlCommand cmd344;
        private SqlConnection con345;
        private SqlCommand cmd345;
        private SqlConnection con346;
        private SqlCommand cmd346;
        private SqlConnection con347;
        private SqlCommand cmd347;
        private SqlConnection con348;
        private SqlCommand cmd348;
        private SqlConnection con349;
        private SqlCommand cmd349;
        private SqlConnection con350;
        private SqlCommand cmd350;
        private SqlConnection con351;
        private SqlCommand cmd351;
        private SqlConnection con352;
        private SqlCommand cmd352;
        private SqlConnection con353;
        private SqlCommand cmd353;
        private SqlConnection con354;
        private SqlCommand cmd354;
        private SqlConnection con355;
        private SqlCommand cmd355;
        private SqlConnection con356;
        private SqlCommand cmd356;
        private SqlConnection con357;
        private SqlCommand cmd357;
        private SqlConnection con358;
        private SqlCommand cmd358;
        private SqlConnection con359;
        private SqlCommand cmd359;
        private SqlConnection con360;
        private SqlCommand cmd360;
        private SqlConnection con361;
        private SqlCommand cmd361;
        private SqlConnection con362;
        private SqlCommand cmd362;
        private SqlConnection con363;
        private SqlCommand cmd363;
        private SqlConnection con364;
        private SqlCommand cmd364;
        private SqlConnection con365;
        private SqlCommand cmd365;
        private SqlConnection con366;
        private SqlCommand cmd366;
        private SqlConnection con367;
        private SqlCommand cmd367;
        private SqlConnection con368;
        private SqlCommand cmd368;
        private SqlConnection con369;
        private SqlCommand cmd369;
        private SqlConnection con370;
        private SqlCommand cmd370;
        private SqlConnection con371;
        private SqlCommand cmd371;
        private SqlConnection con372;
        private SqlCommand cmd372;
        private SqlConnection con373;
        private SqlCommand cmd373;
        private SqlConnection con374;
        private SqlCommand cmd374;
        private SqlConnection con375;
        private SqlCommand cmd375;
        private SqlConnection con376;
        private SqlCommand cmd376;
        private SqlConnection con377;
        private SqlCommand cmd377;
        private SqlConnection con378;
        private SqlCommand cmd378;
        private SqlConnection con379;
        private SqlCommand cmd379;
        private SqlConnection con380;
        private SqlCommand cmd380;
        private SqlConnection con381;
        private SqlCommand cmd381;
        private SqlConnection con382;
        private SqlCommand cmd382;
        private SqlConnection con383;
        private SqlCommand cmd383;
        private SqlConnection con384;
        private SqlCommand cmd384;
        private SqlConnection con385;
        private SqlCommand cmd385;
        private SqlConnection con386;
        private SqlCommand cmd386;
        private SqlConnection con387;
        private SqlCommand cmd387;
        private SqlConnection con388;
        private SqlCommand cmd388;
        private SqlConnection con389;
        private SqlCommand cmd389;
        private SqlConnection con390;
        private SqlCommand cmd390;
        private SqlConnection con391;
        private SqlCommand cmd391;
        private SqlConnection con392;
        private SqlCommand cmd392;
        private SqlConnection con394;
        private SqlCommand cmd394;
        private SqlConnection con395;
        private SqlCommand cmd395;
        private SqlConnection con396;
        private SqlCommand cmd396;
        private SqlConnection con397;
        private SqlCommand cmd397;
        private SqlConnection con398;
        private SqlCommand cmd398;
        private SqlConnection con399;
        private SqlCommand cmd399;
        private SqlConnection con400;
        private SqlCommand cmd400;
        private SqlConnection con401;
        private SqlCommand cmd401;
        private SqlConnection con402;
        private SqlCommand cmd402;
        private SqlConnection con403;
        private SqlCommand cmd403;
        private SqlConnection con404;
        private SqlCommand cmd404;
        private SqlConnection con405;
        private SqlCommand cmd405;
        private SqlConnection con406;
        private SqlCommand cmd406;
        private SqlConnection con407;
        private SqlCommand cmd407;
        private SqlConnection con408;
        private SqlCommand cmd408;
        private SqlConnection con409;
        private SqlCommand cmd409;
        private SqlConnection con410;
        private SqlCommand cmd410;
        private SqlConnection con411;
        private SqlCommand cmd411;
        private SqlConnection con412;
        private SqlCommand cmd412;
        private SqlConnection con413;
        private SqlCommand cmd413;
        private SqlConnection con414;
        private SqlCommand cmd414;
        private SqlConnection con415;
        private SqlCommand cmd415;
        private SqlConnection con416;
        private SqlCommand cmd416;
        private SqlConnection con417;
        private SqlCommand cmd417;
        private SqlConnection con418;
        private SqlCommand cmd418;
        private SqlConnection con419;
        private SqlCommand cmd419;
        private SqlConnection con420;
        private SqlCommand cmd420;
        private SqlConnection con422;
        private SqlCommand cmd422;
        private SqlConnection con423;
        private SqlCommand cmd423;
        private SqlConnection con424;
        private SqlCommand cmd424;
        private SqlConnection con425;
        private SqlCommand cmd425;
        private SqlConnection con426;
        private SqlCommand cmd426;
        private SqlConnection con427;
        private SqlCommand cmd427;
        private SqlConnection con428;
        /// <summary>
        /// ExecuteNonQuery returns the number of rows affected by INSERT, UPDATE or DELETE, for
        /// example 3 when an UPDATE matches three rows, and -1 for other statements. ExecuteScalar
        /// returns the first column of the first row, null when there are no rows, and DBNull.Value
        /// when that cell is NULL.
        /// </summary>
        private SqlCommand cmd428;
        private SqlConnection con429;
        private SqlCommand cmd429;
        private SqlConnection con430;
        private SqlCommand cmd430;
        private SqlConnection con431;
        private SqlCommand cmd431;
        private SqlConnection con432;
        private SqlCommand cmd432;
        private SqlConnection con433;
        private SqlCommand cmd433;
        private SqlConnection con434;
        private SqlCommand cmd434;
        private SqlConnection con435;
        private SqlCommand cmd435;
        private SqlConnection con436;
        private SqlCommand cmd436;
        private SqlConnection con437;
        private SqlCommand cmd437;
        private SqlConnection con438;
        private SqlCommand cmd438;
        private SqlConnection con439;
        private SqlCommand cmd439;
        private SqlConnection con440;
        private SqlCommand cmd440;
        private SqlConnection con441;
        private SqlCommand cmd441;
        private SqlConnection con442;
        private SqlCommand cmd442;
        private SqlConnection con443;
        private SqlCommand cmd443;
        private SqlConnection con444;
        private SqlCommand cmd444;
        private SqlConnection con445;
        private SqlCommand cmd445;
        private SqlConnection con446;
        private SqlCommand cmd446;
        private SqlConnection con447;
        private SqlCommand cmd447;
        private SqlConnection con448;
        private SqlCommand cmd448;
        private SqlConnection con449;
        private SqlCommand cmd449;
        private SqlConnection con450;
        private SqlCommand cmd450;
        private SqlConnection con451;
        private SqlCommand cmd451;
        private SqlConnection con452;
        private SqlCommand cmd452;
        private SqlConnection con453;
        private SqlCommand cmd453;
        private SqlConnection con454;
        private SqlCommand cmd454;
        private SqlConnection con455;
        private SqlCommand cmd455;
        private SqlConnection con456;
        private SqlCommand cmd456;
        private SqlConnection con457;
        private SqlCommand cmd457;
        private SqlConnection con458;
        private SqlCommand cmd458;
        private SqlConnection con459;
        private SqlCommand cmd459;
        private SqlConnection con460;
        private SqlCommand cmd460;
        private SqlConnection con461;
        private SqlCommand cmd461;
        private SqlConnection con462;
        private SqlCommand cmd462;
        private SqlConnection con463;
        private SqlCommand cmd463;
        private SqlConnection con464;
        private SqlCommand cmd464;
        private SqlConnection con465;
        private SqlCommand cmd465;
        private SqlConnection con466;
        private SqlCommand cmd466;
        private SqlConnection con467;
        private SqlCommand cmd467;
        private SqlConnection con468;
        private SqlCommand cmd468;
        private SqlConnection con469;
        private SqlCommand cmd469;
        private SqlConnection con470;
        private SqlCommand cmd470;
        private SqlConnection con471;
        private SqlCommand cmd471;
        private SqlConnection con472;
        private SqlCommand cmd472;
        private SqlConnection con473;
        private SqlCommand cmd473;
        private SqlConnection con474;
        private SqlCommand cmd474;
        private SqlConnection con475;
        private SqlCommand cmd475;
        private SqlConnection con476;
        private SqlCommand cmd476;
        private SqlConnection con477;
        private SqlCommand cmd477;
        private SqlConnection con478;
        private SqlCommand cmd478;
        private SqlConnection con479;
        private SqlCommand cmd479;
        private SqlConnection con480;
        private SqlCommand cmd480;
        private SqlConnection con481;
        private SqlCommand cmd481;
        private SqlConnection con482;
        private SqlCommand cmd482;
        private SqlConnection con483;
        private SqlCommand cmd483;
        private SqlConnection con484;
        private SqlCommand cmd484;
        private SqlConnection con485;
        private SqlCommand cmd485;
        private SqlConnection con486;
        private SqlCommand cmd486;
        private SqlConnection con487;
        private SqlCommand cmd487;
        private SqlConnection con488;
        private SqlCommand cmd488;
        private SqlConnection con489;
        private SqlCommand cmd489;
        private SqlConnection con490;
        private SqlCommand cmd490;
        private SqlConnection con491;
        private SqlCommand cmd491;
        private SqlConnection con492;
        private SqlCommand cmd492;
        private SqlConnection con493;
        private SqlCommand cmd493;
        private SqlConnection con494;
        private SqlCommand cmd494;
        private SqlConnection con495;
        private SqlCommand cmd495;
        private SqlConnection con496;
        private SqlCommand cmd496;
        private SqlConnection con497;
        private SqlCommand cmd497;
        private SqlConnection con498;
        private SqlCommand cmd498;
        private SqlConnection con499;
        private SqlCommand cmd499;
        private SqlConnection con500;
        private SqlCommand cmd500;
        private SqlConnection con501;
        private SqlCommand cmd501;
        private SqlConnection con502;
        private SqlCommand cmd502;
        private SqlConnection con503;
        private SqlCommand cmd503;
        private SqlConnection con504;
        private SqlCommand cmd504;
        private SqlConnection con505;
        private SqlCommand cmd505;
        private SqlConnection con506;
        private SqlCommand cmd506;
        private SqlConnection con507;
        private SqlCommand cmd507;
        private SqlConnection con508;
        private SqlCommand cmd508;
        private SqlConnection con509;
        private SqlCommand cmd509;
        private SqlConnection con510;
        private SqlCommand cmd510;
        private SqlConnection con511;
        private SqlCommand cmd511;
        private SqlConnection con512;
        private SqlCommand cmd512;
        private SqlConnection con513;
        private SqlCommand cmd513;
        private SqlConnection con514;
        private SqlCommand cmd514;
        private SqlConnection con515;
        private SqlCommand cmd515;
        private SqlConnection con516;
        private SqlCommand cmd516;
        private SqlConnection con517;
        private SqlCommand cmd517;
        private SqlConnection con518;
        private SqlCommand cmd518;
        private SqlConnection con519;
        private SqlCommand cmd519;
        private SqlConnection con520;
        private SqlCommand cmd520;
        private SqlConnection con521;
        private SqlCommand cmd521;
        private SqlConnection con522;
        private SqlCommand cmd522;
        private SqlConnection con523;
        private SqlCommand cmd523;
        private SqlConnection con524;
        private SqlCommand cmd524;
        private SqlConnection con525;
        private SqlCommand cmd525;
        private SqlConnection con526;
        private SqlCommand cmd526;
        private SqlConnection con527;
        /// <summary>
        /// SqlConnection and SqlCommand instances must not be used from two threads at once. The
        /// WinForms timers above tick on the UI thread, so code driven only by them and by the
        /// buttons uses these fields from a single thread.
        /// </summary>
        private SqlCommand cmd527;
        private SqlConnection con528;
        private SqlCommand cmd528;
        private SqlConnection con529;
        private SqlCommand cmd529;
        private SqlConnection con530;
        private SqlCommand cmd530;
        private SqlConnection con531;
        private SqlCommand cmd531;
        private SqlConnection con532;
        private SqlCommand cmd532;
        private SqlConnection con533;
        private SqlCommand cmd533;
        private SqlConnection con534;
        private SqlCommand cmd534;
        private SqlConnection con535;
        private SqlCommand cmd535;
        private SqlConnection con536;
        private SqlCommand cmd536;
        private SqlConnection con537;
        private SqlCommand cmd537;
        private SqlConnection con538;
        private SqlCommand cmd538;
        private SqlConnection con539;
        private SqlCommand cmd539;
        private SqlConnection con540;
        private SqlCommand cmd540;
        private SqlConnection con541;
        private SqlCommand cmd541;
        private SqlConnection con542;
        private SqlCommand cmd542;
        private SqlConnection con543;
        private SqlCommand cmd543;
        private SqlConnection con544;
        private SqlCommand cmd544;
        private SqlConnection con545;
        private SqlCommand cmd545;
        private SqlConnection con546;
        private SqlCommand cmd546;
        private SqlConnection con547;
        private SqlCommand cmd547;
        private SqlConnection con548;
        private SqlCommand cmd548;
        private SqlConnection con549;
        private SqlCommand cmd549;
        private SqlConnection con550;
        private SqlCommand cmd550;
        private SqlConnection con551;
        private SqlCommand cmd551;
        private SqlConnection con552;
        private SqlCommand cmd552;
        private SqlConnection con553;
        private SqlCommand cmd553;
        private SqlConnection con554;
        private SqlCommand cmd554;
        private SqlConnection con555;
        private SqlCommand cmd555;
        private SqlConnection con556;
        private SqlCommand cmd556;
        private SqlConnection con557;
        private SqlCommand cmd557;
        private SqlConnection con558;
        private SqlCommand cmd558;
        private SqlConnection con559;
        private SqlCommand cmd559;
        private SqlConnection con560;
        private SqlCommand cmd560;
        private SqlConnection con561;
        private SqlCommand cmd561;
        private SqlConnection con562;
        private SqlCommand cmd562;
        private SqlConnection con563;
        private SqlCommand cmd563;
        private SqlConnection con564;
        private SqlCommand cmd564;
        private SqlConnection con565;
        private SqlCommand cmd565;
        private SqlConnection con566;
        private SqlCommand cmd566;
        private SqlConnection con567;
        private SqlCommand cmd567;
        private SqlConnection con568;
        private SqlCommand cmd568;
        private SqlConnection con569;
        private SqlCommand cmd569;
        private SqlConnection con570;
        private SqlCommand cmd570;
        private SqlConnection con571;
        private SqlCommand cmd571;
        private SqlConnection con572;
        private SqlCommand cmd572;
        private SqlConnection con573;
        private SqlCommand cmd573;
        private SqlConnection con574;
        private SqlCommand cmd574;
        private SqlConnection con575;
        private SqlCommand cmd575;
        private SqlConnection con576;
        private SqlCommand cmd576;
        private SqlConnection con577;
        private SqlCommand cmd577;
        private SqlConnection con578;
        private SqlCommand cmd578;
        private SqlConnection con579;
        private SqlCommand cmd579;
        private SqlConnection con580;
        private SqlCommand cmd580;
        private SqlConnection con581;
        private SqlCommand cmd581;
        private SqlConnection con582;
        private SqlCommand cmd582;
        private SqlConnection con583;
        private SqlCommand cmd583;
        private SqlConnection con584;
        private SqlCommand cmd584;
        private SqlConnection con585;
        private SqlCommand cmd585;
        private SqlConnection con586;
        private SqlCommand cmd586;
        private SqlConnection con587;
        private SqlCommand cmd587;
        private SqlConnection con588;
        private SqlCommand cmd588;
        private SqlConnection con589;
        private SqlCommand cmd589;
        private SqlConnection con590;
        private SqlCommand cmd590;
        private SqlConnection con591;
        private SqlCommand cmd591;
        private SqlConnection con592;
        private SqlCommand cmd592;
        private SqlConnection con593;
        private SqlCommand cmd593;
        private SqlConnection con594;
        private SqlCommand cmd594;
        private SqlConnection con595;
        private SqlCommand cmd595;
        private SqlConnection con596;
        private SqlCommand cmd596;
        private SqlConnection con597;
        private SqlCommand cmd597;
        private SqlConnection con598;
        private SqlCommand cmd598;
        private SqlConnection con599;
        private SqlCommand cmd599;
        private SqlConnection con600;
        private SqlCommand cmd600;
        private SqlConnection con601;
        private SqlCommand cmd601;
        private SqlConnection con602;
        private SqlCommand cmd602;
        private SqlConnection con603;
        private SqlCommand cmd603;
        private SqlConnection con604;
        private SqlCommand cmd604;
        private SqlConnection con605;
        private SqlCommand cmd605;
        private SqlConnection con606;
        private SqlCommand cmd606;
        private SqlConnection con607;
        private SqlCommand cmd607;
        private SqlConnection con608;
        private SqlCommand cmd608;
        private SqlConnection con609;
        private SqlCommand cmd609;
        private SqlConnection con610;
        private SqlCommand cmd610;
        private SqlConnection con611;
        private SqlCommand cmd611;
        private SqlConnection con612;
        private SqlCommand cmd612;
        private SqlConnection con613;
        private SqlCommand cmd613;
        private SqlConnection con614;
        private SqlCommand cmd614;
        private SqlConnection con615;
        private SqlCommand cmd615;
        private SqlConnection con616;
        private SqlCommand cmd616;
        private SqlConnection con617;
        private SqlCommand cmd617;
        private SqlConnection con618;
        private SqlCommand cmd618;
        private SqlConnection con619;
        private SqlCommand cmd619;
        private SqlConnection con620;
        private SqlCommand cmd620;
        private SqlConnection con621;
        private SqlCommand cmd621;
        private SqlConnection con622;
        private SqlCommand cmd622;
        private SqlConnection con623;
        private SqlCommand cmd623;
        private SqlConnection con624;
        private SqlCommand cmd624;
        private SqlConnection con625;
        private SqlCommand cmd625;
        private SqlConnection con626;
        private SqlCommand cmd626;
        private SqlConnection con627;
        /// <summary>
        /// Each field is only a reference slot in the form object. A field that is never assigned
        /// stays null and holds no server resources, while an opened one keeps its pooled
        /// connection reserved until it is closed or disposed.
        /// </summary>
        private SqlCommand cmd627;
        private SqlConnection con628;
        private SqlCommand cmd628;
        private SqlConnection con629;
        private SqlCommand cmd629;
        private SqlConnection con630;
        private SqlCommand cmd630;
        private SqlConnection con631;
        private SqlCommand cmd631;
        private SqlConnection con632;
        private SqlCommand cmd632;
        private SqlConnection con633;
        private SqlCommand cmd633;
        private SqlConnection con634;
        private SqlCommand cmd634;
        private SqlConnection con635;
        private SqlCommand cmd635;
        private SqlConnection con636;
        private SqlCommand cmd636;
        private SqlConnection con637;
        private SqlCommand cmd637;
        private SqlConnection con638;
        private SqlCommand cmd638;
        private SqlConnection con639;
        private SqlCommand cmd639;
        private SqlConnection con640;
        private SqlCommand cmd640;
        private SqlConnection con641;
        private SqlCommand cmd641;
        private SqlConnection con642;
        private SqlCommand cmd642;
        private SqlConnection con643;
        private SqlCommand cmd643;
        private SqlConnection con644;
        private SqlCommand cmd644;
        private SqlConnection con645;
        private SqlCommand cmd645;
        private SqlConnection con646;
        private SqlCommand cmd646;
        private SqlConnection con647;
        private SqlCommand cmd647;
        private SqlConnection con648;
        private SqlCommand cmd648;
        private SqlConnection con649;
        private SqlCommand cmd649;
        private SqlConnection con650;
        private SqlCommand cmd650;
        private SqlConnection con651;
        private SqlCommand cmd651;
        private SqlConnection con652;
        /// <summary>
        /// The Dispose override above releases only the component container and the base form, and
        /// does not touch these fields. An open connection stored in one of them is closed only by
        /// an explicit Close or Dispose on that object.
        /// </summary>
        private SqlCommand cmd652;
        private SqlConnection con653;
        private SqlCommand cmd653;
        private SqlConnection con654;
        private SqlCommand cmd654;
        private SqlConnection con655;
        private SqlCommand cmd655;
        private SqlConnection con656;
        private SqlCommand cmd656;
        private SqlConnection con657;
        private SqlCommand cmd657;
        private SqlConnection con658;
        private SqlCommand cmd658;
        private SqlConnection con659;
        private SqlCommand cmd659;
        private SqlConnection con660;
        private SqlCommand cmd660;
        private SqlConnection con661;
        private SqlCommand cmd661;
        private SqlConnection con662;
        private SqlCommand cmd662;
        private SqlConnection con663;
        private SqlCommand cmd663;
        private SqlConnection con664;
        private SqlCommand cmd664;
        private SqlConnection con665;
        private SqlCommand cmd665;
        private SqlConnection con666;
        private SqlCommand cmd666;
        private SqlConnection con667;
        private SqlCommand cmd667;
        private SqlConnection con668;
        private SqlCommand cmd668;
        private SqlConnection con669;
        private SqlCommand cmd669;
        private SqlConnection con670;
        private SqlCommand cmd670;
        private SqlConnection con671;
        private SqlCommand cmd671;
        private SqlConnection con672;
        private SqlCommand cmd672;
        private SqlConnection con673;
        private SqlCommand cmd673;
        private SqlConnection con674;
        private SqlCommand cmd674;
        private SqlConnection con675;
        private SqlCommand cmd675;
        private SqlConnection con676;
        private SqlCommand cmd676;
        private SqlConnection con677;
        private SqlCommand cmd677;
        private SqlConnection con678;
        private SqlCommand cmd678;
        private SqlConnection con679;
        private SqlCommand cmd679;
        private SqlConnection con680;
        private SqlCommand cmd680;
        private SqlConnection con681;
        private SqlCommand cmd681;
        private SqlConnection con682;
        private SqlCommand cmd682;
        private SqlConnection con683;
        private SqlCommand cmd683;
        private SqlConnection con684;
        private SqlCommand cmd684;
        private SqlConnection con685;
        private SqlCommand cmd685;
        private SqlConnection con686;
        private SqlCommand cmd686;
        private SqlConnection con687;
        private SqlCommand cmd687;
        private SqlConnection con688;
        private SqlCommand cmd688;
        private SqlConnection con689;
        private SqlCommand cmd689;
        private SqlConnection con690;
        private SqlCommand cmd690;
        private SqlConnection con691;
        private SqlCommand cmd691;
        private SqlConnection con692;
        private SqlCommand cmd692;
        private SqlConnection con693;
        private SqlCommand cmd693;
        private SqlConnection con694;
        private SqlCommand cmd694;
        private SqlConnection con695;
        private SqlCommand cmd695;
        private SqlConnection con696;
        private SqlCommand cmd696;
        private SqlConnection con697;
        private SqlCommand cmd697;
        private SqlConnection con698;
        private SqlCommand cmd698;
        private SqlConnection con699;
        private SqlCommand cmd699;
        private SqlConnection con700;
        private SqlCommand cmd700;
        private SqlConnection con701;
        private SqlCommand cmd701;
        private SqlConnection con702;
        private SqlCommand cmd702;
        private SqlConnection con703;
        private SqlCommand cmd703;
        private SqlConnection con704;
        private SqlCommand cmd704;
        private SqlConnection con705;
        private SqlCommand cmd705;
        private SqlConnection con706;
        private SqlCommand cmd706;
        private SqlConnection con707;
        private SqlCommand cmd707;
        private SqlConnection con708;
        private SqlCommand cmd708;
        private SqlConnection con709;
        private SqlCommand cmd709;
        private SqlConnection con710;
        private SqlCommand cmd710;
        private SqlConnection con711;
        private SqlCommand cmd711;
        private SqlConnection con712;
        private SqlCommand cmd712;
        private SqlConnection con713;
        private SqlCommand cmd713;
        private SqlConnection con714;
        private SqlCommand cmd714;
        private SqlConnection con715;
        private SqlCommand cmd715;
        private SqlConnection con716;
        private SqlCommand cmd716;
        private SqlConnection con717;
        private SqlCommand cmd717;
        private SqlConnection con718;
        private SqlCommand cmd718;
        private SqlConnection con719;
        private SqlCommand cmd719;
        private SqlConnection con720;
        private SqlCommand cmd720;
        private SqlConnection con721;
        private SqlCommand cmd721;
        private SqlConnection con722;
        private SqlCommand cmd722;
        private SqlConnection con723;
        private SqlCommand cmd723;
        private SqlConnection con724;
        private SqlCommand cmd724;
        private SqlConnection con725;
        private SqlCommand cmd725;
        private SqlConnection con726;
        private SqlCommand cmd726;
        private SqlConnection con727;
        private SqlCommand cmd727;
        private SqlConnection con728;
        private SqlCommand cmd728;
        private SqlConnection con729;
        private SqlCommand cmd729;
        private SqlConnection con730;
        private SqlCommand cmd730;
        private SqlConnection con731;
        private SqlCommand cmd731;
        private SqlConnection con732;
        private SqlCommand cmd732;
        private SqlConnection con733;
        private SqlCommand cmd733;
        private SqlConnection con734;
        private SqlCommand cmd734;
        private SqlConnection con735;
        private SqlCommand cmd735;
        private SqlConnection con736;
        private SqlCommand cmd736;
        private SqlConnection con737;
        private SqlCommand cmd737;
        private SqlConnection con738;
        private SqlCommand cmd738;
        private SqlConnection con739;
        private SqlCommand cmd739;
        private SqlConnection con740;
        private SqlCommand cmd740;
        private SqlConnection con741;
        private SqlCommand cmd741;
        private SqlConnection con742;
        private SqlCommand cmd742;
        private SqlConnection con743;
        private SqlCommand cmd743;
        private SqlConnection con744;
        private SqlCommand cmd744;
        private SqlConnection con745;
        private SqlCommand cmd745;
        private SqlConnection con746;
        private SqlCommand cmd746;
        private SqlConnection con747;
        private SqlCommand cmd747;
        private SqlConnection con748;
        private SqlCommand cmd748;
        private SqlConnection con749;
        private SqlCommand cmd749;
        private SqlConnection con750;
        private SqlCommand cmd750;
        /// <summary>
        /// The last and highest-numbered pair. The number is only part of each name, and C# cannot
        /// index these fields like an array, so code that uses a particular pair has to name it
        /// directly.
        /// </summary>
        private SqlConnection con751;
        private SqlCommand cmd751;
        /// <summary>
        /// A single reader shared by the whole form. While it is open, its connection cannot run
        /// another command unless the connection string enables MultipleActiveResultSets. Read must
        /// return true before any column is read, and it returns false at once for an empty result,
        /// so a while (rd.Read()) loop over a query with no rows never runs its body.
        /// </summary>
        private SqlDataReader rd;
    }
}
