namespace DordaFen {
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class GroupItemFrm : global::System.Windows.Forms.Form
    {
        //Form overrides dispose to clean up the component list.
        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try {
                if (disposing && components != null) {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Required by the Windows Form Designer
        private global::System.ComponentModel.IContainer components;

        private DordaFenDBDataSet _DordaFenDBDataSet;
        private System.Windows.Forms.BindingSource _ItemGroupTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.ItemGroupTblTableAdapter _ItemGroupTblTableAdapter;
        private DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;
        private System.Windows.Forms.BindingNavigator _ItemGroupTblBindingNavigator;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorAddNewItem;
        private System.Windows.Forms.ToolStripLabel _BindingNavigatorCountItem;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorDeleteItem;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveFirstItem;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMovePreviousItem;
        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator;
        private System.Windows.Forms.ToolStripTextBox _BindingNavigatorPositionItem;
        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator1;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveNextItem;
        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveLastItem;
        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator2;
        private System.Windows.Forms.ToolStripButton _ItemGroupTblBindingNavigatorSaveItem;
        private System.Windows.Forms.DataGridView _ItemGroupTblDataGridView;
        private System.Windows.Forms.Button _Button5;
        private System.Windows.Forms.TextBox _totalcosttxt;
        private System.Windows.Forms.Button _Button3;
        private System.Windows.Forms.RadioButton _RadioButton2;
        private System.Windows.Forms.RadioButton _RadioButton1;
        private System.Windows.Forms.TextBox _GroupQtyText;
        private System.Windows.Forms.Button _AddGroup;
        private System.Windows.Forms.Label _ItemCode;
        private System.Windows.Forms.ToolStrip _FillByCodeToolStrip;
        private System.Windows.Forms.ToolStripLabel _GPItemCodeToolStripLabel;
        private System.Windows.Forms.ToolStripTextBox _GPItemCodeToolStripTextBox;
        private System.Windows.Forms.ToolStripButton _FillByCodeToolStripButton;
        private System.Windows.Forms.ToolStrip _FillByBPMainItemCodeToolStrip;
        private System.Windows.Forms.ToolStripLabel _BPMainItemCodeToolStripLabel;
        private System.Windows.Forms.ToolStripTextBox _BPMainItemCodeToolStripTextBox;
        private System.Windows.Forms.ToolStripButton _FillByBPMainItemCodeToolStripButton;
        private System.Windows.Forms.Timer _Timer1;
        private System.Windows.Forms.Label _SearchSelection;
        private System.Windows.Forms.Button _CClossBTN;
        private System.Windows.Forms.Label _MovLbl;
        private global::Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape2;
        private global::Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer1;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn341;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn342;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn343;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn344;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn345;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn346;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn347;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn348;
        private bool drag;
        private int mousex;
        private int mousey;

        public GroupItemFrm()
        {
            this.Load += new global::System.EventHandler(this.GroupItemFrm_Load);
            this.Activated += new global::System.EventHandler(this.GroupItemFrm_Activated);
            InitializeComponent();
        }
    }
}
