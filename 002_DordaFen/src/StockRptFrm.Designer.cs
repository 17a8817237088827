using System.Diagnostics;

using System.Drawing;

using System.Windows.Forms;

using Microsoft.VisualBasic;

using Microsoft.VisualBasic.CompilerServices;



namespace DordaFen

{
    [DesignerGenerated]

    public partial class StockRptFrm : System.Windows.Forms.Form

    {

        public StockRptFrm()

        {

            // This call is required by the designer.

            InitializeComponent();

            InitializeFormState();

        }

        private void InitializeFormState()

        {

            con = new System.Data.SqlClient.SqlConnection();

            cmd = new System.Data.SqlClient.SqlCommand();

            con250 = new System.Data.SqlClient.SqlConnection();

            cmd250 = new System.Data.SqlClient.SqlCommand();

            con251 = new System.Data.SqlClient.SqlConnection();

            cmd251 = new System.Data.SqlClient.SqlCommand();

            con252 = new System.Data.SqlClient.SqlConnection();

            cmd252 = new System.Data.SqlClient.SqlCommand();

            con253 = new System.Data.SqlClient.SqlConnection();

            cmd253 = new System.Data.SqlClient.SqlCommand();

            con26 = new System.Data.SqlClient.SqlConnection();

            cmd26 = new System.Data.SqlClient.SqlCommand();

        }

        // NOTE: The following procedure is required by the Windows Form Designer

        // It can be modified using the Windows Form Designer.  

        // Do not modify it using the code editor.


        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()

        {

            this.components = new System.ComponentModel.Container();

            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(StockRptFrm));

            this.Panel2 = new System.Windows.Forms.Panel();

            this.pvtemplatepreviewbtn = new System.Windows.Forms.Button();

            this.Panel2.SuspendLayout();

            this.SuspendLayout();

            // 

            // Panel2

            // 

            this.Panel2.Controls.Add(this.pvtemplatepreviewbtn);

            this.Panel2.Location = new System.Drawing.Point(0, 0);

            this.Panel2.Margin = new System.Windows.Forms.Padding(2, 1, 2, 1);

            this.Panel2.Name = "Panel2";

            this.Panel2.Size = new System.Drawing.Size(10, 10);

            this.Panel2.TabIndex = 0;

            // 

            // pvtemplatepreviewbtn

            // 

            this.pvtemplatepreviewbtn.BackColor = System.Drawing.Color.White;

            this.pvtemplatepreviewbtn.Cursor = System.Windows.Forms.Cursors.Hand;

            this.pvtemplatepreviewbtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup;

            this.pvtemplatepreviewbtn.ForeColor = System.Drawing.Color.Black;

            this.pvtemplatepreviewbtn.Location = new System.Drawing.Point(9, 2);

            this.pvtemplatepreviewbtn.Margin = new System.Windows.Forms.Padding(2, 1, 2, 1);

            this.pvtemplatepreviewbtn.Name = "pvtemplatepreviewbtn";

            this.pvtemplatepreviewbtn.Size = new System.Drawing.Size(2, 2);

            this.pvtemplatepreviewbtn.TabIndex = 49;

            this.pvtemplatepreviewbtn.Text = "1";

            this.pvtemplatepreviewbtn.UseVisualStyleBackColor = false;

            this.pvtemplatepreviewbtn.Visible = false;

            // 

            // StockRptFrm

            // 

            this.ClientSize = new System.Drawing.Size(284, 261);

