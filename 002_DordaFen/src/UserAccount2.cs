/*
 * Declares the state of a partial Windows Forms form that links a typed DordaFenDBDataSet to
 * grids, text boxes and combo boxes through BindingSource instances. Table adapters of the
 * UserAcc2, UsrPrmiss, BranchHeadTbl and VoucherNamesTBL types sit beside the data set. The
 * controls are spread over a TabControl with six tab pages, a BindingNavigator tool strip, loose
 * buttons and a PowerPacks ShapeContainer holding a rectangle shape. Every field except
 * components, drag, mousex and mousey carries AccessedThroughProperty, which names the property
 * that code should use in place of the field.
 */
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Security.Cryptography;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [DesignerGenerated]
    public partial class UserAccount2 : Form
    {
        /// <summary>
        /// Container for non-control components such as binding sources and table adapters, so they
        /// can be disposed as a group with the form; it carries no AccessedThroughProperty
        /// attribute.
        /// </summary>
        private IContainer components;

        /// <summary>
        /// AccessedThroughProperty records the name of the property that wraps this field. Assign
        /// through that property, not the raw field, so that anything the property does on set
        /// still runs. The same holds for every attributed field below.
        /// </summary>
        [AccessedThroughProperty("DordaFenDBDataSet")]
        private DordaFenDBDataSet _DordaFenDBDataSet;

        /// <summary>
        /// Binds the UserAcc2 data to controls; the navigator and grid declared further on are the
        /// likely consumers, but nothing here fixes which control uses which source.
        /// </summary>
        [AccessedThroughProperty("UserAcc2BindingSource")]
        private BindingSource _UserAcc2BindingSource;

        /// <summary>
        /// Adapter typed for the UserAcc2 table of DordaFenDBDataSet; filling and saving rows goes
        /// through an adapter like this one and not through the binding source.
        /// </summary>
        [AccessedThroughProperty("UserAcc2TableAdapter")]
        private DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter _UserAcc2TableAdapter;

        /// <summary>
        /// Typed TableAdapterManager kept beside the individual adapters; the data set's generated
        /// code defines what it coordinates.
        /// </summary>
        [AccessedThroughProperty("TableAdapterManager")]
        private DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        /// <summary>
        /// ToolStrip whose items from here through the save button move the current position of
        /// whatever BindingSource the navigator is given.
        /// </summary>
        [AccessedThroughProperty("UserAcc2BindingNavigator")]
        private BindingNavigator _UserAcc2BindingNavigator;

        /// <summary>
        /// Standard BindingNavigator slots: add and delete act on the bound source, and the count
        /// label shows its row total.
        /// </summary>
        [AccessedThroughProperty("BindingNavigatorAddNewItem")]
        private ToolStripButton _BindingNavigatorAddNewItem;

        [AccessedThroughProperty("BindingNavigatorCountItem")]
        private ToolStripLabel _BindingNavigatorCountItem;

        [AccessedThroughProperty("BindingNavigatorDeleteItem")]
        private ToolStripButton _BindingNavigatorDeleteItem;

        [AccessedThroughProperty("BindingNavigatorMoveFirstItem")]
        private ToolStripButton _BindingNavigatorMoveFirstItem;

        [AccessedThroughProperty("BindingNavigatorMovePreviousItem")]
        private ToolStripButton _BindingNavigatorMovePreviousItem;

        [AccessedThroughProperty("BindingNavigatorSeparator")]
        private ToolStripSeparator _BindingNavigatorSeparator;

        /// <summary>
        /// Shows the one-based position in the bound list and accepts a typed number to jump to;
        /// the separators around it only group buttons visually.
        /// </summary>
        [AccessedThroughProperty("BindingNavigatorPositionItem")]
        private ToolStripTextBox _BindingNavigatorPositionItem;

        [AccessedThroughProperty("BindingNavigatorSeparator1")]
        private ToolStripSeparator _BindingNavigatorSeparator1;

        [AccessedThroughProperty("BindingNavigatorMoveNextItem")]
        private ToolStripButton _BindingNavigatorMoveNextItem;

        [AccessedThroughProperty("BindingNavigatorMoveLastItem")]
        private ToolStripButton _BindingNavigatorMoveLastItem;

        [AccessedThroughProperty("BindingNavigatorSeparator2")]
        private ToolStripSeparator _BindingNavigatorSeparator2;

        /// <summary>
        /// A save button on the navigator strip, separate from the SvBtn, SavBtn, DashSaveBtn and
        /// JournalSaveBtn buttons declared later.
        /// </summary>
        [AccessedThroughProperty("UserAcc2BindingNavigatorSaveItem")]
        private ToolStripButton _UserAcc2BindingNavigatorSaveItem;

        /// <summary>
        /// Grid for the UserAcc2 rows; its column fields appear near the end of the class, from
        /// DataGridViewTextBoxColumn2 to UsrPin.
        /// </summary>
        [AccessedThroughProperty("UserAcc2DataGridView")]
        private DataGridView _UserAcc2DataGridView;

        /// <summary>
        /// The UsrPrmiss adapter and binding source pair matches the UserAcc2 pair above: the
        /// adapter reads and writes rows and the binding source exposes them to controls.
        /// </summary>
        [AccessedThroughProperty("UsrPrmissTableAdapter")]
        private DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter _UsrPrmissTableAdapter;

        [AccessedThroughProperty("UsrPrmissBindingSource")]
        private BindingSource _UsrPrmissBindingSource;

        [AccessedThroughProperty("UsrPrmissDataGridView")]
        private DataGridView _UsrPrmissDataGridView;

        /// <summary>
        /// Tab host for TabPage1 to TabPage6; the page fields are declared apart from one another,
        /// so their order here says nothing about tab order.
        /// </summary>
        [AccessedThroughProperty("TabControl1")]
        private TabControl _TabControl1;

        [AccessedThroughProperty("TabPage1")]
        private TabPage _TabPage1;

        [AccessedThroughProperty("TabPage2")]
        private TabPage _TabPage2;

        [AccessedThroughProperty("Panel2")]
        private Panel _Panel2;

        [AccessedThroughProperty("Button5")]
        private Button _Button5;

        [AccessedThroughProperty("TittleHead")]
        private Label _TittleHead;

        [AccessedThroughProperty("Button4")]
        private Button _Button4;

        /// <summary>
        /// A PowerPacks shape is only drawn when it sits inside a ShapeContainer, which is the next
        /// field.
        /// </summary>
        [AccessedThroughProperty("RectangleShape2")]
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape2;

        /// <summary>
        /// Hosts the form's PowerPacks shapes, including RectangleShape2.
        /// </summary>
        [AccessedThroughProperty("ShapeContainer1")]
        private Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer1;

        [AccessedThroughProperty("SvBtn")]
        private Button _SvBtn;

        [AccessedThroughProperty("Button25")]
        private Button _Button25;

        [AccessedThroughProperty("Button24")]
        private Button _Button24;

        [AccessedThroughProperty("Button23")]
        private Button _Button23;

        [AccessedThroughProperty("Button20")]
        private Button _Button20;

        /// <summary>
        /// Together with RollTxt, PassTxt and UnameTxt this is one group of input fields; a second,
        /// similar group follows later as UserRollComboBox, PasswordTextBox, UserNameTextBox1 and
        /// UsrBranchComboBox.
        /// </summary>
        [AccessedThroughProperty("BranchTxt")]
        private ComboBox _BranchTxt;

        [AccessedThroughProperty("RollTxt")]
        private ComboBox _RollTxt;

        /// <summary>
        /// Holds password text as a plain string property like any TextBox, unless the form masks
        /// its display elsewhere.
        /// </summary>
        [AccessedThroughProperty("PassTxt")]
        private TextBox _PassTxt;

        [AccessedThroughProperty("UnameTxt")]
        private TextBox _UnameTxt;

        /// <summary>
        /// BranchHeadTbl source and adapter; combo boxes such as BranchTxt can list rows from a
        /// source like this through DataSource and DisplayMember.
        /// </summary>
        [AccessedThroughProperty("BranchHeadTblBindingSource")]
        private BindingSource _BranchHeadTblBindingSource;

        [AccessedThroughProperty("BranchHeadTblTableAdapter")]
        private DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;

        /// <summary>
        /// From PrmIDTextBox to PVoucherTextBox, each text box is a single field whose name matches
        /// a permission column; which column each one binds to is set where the bindings are made,
        /// not here.
        /// </summary>
        [AccessedThroughProperty("GroupBox5")]
        private GroupBox _GroupBox5;

        [AccessedThroughProperty("PrmIDTextBox")]
        private TextBox _PrmIDTextBox;

        [AccessedThroughProperty("PerUserNameTextBox")]
        private TextBox _PerUserNameTextBox;

        [AccessedThroughProperty("PViewTextBox")]
        private TextBox _PViewTextBox;

        [AccessedThroughProperty("PNewTextBox")]
        private TextBox _PNewTextBox;

        [AccessedThroughProperty("PEditTextBox")]
        private TextBox _PEditTextBox;

        [AccessedThroughProperty("PDeleteTextBox")]
        private TextBox _PDeleteTextBox;

        [AccessedThroughProperty("PViewPreviousTextBox")]
        private TextBox _PViewPreviousTextBox;

        [AccessedThroughProperty("PPrintTextBox")]
        private TextBox _PPrintTextBox;

        [AccessedThroughProperty("POptionsTextBox")]
        private TextBox _POptionsTextBox;

        [AccessedThroughProperty("PImportTextBox")]
        private TextBox _PImportTextBox;

        [AccessedThroughProperty("PAttachTextBox")]
        private TextBox _PAttachTextBox;

        [AccessedThroughProperty("PExtraAccTextBox")]
        private TextBox _PExtraAccTextBox;

        [AccessedThroughProperty("PShowProfitTextBox")]
        private TextBox _PShowProfitTextBox;

        [AccessedThroughProperty("PBillWiseSettleTextBox")]
        private TextBox _PBillWiseSettleTextBox;

        [AccessedThroughProperty("PDateEditTextBox")]
        private TextBox _PDateEditTextBox;

        [AccessedThroughProperty("PItemDiscPerTextBox")]
        private TextBox _PItemDiscPerTextBox;

        [AccessedThroughProperty("PItemDiscAmtTextBox")]
        private TextBox _PItemDiscAmtTextBox;

        [AccessedThroughProperty("PBillDiscAmtTextBox")]
        private TextBox _PBillDiscAmtTextBox;

        [AccessedThroughProperty("PBillDiscPerTextBox")]
        private TextBox _PBillDiscPerTextBox;

        [AccessedThroughProperty("PVoucherTextBox")]
        private TextBox _PVoucherTextBox;

        /// <summary>
        /// A second BindingSource over the UserAcc2 name. BindingSource instances keep their own
        /// Position, so moving one does not move controls tied to UserAcc2BindingSource.
        /// </summary>
        [AccessedThroughProperty("UserAcc2BindingSource1")]
        private BindingSource _UserAcc2BindingSource1;

        [AccessedThroughProperty("UserNameTextBox")]
        private TextBox _UserNameTextBox;

        [AccessedThroughProperty("NewUsr")]
        private Button _NewUsr;

        [AccessedThroughProperty("PermiBtn")]
        private Button _PermiBtn;

        [AccessedThroughProperty("SavBtn")]
        private Button _SavBtn;

        [AccessedThroughProperty("ComboBox1")]
        private ComboBox _ComboBox1;

        [AccessedThroughProperty("TabPage3")]
        private TabPage _TabPage3;

        [AccessedThroughProperty("JournalSaveBtn")]
        private Button _JournalSaveBtn;

        [AccessedThroughProperty("DataGridView1")]
        private DataGridView _DataGridView1;

        /// <summary>
        /// UsrPrmissBindingSource1, 2 and 3 each feed their own grid on a separate tab. Even when
        /// they share data, each keeps its own current row, filter and sort.
        /// </summary>
        [AccessedThroughProperty("UsrPrmissBindingSource1")]
        private BindingSource _UsrPrmissBindingSource1;

        /// <summary>
        /// Permission-type field, separate from the grid-based editors on the other tabs.
        /// </summary>
        [AccessedThroughProperty("PerTypeTextBox")]
        private TextBox _PerTypeTextBox;

        [AccessedThroughProperty("TabPage4")]
        private TabPage _TabPage4;

        [AccessedThroughProperty("DashSaveBtn")]
        private Button _DashSaveBtn;

        [AccessedThroughProperty("DataGridView2")]
        private DataGridView _DataGridView2;

        [AccessedThroughProperty("UsrPrmissBindingSource2")]
        private BindingSource _UsrPrmissBindingSource2;

        /// <summary>
        /// The DataGridViewTextBoxColumn4 to 20 fields that follow are declared as
        /// DataGridViewCheckBoxColumn despite their names. Their cells hold boolean or check-state
        /// values, so treat them as check boxes when reading or writing them.
        /// </summary>
        [AccessedThroughProperty("DataGridViewTextBoxColumn21")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

        [AccessedThroughProperty("DataGridViewTextBoxColumn4")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn4;

        [AccessedThroughProperty("DataGridViewTextBoxColumn5")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn5;

        [AccessedThroughProperty("DataGridViewTextBoxColumn6")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn6;

        [AccessedThroughProperty("DataGridViewTextBoxColumn7")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn7;

        [AccessedThroughProperty("DataGridViewTextBoxColumn8")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn8;

        [AccessedThroughProperty("DataGridViewTextBoxColumn9")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn9;

        [AccessedThroughProperty("DataGridViewTextBoxColumn10")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn10;

        [AccessedThroughProperty("DataGridViewTextBoxColumn11")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn11;

        [AccessedThroughProperty("DataGridViewTextBoxColumn12")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn12;

        [AccessedThroughProperty("DataGridViewTextBoxColumn13")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn13;

        [AccessedThroughProperty("DataGridViewTextBoxColumn14")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn14;

        [AccessedThroughProperty("DataGridViewTextBoxColumn15")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn15;

        [AccessedThroughProperty("DataGridViewTextBoxColumn16")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn16;

        [AccessedThroughProperty("DataGridViewTextBoxColumn17")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn17;

        [AccessedThroughProperty("DataGridViewTextBoxColumn18")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn18;

        [AccessedThroughProperty("DataGridViewTextBoxColumn19")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn19;

        [AccessedThroughProperty("DataGridViewTextBoxColumn20")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn20;

        /// <summary>
        /// DataGridViewTextBoxColumn1 and the DataGridViewCheckBoxColumn fields do follow their
        /// names. The check-box numbering skips some values, and 8, 10, 11, 14 and 15 are declared
        /// further down.
        /// </summary>
        [AccessedThroughProperty("DataGridViewTextBoxColumn1")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn1")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn1;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn2")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn2;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn3")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn3;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn4")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn4;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn5")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn5;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn6")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn6;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn7")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn7;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn9")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn9;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn12")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn12;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn13")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn13;

        [AccessedThroughProperty("TabPage5")]
        private TabPage _TabPage5;

        /// <summary>
        /// Second group of user-account inputs, for roll, password, user name and branch, with
        /// buttons EditBtn and Button1 to Button8 around it; the button fields have no handlers
        /// here.
        /// </summary>
        [AccessedThroughProperty("UserRollComboBox")]
        private ComboBox _UserRollComboBox;

        [AccessedThroughProperty("PasswordTextBox")]
        private TextBox _PasswordTextBox;

        [AccessedThroughProperty("UserNameTextBox1")]
        private TextBox _UserNameTextBox1;

        [AccessedThroughProperty("EditBtn")]
        private Button _EditBtn;

        [AccessedThroughProperty("Button2")]
        private Button _Button2;

        [AccessedThroughProperty("Button3")]
        private Button _Button3;

        [AccessedThroughProperty("Button6")]
        private Button _Button6;

        [AccessedThroughProperty("Button7")]
        private Button _Button7;

        [AccessedThroughProperty("UsrBranchComboBox")]
        private ComboBox _UsrBranchComboBox;

        [AccessedThroughProperty("Button1")]
        private Button _Button1;

        [AccessedThroughProperty("ComboBox2")]
        private ComboBox _ComboBox2;

        [AccessedThroughProperty("Button8")]
        private Button _Button8;

        [AccessedThroughProperty("ComboBox3")]
        private ComboBox _ComboBox3;

        /// <summary>
        /// Text fields for a PC name and an allowed-PC value, with ListBox1 able to list several
        /// entries. How they relate is set outside this declaration.
        /// </summary>
        [AccessedThroughProperty("PcnameTXT")]
        private TextBox _PcnameTXT;

        [AccessedThroughProperty("AllowedPCTextBox")]
        private TextBox _AllowedPCTextBox;

        [AccessedThroughProperty("ListBox1")]
        private ListBox _ListBox1;

        [AccessedThroughProperty("TabPage6")]
        private TabPage _TabPage6;

        /// <summary>
        /// Grid for the third UsrPrmiss view, using DataGridViewTextBoxColumn22 and check-box
        /// columns 10, 11, 14 and 15.
        /// </summary>
        [AccessedThroughProperty("DataGridView3")]
        private DataGridView _DataGridView3;

        [AccessedThroughProperty("Button9")]
        private Button _Button9;

        [AccessedThroughProperty("DataGridViewTextBoxColumn22")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn10")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn10;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn11")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn11;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn14")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn14;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn15")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn15;

        [AccessedThroughProperty("UsrPrmissBindingSource3")]
        private BindingSource _UsrPrmissBindingSource3;

        /// <summary>
        /// A text column and a check-box column declared apart from the other column groups. Which
        /// grid owns them is set when the grid's Columns collection is filled.
        /// </summary>
        [AccessedThroughProperty("DataGridViewTextBoxColumn3")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

        [AccessedThroughProperty("DataGridViewCheckBoxColumn8")]
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn8;

        /// <summary>
        /// VoucherNamesTBL source, adapter and grid form a complete chain, with
        /// DataGridViewTextBoxColumn24 and 25 as the grid's columns.
        /// </summary>
        [AccessedThroughProperty("VoucherNamesTBLBindingSource")]
        private BindingSource _VoucherNamesTBLBindingSource;

        [AccessedThroughProperty("VoucherNamesTBLTableAdapter")]
        private DordaFenDBDataSetTableAdapters.VoucherNamesTBLTableAdapter _VoucherNamesTBLTableAdapter;

        [AccessedThroughProperty("VoucherNamesTBLDataGridView")]
        private DataGridView _VoucherNamesTBLDataGridView;

        [AccessedThroughProperty("DataGridViewTextBoxColumn24")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

        [AccessedThroughProperty("DataGridViewTextBoxColumn25")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

        /// <summary>
        /// Two branch-access combo boxes sit beside the BranchAccess grid column below.
        /// </summary>
        [AccessedThroughProperty("BranchAccessComboBox1")]
        private ComboBox _BranchAccessComboBox1;

        [AccessedThroughProperty("BranchAccCmb")]
        private ComboBox _BranchAccCmb;

        /// <summary>
        /// PIN input. UsrPinTextBox and the UsrPin column further down carry the same kind of
        /// value.
        /// </summary>
        [AccessedThroughProperty("pintxt")]
        private TextBox _pintxt;

        [AccessedThroughProperty("Button10")]
        private Button _Button10;

        /// <summary>
        /// Columns of the UserAcc2 grid. Password, UserRoll, UsrBranch, AllowedPC, BranchAccess and
        /// UsrPin are named after data fields rather than numbered, so code can reach them by these
        /// field names instead of by index.
        /// </summary>
        [AccessedThroughProperty("DataGridViewTextBoxColumn2")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

        [AccessedThroughProperty("Password")]
        private DataGridViewTextBoxColumn _Password;

        [AccessedThroughProperty("UserRoll")]
        private DataGridViewTextBoxColumn _UserRoll;

        [AccessedThroughProperty("UsrBranch")]
        private DataGridViewTextBoxColumn _UsrBranch;

        [AccessedThroughProperty("AllowedPC")]
        private DataGridViewTextBoxColumn _AllowedPC;

        [AccessedThroughProperty("BranchAccess")]
        private DataGridViewTextBoxColumn _BranchAccess;

        [AccessedThroughProperty("UsrPin")]
        private DataGridViewTextBoxColumn _UsrPin;

        [AccessedThroughProperty("Button11")]
        private Button _Button11;

        [AccessedThroughProperty("UsrPinTextBox")]
        private TextBox _UsrPinTextBox;

        /// <summary>
        /// Plain fields without AccessedThroughProperty, read and written directly. The bool starts
        /// false and both ints start at zero until something assigns them.
        /// </summary>
        private bool drag;
        /// <summary>
        /// Two int coordinates kept as a pair. Keep both in the same units, since they are read
        /// together with drag.
        /// </summary>
        private int mousex;
        private int mousey;
    }
}
