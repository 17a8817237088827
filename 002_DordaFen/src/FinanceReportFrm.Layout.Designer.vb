Namespace Global.DordaFen
    ' Layout of FinanceReportFrm: no file holds its designer code, so this one creates every control the class
    ' declares, binds the binding sources to their tables and puts the controls on the form plainly.
    Partial Class FinanceReportFrm

        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
            Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
            Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
            Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
            Me.LedgerHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
            Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
            Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
            Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
            Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
            Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
            Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
            Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
            Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
            Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
            Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
            Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
            Me.LedgerHeadTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
            Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
            Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
            Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
            Me.EndDate = New System.Windows.Forms.DateTimePicker()
            Me.Button8 = New System.Windows.Forms.Button()
            Me.StartDate = New System.Windows.Forms.DateTimePicker()
            Me.Button9 = New System.Windows.Forms.Button()
            Me.BranchCombo = New System.Windows.Forms.ComboBox()
            Me.Button2 = New System.Windows.Forms.Button()
            Me.AllCheck = New System.Windows.Forms.CheckBox()
            Me.OldDate = New System.Windows.Forms.DateTimePicker()
            Me.FillByLedgerUnderToolStrip = New System.Windows.Forms.ToolStrip()
            Me.LedgerUnderToolStripLabel = New System.Windows.Forms.ToolStripLabel()
            Me.LedgerUnderToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
            Me.FillByLedgerUnderToolStripButton = New System.Windows.Forms.ToolStripButton()
            Me.AccTBtblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
            Me.AccTBtblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AccTBtblTableAdapter()
            Me.AccTBtblDataGridView = New System.Windows.Forms.DataGridView()
            Me.Panel1 = New System.Windows.Forms.Panel()
            Me.diffbaltxt = New System.Windows.Forms.TextBox()
            Me.PandLPreviousPeriod = New System.Windows.Forms.Button()
            Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LedLedgerType = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LedStatementBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LedgerUnder = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.TotalDebit = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.TotalCredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LedAct = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LED_TITTLE = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LED_MAINGROUP = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LED_GROUP = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LED_SUBGROUP = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.TreeView1 = New System.Windows.Forms.TreeView()
            Me.TextBox4 = New System.Windows.Forms.TextBox()
            Me.TextBox3 = New System.Windows.Forms.TextBox()
            Me.TextBox2 = New System.Windows.Forms.TextBox()
            Me.TextBox1 = New System.Windows.Forms.TextBox()
            Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
            Me.Panel2 = New System.Windows.Forms.Panel()
            Me.Panel3 = New System.Windows.Forms.Panel()
            Me.Panel10 = New System.Windows.Forms.Panel()
            Me.Button5 = New System.Windows.Forms.Button()
            Me.pvrptgenat = New System.Windows.Forms.Label()
            Me.CloseBtn = New System.Windows.Forms.Button()
            Me.pvdatebetween = New System.Windows.Forms.Label()
            Me.inclzerovaluechk = New System.Windows.Forms.CheckBox()
            Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
            Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
            Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
            Me.FillByLedLedgerNameLedDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
            Me.LedLedgerNameToolStripLabel = New ToolStripLabel()
            Me.LedLedgerNameToolStripTextBox = New ToolStripTextBox()
            Me.LedDateToolStripLabel = New ToolStripLabel()
            Me.LedDateToolStripTextBox = New ToolStripTextBox()
            Me.LedDate2ToolStripLabel = New ToolStripLabel()
            Me.LedDate2ToolStripTextBox = New ToolStripTextBox()
            Me.FillByLedLedgerNameLedDateRangeToolStripButton = New ToolStripButton()
            Me.DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn17 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn10 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn16 = New DataGridViewTextBoxColumn()
            Me.Panel4 = New Panel()
            Me.Panel6 = New Panel()
            Me.TBId = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn13 = New DataGridViewTextBoxColumn()
            Me.LedGroup = New DataGridViewTextBoxColumn()
            Me.PreviousPeriod = New DataGridViewTextBoxColumn()
            Me.CurrentPeriod = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn14 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn15 = New DataGridViewTextBoxColumn()
            Me.AccLedgerName = New DataGridViewTextBoxColumn()
            Me.Tittle = New DataGridViewTextBoxColumn()
            Me.PandLEndDate = New DateTimePicker()
            Me.FinancialYearTBLBindingSource = New BindingSource(Me.components)
            Me.FinancialYearTBLTableAdapter = New DordaFenDBDataSetTableAdapters.FinancialYearTBLTableAdapter()
            Me.FinancialYearTBLDataGridView = New DataGridView()
            Me.DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn9 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn18 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn19 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn20 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn21 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn22 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn23 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn24 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn25 = New DataGridViewTextBoxColumn()
            Me.YearEndBalanceTBLBindingSource = New BindingSource(Me.components)
            Me.YearEndBalanceTBLTableAdapter = New DordaFenDBDataSetTableAdapters.YearEndBalanceTBLTableAdapter()
            Me.YearEndBalanceTBLDataGridView = New DataGridView()
            Me.DataGridViewTextBoxColumn26 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn27 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn28 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn29 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn30 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn31 = New DataGridViewTextBoxColumn()
            Me.TabControl1 = New TabControl()
            Me.TabPage1 = New TabPage()
            Me.Panel7 = New Panel()
            Me.SummaryChk = New CheckBox()
            Me.CompanyTBLBindingSource = New BindingSource(Me.components)
            Me.CompanyTBLTableAdapter = New DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
            Me.CompanyTBLDataGridView = New DataGridView()
            Me.DataGridViewTextBoxColumn32 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn33 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn34 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn35 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn36 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn37 = New DataGridViewTextBoxColumn()
            Me.DataGridViewImageColumn1 = New DataGridViewImageColumn()
            Me.DataGridViewTextBoxColumn38 = New DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
            Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
            Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
            Me.ReportTittleDataGridView = New System.Windows.Forms.DataGridView()
            Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.pvtittle = New System.Windows.Forms.Label()
            Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
            Me.notelbl = New System.Windows.Forms.Label()
            Me.Panel12 = New System.Windows.Forms.Panel()
            Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
            Me.ReDesignTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.DownloadTemplatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.DeleteTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.RefreshTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.OpenTemplateFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.PLRadio = New System.Windows.Forms.RadioButton()
            Me.TbRadio = New System.Windows.Forms.RadioButton()
            Me.TabPage3 = New System.Windows.Forms.TabPage()
            Me.PandLVerticalTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
            Me.PandLVerticalTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.PandLVerticalTBLTableAdapter()
            Me.PandLVerticalTBLDataGridView = New System.Windows.Forms.DataGridView()
            Me.TreeView2 = New System.Windows.Forms.TreeView()
            Me.TreeView3 = New System.Windows.Forms.TreeView()
            Me.DirectIncCrTXT = New System.Windows.Forms.TextBox()
            Me.DirectIncDrTXT = New System.Windows.Forms.TextBox()
            Me.TreeView4 = New System.Windows.Forms.TreeView()
            Me.DirectExpCrTxt = New System.Windows.Forms.TextBox()
            Me.DirectExpDrTxt = New System.Windows.Forms.TextBox()
            Me.IndirectIncCrTxt = New System.Windows.Forms.TextBox()
            Me.IndirectIncDrTxt = New System.Windows.Forms.TextBox()
            Me.TreeView5 = New System.Windows.Forms.TreeView()
            Me.IndirectExpCrTxt = New System.Windows.Forms.TextBox()
            Me.IndirectExpDrTxt = New System.Windows.Forms.TextBox()
            Me.GrossProfitTxt = New System.Windows.Forms.TextBox()
            Me.IndirectIncTxt = New System.Windows.Forms.TextBox()
            Me.IndirectExpTxt = New System.Windows.Forms.TextBox()
            Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.Tittle2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.TabControl2 = New System.Windows.Forms.TabControl()
            Me.TabPage5 = New System.Windows.Forms.TabPage()
            Me.TabPage6 = New System.Windows.Forms.TabPage()
            Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
            Me.Panel8 = New System.Windows.Forms.Panel()
            Me.Panel11 = New System.Windows.Forms.Panel()
            Me.Button53 = New System.Windows.Forms.Button()
            Me.pvtemplatepreviewbtn = New System.Windows.Forms.Button()
            Me.pttempsettlink = New System.Windows.Forms.LinkLabel()
            Me.pvtemplatescmb = New System.Windows.Forms.ComboBox()
            Me.Panel9 = New System.Windows.Forms.Panel()
            Me.ToExcel = New System.Windows.Forms.Button()
            Me.PrintBtn = New System.Windows.Forms.Button()
            Me.TabControl3 = New System.Windows.Forms.TabControl()
            Me.TabPage2 = New TabPage()
            Me.TabPage7 = New TabPage()
            Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
            Me.Panel13 = New Panel()
            Me.Panel14 = New Panel()
            Me.Button1 = New Button()
            Me.PandLPreviewBtn = New Button()
            Me.LinkLabel2 = New LinkLabel()
            Me.PanLTemplateCombo = New ComboBox()
            Me.ContextMenuStrip2 = New ContextMenuStrip(Me.components)
            Me.ToolStripMenuItem1 = New ToolStripMenuItem()
            Me.ToolStripMenuItem2 = New ToolStripMenuItem()
            Me.ToolStripMenuItem3 = New ToolStripMenuItem()
            Me.ToolStripMenuItem4 = New ToolStripMenuItem()
            Me.ToolStripMenuItem5 = New ToolStripMenuItem()
            Me.GridBtn = New Button()
            Me.BSRadio = New RadioButton()
            Me.TabPage4 = New TabPage()
            Me.TabControl4 = New TabControl()
            Me.TabPage8 = New TabPage()
            Me.TabPage9 = New TabPage()
            Me.BalanceSheetVerticalTBLBindingSource = New BindingSource(Me.components)
            Me.BalanceSheetVerticalTBLTableAdapter = New DordaFenDBDataSetTableAdapters.BalanceSheetVerticalTBLTableAdapter()
            Me.BalanceSheetVerticalTBLDataGridView = New DataGridView()
            Me.TreeView8 = New TreeView()
            Me.TreeView7 = New System.Windows.Forms.TreeView()
            Me.TreeView6 = New System.Windows.Forms.TreeView()
            Me.TabPage10 = New System.Windows.Forms.TabPage()
            Me.AssetCrTxt = New System.Windows.Forms.TextBox()
            Me.AssetDrTxt = New System.Windows.Forms.TextBox()
            Me.EquityCrTxt = New System.Windows.Forms.TextBox()
            Me.EquityDrTxt = New System.Windows.Forms.TextBox()
            Me.LiabilityCrTxt = New System.Windows.Forms.TextBox()
            Me.LiabilityDrTxt = New System.Windows.Forms.TextBox()
            Me.NetProfitTxt = New System.Windows.Forms.TextBox()
            Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.BSTittle2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
            Me.Panel15 = New System.Windows.Forms.Panel()
            Me.Panel16 = New System.Windows.Forms.Panel()
            Me.Button3 = New System.Windows.Forms.Button()
            Me.BSPreviewBtn = New System.Windows.Forms.Button()
            Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
            Me.BSTemplateCombo = New System.Windows.Forms.ComboBox()
            Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
            Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
            Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
            Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
            Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
            Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
            Me.MoreChk = New System.Windows.Forms.CheckBox()
            Me.TabControl5 = New System.Windows.Forms.TabControl()
            Me.TabPage11 = New System.Windows.Forms.TabPage()
            Me.TabPage12 = New System.Windows.Forms.TabPage()
            Me.Panel5 = New System.Windows.Forms.Panel()
            Me.OpeningBalLBL = New System.Windows.Forms.Label()
            Me.Panel17 = New System.Windows.Forms.Panel()
            Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
            Me.Panel18 = New System.Windows.Forms.Panel()
            Me.Button4 = New System.Windows.Forms.Button()
            Me.TemplateCmb = New System.Windows.Forms.ComboBox()
            Me.Button7 = New System.Windows.Forms.Button()
            Me.ExportBtn = New System.Windows.Forms.Button()
            Me.SuspendLayout()
            Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
            Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
            Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
            Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
            Me.LedgerHeadTblBindingNavigator.Name = "LedgerHeadTblBindingNavigator"
            Me.LedgerHeadTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
            Me.Controls.Add(Me.LedgerHeadTblBindingNavigator)
            Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
            Me.BindingNavigatorAddNewItem.Text = "BindingNavigatorAddNewItem"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.BindingNavigatorAddNewItem)
            Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
            Me.BindingNavigatorCountItem.Text = "BindingNavigatorCountItem"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.BindingNavigatorCountItem)
            Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
            Me.BindingNavigatorDeleteItem.Text = "BindingNavigatorDeleteItem"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.BindingNavigatorDeleteItem)
            Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
            Me.BindingNavigatorMoveFirstItem.Text = "BindingNavigatorMoveFirstItem"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.BindingNavigatorMoveFirstItem)
            Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
            Me.BindingNavigatorMovePreviousItem.Text = "BindingNavigatorMovePreviousItem"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.BindingNavigatorMovePreviousItem)
            Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.BindingNavigatorSeparator)
            Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.BindingNavigatorPositionItem)
            Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.BindingNavigatorSeparator1)
            Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
            Me.BindingNavigatorMoveNextItem.Text = "BindingNavigatorMoveNextItem"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.BindingNavigatorMoveNextItem)
            Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
            Me.BindingNavigatorMoveLastItem.Text = "BindingNavigatorMoveLastItem"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.BindingNavigatorMoveLastItem)
            Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.BindingNavigatorSeparator2)
            Me.LedgerHeadTblBindingNavigatorSaveItem.Name = "LedgerHeadTblBindingNavigatorSaveItem"
            Me.LedgerHeadTblBindingNavigatorSaveItem.Text = "LedgerHeadTblBindingNavigatorSaveItem"
            Me.LedgerHeadTblBindingNavigator.Items.Add(Me.LedgerHeadTblBindingNavigatorSaveItem)
            Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
            Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(0, 30)
            Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(900, 300)
            Me.Controls.Add(Me.LedgerHeadTblDataGridView)
            Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
            Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
            Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
            Me.EndDate.Name = "EndDate"
            Me.EndDate.Location = New System.Drawing.Point(0, 335)
            Me.Controls.Add(Me.EndDate)
            Me.Button8.Name = "Button8"
            Me.Button8.Text = "Button8"
            Me.Button8.Location = New System.Drawing.Point(160, 335)
            Me.Controls.Add(Me.Button8)
            Me.StartDate.Name = "StartDate"
            Me.StartDate.Location = New System.Drawing.Point(320, 335)
            Me.Controls.Add(Me.StartDate)
            Me.Button9.Name = "Button9"
            Me.Button9.Text = "Button9"
            Me.Button9.Location = New System.Drawing.Point(480, 335)
            Me.Controls.Add(Me.Button9)
            Me.BranchCombo.Name = "BranchCombo"
            Me.BranchCombo.Location = New System.Drawing.Point(640, 335)
            Me.Controls.Add(Me.BranchCombo)
            Me.Button2.Name = "Button2"
            Me.Button2.Text = "Button2"
            Me.Button2.Location = New System.Drawing.Point(800, 335)
            Me.Controls.Add(Me.Button2)
            Me.AllCheck.Name = "AllCheck"
            Me.AllCheck.Text = "AllCheck"
            Me.AllCheck.Location = New System.Drawing.Point(0, 365)
            Me.Controls.Add(Me.AllCheck)
            Me.OldDate.Name = "OldDate"
            Me.OldDate.Location = New System.Drawing.Point(160, 365)
            Me.Controls.Add(Me.OldDate)
            Me.FillByLedgerUnderToolStrip.Name = "FillByLedgerUnderToolStrip"
            Me.FillByLedgerUnderToolStrip.Location = New System.Drawing.Point(320, 365)
            Me.Controls.Add(Me.FillByLedgerUnderToolStrip)
            Me.LedgerUnderToolStripLabel.Name = "LedgerUnderToolStripLabel"
            Me.LedgerUnderToolStripLabel.Text = "LedgerUnderToolStripLabel"
            Me.FillByLedgerUnderToolStrip.Items.Add(Me.LedgerUnderToolStripLabel)
            Me.LedgerUnderToolStripTextBox.Name = "LedgerUnderToolStripTextBox"
            Me.FillByLedgerUnderToolStrip.Items.Add(Me.LedgerUnderToolStripTextBox)
            Me.FillByLedgerUnderToolStripButton.Name = "FillByLedgerUnderToolStripButton"
            Me.FillByLedgerUnderToolStripButton.Text = "FillByLedgerUnderToolStripButton"
            Me.FillByLedgerUnderToolStrip.Items.Add(Me.FillByLedgerUnderToolStripButton)
            Me.AccTBtblBindingSource.DataMember = "AccTBtbl"
            Me.AccTBtblBindingSource.DataSource = Me.DordaFenDBDataSet
            Me.AccTBtblTableAdapter.ClearBeforeFill = True
            Me.AccTBtblDataGridView.Name = "AccTBtblDataGridView"
            Me.AccTBtblDataGridView.Location = New System.Drawing.Point(0, 395)
            Me.AccTBtblDataGridView.Size = New System.Drawing.Size(900, 300)
            Me.Controls.Add(Me.AccTBtblDataGridView)
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Location = New System.Drawing.Point(0, 700)
            Me.Controls.Add(Me.Panel1)
            Me.diffbaltxt.Name = "diffbaltxt"
            Me.diffbaltxt.Location = New System.Drawing.Point(160, 700)
            Me.Controls.Add(Me.diffbaltxt)
            Me.PandLPreviousPeriod.Name = "PandLPreviousPeriod"
            Me.PandLPreviousPeriod.Text = "PandLPreviousPeriod"
            Me.PandLPreviousPeriod.Location = New System.Drawing.Point(320, 700)
            Me.Controls.Add(Me.PandLPreviousPeriod)
            Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedName"
            Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
            Me.LedgerHeadTblDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn12)
            Me.LedLedgerType.DataPropertyName = "LedLedgerType"
            Me.LedLedgerType.Name = "LedLedgerType"
            Me.LedgerHeadTblDataGridView.Columns.Add(Me.LedLedgerType)
            Me.LedStatementBalance.DataPropertyName = "LedStatementBalance"
            Me.LedStatementBalance.Name = "LedStatementBalance"
            Me.LedgerHeadTblDataGridView.Columns.Add(Me.LedStatementBalance)
            Me.LedgerUnder.DataPropertyName = "LedgerUnder"
            Me.LedgerUnder.Name = "LedgerUnder"
            Me.LedgerHeadTblDataGridView.Columns.Add(Me.LedgerUnder)
            Me.TotalDebit.DataPropertyName = "TotalDebit"
            Me.TotalDebit.Name = "TotalDebit"
            Me.LedgerHeadTblDataGridView.Columns.Add(Me.TotalDebit)
            Me.TotalCredit.DataPropertyName = "TotalCredit"
            Me.TotalCredit.Name = "TotalCredit"
            Me.LedgerHeadTblDataGridView.Columns.Add(Me.TotalCredit)
            Me.LedAct.DataPropertyName = "LedAct"
            Me.LedAct.Name = "LedAct"
            Me.LedgerHeadTblDataGridView.Columns.Add(Me.LedAct)
            Me.LED_TITTLE.DataPropertyName = "LED_TITTLE"
            Me.LED_TITTLE.Name = "LED_TITTLE"
            Me.LedgerHeadTblDataGridView.Columns.Add(Me.LED_TITTLE)
            Me.LED_MAINGROUP.DataPropertyName = "LED_MAINGROUP"
            Me.LED_MAINGROUP.Name = "LED_MAINGROUP"
            Me.LedgerHeadTblDataGridView.Columns.Add(Me.LED_MAINGROUP)
            Me.LED_GROUP.DataPropertyName = "LED_GROUP"
            Me.LED_GROUP.Name = "LED_GROUP"
            Me.LedgerHeadTblDataGridView.Columns.Add(Me.LED_GROUP)
            Me.LED_SUBGROUP.DataPropertyName = "LED_SUBGROUP"
            Me.LED_SUBGROUP.Name = "LED_SUBGROUP"
            Me.LedgerHeadTblDataGridView.Columns.Add(Me.LED_SUBGROUP)
            Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
            Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
            Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
            Me.TreeView1.Name = "TreeView1"
            Me.TreeView1.Location = New System.Drawing.Point(480, 700)
            Me.Controls.Add(Me.TreeView1)
            Me.TextBox4.Name = "TextBox4"
            Me.TextBox4.Location = New System.Drawing.Point(640, 700)
            Me.Controls.Add(Me.TextBox4)
            Me.TextBox3.Name = "TextBox3"
            Me.TextBox3.Location = New System.Drawing.Point(800, 700)
            Me.Controls.Add(Me.TextBox3)
            Me.TextBox2.Name = "TextBox2"
            Me.TextBox2.Location = New System.Drawing.Point(0, 730)
            Me.Controls.Add(Me.TextBox2)
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.Location = New System.Drawing.Point(160, 730)
            Me.Controls.Add(Me.TextBox1)
            Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
            Me.TableLayoutPanel1.Location = New System.Drawing.Point(320, 730)
            Me.Controls.Add(Me.TableLayoutPanel1)
            Me.Panel2.Name = "Panel2"
            Me.Panel2.Location = New System.Drawing.Point(480, 730)
            Me.Controls.Add(Me.Panel2)
            Me.Panel3.Name = "Panel3"
            Me.Panel3.Location = New System.Drawing.Point(640, 730)
            Me.Controls.Add(Me.Panel3)
            Me.Panel10.Name = "Panel10"
            Me.Panel10.Location = New System.Drawing.Point(800, 730)
            Me.Controls.Add(Me.Panel10)
            Me.Button5.Name = "Button5"
            Me.Button5.Text = "Button5"
            Me.Button5.Location = New System.Drawing.Point(0, 760)
            Me.Controls.Add(Me.Button5)
            Me.pvrptgenat.Name = "pvrptgenat"
            Me.pvrptgenat.Text = "pvrptgenat"
            Me.pvrptgenat.Location = New System.Drawing.Point(160, 760)
            Me.Controls.Add(Me.pvrptgenat)
            Me.CloseBtn.Name = "CloseBtn"
            Me.CloseBtn.Text = "CloseBtn"
            Me.CloseBtn.Location = New System.Drawing.Point(320, 760)
            Me.Controls.Add(Me.CloseBtn)
            Me.pvdatebetween.Name = "pvdatebetween"
            Me.pvdatebetween.Text = "pvdatebetween"
            Me.pvdatebetween.Location = New System.Drawing.Point(480, 760)
            Me.Controls.Add(Me.pvdatebetween)
            Me.inclzerovaluechk.Name = "inclzerovaluechk"
            Me.inclzerovaluechk.Text = "inclzerovaluechk"
            Me.inclzerovaluechk.Location = New System.Drawing.Point(640, 760)
            Me.Controls.Add(Me.inclzerovaluechk)
            Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
            Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
            Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
            Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
            Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(0, 790)
            Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(900, 300)
            Me.Controls.Add(Me.LedgerMainTBLDataGridView)
            Me.FillByLedLedgerNameLedDateRangeToolStrip.Name = "FillByLedLedgerNameLedDateRangeToolStrip"
            Me.FillByLedLedgerNameLedDateRangeToolStrip.Location = New System.Drawing.Point(0, 1095)
            Me.Controls.Add(Me.FillByLedLedgerNameLedDateRangeToolStrip)
            Me.LedLedgerNameToolStripLabel.Name = "LedLedgerNameToolStripLabel"
            Me.LedLedgerNameToolStripLabel.Text = "LedLedgerNameToolStripLabel"
            Me.FillByLedLedgerNameLedDateRangeToolStrip.Items.Add(Me.LedLedgerNameToolStripLabel)
            Me.LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox"
            Me.FillByLedLedgerNameLedDateRangeToolStrip.Items.Add(Me.LedLedgerNameToolStripTextBox)
            Me.LedDateToolStripLabel.Name = "LedDateToolStripLabel"
            Me.LedDateToolStripLabel.Text = "LedDateToolStripLabel"
            Me.FillByLedLedgerNameLedDateRangeToolStrip.Items.Add(Me.LedDateToolStripLabel)
            Me.LedDateToolStripTextBox.Name = "LedDateToolStripTextBox"
            Me.FillByLedLedgerNameLedDateRangeToolStrip.Items.Add(Me.LedDateToolStripTextBox)
            Me.LedDate2ToolStripLabel.Name = "LedDate2ToolStripLabel"
            Me.LedDate2ToolStripLabel.Text = "LedDate2ToolStripLabel"
            Me.FillByLedLedgerNameLedDateRangeToolStrip.Items.Add(Me.LedDate2ToolStripLabel)
            Me.LedDate2ToolStripTextBox.Name = "LedDate2ToolStripTextBox"
            Me.FillByLedLedgerNameLedDateRangeToolStrip.Items.Add(Me.LedDate2ToolStripTextBox)
            Me.FillByLedLedgerNameLedDateRangeToolStripButton.Name = "FillByLedLedgerNameLedDateRangeToolStripButton"
            Me.FillByLedLedgerNameLedDateRangeToolStripButton.Text = "FillByLedLedgerNameLedDateRangeToolStripButton"
            Me.FillByLedLedgerNameLedDateRangeToolStrip.Items.Add(Me.FillByLedLedgerNameLedDateRangeToolStripButton)
            Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
            Me.LedgerMainTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn6)
            Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
            Me.LedgerMainTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn4)
            Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
            Me.LedgerMainTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn2)
            Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
            Me.LedgerMainTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn7)
            Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
            Me.LedgerMainTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn17)
            Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
            Me.LedgerMainTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn10)
            Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
            Me.LedgerMainTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn11)
            Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
            Me.LedgerMainTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn16)
            Me.Panel4.Name = "Panel4"
            Me.Panel4.Location = New System.Drawing.Point(160, 1095)
            Me.Controls.Add(Me.Panel4)
            Me.Panel6.Name = "Panel6"
            Me.Panel6.Location = New System.Drawing.Point(320, 1095)
            Me.Controls.Add(Me.Panel6)
            Me.TBId.DataPropertyName = "TBId"
            Me.TBId.Name = "TBId"
            Me.AccTBtblDataGridView.Columns.Add(Me.TBId)
            Me.DataGridViewTextBoxColumn5.DataPropertyName = "TBDate"
            Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
            Me.AccTBtblDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn5)
            Me.DataGridViewTextBoxColumn13.DataPropertyName = "TBParticulars"
            Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
            Me.AccTBtblDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn13)
            Me.LedGroup.DataPropertyName = "LedGroup"
            Me.LedGroup.Name = "LedGroup"
            Me.AccTBtblDataGridView.Columns.Add(Me.LedGroup)
            Me.PreviousPeriod.DataPropertyName = "PreviousPeriod"
            Me.PreviousPeriod.Name = "PreviousPeriod"
            Me.AccTBtblDataGridView.Columns.Add(Me.PreviousPeriod)
            Me.CurrentPeriod.DataPropertyName = "CurrentPeriod"
            Me.CurrentPeriod.Name = "CurrentPeriod"
            Me.AccTBtblDataGridView.Columns.Add(Me.CurrentPeriod)
            Me.DataGridViewTextBoxColumn14.DataPropertyName = "TBDr"
            Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
            Me.AccTBtblDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn14)
            Me.DataGridViewTextBoxColumn15.DataPropertyName = "TBCr"
            Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
            Me.AccTBtblDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn15)
            Me.AccLedgerName.DataPropertyName = "AccLedgerName"
            Me.AccLedgerName.Name = "AccLedgerName"
            Me.AccTBtblDataGridView.Columns.Add(Me.AccLedgerName)
            Me.Tittle.Name = "Tittle"
            Me.AccTBtblDataGridView.Columns.Add(Me.Tittle)
            Me.AccTBtblDataGridView.AllowUserToAddRows = False
            Me.AccTBtblDataGridView.AutoGenerateColumns = False
            Me.AccTBtblDataGridView.DataSource = Me.AccTBtblBindingSource
            Me.PandLEndDate.Name = "PandLEndDate"
            Me.PandLEndDate.Location = New System.Drawing.Point(480, 1095)
            Me.Controls.Add(Me.PandLEndDate)
            Me.FinancialYearTBLBindingSource.DataMember = "FinancialYearTBL"
            Me.FinancialYearTBLBindingSource.DataSource = Me.DordaFenDBDataSet
            Me.FinancialYearTBLTableAdapter.ClearBeforeFill = True
            Me.FinancialYearTBLDataGridView.Name = "FinancialYearTBLDataGridView"
            Me.FinancialYearTBLDataGridView.Location = New System.Drawing.Point(0, 1125)
            Me.FinancialYearTBLDataGridView.Size = New System.Drawing.Size(900, 300)
            Me.Controls.Add(Me.FinancialYearTBLDataGridView)
            Me.DataGridViewTextBoxColumn1.DataPropertyName = "FYID"
            Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn1)
            Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn3)
            Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn8)
            Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn9)
            Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn18)
            Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn19)
            Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn20)
            Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn21)
            Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn22)
            Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn23)
            Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn24)
            Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
            Me.FinancialYearTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn25)
            Me.FinancialYearTBLDataGridView.AllowUserToAddRows = False
            Me.FinancialYearTBLDataGridView.AutoGenerateColumns = False
            Me.FinancialYearTBLDataGridView.DataSource = Me.FinancialYearTBLBindingSource
            Me.YearEndBalanceTBLBindingSource.DataMember = "YearEndBalanceTBL"
            Me.YearEndBalanceTBLBindingSource.DataSource = Me.DordaFenDBDataSet
            Me.YearEndBalanceTBLTableAdapter.ClearBeforeFill = True
            Me.YearEndBalanceTBLDataGridView.Name = "YearEndBalanceTBLDataGridView"
            Me.YearEndBalanceTBLDataGridView.Location = New System.Drawing.Point(0, 1430)
            Me.YearEndBalanceTBLDataGridView.Size = New System.Drawing.Size(900, 300)
            Me.Controls.Add(Me.YearEndBalanceTBLDataGridView)
            Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
            Me.YearEndBalanceTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn26)
            Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
            Me.YearEndBalanceTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn27)
            Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
            Me.YearEndBalanceTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn28)
            Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
            Me.YearEndBalanceTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn29)
            Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
            Me.YearEndBalanceTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn30)
            Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
            Me.YearEndBalanceTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn31)
            Me.TabControl1.Name = "TabControl1"
            Me.TabControl1.Location = New System.Drawing.Point(0, 1735)
            Me.Controls.Add(Me.TabControl1)
            Me.TabPage1.Name = "TabPage1"
            Me.TabPage1.Text = "TabPage1"
            Me.TabControl1.TabPages.Add(Me.TabPage1)
            Me.Panel7.Name = "Panel7"
            Me.Panel7.Location = New System.Drawing.Point(160, 1735)
            Me.Controls.Add(Me.Panel7)
            Me.SummaryChk.Name = "SummaryChk"
            Me.SummaryChk.Text = "SummaryChk"
            Me.SummaryChk.Location = New System.Drawing.Point(320, 1735)
            Me.Controls.Add(Me.SummaryChk)
            Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
            Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
            Me.CompanyTBLTableAdapter.ClearBeforeFill = True
            Me.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView"
            Me.CompanyTBLDataGridView.Location = New System.Drawing.Point(0, 1765)
            Me.CompanyTBLDataGridView.Size = New System.Drawing.Size(900, 300)
            Me.Controls.Add(Me.CompanyTBLDataGridView)
            Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn32)
            Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn33)
            Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn34)
            Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn35)
            Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn36)
            Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn37)
            Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewImageColumn1)
            Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn38)
            Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn39)
            Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn40)
            Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn41)
            Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn42)
            Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn43)
            Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn44)
            Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn45)
            Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn46)
            Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn47)
            Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn48)
            Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn49)
            Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn50)
            Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn51)
            Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn52)
            Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn53)
            Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn54)
            Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn55)
            Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn56)
            Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn57)
            Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn58)
            Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn59)
            Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn60)
            Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn61)
            Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn62)
            Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn63)
            Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn64)
            Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn65)
            Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewImageColumn2)
            Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn66)
            Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn67)
            Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn68)
            Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn69)
            Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
            Me.CompanyTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn70)
            Me.ReportTittleBindingSource.DataMember = "ReportTittle"
            Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
            Me.ReportTittleTableAdapter.ClearBeforeFill = True
            Me.ReportTittleDataGridView.Name = "ReportTittleDataGridView"
            Me.ReportTittleDataGridView.Location = New System.Drawing.Point(0, 2070)
            Me.ReportTittleDataGridView.Size = New System.Drawing.Size(900, 300)
            Me.Controls.Add(Me.ReportTittleDataGridView)
            Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
            Me.ReportTittleDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn71)
            Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
            Me.ReportTittleDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn72)
            Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
            Me.ReportTittleDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn73)
            Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
            Me.ReportTittleDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn74)
            Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
            Me.ReportTittleDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn75)
            Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
            Me.ReportTittleDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn76)
            Me.pvtittle.Name = "pvtittle"
            Me.pvtittle.Text = "pvtittle"
            Me.pvtittle.Location = New System.Drawing.Point(0, 2375)
            Me.Controls.Add(Me.pvtittle)
            Me.LinkLabel1.Name = "LinkLabel1"
            Me.LinkLabel1.Text = "LinkLabel1"
            Me.LinkLabel1.Location = New System.Drawing.Point(160, 2375)
            Me.Controls.Add(Me.LinkLabel1)
            Me.notelbl.Name = "notelbl"
            Me.notelbl.Text = "notelbl"
            Me.notelbl.Location = New System.Drawing.Point(320, 2375)
            Me.Controls.Add(Me.notelbl)
            Me.Panel12.Name = "Panel12"
            Me.Panel12.Location = New System.Drawing.Point(480, 2375)
            Me.Controls.Add(Me.Panel12)
            Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
            Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
            Me.ReDesignTemplateToolStripMenuItem.Text = "ReDesignTemplateToolStripMenuItem"
            Me.ContextMenuStrip1.Items.Add(Me.ReDesignTemplateToolStripMenuItem)
            Me.DownloadTemplatesToolStripMenuItem.Name = "DownloadTemplatesToolStripMenuItem"
            Me.DownloadTemplatesToolStripMenuItem.Text = "DownloadTemplatesToolStripMenuItem"
            Me.ContextMenuStrip1.Items.Add(Me.DownloadTemplatesToolStripMenuItem)
            Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
            Me.DeleteTemplateToolStripMenuItem.Text = "DeleteTemplateToolStripMenuItem"
            Me.ContextMenuStrip1.Items.Add(Me.DeleteTemplateToolStripMenuItem)
            Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
            Me.RefreshTemplateToolStripMenuItem.Text = "RefreshTemplateToolStripMenuItem"
            Me.ContextMenuStrip1.Items.Add(Me.RefreshTemplateToolStripMenuItem)
            Me.OpenTemplateFolderToolStripMenuItem.Name = "OpenTemplateFolderToolStripMenuItem"
            Me.OpenTemplateFolderToolStripMenuItem.Text = "OpenTemplateFolderToolStripMenuItem"
            Me.ContextMenuStrip1.Items.Add(Me.OpenTemplateFolderToolStripMenuItem)
            Me.PLRadio.Name = "PLRadio"
            Me.PLRadio.Text = "PLRadio"
            Me.PLRadio.Location = New System.Drawing.Point(640, 2375)
            Me.Controls.Add(Me.PLRadio)
            Me.TbRadio.Name = "TbRadio"
            Me.TbRadio.Text = "TbRadio"
            Me.TbRadio.Location = New System.Drawing.Point(800, 2375)
            Me.Controls.Add(Me.TbRadio)
            Me.TabPage3.Name = "TabPage3"
            Me.TabPage3.Text = "TabPage3"
            Me.TabControl1.TabPages.Add(Me.TabPage3)
            Me.PandLVerticalTBLBindingSource.DataMember = "PandLVerticalTBL"
            Me.PandLVerticalTBLBindingSource.DataSource = Me.DordaFenDBDataSet
            Me.PandLVerticalTBLTableAdapter.ClearBeforeFill = True
            Me.PandLVerticalTBLDataGridView.Name = "PandLVerticalTBLDataGridView"
            Me.PandLVerticalTBLDataGridView.Location = New System.Drawing.Point(0, 2405)
            Me.PandLVerticalTBLDataGridView.Size = New System.Drawing.Size(900, 300)
            Me.Controls.Add(Me.PandLVerticalTBLDataGridView)
            Me.TreeView2.Name = "TreeView2"
            Me.TreeView2.Location = New System.Drawing.Point(0, 2710)
            Me.Controls.Add(Me.TreeView2)
            Me.TreeView3.Name = "TreeView3"
            Me.TreeView3.Location = New System.Drawing.Point(160, 2710)
            Me.Controls.Add(Me.TreeView3)
            Me.DirectIncCrTXT.Name = "DirectIncCrTXT"
            Me.DirectIncCrTXT.Location = New System.Drawing.Point(320, 2710)
            Me.Controls.Add(Me.DirectIncCrTXT)
            Me.DirectIncDrTXT.Name = "DirectIncDrTXT"
            Me.DirectIncDrTXT.Location = New System.Drawing.Point(480, 2710)
            Me.Controls.Add(Me.DirectIncDrTXT)
            Me.TreeView4.Name = "TreeView4"
            Me.TreeView4.Location = New System.Drawing.Point(640, 2710)
            Me.Controls.Add(Me.TreeView4)
            Me.DirectExpCrTxt.Name = "DirectExpCrTxt"
            Me.DirectExpCrTxt.Location = New System.Drawing.Point(800, 2710)
            Me.Controls.Add(Me.DirectExpCrTxt)
            Me.DirectExpDrTxt.Name = "DirectExpDrTxt"
            Me.DirectExpDrTxt.Location = New System.Drawing.Point(0, 2740)
            Me.Controls.Add(Me.DirectExpDrTxt)
            Me.IndirectIncCrTxt.Name = "IndirectIncCrTxt"
            Me.IndirectIncCrTxt.Location = New System.Drawing.Point(160, 2740)
            Me.Controls.Add(Me.IndirectIncCrTxt)
            Me.IndirectIncDrTxt.Name = "IndirectIncDrTxt"
            Me.IndirectIncDrTxt.Location = New System.Drawing.Point(320, 2740)
            Me.Controls.Add(Me.IndirectIncDrTxt)
            Me.TreeView5.Name = "TreeView5"
            Me.TreeView5.Location = New System.Drawing.Point(480, 2740)
            Me.Controls.Add(Me.TreeView5)
            Me.IndirectExpCrTxt.Name = "IndirectExpCrTxt"
            Me.IndirectExpCrTxt.Location = New System.Drawing.Point(640, 2740)
            Me.Controls.Add(Me.IndirectExpCrTxt)
            Me.IndirectExpDrTxt.Name = "IndirectExpDrTxt"
            Me.IndirectExpDrTxt.Location = New System.Drawing.Point(800, 2740)
            Me.Controls.Add(Me.IndirectExpDrTxt)
            Me.GrossProfitTxt.Name = "GrossProfitTxt"
            Me.GrossProfitTxt.Location = New System.Drawing.Point(0, 2770)
            Me.Controls.Add(Me.GrossProfitTxt)
            Me.IndirectIncTxt.Name = "IndirectIncTxt"
            Me.IndirectIncTxt.Location = New System.Drawing.Point(160, 2770)
            Me.Controls.Add(Me.IndirectIncTxt)
            Me.IndirectExpTxt.Name = "IndirectExpTxt"
            Me.IndirectExpTxt.Location = New System.Drawing.Point(320, 2770)
            Me.Controls.Add(Me.IndirectExpTxt)
            Me.DataGridViewTextBoxColumn87.DataPropertyName = "PnlTBId"
            Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
            Me.PandLVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn87)
            Me.DataGridViewTextBoxColumn88.DataPropertyName = "PnlTBDate"
            Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
            Me.PandLVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn88)
            Me.DataGridViewTextBoxColumn89.DataPropertyName = "PnlTBParticulars"
            Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
            Me.PandLVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn89)
            Me.DataGridViewTextBoxColumn93.DataPropertyName = "PnlLedGroup"
            Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
            Me.PandLVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn93)
            Me.DataGridViewTextBoxColumn95.DataPropertyName = "PnlPreviousPeriod"
            Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
            Me.PandLVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn95)
            Me.DataGridViewTextBoxColumn96.DataPropertyName = "PnlCurrentPeriod"
            Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
            Me.PandLVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn96)
            Me.DataGridViewTextBoxColumn90.DataPropertyName = "PnlTBDr"
            Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
            Me.PandLVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn90)
            Me.DataGridViewTextBoxColumn91.DataPropertyName = "PnlTBCr"
            Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
            Me.PandLVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn91)
            Me.DataGridViewTextBoxColumn94.DataPropertyName = "PnlAccLedgerName"
            Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
            Me.PandLVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn94)
            Me.Tittle2.Name = "Tittle2"
            Me.PandLVerticalTBLDataGridView.Columns.Add(Me.Tittle2)
            Me.PandLVerticalTBLDataGridView.AllowUserToAddRows = False
            Me.PandLVerticalTBLDataGridView.AutoGenerateColumns = False
            Me.PandLVerticalTBLDataGridView.DataSource = Me.PandLVerticalTBLBindingSource
            Me.TabControl2.Name = "TabControl2"
            Me.TabControl2.Location = New System.Drawing.Point(480, 2770)
            Me.Controls.Add(Me.TabControl2)
            Me.TabPage5.Name = "TabPage5"
            Me.TabPage5.Text = "TabPage5"
            Me.TabControl2.TabPages.Add(Me.TabPage5)
            Me.TabPage6.Name = "TabPage6"
            Me.TabPage6.Text = "TabPage6"
            Me.TabControl2.TabPages.Add(Me.TabPage6)
            Me.ReportViewer1.Name = "ReportViewer1"
            Me.ReportViewer1.Location = New System.Drawing.Point(640, 2770)
            Me.Controls.Add(Me.ReportViewer1)
            Me.Panel8.Name = "Panel8"
            Me.Panel8.Location = New System.Drawing.Point(800, 2770)
            Me.Controls.Add(Me.Panel8)
            Me.Panel11.Name = "Panel11"
            Me.Panel11.Location = New System.Drawing.Point(0, 2800)
            Me.Controls.Add(Me.Panel11)
            Me.Button53.Name = "Button53"
            Me.Button53.Text = "Button53"
            Me.Button53.Location = New System.Drawing.Point(160, 2800)
            Me.Controls.Add(Me.Button53)
            ' The statements' template combos and their preview buttons sit in view, in the row under the dates.
            Me.pvtemplatepreviewbtn.Name = "pvtemplatepreviewbtn"
            Me.pvtemplatepreviewbtn.Text = "pvtemplatepreviewbtn"
            Me.pvtemplatepreviewbtn.Location = New System.Drawing.Point(485, 365)
            Me.Controls.Add(Me.pvtemplatepreviewbtn)
            Me.pttempsettlink.Name = "pttempsettlink"
            Me.pttempsettlink.Text = "pttempsettlink"
            Me.pttempsettlink.Location = New System.Drawing.Point(480, 2800)
            Me.Controls.Add(Me.pttempsettlink)
            Me.pvtemplatescmb.Name = "pvtemplatescmb"
            Me.pvtemplatescmb.Location = New System.Drawing.Point(362, 365)
            Me.Controls.Add(Me.pvtemplatescmb)
            Me.Panel9.Name = "Panel9"
            Me.Panel9.Location = New System.Drawing.Point(800, 2800)
            Me.Controls.Add(Me.Panel9)
            Me.ToExcel.Name = "ToExcel"
            Me.ToExcel.Text = "ToExcel"
            Me.ToExcel.Location = New System.Drawing.Point(0, 2830)
            Me.Controls.Add(Me.ToExcel)
            Me.PrintBtn.Name = "PrintBtn"
            Me.PrintBtn.Text = "PrintBtn"
            Me.PrintBtn.Location = New System.Drawing.Point(160, 2830)
            Me.Controls.Add(Me.PrintBtn)
            Me.TabControl3.Name = "TabControl3"
            Me.TabControl3.Location = New System.Drawing.Point(320, 2830)
            Me.Controls.Add(Me.TabControl3)
            Me.TabPage2.Name = "TabPage2"
            Me.TabPage2.Text = "TabPage2"
            Me.TabControl3.TabPages.Add(Me.TabPage2)
            Me.TabPage7.Name = "TabPage7"
            Me.TabPage7.Text = "TabPage7"
            Me.TabControl3.TabPages.Add(Me.TabPage7)
            Me.ReportViewer2.Name = "ReportViewer2"
            Me.ReportViewer2.Location = New System.Drawing.Point(480, 2830)
            Me.Controls.Add(Me.ReportViewer2)
            Me.Panel13.Name = "Panel13"
            Me.Panel13.Location = New System.Drawing.Point(640, 2830)
            Me.Controls.Add(Me.Panel13)
            Me.Panel14.Name = "Panel14"
            Me.Panel14.Location = New System.Drawing.Point(800, 2830)
            Me.Controls.Add(Me.Panel14)
            Me.Button1.Name = "Button1"
            Me.Button1.Text = "Button1"
            Me.Button1.Location = New System.Drawing.Point(0, 2860)
            Me.Controls.Add(Me.Button1)
            Me.PandLPreviewBtn.Name = "PandLPreviewBtn"
            Me.PandLPreviewBtn.Text = "PandLPreviewBtn"
            Me.PandLPreviewBtn.Location = New System.Drawing.Point(685, 365)
            Me.Controls.Add(Me.PandLPreviewBtn)
            Me.LinkLabel2.Name = "LinkLabel2"
            Me.LinkLabel2.Text = "LinkLabel2"
            Me.LinkLabel2.Location = New System.Drawing.Point(320, 2860)
            Me.Controls.Add(Me.LinkLabel2)
            Me.PanLTemplateCombo.Name = "PanLTemplateCombo"
            Me.PanLTemplateCombo.Location = New System.Drawing.Point(562, 365)
            Me.Controls.Add(Me.PanLTemplateCombo)
            Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
            Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
            Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
            Me.ContextMenuStrip2.Items.Add(Me.ToolStripMenuItem1)
            Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
            Me.ToolStripMenuItem2.Text = "ToolStripMenuItem2"
            Me.ContextMenuStrip2.Items.Add(Me.ToolStripMenuItem2)
            Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
            Me.ToolStripMenuItem3.Text = "ToolStripMenuItem3"
            Me.ContextMenuStrip2.Items.Add(Me.ToolStripMenuItem3)
            Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
            Me.ToolStripMenuItem4.Text = "ToolStripMenuItem4"
            Me.ContextMenuStrip2.Items.Add(Me.ToolStripMenuItem4)
            Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
            Me.ToolStripMenuItem5.Text = "ToolStripMenuItem5"
            Me.ContextMenuStrip2.Items.Add(Me.ToolStripMenuItem5)
            Me.GridBtn.Name = "GridBtn"
            Me.GridBtn.Text = "GridBtn"
            Me.GridBtn.Location = New System.Drawing.Point(640, 2860)
            Me.Controls.Add(Me.GridBtn)
            Me.BSRadio.Name = "BSRadio"
            Me.BSRadio.Text = "BSRadio"
            Me.BSRadio.Location = New System.Drawing.Point(800, 2860)
            Me.Controls.Add(Me.BSRadio)
            Me.TabPage4.Name = "TabPage4"
            Me.TabPage4.Text = "TabPage4"
            Me.TabControl3.TabPages.Add(Me.TabPage4)
            Me.TabControl4.Name = "TabControl4"
            Me.TabControl4.Location = New System.Drawing.Point(0, 2890)
            Me.Controls.Add(Me.TabControl4)
            Me.TabPage8.Name = "TabPage8"
            Me.TabPage8.Text = "TabPage8"
            Me.TabControl4.TabPages.Add(Me.TabPage8)
            Me.TabPage9.Name = "TabPage9"
            Me.TabPage9.Text = "TabPage9"
            Me.TabControl4.TabPages.Add(Me.TabPage9)
            Me.BalanceSheetVerticalTBLBindingSource.DataMember = "BalanceSheetVerticalTBL"
            Me.BalanceSheetVerticalTBLBindingSource.DataSource = Me.DordaFenDBDataSet
            Me.BalanceSheetVerticalTBLTableAdapter.ClearBeforeFill = True
            Me.BalanceSheetVerticalTBLDataGridView.Name = "BalanceSheetVerticalTBLDataGridView"
            Me.BalanceSheetVerticalTBLDataGridView.Location = New System.Drawing.Point(0, 2920)
            Me.BalanceSheetVerticalTBLDataGridView.Size = New System.Drawing.Size(900, 300)
            Me.Controls.Add(Me.BalanceSheetVerticalTBLDataGridView)
            Me.TreeView8.Name = "TreeView8"
            Me.TreeView8.Location = New System.Drawing.Point(0, 3225)
            Me.Controls.Add(Me.TreeView8)
            Me.TreeView7.Name = "TreeView7"
            Me.TreeView7.Location = New System.Drawing.Point(160, 3225)
            Me.Controls.Add(Me.TreeView7)
            Me.TreeView6.Name = "TreeView6"
            Me.TreeView6.Location = New System.Drawing.Point(320, 3225)
            Me.Controls.Add(Me.TreeView6)
            Me.TabPage10.Name = "TabPage10"
            Me.TabPage10.Text = "TabPage10"
            Me.TabControl4.TabPages.Add(Me.TabPage10)
            Me.AssetCrTxt.Name = "AssetCrTxt"
            Me.AssetCrTxt.Location = New System.Drawing.Point(480, 3225)
            Me.Controls.Add(Me.AssetCrTxt)
            Me.AssetDrTxt.Name = "AssetDrTxt"
            Me.AssetDrTxt.Location = New System.Drawing.Point(640, 3225)
            Me.Controls.Add(Me.AssetDrTxt)
            Me.EquityCrTxt.Name = "EquityCrTxt"
            Me.EquityCrTxt.Location = New System.Drawing.Point(800, 3225)
            Me.Controls.Add(Me.EquityCrTxt)
            Me.EquityDrTxt.Name = "EquityDrTxt"
            Me.EquityDrTxt.Location = New System.Drawing.Point(0, 3255)
            Me.Controls.Add(Me.EquityDrTxt)
            Me.LiabilityCrTxt.Name = "LiabilityCrTxt"
            Me.LiabilityCrTxt.Location = New System.Drawing.Point(160, 3255)
            Me.Controls.Add(Me.LiabilityCrTxt)
            Me.LiabilityDrTxt.Name = "LiabilityDrTxt"
            Me.LiabilityDrTxt.Location = New System.Drawing.Point(320, 3255)
            Me.Controls.Add(Me.LiabilityDrTxt)
            Me.NetProfitTxt.Name = "NetProfitTxt"
            Me.NetProfitTxt.Location = New System.Drawing.Point(480, 3255)
            Me.Controls.Add(Me.NetProfitTxt)
            Me.DataGridViewTextBoxColumn77.DataPropertyName = "BSTBId"
            Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
            Me.BalanceSheetVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn77)
            Me.DataGridViewTextBoxColumn78.DataPropertyName = "BSTBDate"
            Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
            Me.BalanceSheetVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn78)
            Me.DataGridViewTextBoxColumn79.DataPropertyName = "BSTBParticulars"
            Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
            Me.BalanceSheetVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn79)
            Me.DataGridViewTextBoxColumn83.DataPropertyName = "BSLedGroup"
            Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
            Me.BalanceSheetVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn83)
            Me.DataGridViewTextBoxColumn85.DataPropertyName = "BSPreviousPeriod"
            Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
            Me.BalanceSheetVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn85)
            Me.DataGridViewTextBoxColumn86.DataPropertyName = "BSCurrentPeriod"
            Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
            Me.BalanceSheetVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn86)
            Me.DataGridViewTextBoxColumn80.DataPropertyName = "BSTBDr"
            Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
            Me.BalanceSheetVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn80)
            Me.DataGridViewTextBoxColumn81.DataPropertyName = "BSTBCr"
            Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
            Me.BalanceSheetVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn81)
            Me.DataGridViewTextBoxColumn84.DataPropertyName = "BSAccLedgerName"
            Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
            Me.BalanceSheetVerticalTBLDataGridView.Columns.Add(Me.DataGridViewTextBoxColumn84)
            Me.BSTittle2.Name = "BSTittle2"
            Me.BalanceSheetVerticalTBLDataGridView.Columns.Add(Me.BSTittle2)
            Me.BalanceSheetVerticalTBLDataGridView.AllowUserToAddRows = False
            Me.BalanceSheetVerticalTBLDataGridView.AutoGenerateColumns = False
            Me.BalanceSheetVerticalTBLDataGridView.DataSource = Me.BalanceSheetVerticalTBLBindingSource
            Me.ReportViewer3.Name = "ReportViewer3"
            Me.ReportViewer3.Location = New System.Drawing.Point(640, 3255)
            Me.Controls.Add(Me.ReportViewer3)
            Me.Panel15.Name = "Panel15"
            Me.Panel15.Location = New System.Drawing.Point(800, 3255)
            Me.Controls.Add(Me.Panel15)
            Me.Panel16.Name = "Panel16"
            Me.Panel16.Location = New System.Drawing.Point(0, 3285)
            Me.Controls.Add(Me.Panel16)
            Me.Button3.Name = "Button3"
            Me.Button3.Text = "Button3"
            Me.Button3.Location = New System.Drawing.Point(160, 3285)
            Me.Controls.Add(Me.Button3)
            Me.BSPreviewBtn.Name = "BSPreviewBtn"
            Me.BSPreviewBtn.Text = "BSPreviewBtn"
            Me.BSPreviewBtn.Location = New System.Drawing.Point(885, 365)
            Me.Controls.Add(Me.BSPreviewBtn)
            Me.LinkLabel3.Name = "LinkLabel3"
            Me.LinkLabel3.Text = "LinkLabel3"
            Me.LinkLabel3.Location = New System.Drawing.Point(480, 3285)
            Me.Controls.Add(Me.LinkLabel3)
            Me.BSTemplateCombo.Name = "BSTemplateCombo"
            Me.BSTemplateCombo.Location = New System.Drawing.Point(762, 365)
            Me.Controls.Add(Me.BSTemplateCombo)
            Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
            Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
            Me.ToolStripMenuItem6.Text = "ToolStripMenuItem6"
            Me.ContextMenuStrip3.Items.Add(Me.ToolStripMenuItem6)
            Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
            Me.ToolStripMenuItem7.Text = "ToolStripMenuItem7"
            Me.ContextMenuStrip3.Items.Add(Me.ToolStripMenuItem7)
            Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
            Me.ToolStripMenuItem8.Text = "ToolStripMenuItem8"
            Me.ContextMenuStrip3.Items.Add(Me.ToolStripMenuItem8)
            Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
            Me.ToolStripMenuItem9.Text = "ToolStripMenuItem9"
            Me.ContextMenuStrip3.Items.Add(Me.ToolStripMenuItem9)
            Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
            Me.ToolStripMenuItem10.Text = "ToolStripMenuItem10"
            Me.ContextMenuStrip3.Items.Add(Me.ToolStripMenuItem10)
            Me.MoreChk.Name = "MoreChk"
            Me.MoreChk.Text = "MoreChk"
            Me.MoreChk.Location = New System.Drawing.Point(800, 3285)
            Me.Controls.Add(Me.MoreChk)
            Me.TabControl5.Name = "TabControl5"
            Me.TabControl5.Location = New System.Drawing.Point(0, 3315)
            Me.Controls.Add(Me.TabControl5)
            Me.TabPage11.Name = "TabPage11"
            Me.TabPage11.Text = "TabPage11"
            Me.TabControl5.TabPages.Add(Me.TabPage11)
            Me.TabPage12.Name = "TabPage12"
            Me.TabPage12.Text = "TabPage12"
            Me.TabControl5.TabPages.Add(Me.TabPage12)
            Me.Panel5.Name = "Panel5"
            Me.Panel5.Location = New System.Drawing.Point(160, 3315)
            Me.Controls.Add(Me.Panel5)
            Me.OpeningBalLBL.Name = "OpeningBalLBL"
            Me.OpeningBalLBL.Text = "OpeningBalLBL"
            Me.OpeningBalLBL.Location = New System.Drawing.Point(320, 3315)
            Me.Controls.Add(Me.OpeningBalLBL)
            Me.Panel17.Name = "Panel17"
            Me.Panel17.Location = New System.Drawing.Point(480, 3315)
            Me.Controls.Add(Me.Panel17)
            Me.ReportViewer4.Name = "ReportViewer4"
            Me.ReportViewer4.Location = New System.Drawing.Point(640, 3315)
            Me.Controls.Add(Me.ReportViewer4)
            Me.Panel18.Name = "Panel18"
            Me.Panel18.Location = New System.Drawing.Point(800, 3315)
            Me.Controls.Add(Me.Panel18)
            Me.Button4.Name = "Button4"
            Me.Button4.Text = "Button4"
            Me.Button4.Location = New System.Drawing.Point(0, 3345)
            Me.Controls.Add(Me.Button4)
            Me.TemplateCmb.Name = "TemplateCmb"
            Me.TemplateCmb.Location = New System.Drawing.Point(160, 3345)
            Me.Controls.Add(Me.TemplateCmb)
            Me.Button7.Name = "Button7"
            Me.Button7.Text = "Button7"
            Me.Button7.Location = New System.Drawing.Point(320, 3345)
            Me.Controls.Add(Me.Button7)
            Me.ExportBtn.Name = "ExportBtn"
            Me.ExportBtn.Text = "ExportBtn"
            Me.ExportBtn.Location = New System.Drawing.Point(480, 3345)
            Me.Controls.Add(Me.ExportBtn)
            Me.AutoScroll = True
            Me.ClientSize = New System.Drawing.Size(980, 640)
            Me.Name = "FinanceReportFrm"
            Me.Text = "FinanceReportFrm"
            Me.ResumeLayout(False)
            Me.PerformLayout()
        End Sub

    End Class
End Namespace