            this.Controls.Add(this.Panel2);

            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));

            this.Name = "StockRptFrm";

            this.Text = "Select System Function";

            this.Panel2.ResumeLayout(false);

            this.ResumeLayout(false);
        }
        internal virtual DordaFenDBDataSet DordaFenDBDataSet

        {

            get


            {

                return _DordaFenDBDataSet;

            }

            set
            {

                _DordaFenDBDataSet = value;

            }
        }

        internal virtual System.Windows.Forms.BindingSource ItemHeadTblBindingSource

        {

            get


            {

                return _ItemHeadTblBindingSource;

            }

            set
            {

                _ItemHeadTblBindingSource = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter ItemHeadTblTableAdapter

        {

            get


            {

                return _ItemHeadTblTableAdapter;

            }

            set
            {

                _ItemHeadTblTableAdapter = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager

        {

            get


            {

                return _TableAdapterManager;

            }

            set
            {

                _TableAdapterManager = value;

            }
        }

        internal virtual System.Windows.Forms.BindingNavigator ItemHeadTblBindingNavigator

        {

            get


            {

                return _ItemHeadTblBindingNavigator;

            }

            set
            {

                _ItemHeadTblBindingNavigator = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem

        {

            get


            {

                return _BindingNavigatorAddNewItem;

            }

            set
            {

                _BindingNavigatorAddNewItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem

        {

            get


            {

                return _BindingNavigatorCountItem;

            }

            set
            {

                _BindingNavigatorCountItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem

        {

            get


            {

                return _BindingNavigatorDeleteItem;

            }

            set
            {

                _BindingNavigatorDeleteItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem

        {

            get


            {

                return _BindingNavigatorMoveFirstItem;

            }

            set
            {

                _BindingNavigatorMoveFirstItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem

        {

            get


            {

                return _BindingNavigatorMovePreviousItem;

            }

            set
            {

                _BindingNavigatorMovePreviousItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator

        {

            get


            {

                return _BindingNavigatorSeparator;

            }

            set
            {

                _BindingNavigatorSeparator = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem

        {

            get


            {

                return _BindingNavigatorPositionItem;

            }

            set
            {

                _BindingNavigatorPositionItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1

        {

            get


            {

                return _BindingNavigatorSeparator1;

            }

            set
            {

                _BindingNavigatorSeparator1 = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem

        {

            get


            {

                return _BindingNavigatorMoveNextItem;

            }

            set
            {

                _BindingNavigatorMoveNextItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem

        {

            get


            {

                return _BindingNavigatorMoveLastItem;

            }

            set
            {

                _BindingNavigatorMoveLastItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2

        {

            get


            {

                return _BindingNavigatorSeparator2;

            }

            set
            {

                _BindingNavigatorSeparator2 = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripButton ItemHeadTblBindingNavigatorSaveItem

        {

            get


            {

                return _ItemHeadTblBindingNavigatorSaveItem;

            }

            set
            {

                _ItemHeadTblBindingNavigatorSaveItem = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridView ItemHeadTblDataGridView

        {

            get


            {

                return _ItemHeadTblDataGridView;

            }

            set
            {

                _ItemHeadTblDataGridView = value;

            }
        }

        internal virtual System.Windows.Forms.BindingSource TransactionsTBLBindingSource

        {

            get


            {

                return _TransactionsTBLBindingSource;

            }

            set
            {

                _TransactionsTBLBindingSource = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter TransactionsTBLTableAdapter

        {

            get


            {

                return _TransactionsTBLTableAdapter;

            }

            set
            {

                _TransactionsTBLTableAdapter = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridView TransactionsTBLDataGridView

        {

            get


            {

                return _TransactionsTBLDataGridView;

            }

            set
            {

                _TransactionsTBLDataGridView = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn21

        {

            get


            {

                return _DataGridViewTextBoxColumn21;

            }

            set
            {

                _DataGridViewTextBoxColumn21 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn28

        {

            get


            {

                return _DataGridViewTextBoxColumn28;

            }

            set
            {

                _DataGridViewTextBoxColumn28 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn32

        {

            get


            {

                return _DataGridViewTextBoxColumn32;

            }

            set
            {

                _DataGridViewTextBoxColumn32 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn36

        {

            get


            {

                return _DataGridViewTextBoxColumn36;

            }

            set
            {

                _DataGridViewTextBoxColumn36 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn37

        {

            get


            {

                return _DataGridViewTextBoxColumn37;

            }

            set
            {

                _DataGridViewTextBoxColumn37 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn38

        {

            get


            {

                return _DataGridViewTextBoxColumn38;

            }

            set
            {

                _DataGridViewTextBoxColumn38 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn44

        {

            get


            {

                return _DataGridViewTextBoxColumn44;

            }

            set
            {

                _DataGridViewTextBoxColumn44 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn45

        {

            get


            {

                return _DataGridViewTextBoxColumn45;

            }

            set
            {

                _DataGridViewTextBoxColumn45 = value;

            }
        }

        internal virtual System.Windows.Forms.BindingSource BranchHeadTblBindingSource

        {

            get


            {

                return _BranchHeadTblBindingSource;

            }

            set
            {

                _BranchHeadTblBindingSource = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter

        {

            get


            {

                return _BranchHeadTblTableAdapter;

            }

            set
            {

                _BranchHeadTblTableAdapter = value;

            }
        }

        internal virtual System.Windows.Forms.DateTimePicker OldDate

        {

            get


            {

                return _OldDate;

            }

            set
            {

                _OldDate = value;

            }
        }

        internal virtual System.Windows.Forms.Button ViewReport

        {

            get


            {

                return _ViewReport;

            }

            set
            {

                _ViewReport = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel2

        {

            get


            {

                return _Panel2;

            }

            set
            {

                _Panel2 = value;

            }
        }

        internal virtual System.Windows.Forms.Label HedderLabel

        {

            get


            {

                return _HedderLabel;

            }

            set
            {

                _HedderLabel = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2

        {

            get


            {

                return _DataGridViewTextBoxColumn2;

            }

            set
            {

                _DataGridViewTextBoxColumn2 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4

        {

            get


            {

                return _DataGridViewTextBoxColumn4;

            }

            set
            {

                _DataGridViewTextBoxColumn4 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn5

        {

            get


            {

                return _DataGridViewTextBoxColumn5;

            }

            set
            {

                _DataGridViewTextBoxColumn5 = value;

            }
        }

        internal virtual System.Windows.Forms.Label Label1

        {

            get


            {

                return _Label1;

            }

            set
            {

                _Label1 = value;

            }
        }

        internal virtual System.Windows.Forms.Timer Timer1

        {

            get


            {

                return _Timer1;

            }

            set
            {

                _Timer1 = value;

            }
        }

        internal virtual System.Windows.Forms.PictureBox PictureBox1

        {

            get


            {

                return _PictureBox1;

            }

            set
            {

                _PictureBox1 = value;

            }
        }

        internal virtual Microsoft.Reporting.WinForms.ReportViewer ReportViewer1

        {

            get


            {

                return _ReportViewer1;

            }

            set
            {

                _ReportViewer1 = value;

            }
        }

        internal virtual System.Windows.Forms.BindingSource CompanyTBLBindingSource

        {

            get


            {

                return _CompanyTBLBindingSource;

            }

            set
            {

                _CompanyTBLBindingSource = value;

            }
        }

        internal virtual System.Windows.Forms.BindingSource ReportTittleBindingSource

        {

            get


            {

                return _ReportTittleBindingSource;

            }

            set
            {

                _ReportTittleBindingSource = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter CompanyTBLTableAdapter

        {

            get


            {

                return _CompanyTBLTableAdapter;

            }

            set
            {

                _CompanyTBLTableAdapter = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter ReportTittleTableAdapter

        {

            get


            {

                return _ReportTittleTableAdapter;

            }

            set
            {

                _ReportTittleTableAdapter = value;

            }
        }

        internal virtual System.Windows.Forms.TextBox RptIDTextBox

        {

            get


            {

                return _RptIDTextBox;

            }

            set
            {

                _RptIDTextBox = value;

            }
        }

        internal virtual System.Windows.Forms.TextBox RptBranchTextBox

        {

            get


            {

                return _RptBranchTextBox;

            }

            set
            {

                _RptBranchTextBox = value;

            }
        }

        internal virtual System.Windows.Forms.TextBox RptTittleTextBox

        {

            get


            {

                return _RptTittleTextBox;

            }

            set
            {

                _RptTittleTextBox = value;

            }
        }

        internal virtual System.Windows.Forms.TextBox RptDateFrmAndToTextBox

        {

            get


            {

                return _RptDateFrmAndToTextBox;

            }

            set
            {

                _RptDateFrmAndToTextBox = value;

            }
        }

        internal virtual System.Windows.Forms.TextBox ReportGeneratedAtTextBox

        {

            get


            {

                return _ReportGeneratedAtTextBox;

            }

            set
            {

                _ReportGeneratedAtTextBox = value;

            }
        }

        internal virtual System.Windows.Forms.TextBox OpeningBalanceTextBox

        {

            get


            {

                return _OpeningBalanceTextBox;

            }

            set
            {

                _OpeningBalanceTextBox = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridView CompanyTBLDataGridView

        {

            get


            {

                return _CompanyTBLDataGridView;

            }

            set
            {

                _CompanyTBLDataGridView = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn1

        {

            get


            {

                return _DataGridViewTextBoxColumn1;

            }

            set
            {

                _DataGridViewTextBoxColumn1 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3

        {

            get


            {

                return _DataGridViewTextBoxColumn3;

            }

            set
            {

                _DataGridViewTextBoxColumn3 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn6

        {

            get


            {

                return _DataGridViewTextBoxColumn6;

            }

            set
            {

                _DataGridViewTextBoxColumn6 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn8

        {

            get


            {

                return _DataGridViewTextBoxColumn8;

            }

            set
            {

                _DataGridViewTextBoxColumn8 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn9

        {

            get


            {

                return _DataGridViewTextBoxColumn9;

            }

            set
            {

                _DataGridViewTextBoxColumn9 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn10

        {

            get


            {

                return _DataGridViewTextBoxColumn10;

            }

            set
            {

                _DataGridViewTextBoxColumn10 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewImageColumn DataGridViewImageColumn1

        {

            get


            {

                return _DataGridViewImageColumn1;

            }

            set
            {

                _DataGridViewImageColumn1 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn11

        {

            get


            {

                return _DataGridViewTextBoxColumn11;

            }

            set
            {

                _DataGridViewTextBoxColumn11 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn15

        {

            get


            {

                return _DataGridViewTextBoxColumn15;

            }

            set
            {

                _DataGridViewTextBoxColumn15 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn16

        {

            get


            {

                return _DataGridViewTextBoxColumn16;

            }

            set
            {

                _DataGridViewTextBoxColumn16 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn17

        {

            get


            {

                return _DataGridViewTextBoxColumn17;

            }

            set
            {

                _DataGridViewTextBoxColumn17 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn18

        {

            get


            {

                return _DataGridViewTextBoxColumn18;

            }

            set
            {

                _DataGridViewTextBoxColumn18 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn19

        {

            get


            {

                return _DataGridViewTextBoxColumn19;

            }

            set
            {

                _DataGridViewTextBoxColumn19 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn20

        {

            get


            {

                return _DataGridViewTextBoxColumn20;

            }

            set
            {

                _DataGridViewTextBoxColumn20 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn22

        {

            get


            {

                return _DataGridViewTextBoxColumn22;

            }

            set
            {

                _DataGridViewTextBoxColumn22 = value;

            }
        }

        internal virtual System.Windows.Forms.ComboBox TemplateCmb

        {

            get


            {

                return _TemplateCmb;

            }

            set
            {

                _TemplateCmb = value;

            }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox1

        {

            get


            {

                return _GroupBox1;

            }

            set
            {

                _GroupBox1 = value;

            }
        }

        internal virtual System.Windows.Forms.BindingSource StockLocationHeadBindingSource

        {

            get


            {

                return _StockLocationHeadBindingSource;

            }

            set
            {

                _StockLocationHeadBindingSource = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter StockLocationHeadTableAdapter

        {

            get


            {

                return _StockLocationHeadTableAdapter;

            }

            set
            {

                _StockLocationHeadTableAdapter = value;

            }
        }

        internal virtual System.Windows.Forms.BindingSource CategoryHeadBindingSource

        {

            get


            {

                return _CategoryHeadBindingSource;

            }

            set
            {

                _CategoryHeadBindingSource = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter CategoryHeadTableAdapter

        {

            get


            {

                return _CategoryHeadTableAdapter;

            }

            set
            {

                _CategoryHeadTableAdapter = value;

            }
        }

        internal virtual System.Windows.Forms.BindingSource ManufacturerTblBindingSource

        {

            get


            {

                return _ManufacturerTblBindingSource;

            }

            set
            {

                _ManufacturerTblBindingSource = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter ManufacturerTblTableAdapter

        {

            get


            {

                return _ManufacturerTblTableAdapter;

            }

            set
            {

                _ManufacturerTblTableAdapter = value;

            }
        }

        internal virtual System.Windows.Forms.Timer Timer2

        {

            get


            {

                return _Timer2;

            }

            set
            {

                _Timer2 = value;

            }
        }

        internal virtual System.Windows.Forms.Button StkInBtn

        {

            get


            {

                return _StkInBtn;

            }

            set
            {

                _StkInBtn = value;

            }
        }

        internal virtual System.Windows.Forms.Button OutBtn

        {

            get


            {

                return _OutBtn;

            }

            set
            {

                _OutBtn = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel4

        {

            get


            {

                return _Panel4;

            }

            set
            {

                _Panel4 = value;

            }
        }

        internal virtual System.Windows.Forms.LinkLabel LinkLabel2

        {

            get


            {

                return _LinkLabel2;

            }

            set
            {

                _LinkLabel2 = value;

            }
        }

        internal virtual System.Windows.Forms.ContextMenuStrip ContextMenuStrip1

        {

            get


            {

                return _ContextMenuStrip1;

            }

            set
            {

                _ContextMenuStrip1 = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripMenuItem ReDesignTemplateToolStripMenuItem

        {

            get


            {

                return _ReDesignTemplateToolStripMenuItem;

            }

            set
            {

                _ReDesignTemplateToolStripMenuItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripMenuItem ImportNewTemplatesFromStoreToolStripMenuItem

        {

            get


            {

                return _ImportNewTemplatesFromStoreToolStripMenuItem;

            }

            set
            {

                _ImportNewTemplatesFromStoreToolStripMenuItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripMenuItem ImportTemplatesFromFileToolStripMenuItem

        {

            get


            {

                return _ImportTemplatesFromFileToolStripMenuItem;

            }

            set
            {

                _ImportTemplatesFromFileToolStripMenuItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripMenuItem CopyTemplateToolStripMenuItem

        {

            get


            {

                return _CopyTemplateToolStripMenuItem;

            }

            set
            {

                _CopyTemplateToolStripMenuItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripMenuItem DeleteTemplateToolStripMenuItem

        {

            get


            {

                return _DeleteTemplateToolStripMenuItem;

            }

            set
            {

                _DeleteTemplateToolStripMenuItem = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripMenuItem RefreshTemplateToolStripMenuItem

        {

            get


            {

                return _RefreshTemplateToolStripMenuItem;

            }

            set
            {

                _RefreshTemplateToolStripMenuItem = value;

            }
        }

        internal virtual System.Windows.Forms.TableLayoutPanel TableLayoutPanel1

        {

            get


            {

                return _TableLayoutPanel1;

            }

            set
            {

                _TableLayoutPanel1 = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel5

        {

            get


            {

                return _Panel5;

            }

            set
            {

                _Panel5 = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel6

        {

            get


            {

                return _Panel6;

            }

            set
            {

                _Panel6 = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel7

        {

            get


            {

                return _Panel7;

            }

            set
            {

                _Panel7 = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel8

        {

            get


            {

                return _Panel8;

            }

            set
            {

                _Panel8 = value;

            }
        }

        internal virtual System.Windows.Forms.Button Button1

        {

            get


            {

                return _Button1;

            }

            set
            {

                _Button1 = value;

            }
        }

        internal virtual System.Windows.Forms.Button CloseBtn

        {

            get


            {

                return _CloseBtn;

            }

            set
            {

                _CloseBtn = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel9

        {

            get


            {

                return _Panel9;

            }

            set
            {

                _Panel9 = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel10

        {

            get


            {

                return _Panel10;

            }

            set
            {

                _Panel10 = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel3

        {

            get


            {

                return _Panel3;

            }

            set
            {

                _Panel3 = value;

            }
        }

        internal virtual System.Windows.Forms.Button Button53

        {

            get


            {

                return _Button53;

            }

            set
            {

                _Button53 = value;

            }
        }

        internal virtual System.Windows.Forms.Button ColumnBtn

        {

            get


            {

                return _ColumnBtn;

            }

            set
            {

                _ColumnBtn = value;

            }
        }

        internal virtual System.Windows.Forms.Button Button9

        {

            get


            {

                return _Button9;

            }

            set
            {

                _Button9 = value;

            }
        }

        internal virtual System.Windows.Forms.Button PrintBtn

        {

            get


            {

                return _PrintBtn;

            }

            set
            {

                _PrintBtn = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel11

        {

            get


            {

                return _Panel11;

            }

            set
            {

                _Panel11 = value;

            }
        }

        internal virtual System.Windows.Forms.BindingSource StkRptWidthRpBindingSource

        {

            get


            {

                return _StkRptWidthRpBindingSource;

            }

            set
            {

                _StkRptWidthRpBindingSource = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.StkRptWidthRpTableAdapter StkRptWidthRpTableAdapter

        {

            get


            {

                return _StkRptWidthRpTableAdapter;

            }

            set
            {

                _StkRptWidthRpTableAdapter = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridView StkRptWidthRpDataGridView

        {

            get


            {

                return _StkRptWidthRpDataGridView;

            }

            set
            {

                _StkRptWidthRpDataGridView = value;

            }
        }

        internal virtual System.Windows.Forms.Button ColumnWidtBtn

        {

            get


            {

                return _ColumnWidtBtn;

            }

            set
            {

                _ColumnWidtBtn = value;

            }
        }

        internal virtual System.Windows.Forms.ToolTip ToolTip1

        {

            get


            {

                return _ToolTip1;

            }

            set
            {

                _ToolTip1 = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel12

        {

            get


            {

                return _Panel12;

            }

            set
            {

                _Panel12 = value;

            }
        }

        internal virtual System.Windows.Forms.Label Label2

        {

            get


            {

                return _Label2;

            }

            set
            {

                _Label2 = value;

            }
        }

        internal virtual System.Windows.Forms.Label TotQty

        {

            get


            {

                return _TotQty;

            }

            set
            {

                _TotQty = value;

            }
        }

        internal virtual System.Windows.Forms.Label TotStockValue

        {

            get


            {

                return _TotStockValue;

            }

            set
            {

                _TotStockValue = value;

            }
        }

        internal virtual System.Windows.Forms.Label Label8

        {

            get


            {

                return _Label8;

            }

            set
            {

                _Label8 = value;

            }
        }

        internal virtual System.Windows.Forms.Button pvtemplatepreviewbtn

        {

            get


            {

                return _pvtemplatepreviewbtn;

            }

            set
            {

                if (_pvtemplatepreviewbtn != null)

                {

                    _pvtemplatepreviewbtn.Click -= pvtemplatepreviewbtn_Click;

                }

                _pvtemplatepreviewbtn = value;

                if (_pvtemplatepreviewbtn != null)

                {

                    _pvtemplatepreviewbtn.Click += pvtemplatepreviewbtn_Click;

                }

            }
        }

        internal virtual System.Windows.Forms.BindingSource SectionsTBLBindingSource

        {

            get


            {

                return _SectionsTBLBindingSource;

            }

            set
            {

                _SectionsTBLBindingSource = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter SectionsTBLTableAdapter

        {

            get


            {

                return _SectionsTBLTableAdapter;

            }

            set
            {

                _SectionsTBLTableAdapter = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel1

        {

            get


            {

                return _Panel1;

            }

            set
            {

                _Panel1 = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel13

        {

            get


            {

                return _Panel13;

            }

            set
            {

                _Panel13 = value;

            }
        }

        internal virtual System.Windows.Forms.RadioButton RadioButton1

        {

            get


            {

                return _RadioButton1;

            }

            set
            {

                _RadioButton1 = value;

            }
        }

        internal virtual System.Windows.Forms.RadioButton RadioButton2

        {

            get


            {

                return _RadioButton2;

            }

            set
            {

                _RadioButton2 = value;

            }
        }

        internal virtual System.Windows.Forms.Panel MorePnl

        {

            get


            {

                return _MorePnl;

            }

            set
            {

                _MorePnl = value;

            }
        }

        internal virtual System.Windows.Forms.Panel GeneralPanel

        {

            get


            {

                return _GeneralPanel;

            }

            set
            {

                _GeneralPanel = value;

            }
        }

        internal virtual System.Windows.Forms.CheckBox allbranchcheck

        {

            get


            {

                return _allbranchcheck;

            }

            set
            {

                _allbranchcheck = value;

            }
        }

        internal virtual System.Windows.Forms.Button Button8

        {

            get


            {

                return _Button8;

            }

            set
            {

                _Button8 = value;

            }
        }

        internal virtual System.Windows.Forms.CheckBox StkLocChk

        {

            get


            {

                return _StkLocChk;

            }

            set
            {

                _StkLocChk = value;

            }
        }

        internal virtual System.Windows.Forms.ComboBox StkLocation

        {

            get


            {

                return _StkLocation;

            }

            set
            {

                _StkLocation = value;

            }
        }

        internal virtual System.Windows.Forms.Button Button5

        {

            get


            {

                return _Button5;

            }

            set
            {

                _Button5 = value;

            }
        }

        internal virtual System.Windows.Forms.ComboBox StockClassCmb

        {

            get


            {

                return _StockClassCmb;

            }

            set
            {

                _StockClassCmb = value;

            }
        }

        internal virtual System.Windows.Forms.Button Button12

        {

            get


            {

                return _Button12;

            }

            set
            {

                _Button12 = value;

            }
        }

        internal virtual System.Windows.Forms.DateTimePicker NewDate

        {

            get


            {

                return _NewDate;

            }

            set
            {

                _NewDate = value;

            }
        }

        internal virtual System.Windows.Forms.ComboBox BranchCmb

        {

            get


            {

                return _BranchCmb;

            }

            set
            {

                _BranchCmb = value;

            }
        }

        internal virtual System.Windows.Forms.Button Button2

        {

            get


            {

                return _Button2;

            }

            set
            {

                _Button2 = value;

            }
        }

        internal virtual System.Windows.Forms.Button Button11

        {

            get


            {

                return _Button11;

            }

            set
            {

                _Button11 = value;

            }
        }

        internal virtual System.Windows.Forms.Button Search2Btn

        {

            get


            {

                return _Search2Btn;

            }

            set
            {

                _Search2Btn = value;

            }
        }

        internal virtual System.Windows.Forms.Button Button7

        {

            get


            {

                return _Button7;

            }

            set
            {

                _Button7 = value;

            }
        }

        internal virtual System.Windows.Forms.ComboBox SectionCmb

        {

            get


            {

                return _SectionCmb;

            }

            set
            {

                _SectionCmb = value;

            }
        }

        internal virtual System.Windows.Forms.ComboBox Manufacturer

        {

            get


            {

                return _Manufacturer;

            }

            set
            {

                _Manufacturer = value;

            }
        }

        internal virtual System.Windows.Forms.Button Button3

        {

            get


            {

                return _Button3;

            }

            set
            {

                _Button3 = value;

            }
        }

        internal virtual System.Windows.Forms.Button Button6

        {

            get


            {

                return _Button6;

            }

            set
            {

                _Button6 = value;

            }
        }

        internal virtual System.Windows.Forms.ComboBox CatergoryNm

        {

            get


            {

                return _CatergoryNm;

            }

            set
            {

                _CatergoryNm = value;

            }
        }

        internal virtual System.Windows.Forms.Panel Panel14

        {

            get


            {

                return _Panel14;

            }

            set
            {

                _Panel14 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemName

        {

            get


            {

                return _ItemName;

            }

            set
            {

                _ItemName = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemCode

        {

            get


            {

                return _ItemCode;

            }

            set
            {

                _ItemCode = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemBarcode

        {

            get


            {

                return _ItemBarcode;

            }

            set
            {

                _ItemBarcode = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemAvailableQty

        {

            get


            {

                return _ItemAvailableQty;

            }

            set
            {

                _ItemAvailableQty = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn7

        {

            get


            {

                return _DataGridViewTextBoxColumn7;

            }

            set
            {

                _DataGridViewTextBoxColumn7 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn12

        {

            get


            {

                return _DataGridViewTextBoxColumn12;

            }

            set
            {

                _DataGridViewTextBoxColumn12 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn13

        {

            get


            {

                return _DataGridViewTextBoxColumn13;

            }

            set
            {

                _DataGridViewTextBoxColumn13 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn14

        {

            get


            {

                return _DataGridViewTextBoxColumn14;

            }

            set
            {

                _DataGridViewTextBoxColumn14 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemCategory

        {

            get


            {

                return _ItemCategory;

            }

            set
            {

                _ItemCategory = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemManufacturer

        {

            get


            {

                return _ItemManufacturer;

            }

            set
            {

                _ItemManufacturer = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemRack

        {

            get


            {

                return _ItemRack;

            }

            set
            {

                _ItemRack = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemStockValue

        {

            get


            {

                return _ItemStockValue;

            }

            set
            {

                _ItemStockValue = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemReOrderLevel

        {

            get


            {

                return _ItemReOrderLevel;

            }

            set
            {

                _ItemReOrderLevel = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ReOrderCalc

        {

            get


            {

                return _ReOrderCalc;

            }

            set
            {

                _ReOrderCalc = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn StockIN

        {

            get


            {

                return _StockIN;

            }

            set
            {

                _StockIN = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn StockOUT

        {

            get


            {

                return _StockOUT;

            }

            set
            {

                _StockOUT = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemTAXClass

        {

            get


            {

                return _ItemTAXClass;

            }

            set
            {

                _ItemTAXClass = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemMode

        {

            get


            {

                return _ItemMode;

            }

            set
            {

                _ItemMode = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ItemSection

        {

            get


            {

                return _ItemSection;

            }

            set
            {

                _ItemSection = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn24

        {

            get


            {

                return _DataGridViewTextBoxColumn24;

            }

            set
            {

                _DataGridViewTextBoxColumn24 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn25

        {

            get


            {

                return _DataGridViewTextBoxColumn25;

            }

            set
            {

                _DataGridViewTextBoxColumn25 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn26

        {

            get


            {

                return _DataGridViewTextBoxColumn26;

            }

            set
            {

                _DataGridViewTextBoxColumn26 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn27

        {

            get


            {

                return _DataGridViewTextBoxColumn27;

            }

            set
            {

                _DataGridViewTextBoxColumn27 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn29

        {

            get


            {

                return _DataGridViewTextBoxColumn29;

            }

            set
            {

                _DataGridViewTextBoxColumn29 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn30

        {

            get


            {

                return _DataGridViewTextBoxColumn30;

            }

            set
            {

                _DataGridViewTextBoxColumn30 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn31

        {

            get


            {

                return _DataGridViewTextBoxColumn31;

            }

            set
            {

                _DataGridViewTextBoxColumn31 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn33

        {

            get


            {

                return _DataGridViewTextBoxColumn33;

            }

            set
            {

                _DataGridViewTextBoxColumn33 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn42

        {

            get


            {

                return _DataGridViewTextBoxColumn42;

            }

            set
            {

                _DataGridViewTextBoxColumn42 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn43

        {

            get


            {

                return _DataGridViewTextBoxColumn43;

            }

            set
            {

                _DataGridViewTextBoxColumn43 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn46

        {

            get


            {

                return _DataGridViewTextBoxColumn46;

            }

            set
            {

                _DataGridViewTextBoxColumn46 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn48

        {

            get


            {

                return _DataGridViewTextBoxColumn48;

            }

            set
            {

                _DataGridViewTextBoxColumn48 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn49

        {

            get


            {

                return _DataGridViewTextBoxColumn49;

            }

            set
            {

                _DataGridViewTextBoxColumn49 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn50

        {

            get


            {

                return _DataGridViewTextBoxColumn50;

            }

            set
            {

                _DataGridViewTextBoxColumn50 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn51

        {

            get


            {

                return _DataGridViewTextBoxColumn51;

            }

            set
            {

                _DataGridViewTextBoxColumn51 = value;

            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn Section

        {

            get


            {

                return _Section;

            }

            set
            {

                _Section = value;

            }
        }

        internal virtual System.Windows.Forms.CheckBox HeavyChk

        {

            get


            {

                return _HeavyChk;

            }

            set
            {

                _HeavyChk = value;

            }
        }

        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter LedgerVoucherTBLTableAdapter1

        {

            get


            {

                return _LedgerVoucherTBLTableAdapter1;

            }

            set
            {

                _LedgerVoucherTBLTableAdapter1 = value;

            }
        }

        internal virtual System.Windows.Forms.Button ToExcel

        {

            get


            {

                return _ToExcel;

            }

            set
            {

                _ToExcel = value;

            }
        }

        internal virtual System.Windows.Forms.ContextMenuStrip ContextMenuStrip2

        {

            get


            {

                return _ContextMenuStrip2;

            }

            set
            {

                _ContextMenuStrip2 = value;

            }
        }

        internal virtual System.Windows.Forms.ToolStripMenuItem StockTransferRequestToolStripMenuItem

        {

            get


            {

                return _StockTransferRequestToolStripMenuItem;

            }

            set
            {

                _StockTransferRequestToolStripMenuItem = value;

            }
        }



        private System.ComponentModel.IContainer components;

        private DordaFenDBDataSet _DordaFenDBDataSet;
        private System.Windows.Forms.BindingSource _ItemHeadTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter _ItemHeadTblTableAdapter;
        private DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;
        private System.Windows.Forms.BindingNavigator _ItemHeadTblBindingNavigator;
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
        private System.Windows.Forms.ToolStripButton _ItemHeadTblBindingNavigatorSaveItem;
        private System.Windows.Forms.DataGridView _ItemHeadTblDataGridView;
        private System.Windows.Forms.BindingSource _TransactionsTBLBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter _TransactionsTBLTableAdapter;
        private System.Windows.Forms.DataGridView _TransactionsTBLDataGridView;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;
        private System.Windows.Forms.BindingSource _BranchHeadTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;
        private System.Windows.Forms.DateTimePicker _OldDate;
        private System.Windows.Forms.Button _ViewReport;
        private System.Windows.Forms.Panel _Panel2;
        private System.Windows.Forms.Label _HedderLabel;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;
        private System.Windows.Forms.Label _Label1;
        private System.Windows.Forms.Timer _Timer1;
        private System.Windows.Forms.PictureBox _PictureBox1;
        private Microsoft.Reporting.WinForms.ReportViewer _ReportViewer1;
        private System.Windows.Forms.BindingSource _CompanyTBLBindingSource;
        private System.Windows.Forms.BindingSource _ReportTittleBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter _CompanyTBLTableAdapter;
        private DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter _ReportTittleTableAdapter;
        private System.Windows.Forms.TextBox _RptIDTextBox;
        private System.Windows.Forms.TextBox _RptBranchTextBox;
        private System.Windows.Forms.TextBox _RptTittleTextBox;
        private System.Windows.Forms.TextBox _RptDateFrmAndToTextBox;
        private System.Windows.Forms.TextBox _ReportGeneratedAtTextBox;
        private System.Windows.Forms.TextBox _OpeningBalanceTextBox;
        private System.Windows.Forms.DataGridView _CompanyTBLDataGridView;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;
        private System.Windows.Forms.DataGridViewImageColumn _DataGridViewImageColumn1;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;
        private System.Windows.Forms.ComboBox _TemplateCmb;
        private System.Windows.Forms.GroupBox _GroupBox1;
        private System.Windows.Forms.BindingSource _StockLocationHeadBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter _StockLocationHeadTableAdapter;
        private System.Windows.Forms.BindingSource _CategoryHeadBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter _CategoryHeadTableAdapter;
        private System.Windows.Forms.BindingSource _ManufacturerTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter _ManufacturerTblTableAdapter;
        private System.Windows.Forms.Timer _Timer2;
        private System.Windows.Forms.Button _StkInBtn;
        private System.Windows.Forms.Button _OutBtn;
        private System.Windows.Forms.Panel _Panel4;
        private System.Windows.Forms.LinkLabel _LinkLabel2;
        private System.Windows.Forms.ContextMenuStrip _ContextMenuStrip1;
        private System.Windows.Forms.ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem _ImportNewTemplatesFromStoreToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem _ImportTemplatesFromFileToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem _CopyTemplateToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem _DeleteTemplateToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem _RefreshTemplateToolStripMenuItem;
        private System.Windows.Forms.TableLayoutPanel _TableLayoutPanel1;
        private System.Windows.Forms.Panel _Panel5;
        private System.Windows.Forms.Panel _Panel6;
        private System.Windows.Forms.Panel _Panel7;
        private System.Windows.Forms.Panel _Panel8;
        private System.Windows.Forms.Button _Button1;
        private System.Windows.Forms.Button _CloseBtn;
        private System.Windows.Forms.Panel _Panel9;
        private System.Windows.Forms.Panel _Panel10;
        private System.Windows.Forms.Panel _Panel3;
        private System.Windows.Forms.Button _Button53;
        private System.Windows.Forms.Button _ColumnBtn;
        private System.Windows.Forms.Button _Button9;
        private System.Windows.Forms.Button _PrintBtn;
        private System.Windows.Forms.Panel _Panel11;
        private System.Windows.Forms.BindingSource _StkRptWidthRpBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.StkRptWidthRpTableAdapter _StkRptWidthRpTableAdapter;
        private System.Windows.Forms.DataGridView _StkRptWidthRpDataGridView;
        private System.Windows.Forms.Button _ColumnWidtBtn;
        private System.Windows.Forms.ToolTip _ToolTip1;
        private System.Windows.Forms.Panel _Panel12;
        private System.Windows.Forms.Label _Label2;
        private System.Windows.Forms.Label _TotQty;
        private System.Windows.Forms.Label _TotStockValue;
        private System.Windows.Forms.Label _Label8;
        private System.Windows.Forms.Button _pvtemplatepreviewbtn;
        private System.Windows.Forms.BindingSource _SectionsTBLBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter _SectionsTBLTableAdapter;
        private System.Windows.Forms.Panel _Panel1;
        private System.Windows.Forms.Panel _Panel13;
        private System.Windows.Forms.RadioButton _RadioButton1;
        private System.Windows.Forms.RadioButton _RadioButton2;
        private System.Windows.Forms.Panel _MorePnl;
        private System.Windows.Forms.Panel _GeneralPanel;
        private System.Windows.Forms.CheckBox _allbranchcheck;
        private System.Windows.Forms.Button _Button8;
        private System.Windows.Forms.CheckBox _StkLocChk;
        private System.Windows.Forms.ComboBox _StkLocation;
        private System.Windows.Forms.Button _Button5;
        private System.Windows.Forms.ComboBox _StockClassCmb;
        private System.Windows.Forms.Button _Button12;
        private System.Windows.Forms.DateTimePicker _NewDate;
        private System.Windows.Forms.ComboBox _BranchCmb;
        private System.Windows.Forms.Button _Button2;
        private System.Windows.Forms.Button _Button11;
        private System.Windows.Forms.Button _Search2Btn;
        private System.Windows.Forms.Button _Button7;
        private System.Windows.Forms.ComboBox _SectionCmb;
        private System.Windows.Forms.ComboBox _Manufacturer;
        private System.Windows.Forms.Button _Button3;
        private System.Windows.Forms.Button _Button6;
        private System.Windows.Forms.ComboBox _CatergoryNm;
        private System.Windows.Forms.Panel _Panel14;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemName;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemCode;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemBarcode;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemAvailableQty;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemCategory;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemManufacturer;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemRack;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemStockValue;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemReOrderLevel;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ReOrderCalc;
        private System.Windows.Forms.DataGridViewTextBoxColumn _StockIN;
        private System.Windows.Forms.DataGridViewTextBoxColumn _StockOUT;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemTAXClass;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemMode;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemSection;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn48;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn49;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn50;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn51;
        private System.Windows.Forms.DataGridViewTextBoxColumn _Section;
        private System.Windows.Forms.CheckBox _HeavyChk;
        private DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter _LedgerVoucherTBLTableAdapter1;
        private System.Windows.Forms.Button _ToExcel;
        private System.Windows.Forms.ContextMenuStrip _ContextMenuStrip2;
        private System.Windows.Forms.ToolStripMenuItem _StockTransferRequestToolStripMenuItem;

        private System.Data.SqlClient.SqlConnection con;

        private System.Data.SqlClient.SqlCommand cmd;

        private System.Data.SqlClient.SqlConnection con250;

        private System.Data.SqlClient.SqlCommand cmd250;

        private System.Data.SqlClient.SqlConnection con251;

        private System.Data.SqlClient.SqlCommand cmd251;

        private System.Data.SqlClient.SqlConnection con252;

        private System.Data.SqlClient.SqlCommand cmd252;

        private System.Data.SqlClient.SqlConnection con253;

        private System.Data.SqlClient.SqlCommand cmd253;

        private System.Data.SqlClient.SqlConnection con26;

        private System.Data.SqlClient.SqlCommand cmd26;
    }

}
