namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class BatchCodeFrm4 : System.Windows.Forms.Form
    {
        private global::System.ComponentModel.IContainer components;

        private global::DordaFenDBDataSet _DordaFenDBDataSet;

        private global::DordaFenDBDataSet DordaFenDBDataSet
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

        private global::System.Windows.Forms.BindingSource _CompanyTBLBindingSource;

        internal global::System.Windows.Forms.BindingSource CompanyTBLBindingSource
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

        private global::DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter _CompanyTBLTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter CompanyTBLTableAdapter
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

        private global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager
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

        private global::System.Windows.Forms.BindingNavigator _CompanyTBLBindingNavigator;

        internal global::System.Windows.Forms.BindingNavigator CompanyTBLBindingNavigator
        {
            get
            {
                return _CompanyTBLBindingNavigator;
            }

            set
            {
                _CompanyTBLBindingNavigator = value;
            }
        }

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorAddNewItem;

        private global::System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem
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

        private global::System.Windows.Forms.ToolStripLabel _BindingNavigatorCountItem;

        private global::System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem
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

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorDeleteItem;

        private global::System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem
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

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveFirstItem;

        private global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem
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

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMovePreviousItem;

        private global::System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem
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

        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator;

        private global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator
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

        private global::System.Windows.Forms.ToolStripTextBox _BindingNavigatorPositionItem;

        private global::System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem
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

        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator1;

        private global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1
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

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveNextItem;

        private global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem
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

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveLastItem;

        private global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem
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

        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator2;

        private global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2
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

        private global::System.Windows.Forms.ToolStripButton _CompanyTBLBindingNavigatorSaveItem;

        internal global::System.Windows.Forms.ToolStripButton CompanyTBLBindingNavigatorSaveItem
        {
            get
            {
                return _CompanyTBLBindingNavigatorSaveItem;
            }

            set
            {
                _CompanyTBLBindingNavigatorSaveItem = value;
            }
        }

        private global::System.Windows.Forms.DataGridView _CompanyTBLDataGridView;

        internal global::System.Windows.Forms.DataGridView CompanyTBLDataGridView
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn1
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn5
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn6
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

        private global::System.Windows.Forms.DataGridViewImageColumn _DataGridViewImageColumn1;

        private global::System.Windows.Forms.DataGridViewImageColumn DataGridViewImageColumn1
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn7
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn8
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn9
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn10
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn11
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn12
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn13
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn14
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn15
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn16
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn17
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn18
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn19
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn20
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn21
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn22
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

        private global::DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter _ItemHeadTblTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter ItemHeadTblTableAdapter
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

        private global::System.Windows.Forms.BindingSource _ItemHeadTblBindingSource;

        internal global::System.Windows.Forms.BindingSource ItemHeadTblBindingSource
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

        private global::DordaFen.DordaFenDBDataSetTableAdapters.BarcodeImageTblTableAdapter _BarcodeImageTblTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.BarcodeImageTblTableAdapter BarcodeImageTblTableAdapter
        {
            get
            {
                return _BarcodeImageTblTableAdapter;
            }

            set
            {
                _BarcodeImageTblTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.DataGridView _ItemHeadTblDataGridView;

        internal global::System.Windows.Forms.DataGridView ItemHeadTblDataGridView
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

        private global::System.Windows.Forms.BindingSource _BarcodeImageTblBindingSource;

        internal global::System.Windows.Forms.BindingSource BarcodeImageTblBindingSource
        {
            get
            {
                return _BarcodeImageTblBindingSource;
            }

            set
            {
                _BarcodeImageTblBindingSource = value;
            }
        }

        private global::System.Windows.Forms.DataGridView _BarcodeImageTblDataGridView;

        internal global::System.Windows.Forms.DataGridView BarcodeImageTblDataGridView
        {
            get
            {
                return _BarcodeImageTblDataGridView;
            }

            set
            {
                _BarcodeImageTblDataGridView = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn71;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn71
        {
            get
            {
                return _DataGridViewTextBoxColumn71;
            }

            set
            {
                _DataGridViewTextBoxColumn71 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewImageColumn _DataGridViewImageColumn3;

        private global::System.Windows.Forms.DataGridViewImageColumn DataGridViewImageColumn3
        {
            get
            {
                return _DataGridViewImageColumn3;
            }

            set
            {
                _DataGridViewImageColumn3 = value;
            }
        }

        private global::System.Windows.Forms.TextBox _ItemCodeTxt;

        internal global::System.Windows.Forms.TextBox ItemCodeTxt
        {
            get
            {
                return _ItemCodeTxt;
            }

            set
            {
                _ItemCodeTxt = value;
            }
        }

        private global::System.Windows.Forms.Label _Label8;

        internal global::System.Windows.Forms.Label Label8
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

        private global::System.Windows.Forms.Label _Label7;

        internal global::System.Windows.Forms.Label Label7
        {
            get
            {
                return _Label7;
            }

            set
            {
                _Label7 = value;
            }
        }

        private global::System.Windows.Forms.TextBox _PrintHeightTextBox;

        internal global::System.Windows.Forms.TextBox PrintHeightTextBox
        {
            get
            {
                return _PrintHeightTextBox;
            }

            set
            {
                _PrintHeightTextBox = value;
            }
        }

        private global::System.Windows.Forms.TextBox _PrintWidthTextBox;

        internal global::System.Windows.Forms.TextBox PrintWidthTextBox
        {
            get
            {
                return _PrintWidthTextBox;
            }

            set
            {
                _PrintWidthTextBox = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _ComboBox2;

        internal global::System.Windows.Forms.ComboBox ComboBox2
        {
            get
            {
                return _ComboBox2;
            }

            set
            {
                _ComboBox2 = value;
            }
        }

        private global::System.Windows.Forms.LinkLabel _MoreTemplate;

        private global::System.Windows.Forms.LinkLabel MoreTemplate
        {
            get
            {
                return _MoreTemplate;
            }

            set
            {
                _MoreTemplate = value;
            }
        }

        private global::System.Windows.Forms.Button _Button3;

        private global::System.Windows.Forms.Button Button3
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

        private global::DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter _BatchHeadTableAdapter;

        internal global::DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter BatchHeadTableAdapter
        {
            get
            {
                return _BatchHeadTableAdapter;
            }

            set
            {
                _BatchHeadTableAdapter = value;
            }
        }

        private global::System.Windows.Forms.BindingSource _BatchHeadBindingSource;

        internal global::System.Windows.Forms.BindingSource BatchHeadBindingSource
        {
            get
            {
                return _BatchHeadBindingSource;
            }

            set
            {
                _BatchHeadBindingSource = value;
            }
        }

        private global::System.Windows.Forms.DataGridView _BatchHeadDataGridView;

        internal global::System.Windows.Forms.DataGridView BatchHeadDataGridView
        {
            get
            {
                return _BatchHeadDataGridView;
            }

            set
            {
                _BatchHeadDataGridView = value;
            }
        }

        private global::Microsoft.Reporting.WinForms.ReportViewer _ReportViewer3;

        internal global::Microsoft.Reporting.WinForms.ReportViewer ReportViewer3
        {
            get
            {
                return _ReportViewer3;
            }

            set
            {
                _ReportViewer3 = value;
            }
        }

        private global::System.Windows.Forms.Button _ViewReport;

        internal global::System.Windows.Forms.Button ViewReport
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

        private global::System.Windows.Forms.ContextMenuStrip _ContextMenuStrip1;

        internal global::System.Windows.Forms.ContextMenuStrip ContextMenuStrip1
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

        private global::System.Windows.Forms.ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem ReDesignTemplateToolStripMenuItem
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

        private global::System.Windows.Forms.ToolStripMenuItem _CopyTemplateToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem CopyTemplateToolStripMenuItem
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

        private global::System.Windows.Forms.ToolStripMenuItem _DeleteTemplateToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem DeleteTemplateToolStripMenuItem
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

        private global::System.Windows.Forms.ToolStripMenuItem _RefreshTemplateToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem RefreshTemplateToolStripMenuItem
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

        private global::System.Windows.Forms.ToolStripMenuItem _DownloadTemplatesToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem DownloadTemplatesToolStripMenuItem
        {
            get
            {
                return _DownloadTemplatesToolStripMenuItem;
            }

            set
            {
                _DownloadTemplatesToolStripMenuItem = value;
            }
        }

        private global::System.Windows.Forms.ToolStripMenuItem _ImportTemplateToolStripMenuItem;

        internal global::System.Windows.Forms.ToolStripMenuItem ImportTemplateToolStripMenuItem
        {
            get
            {
                return _ImportTemplateToolStripMenuItem;
            }

            set
            {
                _ImportTemplateToolStripMenuItem = value;
            }
        }

        private global::System.Windows.Forms.Label _Label6;

        internal global::System.Windows.Forms.Label Label6
        {
            get
            {
                return _Label6;
            }

            set
            {
                _Label6 = value;
            }
        }

        private global::System.Windows.Forms.ComboBox _PageSizeTemplateComboBox;

        internal global::System.Windows.Forms.ComboBox PageSizeTemplateComboBox
        {
            get
            {
                return _PageSizeTemplateComboBox;
            }

            set
            {
                _PageSizeTemplateComboBox = value;
            }
        }

        private global::System.Windows.Forms.Button _Button4;

        internal global::System.Windows.Forms.Button Button4
        {
            get
            {
                return _Button4;
            }

            set
            {
                _Button4 = value;
            }
        }

        private global::System.Windows.Forms.Label _MoveLbl;

        internal global::System.Windows.Forms.Label MoveLbl
        {
            get
            {
                return _MoveLbl;
            }

            set
            {
                _MoveLbl = value;
            }
        }

        private global::Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape2;

        internal global::Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape2
        {
            get
            {
                return _RectangleShape2;
            }

            set
            {
                _RectangleShape2 = value;
            }
        }

        private global::Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer1;

        internal global::Microsoft.VisualBasic.PowerPacks.ShapeContainer ShapeContainer1
        {
            get
            {
                return _ShapeContainer1;
            }

            set
            {
                _ShapeContainer1 = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel1;

        internal global::System.Windows.Forms.Panel Panel1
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

        private global::System.Windows.Forms.CheckBox _PrintTools;

        internal global::System.Windows.Forms.CheckBox PrintTools
        {
            get
            {
                return _PrintTools;
            }

            set
            {
                _PrintTools = value;
            }
        }

        private global::System.Windows.Forms.Timer _Timer1;

        internal global::System.Windows.Forms.Timer Timer1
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

        private global::System.Windows.Forms.Label _Label1;

        internal global::System.Windows.Forms.Label Label1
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

        private global::System.Windows.Forms.Label _Label3;

        internal global::System.Windows.Forms.Label Label3
        {
            get
            {
                return _Label3;
            }

            set
            {
                _Label3 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label2;

        internal global::System.Windows.Forms.Label Label2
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

        private global::System.Windows.Forms.TextBox _BatchTxt;

        internal global::System.Windows.Forms.TextBox BatchTxt
        {
            get
            {
                return _BatchTxt;
            }

            set
            {
                _BatchTxt = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn23;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn23
        {
            get
            {
                return _DataGridViewTextBoxColumn23;
            }

            set
            {
                _DataGridViewTextBoxColumn23 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn24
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn25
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn26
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn27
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn28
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn29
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn30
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn31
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn32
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn33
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn34;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn34
        {
            get
            {
                return _DataGridViewTextBoxColumn34;
            }

            set
            {
                _DataGridViewTextBoxColumn34 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn35;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn35
        {
            get
            {
                return _DataGridViewTextBoxColumn35;
            }

            set
            {
                _DataGridViewTextBoxColumn35 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn36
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn37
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn38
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn39;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn39
        {
            get
            {
                return _DataGridViewTextBoxColumn39;
            }

            set
            {
                _DataGridViewTextBoxColumn39 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn40;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn40
        {
            get
            {
                return _DataGridViewTextBoxColumn40;
            }

            set
            {
                _DataGridViewTextBoxColumn40 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn41;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn41
        {
            get
            {
                return _DataGridViewTextBoxColumn41;
            }

            set
            {
                _DataGridViewTextBoxColumn41 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn42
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn43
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn44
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn45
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

        private global::System.Windows.Forms.DataGridViewImageColumn _DataGridViewImageColumn2;

        private global::System.Windows.Forms.DataGridViewImageColumn DataGridViewImageColumn2
        {
            get
            {
                return _DataGridViewImageColumn2;
            }

            set
            {
                _DataGridViewImageColumn2 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn46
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn47;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn47
        {
            get
            {
                return _DataGridViewTextBoxColumn47;
            }

            set
            {
                _DataGridViewTextBoxColumn47 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn48;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn48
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn49;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn49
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn50;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn50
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn51;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn51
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

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn52;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn52
        {
            get
            {
                return _DataGridViewTextBoxColumn52;
            }

            set
            {
                _DataGridViewTextBoxColumn52 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn53;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn53
        {
            get
            {
                return _DataGridViewTextBoxColumn53;
            }

            set
            {
                _DataGridViewTextBoxColumn53 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn54;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn54
        {
            get
            {
                return _DataGridViewTextBoxColumn54;
            }

            set
            {
                _DataGridViewTextBoxColumn54 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn55;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn55
        {
            get
            {
                return _DataGridViewTextBoxColumn55;
            }

            set
            {
                _DataGridViewTextBoxColumn55 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn56;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn56
        {
            get
            {
                return _DataGridViewTextBoxColumn56;
            }

            set
            {
                _DataGridViewTextBoxColumn56 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn57;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn57
        {
            get
            {
                return _DataGridViewTextBoxColumn57;
            }

            set
            {
                _DataGridViewTextBoxColumn57 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn58;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn58
        {
            get
            {
                return _DataGridViewTextBoxColumn58;
            }

            set
            {
                _DataGridViewTextBoxColumn58 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn59;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn59
        {
            get
            {
                return _DataGridViewTextBoxColumn59;
            }

            set
            {
                _DataGridViewTextBoxColumn59 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn60;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn60
        {
            get
            {
                return _DataGridViewTextBoxColumn60;
            }

            set
            {
                _DataGridViewTextBoxColumn60 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn61;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn61
        {
            get
            {
                return _DataGridViewTextBoxColumn61;
            }

            set
            {
                _DataGridViewTextBoxColumn61 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn62;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn62
        {
            get
            {
                return _DataGridViewTextBoxColumn62;
            }

            set
            {
                _DataGridViewTextBoxColumn62 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn63;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn63
        {
            get
            {
                return _DataGridViewTextBoxColumn63;
            }

            set
            {
                _DataGridViewTextBoxColumn63 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn64;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn64
        {
            get
            {
                return _DataGridViewTextBoxColumn64;
            }

            set
            {
                _DataGridViewTextBoxColumn64 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn65;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn65
        {
            get
            {
                return _DataGridViewTextBoxColumn65;
            }

            set
            {
                _DataGridViewTextBoxColumn65 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn66;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn66
        {
            get
            {
                return _DataGridViewTextBoxColumn66;
            }

            set
            {
                _DataGridViewTextBoxColumn66 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn67;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn67
        {
            get
            {
                return _DataGridViewTextBoxColumn67;
            }

            set
            {
                _DataGridViewTextBoxColumn67 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn68;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn68
        {
            get
            {
                return _DataGridViewTextBoxColumn68;
            }

            set
            {
                _DataGridViewTextBoxColumn68 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn69;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn69
        {
            get
            {
                return _DataGridViewTextBoxColumn69;
            }

            set
            {
                _DataGridViewTextBoxColumn69 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn70;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn70
        {
            get
            {
                return _DataGridViewTextBoxColumn70;
            }

            set
            {
                _DataGridViewTextBoxColumn70 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _ItemRetailPlusTax;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn ItemRetailPlusTax
        {
            get
            {
                return _ItemRetailPlusTax;
            }

            set
            {
                _ItemRetailPlusTax = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn72;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn72
        {
            get
            {
                return _DataGridViewTextBoxColumn72;
            }

            set
            {
                _DataGridViewTextBoxColumn72 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn73;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn73
        {
            get
            {
                return _DataGridViewTextBoxColumn73;
            }

            set
            {
                _DataGridViewTextBoxColumn73 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn74;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn74
        {
            get
            {
                return _DataGridViewTextBoxColumn74;
            }

            set
            {
                _DataGridViewTextBoxColumn74 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn75;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn75
        {
            get
            {
                return _DataGridViewTextBoxColumn75;
            }

            set
            {
                _DataGridViewTextBoxColumn75 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn76;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn76
        {
            get
            {
                return _DataGridViewTextBoxColumn76;
            }

            set
            {
                _DataGridViewTextBoxColumn76 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn77;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn77
        {
            get
            {
                return _DataGridViewTextBoxColumn77;
            }

            set
            {
                _DataGridViewTextBoxColumn77 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn78;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn78
        {
            get
            {
                return _DataGridViewTextBoxColumn78;
            }

            set
            {
                _DataGridViewTextBoxColumn78 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn79;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn79
        {
            get
            {
                return _DataGridViewTextBoxColumn79;
            }

            set
            {
                _DataGridViewTextBoxColumn79 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn80;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn80
        {
            get
            {
                return _DataGridViewTextBoxColumn80;
            }

            set
            {
                _DataGridViewTextBoxColumn80 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn81;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn81
        {
            get
            {
                return _DataGridViewTextBoxColumn81;
            }

            set
            {
                _DataGridViewTextBoxColumn81 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn82;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn82
        {
            get
            {
                return _DataGridViewTextBoxColumn82;
            }

            set
            {
                _DataGridViewTextBoxColumn82 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn83;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn83
        {
            get
            {
                return _DataGridViewTextBoxColumn83;
            }

            set
            {
                _DataGridViewTextBoxColumn83 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn84;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn84
        {
            get
            {
                return _DataGridViewTextBoxColumn84;
            }

            set
            {
                _DataGridViewTextBoxColumn84 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn85;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn85
        {
            get
            {
                return _DataGridViewTextBoxColumn85;
            }

            set
            {
                _DataGridViewTextBoxColumn85 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn86;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn86
        {
            get
            {
                return _DataGridViewTextBoxColumn86;
            }

            set
            {
                _DataGridViewTextBoxColumn86 = value;
            }
        }

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _BatchRetailPlusTax;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn BatchRetailPlusTax
        {
            get
            {
                return _BatchRetailPlusTax;
            }

            set
            {
                _BatchRetailPlusTax = value;
            }
        }

        private global::System.Windows.Forms.TextBox _ItemRetailPlusTaxTextBox;

        internal global::System.Windows.Forms.TextBox ItemRetailPlusTaxTextBox
        {
            get
            {
                return _ItemRetailPlusTaxTextBox;
            }

            set
            {
                _ItemRetailPlusTaxTextBox = value;
            }
        }

        private global::System.Windows.Forms.TextBox _ItemCGSTPerTextBox;

        internal global::System.Windows.Forms.TextBox ItemCGSTPerTextBox
        {
            get
            {
                return _ItemCGSTPerTextBox;
            }

            set
            {
                _ItemCGSTPerTextBox = value;
            }
        }

        private global::System.Windows.Forms.TextBox _ItemSGSTPerTextBox;

        internal global::System.Windows.Forms.TextBox ItemSGSTPerTextBox
        {
            get
            {
                return _ItemSGSTPerTextBox;
            }

            set
            {
                _ItemSGSTPerTextBox = value;
            }
        }

        private global::System.Windows.Forms.TextBox _ItemSalesVatPerTextBox;

        internal global::System.Windows.Forms.TextBox ItemSalesVatPerTextBox
        {
            get
            {
                return _ItemSalesVatPerTextBox;
            }

            set
            {
                _ItemSalesVatPerTextBox = value;
            }
        }

        private global::System.Windows.Forms.TextBox _ItemSaleRateTextBox;

        internal global::System.Windows.Forms.TextBox ItemSaleRateTextBox
        {
            get
            {
                return _ItemSaleRateTextBox;
            }

            set
            {
                _ItemSaleRateTextBox = value;
            }
        }

        private global::System.Windows.Forms.TextBox _BatchRetailTextBox;

        internal global::System.Windows.Forms.TextBox BatchRetailTextBox
        {
            get
            {
                return _BatchRetailTextBox;
            }

            set
            {
                _BatchRetailTextBox = value;
            }
        }

        private global::System.Windows.Forms.TextBox _BatchRetailPlusTaxTextBox;

        internal global::System.Windows.Forms.TextBox BatchRetailPlusTaxTextBox
        {
            get
            {
                return _BatchRetailPlusTaxTextBox;
            }

            set
            {
                _BatchRetailPlusTaxTextBox = value;
            }
        }

        private global::System.Windows.Forms.Panel _Panel3;

        internal global::System.Windows.Forms.Panel Panel3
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

        private global::System.Windows.Forms.ComboBox _PrinerCombo;

        internal global::System.Windows.Forms.ComboBox PrinerCombo
        {
            get
            {
                return _PrinerCombo;
            }

            set
            {
                _PrinerCombo = value;
            }
        }

        private global::System.Windows.Forms.TextBox _QtyTxt;

        internal global::System.Windows.Forms.TextBox QtyTxt
        {
            get
            {
                return _QtyTxt;
            }

            set
            {
                _QtyTxt = value;
            }
        }

        private global::System.Windows.Forms.RadioButton _RadioButton2;

        internal global::System.Windows.Forms.RadioButton RadioButton2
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

        private global::System.Windows.Forms.RadioButton _RadioButton1;

        internal global::System.Windows.Forms.RadioButton RadioButton1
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

        private global::System.Windows.Forms.Timer _BatchLabelPrintTimer;

        internal global::System.Windows.Forms.Timer BatchLabelPrintTimer
        {
            get
            {
                return _BatchLabelPrintTimer;
            }

            set
            {
                _BatchLabelPrintTimer = value;
            }
        }

        private bool drag;
        private int mousex;
        private int mousey;
    }
}
