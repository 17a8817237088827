/*
 * Holds the state of a Windows Forms form: a typed DataSet with its table adapters, a
 * TableAdapterManager and BindingSources for data, and a BindingNavigator toolbar. It also holds
 * many text boxes, combo boxes, buttons, date pickers, picture boxes, tab pages and link labels
 * for input, plus an OLE DB adapter and DataSet of its own and a few plain values. No field is
 * initialised where it is declared, so every reference is null, the bool false and the ints zero
 * until code assigns them. Because the class is partial, all of its declarations share these same
 * fields.
 */
namespace DordaFen
{
    using DordaFen.DordaFenDBDataSetTableAdapters;
    using Microsoft.VisualBasic.CompilerServices;
    using System.Data;
    using System.Data.OleDb;
    using System.Windows.Forms;

    [DesignerGenerated()]
    public partial class ApplicationSettingsFrm : System.Windows.Forms.Form
    {
        /// <summary>
        /// An IContainer collects components so that disposing the container disposes each of them
        /// in turn; this one is null until it is assigned.
        /// </summary>
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// A typed DataSet keeps its tables in memory, and edits made through bound controls stay
        /// there until a table adapter or the manager writes them back to the database.
        /// </summary>
        private DordaFenDBDataSet _DordaFenDBDataSet;
        /// <summary>
        /// A BindingSource tracks a current position over its data source; edits through controls
        /// bound to it reach the underlying row only on EndEdit or a move to another row.
        /// </summary>
        private System.Windows.Forms.BindingSource _CompanyTBLBindingSource;
        private CompanyTBLTableAdapter _CompanyTBLTableAdapter;
        /// <summary>
        /// TableAdapterManager.UpdateAll sends the pending inserts, updates and deletes for every
        /// adapter assigned to it, ordered by the DataSet's relations so parent rows are written
        /// before child rows and deleted after them.
        /// </summary>
        private TableAdapterManager _TableAdapterManager;
        /// <summary>
        /// A BindingNavigator acts on whatever BindingSource its BindingSource property names; its
        /// add, delete and move items change that source's list or Position, and its position and
        /// count items show where it stands.
        /// </summary>
        private System.Windows.Forms.BindingNavigator _CompanyTBLBindingNavigator;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorAddNewItem;
        private System.Windows.Forms.ToolStripLabel _BindingNavigatorCountItem;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorDeleteItem;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveFirstItem;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMovePreviousItem;
        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator;
        /// <summary>
        /// A BindingNavigator shows a one-based position, so on the first of three rows this box
        /// reads 1 and the count label, with its default "of {0}" format, reads "of 3".
        /// </summary>
        private System.Windows.Forms.ToolStripTextBox _BindingNavigatorPositionItem;
        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator1;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveNextItem;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveLastItem;
        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator2;
        /// <summary>
        /// A BindingNavigator gives a plain ToolStripButton like this one no built-in action,
        /// unlike the add, delete and move items, so it does only what its Click handler does.
        /// </summary>
        private System.Windows.Forms.ToolStripButton _CompanyTBLBindingNavigatorSaveItem;
        private System.Windows.Forms.TextBox _ComIDTextBox;
        private System.Windows.Forms.TextBox _ComNameTextBox;
        private System.Windows.Forms.TextBox _ComTaxNoTextBox;
        private System.Windows.Forms.TextBox _ComAddressTextBox;
        private System.Windows.Forms.TextBox _ComMajorCurTextBox;
        private System.Windows.Forms.TextBox _ComMinorCurTextBox;
        private System.Windows.Forms.TextBox _ComSymbolTextBox;
        /// <summary>
        /// Setting DateTimePicker.Value outside MinDate to MaxDate throws
        /// ArgumentOutOfRangeException; nothing in these two declarations ties one picker's date to
        /// the other's.
        /// </summary>
        private System.Windows.Forms.DateTimePicker _ComFinancialYearStartDateTimePicker;
        private System.Windows.Forms.DateTimePicker _ComFinancialYearEndDateTimePicker;
        private System.Windows.Forms.TextBox _ComDesimalPlsTextBox;
        /// <summary>
        /// A ComboBox has SelectedIndex -1 and SelectedItem null when nothing is chosen, so code
        /// reading any of these combo boxes must allow for that case.
        /// </summary>
        private System.Windows.Forms.ComboBox _CmbDesimal;
        private System.Windows.Forms.Button _Button1;
        private System.Windows.Forms.GroupBox _GroupBox1;
        private System.Windows.Forms.ComboBox _ComCurrencyModeComboBox;
        /// <summary>
        /// Replacing PictureBox.Image does not dispose the previous Image, so whoever assigns a new
        /// one owns the disposal of the old.
        /// </summary>
        private System.Windows.Forms.PictureBox _ComLogoPictureBox;
        private System.Windows.Forms.Button _Button2;
        private System.Windows.Forms.Button _Button3;
        private System.Windows.Forms.Button _Button4;
        private System.Windows.Forms.Button _Button5;
        private System.Windows.Forms.Button _Button6;
        private System.Windows.Forms.Button _Button7;
        private System.Windows.Forms.Button _Button8;
        private System.Windows.Forms.Button _Button9;
        private System.Windows.Forms.Button _Button10;
        private System.Windows.Forms.Button _Button11;
        private System.Windows.Forms.Button _Button12;
        private System.Windows.Forms.LinkLabel _LinkLabel1;
        private System.Windows.Forms.Button _ViewReport;
        private System.Windows.Forms.ComboBox _BranchCmb;
        private System.Windows.Forms.Button _Button13;
        private System.Windows.Forms.Panel _Panel2;
        private System.Windows.Forms.Button _Button14;
        private System.Windows.Forms.Label _TittleHead;
        private System.Windows.Forms.Button _Button15;
        /// <summary>
        /// PowerPacks shapes are not controls; a RectangleShape is drawn only while it is in a
        /// ShapeContainer's Shapes collection, and the ShapeContainer is the control that sits on
        /// the form.
        /// </summary>
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape2;
        private Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer1;
        private System.Windows.Forms.Button _PathBTN;
        private System.Windows.Forms.TextBox _PathTxt;
        /// <summary>
        /// FolderBrowserDialog.ShowDialog returns DialogResult.OK only when a folder is chosen, and
        /// SelectedPath is meaningful only in that case.
        /// </summary>
        private System.Windows.Forms.FolderBrowserDialog _FolderBrowserDialog1;
        /// <summary>
        /// A TabControl shows one TabPage at a time, but controls on the hidden pages still exist
        /// and keep their values.
        /// </summary>
        private System.Windows.Forms.TabControl _TabControl1;
        private System.Windows.Forms.TabPage _TabPage1;
        private System.Windows.Forms.TabPage _TabPage2;
        private System.Windows.Forms.Button _Button16;
        private System.Windows.Forms.ComboBox _PortCombo;
        private System.Windows.Forms.Button _Button27;
        private System.Windows.Forms.ComboBox _StopBitsCmbo;
        private System.Windows.Forms.Button _Button22;
        private System.Windows.Forms.ComboBox _PartyCombo;
        private System.Windows.Forms.Button _Button23;
        private System.Windows.Forms.ComboBox _DataBitsCombo;
        private System.Windows.Forms.Button _Button21;
        private System.Windows.Forms.ComboBox _BndrateCombo;
        private System.Windows.Forms.Button _Button18;
        private System.Windows.Forms.Button _Button17;
        private System.Windows.Forms.PictureBox _PictureBox1;
        private System.Windows.Forms.TabPage _TabPage3;
        private System.Windows.Forms.Button _Button20;
        private System.Windows.Forms.ComboBox _AutBackupCMB;
        private System.Windows.Forms.Button _Button19;
        private System.Windows.Forms.Button _Button24;
        private System.Windows.Forms.ComboBox _ItemListManageCmb;
        private System.Windows.Forms.Button _Button25;
        private System.Windows.Forms.ComboBox _ComTaxTypeComboBox;
        private System.Windows.Forms.Button _RestartBtn;
        private System.Windows.Forms.LinkLabel _LinkLabel2;
        private System.Windows.Forms.ComboBox _ComStateComboBox;
        private System.Windows.Forms.ComboBox _ComCountryComboBox;
        /// <summary>
        /// Each table adapter reads and writes only its own table, so these lists need their own
        /// Fill calls apart from the company table.
        /// </summary>
        private System.Windows.Forms.BindingSource _CountryListTBLBindingSource;
        private CountryListTBLTableAdapter _CountryListTBLTableAdapter;
        private System.Windows.Forms.BindingSource _StateListTBLBindingSource;
        private StateListTBLTableAdapter _StateListTBLTableAdapter;
        private System.Windows.Forms.TextBox _ConCurrencyModeTextBox;
        private System.Windows.Forms.TextBox _CurMajorCurrencyTextBox;
        private System.Windows.Forms.TextBox _CurMinorCurrTextBox;
        private System.Windows.Forms.TextBox _CurDecimalPlaceTextBox;
        private System.Windows.Forms.TextBox _CurSymbolTextBox;
        private System.Windows.Forms.TextBox _CurDefTaxTypeTextBox;
        private System.Windows.Forms.Button _Button26;
        private System.Windows.Forms.ComboBox _ComStockCalculationModeComboBox;
        private System.Windows.Forms.Button _Button28;
        private System.Windows.Forms.ComboBox _dateselectcmb;
        private System.Windows.Forms.ComboBox _ComTransactionQRcodeComboBox;
        private System.Windows.Forms.ComboBox _ComBatchWiseCostingComboBox;
        private System.Windows.Forms.Button _Button30;
        private System.Windows.Forms.Button _Button29;
        private System.Windows.Forms.Button _Button31;
        private System.Windows.Forms.ComboBox _DutyAndTaxesPostingComboBox;
        private System.Windows.Forms.Button _Button34;
        private System.Windows.Forms.Button _Button33;
        private System.Windows.Forms.Button _Button32;
        private System.Windows.Forms.TextBox _CompLocationTextBox;
        private System.Windows.Forms.TextBox _CompEmailTextBox;
        private System.Windows.Forms.TextBox _CompContactNoTextBox;
        private System.Windows.Forms.Button _Button35;
        private System.Windows.Forms.ComboBox _interfacecombo;
        private System.Windows.Forms.Button _Button36;
        private System.Windows.Forms.ComboBox _CompNHRAComboBox;
        private System.Windows.Forms.Button _Button37;
        private System.Windows.Forms.ComboBox _ZreportComboBox;
        private System.Windows.Forms.Button _Button38;
        private System.Windows.Forms.ComboBox _CompKOTComboBox;
        private System.Windows.Forms.Button _Button41;
        private System.Windows.Forms.ComboBox _LineCombo;
        private System.Windows.Forms.TabPage _TabPage4;
        /// <summary>
        /// A CheckBox starts unchecked unless code sets Checked, and changing Checked raises
        /// CheckedChanged whether the user or code made the change.
        /// </summary>
        private System.Windows.Forms.CheckBox _ASCheck;
        private System.Windows.Forms.Button _Button39;
        private System.Windows.Forms.CheckBox _EditableCost;
        private System.Windows.Forms.LinkLabel _LinkLabel3;
        private System.Windows.Forms.PictureBox _PictureBox2;
        /// <summary>
        /// A LinkLabel does not navigate anywhere by itself; clicking it only raises LinkClicked
        /// for a handler to act on.
        /// </summary>
        private System.Windows.Forms.LinkLabel _ScreenLink;
        private System.Windows.Forms.LinkLabel _DeleteLink;
        private System.Windows.Forms.LinkLabel _LinkLabel4;
        private System.Windows.Forms.TabPage _TabPage5;
        private System.Windows.Forms.Button _SaveScale;
        private System.Windows.Forms.ComboBox _WeighingScaleStatusComboBox;
        private System.Windows.Forms.TextBox _WScaleQtyIdendificationTextBox;
        private System.Windows.Forms.TextBox _WScaleWeightIdendificationTextBox;
        private System.Windows.Forms.TextBox _WScaleWeightFractionTextBox;
        private System.Windows.Forms.TextBox _WScaleRateDigitsTextBox;
        private System.Windows.Forms.TextBox _WScaleWeightDigitsTextBox;
        private System.Windows.Forms.TextBox _WScaleBarcodeDigitsTextBox;
        private System.Windows.Forms.Button _Button43;
        private System.Windows.Forms.Button _Button42;
        private System.Windows.Forms.Button _Button40;
        private System.Windows.Forms.Button _Button47;
        private System.Windows.Forms.Button _Button46;
        private System.Windows.Forms.Button _Button45;
        private System.Windows.Forms.Button _Button44;
        private System.Windows.Forms.TabPage _TabPage6;
        /// <summary>
        /// This PictureBox follows the same ownership rule as the other picture boxes: assigning a
        /// new Image leaves the old one undisposed.
        /// </summary>
        private System.Windows.Forms.PictureBox _BankPaymetnQRPictureBox;
        private System.Windows.Forms.LinkLabel _QRLink;
        private System.Windows.Forms.Button _Button48;
        private System.Windows.Forms.Button _Button49;
        private System.Windows.Forms.Button _Button50;
        private System.Windows.Forms.Button _Button51;
        private System.Windows.Forms.Button _Button52;
        private System.Windows.Forms.Button _Button53;
        private System.Windows.Forms.TextBox _BankSWIFTTextBox;
        private System.Windows.Forms.TextBox _BankTranferIDorIBANTextBox;
        private System.Windows.Forms.TextBox _BankAccountNumberTextBox;
        private System.Windows.Forms.TextBox _BankAccountNameTextBox;
        private System.Windows.Forms.TextBox _BankNameTextBox;
        private System.Windows.Forms.Button _FTP_Btn;
        private string imgName;
        /// <summary>
        /// OleDbDataAdapter.Fill opens its connection if it is closed and closes it again
        /// afterwards, and adds rows to a table in the target DataSet; a second Fill into the same
        /// table adds to the rows already there or refreshes them.
        /// </summary>
        private System.Data.OleDb.OleDbDataAdapter daImage;
        /// <summary>
        /// An untyped DataSet, separate from the typed one, whose tables have no schema until a
        /// Fill or code defines one.
        /// </summary>
        private System.Data.DataSet dsImage;
        /// <summary>
        /// These start at false and zero and keep whatever the form's code last assigned, shared by
        /// every method of the class.
        /// </summary>
        private bool drag;
        private int mousex;
        private int mousey;
    }
}
