/*
 * Holds the whole state of the Login02 form as private fields. These are WinForms controls grouped
 * in group boxes and panels, the ERG navigator toolstrip with its grid, a digit keypad, three
 * WinForms timers and PowerPacks shapes. On the data side there is a typed DordaFenDBDataSet with
 * binding source and table adapter pairs for ERG, UserAcc2, UsrPrmiss, BranchHeadTbl and DBverTBL.
 * A table adapter moves rows between the database and the dataset's in-memory tables, and a
 * BindingSource gives every control bound to it one shared current row. After the controls come
 * SqlConnection/SqlCommand fields and three plain fields, none initialized, so they start null,
 * false or zero.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.ApplicationServices;
using Microsoft.VisualBasic.CompilerServices;
using System.ComponentModel;
using System.Data.SqlClient;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using Microsoft.VisualBasic.PowerPacks;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    [global::System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Maintainability", "CA1506:AvoidExcessiveClassCoupling", Justification = "This is an Auto Generated Code")]
    public partial class Login02 : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Required by the Windows Form Designer
        /// </summary>
        [global::System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Maintainability", "CA1506:AvoidExcessiveClassCoupling", Justification = "This is an Auto Generated Code")]
        private global::System.ComponentModel.IContainer components;
        /// <summary>
        /// Every underscore-prefixed field here has two attributes. DebuggerBrowsable(Never) hides
        /// the raw field from debugger variable windows. AccessedThroughProperty names the property
        /// that reaches it, so inspect it in the debugger and assign it through that property
        /// rather than the field. A GroupBox owns the controls placed in it: their Location is
        /// relative to the box, and disposing the box disposes them too.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox2")]
        private global::System.Windows.Forms.GroupBox _GroupBox2;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label10")]
        private global::System.Windows.Forms.Label _Label10;

        /// <summary>
        /// This is a Label, not the PcnameTXT text box. They are separate controls, so setting the
        /// Text of one leaves the other unchanged, and the user cannot type into this one.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("pcname")]
        private global::System.Windows.Forms.Label _pcname;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label7")]
        private global::System.Windows.Forms.Label _Label7;

        /// <summary>
        /// SystemCode, SysCodeWoNM and the PCCodeWOPCNM text box are three separate controls. The
        /// two labels are read-only to the user, while the text box accepts typing unless its
        /// ReadOnly is set. Code that compares them must read each one's Text itself.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SystemCode")]
        private global::System.Windows.Forms.Label _SystemCode;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
        private global::System.Windows.Forms.Label _Label5;

        /// <summary>
        /// This single Label holds one Text string, so several values shown here have to be joined
        /// into that one string. Reading them back means splitting that string again.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("lblCpuIds")]
        private global::System.Windows.Forms.Label _lblCpuIds;

        /// <summary>
        /// Like the CPU label, this is one Label with one Text string, whatever the number of
        /// values it shows.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("lblSystemSerialNumbers")]
        private global::System.Windows.Forms.Label _lblSystemSerialNumbers;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
        private global::System.Windows.Forms.Label _Label4;

        /// <summary>
        /// A TextBox's Text is a string, so any number or date typed here has to be parsed, and
        /// input that fails to parse has to be handled by the reader.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DTConText")]
        private global::System.Windows.Forms.TextBox _DTConText;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox4")]
        private global::System.Windows.Forms.GroupBox _GroupBox4;

        /// <summary>
        /// DateTimePicker.Value is a DateTime bounded by MinDate and MaxDate, and assigning a value
        /// outside them throws ArgumentOutOfRangeException. Value also carries a time of day. A
        /// picker set at 14:30 compared with one set at 09:00 on the same day is not equal unless
        /// both use .Date.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ExpDatePicker")]
        private global::System.Windows.Forms.DateTimePicker _ExpDatePicker;

        /// <summary>
        /// This picker is independent of ExpDatePicker. Nothing in a DateTimePicker orders two
        /// pickers, so a registration date later than an expiry date is only prevented by code that
        /// compares the two values.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RegDatePicker")]
        private global::System.Windows.Forms.DateTimePicker _RegDatePicker;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label17")]
        private global::System.Windows.Forms.Label _Label17;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label13")]
        private global::System.Windows.Forms.Label _Label13;

        /// <summary>
        /// PersonnMsgTxt, SysErgPersonnelMsgLabel1 and the SysErgPersonnelMsg grid column are three
        /// different objects. Changing one's text does not change the others unless they share a
        /// binding.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PersonnMsgTxt")]
        private global::System.Windows.Forms.Label _PersonnMsgTxt;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label15")]
        private global::System.Windows.Forms.Label _Label15;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label12")]
        private global::System.Windows.Forms.Label _Label12;

        /// <summary>
        /// The count shown here lives in Label.Text as a string. Arithmetic on it needs a parse,
        /// and text such as "12 days" will not parse as an integer.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("OfflineExpCount")]
        private global::System.Windows.Forms.Label _OfflineExpCount;

        /// <summary>
        /// LogPermissTxt, PermissionLBL and SysErgPermissionLabel1 are separate labels. The
        /// SysErgPermission grid column is yet another object, and each one holds its own Text.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("LogPermissTxt")]
        private global::System.Windows.Forms.Label _LogPermissTxt;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label11")]
        private global::System.Windows.Forms.Label _Label11;

        /// <summary>
        /// SoftType here and SoftTypeLBL further down are separate Label instances. Code that sets
        /// one does not update the other.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SoftType")]
        private global::System.Windows.Forms.Label _SoftType;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label9")]
        private global::System.Windows.Forms.Label _Label9;

        /// <summary>
        /// SoftNameTXT and SoftNameLbl are separate labels despite the similar names. Despite its
        /// TXT suffix, this one is a Label and cannot be typed into.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SoftNameTXT")]
        private global::System.Windows.Forms.Label _SoftNameTXT;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label8")]
        private global::System.Windows.Forms.Label _Label8;

        /// <summary>
        /// EmailTxt is a Label and SysErgEmailLabel1 is another. Their Text values are set
        /// independently.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("EmailTxt")]
        private global::System.Windows.Forms.Label _EmailTxt;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label6")]
        private global::System.Windows.Forms.Label _Label6;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label3")]
        private global::System.Windows.Forms.Label _Label3;

        /// <summary>
        /// This is a Label, so the identifier shown here can be read by code but not edited by the
        /// user.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ServerIDTXT")]
        private global::System.Windows.Forms.Label _ServerIDTXT;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
        private global::System.Windows.Forms.Label _Label2;

        /// <summary>
        /// KeyTXT is a Label, separate from SysErgRegKeyLabel1. Whatever key text it shows is only
        /// display, and changing it does not write anything to the dataset.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("KeyTXT")]
        private global::System.Windows.Forms.Label _KeyTXT;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
        private global::System.Windows.Forms.Label _Label1;

        /// <summary>
        /// This is a plain Label whose Text is a string set by code. It is not bound by its type to
        /// any server value.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CompNameFrmServer")]
        private global::System.Windows.Forms.Label _CompNameFrmServer;

        /// <summary>
        /// A typed DataSet whose rows live in memory. Edits made through binding sources or grids
        /// change only these in-memory rows, marking them Added, Modified or Deleted. They reach
        /// the database only when a table adapter or the TableAdapterManager writes them back.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DordaFenDBDataSet")]
        private DordaFenDBDataSet _DordaFenDBDataSet;

        /// <summary>
        /// Binding source for the ERG table of DordaFenDBDataSet. The ERG grid, the navigator and
        /// the SysErg* controls stay in step through this one source. Replacing it without
        /// rebinding those controls leaves them showing a stale row.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ERGBindingSource")]
        private global::System.Windows.Forms.BindingSource _ERGBindingSource;

        /// <summary>
        /// The adapter for the ERG table. It moves rows between the database and the DataSet's ERG
        /// table, so controls bound to ERGBindingSource show nothing from the database until rows
        /// have been loaded through it.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ERGTableAdapter")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.ERGTableAdapter _ERGTableAdapter;

        /// <summary>
        /// A TableAdapterManager can save changes from several adapters in one call. It orders the
        /// inserts, updates and deletes so that parent rows are handled before the child rows that
        /// depend on them, which matters once related tables are saved together.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TableAdapterManager")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        /// <summary>
        /// A BindingNavigator moves the Position of the BindingSource it is given. It enables or
        /// disables its move buttons from that source's Count and Position, so with zero rows the
        /// move and delete buttons turn inactive.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ERGBindingNavigator")]
        private global::System.Windows.Forms.BindingNavigator _ERGBindingNavigator;

        /// <summary>
        /// Adding a row through the navigator appends a new row to the bound list in memory only.
        /// The row is not in the database until a save writes it.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorAddNewItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorAddNewItem;

        /// <summary>
        /// Shows the total row count using the navigator's CountItemFormat, which defaults to "of
        /// {0}". With 5 rows it reads "of 5", and with an empty source "of 0".
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorCountItem")]
        private global::System.Windows.Forms.ToolStripLabel _BindingNavigatorCountItem;

        /// <summary>
        /// Deleting through the navigator removes the current row from the binding source. In a
        /// DataTable the row becomes RowState Deleted and is removed from the database only when
        /// saved.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorDeleteItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorDeleteItem;

        /// <summary>
        /// MoveFirst sets Position to 0. With 5 rows, Position runs from 0 to 4.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorMoveFirstItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveFirstItem;

        /// <summary>
        /// MovePrevious lowers Position by one and does nothing at 0. From Position 3 it goes to 2.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorMovePreviousItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMovePreviousItem;

        /// <summary>
        /// Separators are only visual dividers in the toolstrip and carry no behaviour.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorSeparator")]
        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator;

        /// <summary>
        /// The position box shows Position plus one. At Position 4 of 5 rows it reads "5", and
        /// typing a number here moves to that one-based row.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorPositionItem")]
        private global::System.Windows.Forms.ToolStripTextBox _BindingNavigatorPositionItem;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorSeparator1")]
        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator1;

        /// <summary>
        /// MoveNext raises Position by one and stops at Count minus one. With 5 rows it cannot go
        /// past 4.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorMoveNextItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveNextItem;

        /// <summary>
        /// MoveLast sets Position to Count minus one. With 5 rows that is 4, shown as "5" in the
        /// position box.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorMoveLastItem")]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveLastItem;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BindingNavigatorSeparator2")]
        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator2;

        /// <summary>
        /// BindingNavigator has no built-in save action, unlike the move, add and delete items.
        /// Clicking this button does only what handlers attached to its Click event do, so pending
        /// edits stay in memory until such a handler saves them.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ERGBindingNavigatorSaveItem")]
        private global::System.Windows.Forms.ToolStripButton _ERGBindingNavigatorSaveItem;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox3")]
        private global::System.Windows.Forms.GroupBox _GroupBox3;

        /// <summary>
        /// A DataGridView shows a bound column only when that column's DataPropertyName matches a
        /// column name in its data source. Adding or renaming a field in the dataset therefore
        /// needs a matching column here.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ERGDataGridView")]
        private global::System.Windows.Forms.DataGridView _ERGDataGridView;

        /// <summary>
        /// This TextBox is separate from the grid. If it is bound to the same BindingSource as the
        /// grid, moving the grid's current row changes what it shows.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgSysIDTextBox")]
        private global::System.Windows.Forms.TextBox _SysErgSysIDTextBox;

        /// <summary>
        /// The voucher count is held as TextBox text. A value such as "abc" or an empty box is text
        /// that a numeric parse will reject.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("VoucherCountTXT")]
        private global::System.Windows.Forms.TextBox _VoucherCountTXT;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox1")]
        private global::System.Windows.Forms.GroupBox _GroupBox1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox6")]
        private global::System.Windows.Forms.GroupBox _GroupBox6;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label14")]
        private global::System.Windows.Forms.Label _Label14;

        /// <summary>
        /// Status shown here is Label text only. It reflects whatever code last wrote to it, not a
        /// live check.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ServerStatus")]
        private global::System.Windows.Forms.Label _ServerStatus;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgPermissionLabel1")]
        private global::System.Windows.Forms.Label _SysErgPermissionLabel1;

        /// <summary>
        /// This picker's Value includes a time of day. Comparing it with another date without .Date
        /// can treat the same calendar day as different.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TodayPIC")]
        private global::System.Windows.Forms.DateTimePicker _TodayPIC;

        /// <summary>
        /// SysErgExpDtDateTimePicker and SysErgExpDtDateTimePicker1 are two separate pickers.
        /// Editing one does not move the other unless both are bound to the same data field.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgExpDtDateTimePicker")]
        private global::System.Windows.Forms.DateTimePicker _SysErgExpDtDateTimePicker;

        /// <summary>
        /// A Label, so an expiry count shown here is a string and not a number.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgExpCountLabel1")]
        private global::System.Windows.Forms.Label _SysErgExpCountLabel1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox5")]
        private global::System.Windows.Forms.GroupBox _GroupBox5;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Panel2")]
        private global::System.Windows.Forms.Panel _Panel2;

        /// <summary>
        /// CheckBox.Checked is a bool. If ThreeState is set, CheckState can also be Indeterminate,
        /// and Checked then reads true.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CheckBox1")]
        private global::System.Windows.Forms.CheckBox _CheckBox1;

        /// <summary>
        /// Button8 is a different control from btn8 further down. The names differ only by case and
        /// prefix, so check which field a handler uses before changing either.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button8")]
        private global::System.Windows.Forms.Button _Button8;

        /// <summary>
        /// A Panel owns the controls placed in it, so hiding the panel hides them all and disposing
        /// it disposes them.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("AppPnl")]
        private global::System.Windows.Forms.Panel _AppPnl;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button6")]
        private global::System.Windows.Forms.Button _Button6;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button5")]
        private global::System.Windows.Forms.Button _Button5;

        /// <summary>
        /// A Button does nothing by itself when clicked. Its action comes only from handlers
        /// attached to Click.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ERPBtn")]
        private global::System.Windows.Forms.Button _ERPBtn;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button7")]
        private global::System.Windows.Forms.Button _Button7;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button3")]
        private global::System.Windows.Forms.Button _Button3;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
        private global::System.Windows.Forms.Button _Button2;

        /// <summary>
        /// TextBox1 and TextBox2 are separate plain text boxes, each with its own Text.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBox1")]
        private global::System.Windows.Forms.TextBox _TextBox1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBox2")]
        private global::System.Windows.Forms.TextBox _TextBox2;

        /// <summary>
        /// ComboBox.SelectedIndex is -1 when nothing is selected, and SelectedItem is then null.
        /// With three items the valid indices are 0, 1 and 2, and setting 3 throws
        /// ArgumentOutOfRangeException.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BranchCombo")]
        private global::System.Windows.Forms.ComboBox _BranchCombo;

        /// <summary>
        /// Like the other buttons, clicking it runs only the handlers attached to its Click event.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("LoginBTN")]
        private global::System.Windows.Forms.Button _LoginBTN;

        /// <summary>
        /// The BindingSource for UserAcc2 keeps its own current row. Controls bound to it move
        /// together when its Position changes.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UserAcc2BindingSource")]
        private global::System.Windows.Forms.BindingSource _UserAcc2BindingSource;

        /// <summary>
        /// The adapter for the UserAcc2 table. Rows reach UserAcc2BindingSource only after they
        /// have been loaded into the dataset through it.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UserAcc2TableAdapter")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter _UserAcc2TableAdapter;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox8")]
        private global::System.Windows.Forms.GroupBox _GroupBox8;

        /// <summary>
        /// These user text boxes each hold their own Text. If they are bound to one BindingSource,
        /// they all change together when that source's current row moves.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("AllowedPCTextBox")]
        private global::System.Windows.Forms.TextBox _AllowedPCTextBox;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UserNameTextBox1")]
        private global::System.Windows.Forms.TextBox _UserNameTextBox1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UsrBranchTextBox")]
        private global::System.Windows.Forms.TextBox _UsrBranchTextBox;

        /// <summary>
        /// A TextBox shows its characters in plain form unless PasswordChar or
        /// UseSystemPasswordChar is set. The field's type alone does not mask what is typed.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PasswordTextBox1")]
        private global::System.Windows.Forms.TextBox _PasswordTextBox1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UserRollTextBox1")]
        private global::System.Windows.Forms.TextBox _UserRollTextBox1;

        /// <summary>
        /// UsrPrmissBindingSource and UsrPrmissBindingSource1 are two binding sources. Each keeps
        /// its own Position, Filter and Sort, so the same rows can have different current rows
        /// through each one.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UsrPrmissBindingSource")]
        private global::System.Windows.Forms.BindingSource _UsrPrmissBindingSource;

        /// <summary>
        /// The adapter for the UsrPrmiss table, which moves its rows between the database and the
        /// dataset.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UsrPrmissTableAdapter")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter _UsrPrmissTableAdapter;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox7")]
        private global::System.Windows.Forms.GroupBox _GroupBox7;

        /// <summary>
        /// PViewTextBox and PViewTextBox1 are two different text boxes. Reading one tells nothing
        /// about the other unless both are bound to the same source and field.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PViewTextBox")]
        private global::System.Windows.Forms.TextBox _PViewTextBox;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PVoucherTextBox")]
        private global::System.Windows.Forms.TextBox _PVoucherTextBox;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PerUserNameTextBox")]
        private global::System.Windows.Forms.TextBox _PerUserNameTextBox;

        /// <summary>
        /// A TextBox, separate from the pcname Label. The user can type into it unless it is
        /// ReadOnly.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PcnameTXT")]
        private global::System.Windows.Forms.TextBox _PcnameTXT;

        /// <summary>
        /// The BindingSource for BranchHeadTbl. Its current row is independent of the other binding
        /// sources, even those over the same dataset.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BranchHeadTblBindingSource")]
        private global::System.Windows.Forms.BindingSource _BranchHeadTblBindingSource;

        /// <summary>
        /// The adapter for BranchHeadTbl. Its Fill must run before controls on
        /// BranchHeadTblBindingSource have rows to show.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BranchHeadTblTableAdapter")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;

        /// <summary>
        /// Holds text. Any value stored here reaches code as a string and must be converted before
        /// use as anything else.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BranchBackColorTextBox")]
        private global::System.Windows.Forms.TextBox _BranchBackColorTextBox;

        /// <summary>
        /// The BindingSource for DBverTBL. Controls bound to it show its current row and nothing
        /// else.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DBverTBLBindingSource")]
        private global::System.Windows.Forms.BindingSource _DBverTBLBindingSource;

        /// <summary>
        /// The adapter for DBverTBL, which moves its rows between the database and the dataset.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DBverTBLTableAdapter")]
        private global::DordaFen.DordaFenDBDataSetTableAdapters.DBverTBLTableAdapter _DBverTBLTableAdapter;

        /// <summary>
        /// A Button whose click runs only the handlers attached to it.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RegBtn")]
        private global::System.Windows.Forms.Button _RegBtn;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgExpDtLabel2")]
        private global::System.Windows.Forms.Label _SysErgExpDtLabel2;

        /// <summary>
        /// This Label shows text only. Whether it matches a row in DBverTBL depends on whether it
        /// is bound to DBverTBLBindingSource.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DBVerLabel1")]
        private global::System.Windows.Forms.Label _DBVerLabel1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SoftTypeLBL")]
        private global::System.Windows.Forms.Label _SoftTypeLBL;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PermissionLBL")]
        private global::System.Windows.Forms.Label _PermissionLBL;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgRegKeyLabel1")]
        private global::System.Windows.Forms.Label _SysErgRegKeyLabel1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label18")]
        private global::System.Windows.Forms.Label _Label18;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label19")]
        private global::System.Windows.Forms.Label _Label19;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label20")]
        private global::System.Windows.Forms.Label _Label20;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label21")]
        private global::System.Windows.Forms.Label _Label21;

        /// <summary>
        /// A WinForms Timer raises Tick on the UI thread, and only while Enabled. Interval is in
        /// milliseconds: 500 gives two ticks a second, and any value below 1 throws
        /// ArgumentOutOfRangeException.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BlinkMsgTimer")]
        private global::System.Windows.Forms.Timer _BlinkMsgTimer;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgPersonnelMsgLabel1")]
        private global::System.Windows.Forms.Label _SysErgPersonnelMsgLabel1;

        /// <summary>
        /// A LinkLabel does nothing by itself when clicked. Its action comes only from handlers
        /// attached to LinkClicked.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("LinkLabel2")]
        private global::System.Windows.Forms.LinkLabel _LinkLabel2;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("LinkLabel1")]
        private global::System.Windows.Forms.LinkLabel _LinkLabel1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label22")]
        private global::System.Windows.Forms.Label _Label22;

        /// <summary>
        /// A PowerPacks RectangleShape is not a Control. It is drawn only when its Parent is a
        /// ShapeContainer, which is the control that hosts it on the form.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RectangleShape2")]
        private global::Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape2;

        /// <summary>
        /// The ShapeContainer is the control that paints PowerPacks shapes. Disposing it also
        /// disposes the shapes it holds.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ShapeContainer1")]
        private global::Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox9")]
        private global::System.Windows.Forms.GroupBox _GroupBox9;

        /// <summary>
        /// PictureBox shows whatever Image is assigned to it. SizeMode decides whether that image
        /// is clipped, stretched or centred.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PictureBox1")]
        private global::System.Windows.Forms.PictureBox _PictureBox1;

        /// <summary>
        /// A text box whose contents are a string. Any connection or server value stored here is
        /// text until code converts it.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgSerConTextBox")]
        private global::System.Windows.Forms.TextBox _SysErgSerConTextBox;

        /// <summary>
        /// The TextBox keeps its whole content as a single string, so any list held here has to be
        /// split by whoever reads it.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BlaclistAllCode")]
        private global::System.Windows.Forms.TextBox _BlaclistAllCode;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PCCodeWOPCNM")]
        private global::System.Windows.Forms.TextBox _PCCodeWOPCNM;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label23")]
        private global::System.Windows.Forms.Label _Label23;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysCodeWoNM")]
        private global::System.Windows.Forms.Label _SysCodeWoNM;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox10")]
        private global::System.Windows.Forms.GroupBox _GroupBox10;

        /// <summary>
        /// ComStateTxt and ComTaxTypeTxt are independent text boxes, each holding a single string.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ComStateTxt")]
        private global::System.Windows.Forms.TextBox _ComStateTxt;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ComTaxTypeTxt")]
        private global::System.Windows.Forms.TextBox _ComTaxTypeTxt;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
        private global::System.Windows.Forms.Button _Button1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button9")]
        private global::System.Windows.Forms.Button _Button9;

        /// <summary>
        /// TransactionsDate is its own DateTimePicker. Its Value includes a time of day, so
        /// comparing only the date needs .Date.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TransactionsDate")]
        private global::System.Windows.Forms.DateTimePicker _TransactionsDate;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UsrPrmissBindingSource1")]
        private global::System.Windows.Forms.BindingSource _UsrPrmissBindingSource1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PViewTextBox1")]
        private global::System.Windows.Forms.TextBox _PViewTextBox1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label24")]
        private global::System.Windows.Forms.Label _Label24;

        /// <summary>
        /// MsgDisplaySec is a Label and shows text. SysErgWarnSecondsTextBox below is where a
        /// seconds value can be typed.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("MsgDisplaySec")]
        private global::System.Windows.Forms.Label _MsgDisplaySec;

        /// <summary>
        /// A seconds value held as text. The input "30" parses to 30, while "" or "30s" fails
        /// int.Parse with FormatException and makes int.TryParse return false.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgWarnSecondsTextBox")]
        private global::System.Windows.Forms.TextBox _SysErgWarnSecondsTextBox;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("activebtn")]
        private global::System.Windows.Forms.Button _activebtn;

        /// <summary>
        /// Timer1 follows the same WinForms Timer rules: Tick runs on the UI thread, only while
        /// Enabled, and Interval must be at least 1 millisecond.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Timer1")]
        private global::System.Windows.Forms.Timer _Timer1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label25")]
        private global::System.Windows.Forms.Label _Label25;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("MsgDistSeconds")]
        private global::System.Windows.Forms.Label _MsgDistSeconds;

        /// <summary>
        /// Like the warn-seconds box, this holds seconds as text, so "15" yields 15 once parsed and
        /// non-numeric text yields no number.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgDistSecondsTextBox")]
        private global::System.Windows.Forms.TextBox _SysErgDistSecondsTextBox;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SrvLnkTxt")]
        private global::System.Windows.Forms.TextBox _SrvLnkTxt;

        /// <summary>
        /// BranchAccessTextBox is a plain TextBox. Its Text string is whatever code or the user put
        /// there.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BranchAccessTextBox")]
        private global::System.Windows.Forms.TextBox _BranchAccessTextBox;

        /// <summary>
        /// A third WinForms Timer, independent of BlinkMsgTimer and Timer1. Each has its own
        /// Interval and Enabled state, so stopping one leaves the others running.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("RegisterBlinkTimer")]
        private global::System.Windows.Forms.Timer _RegisterBlinkTimer;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgExpDtDateTimePicker1")]
        private global::System.Windows.Forms.DateTimePicker _SysErgExpDtDateTimePicker1;

        /// <summary>
        /// The day count shown here is Label text. With an expiry date 10 days after today,
        /// whatever writes it has to turn that 10 into a string.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ExpDays")]
        private global::System.Windows.Forms.Label _ExpDays;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("POSLogo")]
        private global::System.Windows.Forms.PictureBox _POSLogo;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Panel3")]
        private global::System.Windows.Forms.Panel _Panel3;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("LinkLabel6")]
        private global::System.Windows.Forms.LinkLabel _LinkLabel6;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button4")]
        private global::System.Windows.Forms.Button _Button4;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SoftNameLbl")]
        private global::System.Windows.Forms.Label _SoftNameLbl;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Panel1")]
        private global::System.Windows.Forms.Panel _Panel1;

        /// <summary>
        /// The keypad buttons btn0 to btn9 and btnclear are separate Button controls, declared out
        /// of numeric order. Declaration order sets neither layout nor tab order; Location and
        /// TabIndex do.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("btn8")]
        private global::System.Windows.Forms.Button _btn8;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("btn9")]
        private global::System.Windows.Forms.Button _btn9;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("btn7")]
        private global::System.Windows.Forms.Button _btn7;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("btnclear")]
        private global::System.Windows.Forms.Button _btnclear;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("btn0")]
        private global::System.Windows.Forms.Button _btn0;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("btn2")]
        private global::System.Windows.Forms.Button _btn2;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("btn3")]
        private global::System.Windows.Forms.Button _btn3;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("btn1")]
        private global::System.Windows.Forms.Button _btn1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("btn5")]
        private global::System.Windows.Forms.Button _btn5;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("btn6")]
        private global::System.Windows.Forms.Button _btn6;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("btn4")]
        private global::System.Windows.Forms.Button _btn4;

        /// <summary>
        /// Another Button; its effect comes only from handlers attached to Click.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("patternbtn")]
        private global::System.Windows.Forms.Button _patternbtn;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Panel4")]
        private global::System.Windows.Forms.Panel _Panel4;

        /// <summary>
        /// A TextBox accepts up to MaxLength characters, which is 32767 by default. A shorter PIN
        /// length is not enforced unless MaxLength or code limits it.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("UsrPinTextBox")]
        private global::System.Windows.Forms.TextBox _UsrPinTextBox;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CloseBK")]
        private global::System.Windows.Forms.Button _CloseBK;

        /// <summary>
        /// ratedisplay is a TextBox, so its contents are a string. A displayed rate has to be
        /// formatted into text, and read back by parsing.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ratedisplay")]
        private global::System.Windows.Forms.TextBox _ratedisplay;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label26")]
        private global::System.Windows.Forms.Label _Label26;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("NorranixTxt")]
        private global::System.Windows.Forms.Label _NorranixTxt;

        /// <summary>
        /// The DataGridViewTextBoxColumn fields are declared out of numeric order: 8 comes before
        /// 7, and 21 follows. A column's on-screen order comes from its DisplayIndex, not from its
        /// field name or declaration order.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn1")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn2")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn3")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn4")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn5")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn6")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn8")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn7")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("DataGridViewTextBoxColumn21")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

        /// <summary>
        /// The SysErg column fields are grid columns, separate from the SysErg text boxes, labels
        /// and pickers of similar names. A column shows data only through its DataPropertyName and
        /// the grid's data source.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgExpCount")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _SysErgExpCount;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgPermission")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _SysErgPermission;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgPersonnelMsg")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _SysErgPersonnelMsg;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgSerCon")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _SysErgSerCon;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgWarnSeconds")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _SysErgWarnSeconds;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgDistSeconds")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _SysErgDistSeconds;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgNorranix")]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _SysErgNorranix;

        /// <summary>
        /// MasterLoginTxt is a TextBox and shows its text in plain form unless a password character
        /// is set on it.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("MasterLoginTxt")]
        private global::System.Windows.Forms.TextBox _MasterLoginTxt;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label27")]
        private global::System.Windows.Forms.Label _Label27;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("SysErgEmailLabel1")]
        private global::System.Windows.Forms.Label _SysErgEmailLabel1;

        /// <summary>
        /// This second DataGridView has its own DataSource and columns. Rows bound to it are
        /// independent of ERGDataGridView.
        /// </summary>
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("PaymentFileOnlineGridView")]
        private global::System.Windows.Forms.DataGridView _PaymentFileOnlineGridView;

        /// <summary>
        /// SqlConnection and SqlCommand fields sharing a numeric suffix sit side by side, and none
        /// has an initializer, so each is null until assigned. SqlConnection and SqlCommand are
        /// IDisposable, so whoever opens a connection stored here is responsible for closing and
        /// disposing it.
        /// </summary>
        private SqlConnection con128;
        private SqlCommand cmd128;
        /// <summary>
        /// Starts null like the other connection fields. Calling Open on it before assignment
        /// throws NullReferenceException.
        /// </summary>
        private SqlConnection con129;
        private SqlCommand cmd129;
        /// <summary>
        /// Also null until assigned. A SqlCommand needs its Connection set to an open SqlConnection
        /// before it can execute.
        /// </summary>
        private SqlConnection con130;
        private SqlCommand cmd130;
        /// <summary>
        /// An unassigned connection field, which stays null until code creates a SqlConnection for
        /// it.
        /// </summary>
        private SqlConnection con131;
        private SqlCommand cmd131;
        /// <summary>
        /// The last of the numbered connection fields, null until assigned like the rest.
        /// </summary>
        private SqlConnection con132;
        private SqlCommand cmd132;
        /// <summary>
        /// cndcon and cndcmd follow the same pattern without a number suffix: both start null, and
        /// the command runs only against an open connection.
        /// </summary>
        private SqlConnection cndcon;
        private SqlCommand cndcmd;

        /// <summary>
        /// Starts false, since a bool field without an initializer defaults to false.
        /// </summary>
        bool drag;
        /// <summary>
        /// mousex and mousey are int fields without initializers, so both hold 0 until assigned.
        /// </summary>
        int mousex;
        int mousey;
    }
}
