namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class KOTfrm : System.Windows.Forms.Form
    {
        private System.ComponentModel.IContainer components;
        internal virtual System.Windows.Forms.Label Label45 { get; set; }
        internal virtual System.Windows.Forms.Button Button2 { get; set; }
        internal virtual DordaFenDBDataSet DordaFenDBDataSet { get; set; }
        internal virtual System.Windows.Forms.BindingSource TransactionSingleTBLBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter TransactionSingleTBLTableAdapter { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager { get; set; }
        internal virtual System.Windows.Forms.BindingNavigator TransactionSingleTBLBindingNavigator { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2 { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton TransactionSingleTBLBindingNavigatorSaveItem { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter TransactionsTBLTableAdapter { get; set; }
        internal virtual System.Windows.Forms.BindingSource TransactionsTBLBindingSource { get; set; }
        internal virtual System.Windows.Forms.DataGridView TransactionsTBLDataGridView1 { get; set; }
        internal virtual System.Windows.Forms.DataGridView TransactionSingleTBLDataGridView { get; set; }
        internal virtual System.Windows.Forms.Panel Panel2 { get; set; }
        internal virtual Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape2 { get; set; }
        internal virtual Microsoft.VisualBasic.PowerPacks.ShapeContainer ShapeContainer1 { get; set; }
        internal virtual System.Windows.Forms.Button QtyDisplay { get; set; }
        internal virtual System.Windows.Forms.Button ChkCount { get; set; }
        internal virtual System.Windows.Forms.BindingSource VoucherSettingTBLBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter VoucherSettingTBLTableAdapter { get; set; }
        internal virtual System.Windows.Forms.TextBox PrefixTextBox { get; set; }
        internal virtual System.Windows.Forms.TextBox SuffixTextBox { get; set; }
        internal virtual System.Windows.Forms.TextBox MSStkLocationTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStrip FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MSVoucherTypeToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MSVoucherTypeToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MSParytToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MSParytToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MSBranchToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MSBranchToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MSProcessStatusToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MSProcessStatusToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton { get; set; }
        internal virtual System.Windows.Forms.RadioButton RadioButton1 { get; set; }
        internal virtual System.Windows.Forms.RadioButton RadioButton2 { get; set; }
        internal virtual System.Windows.Forms.ToolStrip FillByMSVoucherTypeMSParytMSBranchToolStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MSVoucherTypeToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MSVoucherTypeToolStripTextBox1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MSParytToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MSParytToolStripTextBox1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MSBranchToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MSBranchToolStripTextBox1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton FillByMSVoucherTypeMSParytMSBranchToolStripButton { get; set; }
        internal virtual System.Windows.Forms.RadioButton RadioButton3 { get; set; }
        internal virtual System.Windows.Forms.TextBox StatusTxt { get; set; }
        internal virtual System.Windows.Forms.Label importcountlbl { get; set; }
        internal virtual System.Windows.Forms.Label nonimportcountlbl { get; set; }
        internal virtual System.Windows.Forms.ToolStrip FillByMVoucherNameMPartyMBranchToolStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MVoucherNameToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MVoucherNameToolStripTextBox1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MPartyToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MPartyToolStripTextBox1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MBranchToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MBranchToolStripTextBox1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton FillByMVoucherNameMPartyMBranchToolStripButton { get; set; }
        internal virtual System.Windows.Forms.RadioButton RadioButton4 { get; set; }
        internal virtual System.Windows.Forms.GroupBox GroupBox1 { get; set; }
        internal virtual System.Windows.Forms.Button SelectAllBtn { get; set; }
        internal virtual System.Windows.Forms.CheckBox CheckBox1 { get; set; }
        internal virtual System.Windows.Forms.Button ImportAgainBtn { get; set; }
        internal virtual System.Windows.Forms.CheckBox DontCloseChk { get; set; }
        internal virtual System.Windows.Forms.BindingSource ItemHeadTblBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter ItemHeadTblTableAdapter { get; set; }
        private System.Windows.Forms.TextBox _ItemCodeTextBox;
        internal virtual System.Windows.Forms.TextBox ItemCodeTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ItemCodeTextBox;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_ItemCodeTextBox != null)
                {
                    _ItemCodeTextBox.KeyDown -= ItemCodeTextBox_KeyDown;
                    _ItemCodeTextBox.TextChanged -= ItemCodeTextBox_TextChanged;
                }

                _ItemCodeTextBox = value;
                if (_ItemCodeTextBox != null)
                {
                    _ItemCodeTextBox.KeyDown += ItemCodeTextBox_KeyDown;
                    _ItemCodeTextBox.TextChanged += ItemCodeTextBox_TextChanged;
                }
            }
        }

        internal virtual System.Windows.Forms.TextBox ItemCostRateTextBox { get; set; }
        private System.Windows.Forms.ComboBox _ComboBox1;
        internal virtual System.Windows.Forms.ComboBox ComboBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ComboBox1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_ComboBox1 != null)
                {
                    _ComboBox1.KeyDown -= ComboBox1_KeyDown;
                    _ComboBox1.SelectedIndexChanged -= ComboBox1_SelectedIndexChanged;
                }

                _ComboBox1 = value;
                if (_ComboBox1 != null)
                {
                    _ComboBox1.KeyDown += ComboBox1_KeyDown;
                    _ComboBox1.SelectedIndexChanged += ComboBox1_SelectedIndexChanged;
                }
            }
        }

        private System.Windows.Forms.Button _searchbtn;
        internal virtual System.Windows.Forms.Button searchbtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _searchbtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_searchbtn != null)
                {
                    _searchbtn.Click -= searchbtn_Click;
                }

                _searchbtn = value;
                if (_searchbtn != null)
                {
                    _searchbtn.Click += searchbtn_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.Label Label1 { get; set; }
        internal virtual System.Windows.Forms.Label Label2 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn118 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSVoucherName { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn114 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn117 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn123 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSProcessStatus { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSStkLocation { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn1 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSTotalQty { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSNetTotal { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSConvCurrencyNM { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSConvCurrencyRate { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRef1 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRef2 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRef3 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRef4 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRef5 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRef6 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRef7 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRef8 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRef9 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRef10 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRoudSymbol { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSRoud { get; set; }
        private System.Windows.Forms.Button _dineinbtn;
        internal virtual System.Windows.Forms.Button dineinbtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _dineinbtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_dineinbtn != null)
                {
                    _dineinbtn.Click -= dineinbtn_Click;
                    _dineinbtn.GotFocus -= dineinbtn_GotFocus;
                }

                _dineinbtn = value;
                if (_dineinbtn != null)
                {
                    _dineinbtn.Click += dineinbtn_Click;
                    _dineinbtn.GotFocus += dineinbtn_GotFocus;
                }
            }
        }

        private System.Windows.Forms.Button _takeawaybtn;
        internal virtual System.Windows.Forms.Button takeawaybtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _takeawaybtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_takeawaybtn != null)
                {
                    _takeawaybtn.Click -= takeawaybtn_Click;
                }

                _takeawaybtn = value;
                if (_takeawaybtn != null)
                {
                    _takeawaybtn.Click += takeawaybtn_Click;
                }
            }
        }

        private System.Windows.Forms.Button _deliverybtn;
        internal virtual System.Windows.Forms.Button deliverybtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _deliverybtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_deliverybtn != null)
                {
                    _deliverybtn.Click -= deliverybtn_Click;
                    _deliverybtn.GotFocus -= deliverybtn_GotFocus;
                }

                _deliverybtn = value;
                if (_deliverybtn != null)
                {
                    _deliverybtn.Click += deliverybtn_Click;
                    _deliverybtn.GotFocus += deliverybtn_GotFocus;
                }
            }
        }

        internal virtual System.Windows.Forms.BindingSource OrderMgmtBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.OrderMgmtTableAdapter OrderMgmtTableAdapter { get; set; }
        internal virtual System.Windows.Forms.DataGridView OrderMgmtDataGridView { get; set; }
        internal virtual System.Windows.Forms.ComboBox ComboBox2 { get; set; }
        internal virtual System.Windows.Forms.BindingSource LedgerHeadTblBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter LedgerHeadTblTableAdapter { get; set; }
        internal virtual System.Windows.Forms.ToolStrip FillByLedLedgerTypeToolStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel LedLedgerTypeToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox LedLedgerTypeToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton FillByLedLedgerTypeToolStripButton { get; set; }
        private System.Windows.Forms.Button _SelectBtn;
        internal virtual System.Windows.Forms.Button SelectBtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _SelectBtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_SelectBtn != null)
                {
                    _SelectBtn.Click -= SelectBtn_Click;
                }

                _SelectBtn = value;
                if (_SelectBtn != null)
                {
                    _SelectBtn.Click += SelectBtn_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.ToolStrip FillByKOTImportToolStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MVoucherNameToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MVoucherNameToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MBranchToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MBranchToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MProcessStatusToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MProcessStatusToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MSOrderRefToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MSOrderRefToolStripTextBox { get; set; }
        private System.Windows.Forms.ToolStripButton _FillByKOTImportToolStripButton;
        internal virtual System.Windows.Forms.ToolStripButton FillByKOTImportToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByKOTImportToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_FillByKOTImportToolStripButton != null)
                {
                    _FillByKOTImportToolStripButton.Click -= FillByKOTImportToolStripButton_Click;
                }

                _FillByKOTImportToolStripButton = value;
                if (_FillByKOTImportToolStripButton != null)
                {
                    _FillByKOTImportToolStripButton.Click += FillByKOTImportToolStripButton_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.GroupBox GroupBox2 { get; set; }
        internal virtual System.Windows.Forms.TableLayoutPanel TableLayoutPanel1 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel1 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel3 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel5 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel6 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel4 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel7 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel8 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel9 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel10 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel12 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel15 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel14 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel13 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel16 { get; set; }
        internal virtual System.Windows.Forms.Panel Panel17 { get; set; }
        internal virtual System.Windows.Forms.ToolStrip FillByOrderBranchToolStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel OrderBranchToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox OrderBranchToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton FillByOrderBranchToolStripButton { get; set; }
        internal virtual System.Windows.Forms.ToolStrip FillByOrderBranchOrderTypeOrderStatusToolStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel OrderBranchToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox OrderBranchToolStripTextBox1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel OrderTypeToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox OrderTypeToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel OrderStatusToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox OrderStatusToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton FillByOrderBranchOrderTypeOrderStatusToolStripButton { get; set; }
        internal virtual System.Windows.Forms.ToolStrip OrderBranchOrderTypeToolStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel OrderBranchToolStripLabel2 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox OrderBranchToolStripTextBox2 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel OrderTypeToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox OrderTypeToolStripTextBox1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton OrderBranchOrderTypeToolStripButton { get; set; }
        internal virtual System.Windows.Forms.Panel Panel19 { get; set; }
        internal virtual System.Windows.Forms.Label SelectionTittle { get; set; }
        internal virtual System.Windows.Forms.Panel Panel18 { get; set; }
        private System.Windows.Forms.Button _AddNewBtn;
        internal virtual System.Windows.Forms.Button AddNewBtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _AddNewBtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_AddNewBtn != null)
                {
                    _AddNewBtn.Click -= AddNewBtn_Click;
                    _AddNewBtn.MouseDown -= AddNewBtn_MouseDown;
                }

                _AddNewBtn = value;
                if (_AddNewBtn != null)
                {
                    _AddNewBtn.Click += AddNewBtn_Click;
                    _AddNewBtn.MouseDown += AddNewBtn_MouseDown;
                }
            }
        }

        private System.Windows.Forms.ComboBox _BranchCombo;
        internal virtual System.Windows.Forms.ComboBox BranchCombo
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BranchCombo;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_BranchCombo != null)
                {
                    _BranchCombo.SelectedIndexChanged -= BranchCombo_SelectedIndexChanged;
                }

                _BranchCombo = value;
                if (_BranchCombo != null)
                {
                    _BranchCombo.SelectedIndexChanged += BranchCombo_SelectedIndexChanged;
                }
            }
        }

        internal virtual System.Windows.Forms.BindingSource BranchHeadTblBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter { get; set; }
        internal virtual System.Windows.Forms.Panel Panel11 { get; set; }
        internal virtual System.Windows.Forms.Panel printpnl { get; set; }
        internal virtual Microsoft.Reporting.WinForms.ReportViewer ReportViewer1 { get; set; }
        internal virtual System.Windows.Forms.ContextMenuStrip ContextMenuStrip1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripMenuItem ReDesignTemplateToolStripMenuItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripMenuItem CopyTemplateToolStripMenuItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripMenuItem DeleteTemplateToolStripMenuItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripMenuItem RefreshTemplateToolStripMenuItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripMenuItem DownloadTemplatesToolStripMenuItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripMenuItem ImportTemplateToolStripMenuItem { get; set; }
        internal virtual System.Windows.Forms.Panel gridpnl { get; set; }
        internal virtual System.Windows.Forms.Panel Panel22 { get; set; }
        private System.Windows.Forms.Button _PreviewBtn;
        internal virtual System.Windows.Forms.Button PreviewBtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _PreviewBtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_PreviewBtn != null)
                {
                    _PreviewBtn.Click -= PreviewBtn_Click;
                }

                _PreviewBtn = value;
                if (_PreviewBtn != null)
                {
                    _PreviewBtn.Click += PreviewBtn_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.Label Label3 { get; set; }
        private System.Windows.Forms.LinkLabel _MoreTemplate;
        internal virtual System.Windows.Forms.LinkLabel MoreTemplate
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _MoreTemplate;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_MoreTemplate != null)
                {
                    _MoreTemplate.LinkClicked -= MoreTemplate_LinkClicked;
                }

                _MoreTemplate = value;
                if (_MoreTemplate != null)
                {
                    _MoreTemplate.LinkClicked += MoreTemplate_LinkClicked;
                }
            }
        }

        internal virtual System.Windows.Forms.ComboBox templateCombo { get; set; }
        private System.Windows.Forms.Button _PrintBtn;
        internal virtual System.Windows.Forms.Button PrintBtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _PrintBtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_PrintBtn != null)
                {
                    _PrintBtn.Click -= PrintBtn_Click;
                    _PrintBtn.MouseUp -= PrintBtn_MouseUp;
                }

                _PrintBtn = value;
                if (_PrintBtn != null)
                {
                    _PrintBtn.Click += PrintBtn_Click;
                    _PrintBtn.MouseUp += PrintBtn_MouseUp;
                }
            }
        }

        internal virtual System.Windows.Forms.LinkLabel LinkLabel1 { get; set; }
        internal virtual System.Windows.Forms.DataGridView DataGridView1 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn12 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn13 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn14 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn15 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn16 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn17 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn18 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn19 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn20 { get; set; }
        internal virtual System.Windows.Forms.BindingSource OrderMgmtBindingSource1 { get; set; }
        internal virtual System.Windows.Forms.ComboBox KOTStaus { get; set; }
        internal virtual System.Windows.Forms.BindingSource KOTStatusTBLBindingSource { get; set; }
        internal virtual DordaFenDBDataSetTableAdapters.KOTStatusTBLTableAdapter KOTStatusTBLTableAdapter { get; set; }
        internal virtual System.Windows.Forms.CheckBox StatusChk { get; set; }
        internal virtual System.Windows.Forms.Timer statuschngtimer { get; set; }
        internal virtual System.Windows.Forms.ToolStrip FillByKOTImportMOrderIDToolStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MVoucherNameToolStripLabel2 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MVoucherNameToolStripTextBox2 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MBranchToolStripLabel2 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MBranchToolStripTextBox2 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MProcessStatusToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MProcessStatusToolStripTextBox1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MSOrderRefToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MSOrderRefToolStripTextBox1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MOrderIDToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MOrderIDToolStripTextBox { get; set; }
        private System.Windows.Forms.ToolStripButton _FillByKOTImportMOrderIDToolStripButton;
        internal virtual System.Windows.Forms.ToolStripButton FillByKOTImportMOrderIDToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByKOTImportMOrderIDToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_FillByKOTImportMOrderIDToolStripButton != null)
                {
                    _FillByKOTImportMOrderIDToolStripButton.Click -= FillByKOTImportMOrderIDToolStripButton_Click;
                }

                _FillByKOTImportMOrderIDToolStripButton = value;
                if (_FillByKOTImportMOrderIDToolStripButton != null)
                {
                    _FillByKOTImportMOrderIDToolStripButton.Click += FillByKOTImportMOrderIDToolStripButton_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn5 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn6 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn7 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn8 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn9 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn10 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn11 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn OrderBranch { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn OrderDeliveyDate { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn OrderNotes { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn ORDID { get; set; }
        private System.Windows.Forms.CheckBox _ByVoucher;
        internal virtual System.Windows.Forms.CheckBox ByVoucher
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ByVoucher;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_ByVoucher != null)
                {
                    _ByVoucher.CheckedChanged -= ByVoucher_CheckedChanged;
                }

                _ByVoucher = value;
                if (_ByVoucher != null)
                {
                    _ByVoucher.CheckedChanged += ByVoucher_CheckedChanged;
                }
            }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn111 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn112 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn113 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn115 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn116 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn119 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn120 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn121 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn122 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn124 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn125 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn126 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn127 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn128 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn129 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn130 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn131 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn132 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn133 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn134 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn135 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn136 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn137 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn138 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn139 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn140 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn141 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn142 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn143 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn144 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn145 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn146 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn147 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn148 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn149 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn150 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn151 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn152 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn153 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn154 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn155 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn156 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn157 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn158 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn159 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn160 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn161 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn162 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn163 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn164 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn165 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn166 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn167 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn168 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn169 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn170 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn171 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn172 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn173 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn174 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn176 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn177 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewCheckBoxColumn DataGridViewTextBoxColumn178 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MBatchPackingDt { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MItemDescription { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MImportingReference { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MPartyItemReference { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MWarranty { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MCountryOfOrigin { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MCustomize1 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MCustomize2 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MCustomize3 { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MImportVoucher { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MImportVoucherNo { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MImportVoucherReference { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MImportVoucherDate { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MStkLocation { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MProjectRef { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MArea { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MTotalCost { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MTAXCatShortNo { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MRateExtraAddDivided { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MTotalLandingCost { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MLandingCostPerUnit { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MPartyState { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MPartyStateCode { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MGSTTransactonType { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MGSTBusinessType { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MConvCurrencyNM { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MConvCurrencyRate { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MConvItemRate { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MConvPriceTotal { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MConvDiscTotal { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MConvNetPrice { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MConvTaxTotal { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MConvNetTotal { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MUpdRetaiPricePer { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MUpdRetaiPriceAmt { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MUpdWholesalePricePer { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MUpdWholesalePriceAmt { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MUpdMRPPer { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MUpdMRPAmt { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSection { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MServiceReminder { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MServiceRemindDays { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MServiceDueDate { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MDueTittle { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MNonTaxableValue { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MOrderType { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MSOrderRef { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MProfitPer { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MFreeQty { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MFreeAmt { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MFreePandL { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MCountedQty { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MNetCosting { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MCoxtPlusTax { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MOrderID { get; set; }
        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn MPrint { get; set; }
        internal virtual System.Windows.Forms.ToolStrip FillByVcBranchMOPOrderRefToolStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MVoucherNameToolStripLabel3 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MVoucherNameToolStripTextBox3 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MBranchToolStripLabel3 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MBranchToolStripTextBox3 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MMMopToolStripLabel { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MMMopToolStripTextBox { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MSOrderRefToolStripLabel2 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MSOrderRefToolStripTextBox2 { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton FillByVcBranchMOPOrderRefToolStripButton { get; set; }
        internal virtual System.Windows.Forms.ToolStrip FillByVcBranchMOPOrderRefOrdIDToolStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MVoucherNameToolStripLabel4 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MVoucherNameToolStripTextBox4 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MBranchToolStripLabel4 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MBranchToolStripTextBox4 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MMMopToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MMMopToolStripTextBox1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MSOrderRefToolStripLabel3 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MSOrderRefToolStripTextBox3 { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel MOrderIDToolStripLabel1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox MOrderIDToolStripTextBox1 { get; set; }
        private System.Windows.Forms.ToolStripButton _FillByVcBranchMOPOrderRefOrdIDToolStripButton;
        internal virtual System.Windows.Forms.ToolStripButton FillByVcBranchMOPOrderRefOrdIDToolStripButton
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FillByVcBranchMOPOrderRefOrdIDToolStripButton;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_FillByVcBranchMOPOrderRefOrdIDToolStripButton != null)
                {
                    _FillByVcBranchMOPOrderRefOrdIDToolStripButton.Click -= FillByVcBranchMOPOrderRefOrdIDToolStripButton_Click;
                }

                _FillByVcBranchMOPOrderRefOrdIDToolStripButton = value;
                if (_FillByVcBranchMOPOrderRefOrdIDToolStripButton != null)
                {
                    _FillByVcBranchMOPOrderRefOrdIDToolStripButton.Click += FillByVcBranchMOPOrderRefOrdIDToolStripButton_Click;
                }
            }
        }

        internal virtual System.Windows.Forms.Panel Panel20 { get; set; }
        private System.Windows.Forms.Button _BillingBtn;
        internal virtual System.Windows.Forms.Button BillingBtn
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BillingBtn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_BillingBtn != null)
                {
                    _BillingBtn.Click -= BillingBtn_Click;
                }

                _BillingBtn = value;
                if (_BillingBtn != null)
                {
                    _BillingBtn.Click += BillingBtn_Click;
                }
            }
        }
    }
}
