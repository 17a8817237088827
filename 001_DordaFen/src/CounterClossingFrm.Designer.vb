Partial Class CounterClossingFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim RptIDLabel As System.Windows.Forms.Label
        Dim RptBranchLabel As System.Windows.Forms.Label
        Dim RptTittleLabel As System.Windows.Forms.Label
        Dim RptDateFrmAndToLabel As System.Windows.Forms.Label
        Dim ReportGeneratedAtLabel As System.Windows.Forms.Label
        Dim OpeningBalanceLabel As System.Windows.Forms.Label
        Dim RptIDLabel1 As System.Windows.Forms.Label
        Dim RptBranchLabel1 As System.Windows.Forms.Label
        Dim RptTittleLabel1 As System.Windows.Forms.Label
        Dim RptDateFrmAndToLabel1 As System.Windows.Forms.Label
        Dim ReportGeneratedAtLabel1 As System.Windows.Forms.Label
        Dim OpeningBalanceLabel1 As System.Windows.Forms.Label
        Dim LedNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CounterClossingFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CounterClossingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CounterTrSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CounterUserLoginBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.LedgerMainTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LedgerMainTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ledger2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedVoucherType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.VeryOldDate = New System.Windows.Forms.DateTimePicker()
        Me.StartDateMin1 = New System.Windows.Forms.DateTimePicker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.OpBal = New System.Windows.Forms.Label()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.adduseractivity = New System.Windows.Forms.Button()
        Me.pdcpickerstart = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.LedNameTextBox = New System.Windows.Forms.TextBox()
        Me.loadtransactions = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.pdcpicker = New System.Windows.Forms.DateTimePicker()
        Me.loadDT = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RptBranchTextBox1 = New System.Windows.Forms.TextBox()
        Me.RptIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.RptTittleTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RptDateFrmAndToTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ReportGeneratedAtTextBox1 = New System.Windows.Forms.TextBox()
        Me.OpeningBalanceTextBox1 = New System.Windows.Forms.TextBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cltxt = New System.Windows.Forms.TextBox()
        Me.optxt = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Collection = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TemplateCmb = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.DashBordCalcTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.RptIDTextBox = New System.Windows.Forms.TextBox()
        Me.RptBranchTextBox = New System.Windows.Forms.TextBox()
        Me.RptTittleTextBox = New System.Windows.Forms.TextBox()
        Me.RptDateFrmAndToTextBox = New System.Windows.Forms.TextBox()
        Me.ReportGeneratedAtTextBox = New System.Windows.Forms.TextBox()
        Me.OpeningBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.TotalBtn = New System.Windows.Forms.PictureBox()
        Me.clickload = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.pvtemplagridbtn = New System.Windows.Forms.Button()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.FillByLedLedgerNameStatementToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerNameStatementToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerNameLedBranchLedgerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerNameLedBranchLedDateToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByLedLedgerNameLedDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDateToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedDateToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDate2ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedDate2ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerNameLedDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReDesignTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportNewTemplatesFromStoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportTemplatesFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FillByLedNameAnyWhereToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedNameAnyWhereToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.SerchTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.GridPnl = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.CounterTrSummaryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.CounterUserLoginDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.UserAct = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.CounterClossingDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statementhead = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.balancetxt = New System.Windows.Forms.Label()
        Me.totalcr = New System.Windows.Forms.Label()
        Me.totaldr = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.showtimer = New System.Windows.Forms.Timer(Me.components)
        Me.FillByEqlLedNameToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByEqlLedNameToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CounterClossingTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CounterClossingTableAdapter()
        Me.CounterTrSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CounterTrSummaryTableAdapter()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.FillByMSDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSBranchDaterangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDateToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSDateToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDate2ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSDate2ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSBranchDaterangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CounterUserLoginTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CounterUserLoginTableAdapter()
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ConUserToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ConUserToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ConUsrDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ConUsrDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ConUsrBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ConUsrBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ConUsrLedgerToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ConUsrLedgerToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByLedAccountSpecificToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedAccountSpecificToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedAccountSpecificToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedAccountSpecificToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PRINTPNL = New System.Windows.Forms.Panel()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        RptIDLabel = New System.Windows.Forms.Label()
        RptBranchLabel = New System.Windows.Forms.Label()
        RptTittleLabel = New System.Windows.Forms.Label()
        RptDateFrmAndToLabel = New System.Windows.Forms.Label()
        ReportGeneratedAtLabel = New System.Windows.Forms.Label()
        OpeningBalanceLabel = New System.Windows.Forms.Label()
        RptIDLabel1 = New System.Windows.Forms.Label()
        RptBranchLabel1 = New System.Windows.Forms.Label()
        RptTittleLabel1 = New System.Windows.Forms.Label()
        RptDateFrmAndToLabel1 = New System.Windows.Forms.Label()
        ReportGeneratedAtLabel1 = New System.Windows.Forms.Label()
        OpeningBalanceLabel1 = New System.Windows.Forms.Label()
        LedNameLabel = New System.Windows.Forms.Label()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CounterClossingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CounterTrSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CounterUserLoginBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerMainTBLBindingNavigator.SuspendLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.FillByLedLedgerNameStatementToolStrip.SuspendLayout()
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip.SuspendLayout()
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.SuspendLayout()
        Me.FillByLedLedgerNameLedDateRangeToolStrip.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.FillByLedNameAnyWhereToolStrip.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GridPnl.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.CounterTrSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.CounterUserLoginDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.CounterClossingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        Me.FillByEqlLedNameToolStrip.SuspendLayout()
        Me.FillByMSDateRangeToolStrip.SuspendLayout()
        Me.FillByMSBranchDaterangeToolStrip.SuspendLayout()
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.SuspendLayout()
        Me.FillByLedAccountSpecificToolStrip.SuspendLayout()
        Me.PRINTPNL.SuspendLayout()
        Me.SuspendLayout()
        '
        'RptIDLabel
        '
        RptIDLabel.AutoSize = True
        RptIDLabel.Location = New System.Drawing.Point(853, 346)
        RptIDLabel.Name = "RptIDLabel"
        RptIDLabel.Size = New System.Drawing.Size(41, 13)
        RptIDLabel.TabIndex = 0
        RptIDLabel.Text = "Rpt ID:"
        '
        'RptBranchLabel
        '
        RptBranchLabel.AutoSize = True
        RptBranchLabel.Location = New System.Drawing.Point(853, 372)
        RptBranchLabel.Name = "RptBranchLabel"
        RptBranchLabel.Size = New System.Drawing.Size(64, 13)
        RptBranchLabel.TabIndex = 2
        RptBranchLabel.Text = "Rpt Branch:"
        '
        'RptTittleLabel
        '
        RptTittleLabel.AutoSize = True
        RptTittleLabel.Location = New System.Drawing.Point(853, 398)
        RptTittleLabel.Name = "RptTittleLabel"
        RptTittleLabel.Size = New System.Drawing.Size(53, 13)
        RptTittleLabel.TabIndex = 4
        RptTittleLabel.Text = "Rpt Tittle:"
        '
        'RptDateFrmAndToLabel
        '
        RptDateFrmAndToLabel.AutoSize = True
        RptDateFrmAndToLabel.Location = New System.Drawing.Point(853, 424)
        RptDateFrmAndToLabel.Name = "RptDateFrmAndToLabel"
        RptDateFrmAndToLabel.Size = New System.Drawing.Size(111, 13)
        RptDateFrmAndToLabel.TabIndex = 6
        RptDateFrmAndToLabel.Text = "Rpt Date Frm And To:"
        '
        'ReportGeneratedAtLabel
        '
        ReportGeneratedAtLabel.AutoSize = True
        ReportGeneratedAtLabel.Location = New System.Drawing.Point(853, 450)
        ReportGeneratedAtLabel.Name = "ReportGeneratedAtLabel"
        ReportGeneratedAtLabel.Size = New System.Drawing.Size(108, 13)
        ReportGeneratedAtLabel.TabIndex = 8
        ReportGeneratedAtLabel.Text = "Report Generated At:"
        '
        'OpeningBalanceLabel
        '
        OpeningBalanceLabel.AutoSize = True
        OpeningBalanceLabel.Location = New System.Drawing.Point(853, 476)
        OpeningBalanceLabel.Name = "OpeningBalanceLabel"
        OpeningBalanceLabel.Size = New System.Drawing.Size(92, 13)
        OpeningBalanceLabel.TabIndex = 10
        OpeningBalanceLabel.Text = "Opening Balance:"
        '
        'RptIDLabel1
        '
        RptIDLabel1.AutoSize = True
        RptIDLabel1.Location = New System.Drawing.Point(321, 22)
        RptIDLabel1.Name = "RptIDLabel1"
        RptIDLabel1.Size = New System.Drawing.Size(41, 13)
        RptIDLabel1.TabIndex = 0
        RptIDLabel1.Text = "Rpt ID:"
        '
        'RptBranchLabel1
        '
        RptBranchLabel1.AutoSize = True
        RptBranchLabel1.Location = New System.Drawing.Point(251, 45)
        RptBranchLabel1.Name = "RptBranchLabel1"
        RptBranchLabel1.Size = New System.Drawing.Size(64, 13)
        RptBranchLabel1.TabIndex = 2
        RptBranchLabel1.Text = "Rpt Branch:"
        '
        'RptTittleLabel1
        '
        RptTittleLabel1.AutoSize = True
        RptTittleLabel1.Location = New System.Drawing.Point(251, 71)
        RptTittleLabel1.Name = "RptTittleLabel1"
        RptTittleLabel1.Size = New System.Drawing.Size(53, 13)
        RptTittleLabel1.TabIndex = 4
        RptTittleLabel1.Text = "Rpt Tittle:"
        '
        'RptDateFrmAndToLabel1
        '
        RptDateFrmAndToLabel1.AutoSize = True
        RptDateFrmAndToLabel1.Location = New System.Drawing.Point(251, 97)
        RptDateFrmAndToLabel1.Name = "RptDateFrmAndToLabel1"
        RptDateFrmAndToLabel1.Size = New System.Drawing.Size(111, 13)
        RptDateFrmAndToLabel1.TabIndex = 6
        RptDateFrmAndToLabel1.Text = "Rpt Date Frm And To:"
        '
        'ReportGeneratedAtLabel1
        '
        ReportGeneratedAtLabel1.AutoSize = True
        ReportGeneratedAtLabel1.Location = New System.Drawing.Point(251, 123)
        ReportGeneratedAtLabel1.Name = "ReportGeneratedAtLabel1"
        ReportGeneratedAtLabel1.Size = New System.Drawing.Size(108, 13)
        ReportGeneratedAtLabel1.TabIndex = 8
        ReportGeneratedAtLabel1.Text = "Report Generated At:"
        '
        'OpeningBalanceLabel1
        '
        OpeningBalanceLabel1.AutoSize = True
        OpeningBalanceLabel1.Location = New System.Drawing.Point(251, 149)
        OpeningBalanceLabel1.Name = "OpeningBalanceLabel1"
        OpeningBalanceLabel1.Size = New System.Drawing.Size(92, 13)
        OpeningBalanceLabel1.TabIndex = 10
        OpeningBalanceLabel1.Text = "Opening Balance:"
        '
        'LedNameLabel
        '
        LedNameLabel.AutoSize = True
        LedNameLabel.Location = New System.Drawing.Point(85, 50)
        LedNameLabel.Name = "LedNameLabel"
        LedNameLabel.Size = New System.Drawing.Size(59, 13)
        LedNameLabel.TabIndex = 395
        LedNameLabel.Text = "Led Name:"
        '
        'ReportTittleBindingSource
        '
        Me.ReportTittleBindingSource.DataMember = "ReportTittle"
        Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CounterClossingBindingSource
        '
        Me.CounterClossingBindingSource.DataMember = "CounterClossing"
        Me.CounterClossingBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CounterTrSummaryBindingSource
        '
        Me.CounterTrSummaryBindingSource.DataMember = "CounterTrSummary"
        Me.CounterTrSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CounterUserLoginBindingSource
        '
        Me.CounterUserLoginBindingSource.DataMember = "CounterUserLogin"
        Me.CounterUserLoginBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLTableAdapter
        '
        Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.CLTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.CLTraSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Nothing
        Me.TableAdapterManager.CounterClossingTableAdapter = Nothing
        Me.TableAdapterManager.CounterTrSummaryTableAdapter = Nothing
        Me.TableAdapterManager.CounterUserLoginTableAdapter = Nothing
        Me.TableAdapterManager.CountryListTBLTableAdapter = Nothing
        Me.TableAdapterManager.CurrencyHeadTableAdapter = Nothing
        Me.TableAdapterManager.CusTAndCTableAdapter = Nothing
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Me.LedgerHeadTblTableAdapter
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Me.LedgerMainTBLTableAdapter
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.MOPBankSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPCreditSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPEmployeeSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPUserSummaryTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.OrderMgmtTableAdapter = Nothing
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
        Me.TableAdapterManager.PartyDataTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectItemHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectLabelsTBLTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SectionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsLedTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StkRptWidthRpTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.SummarisedTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.SummariseSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TradingAccountTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'LedgerMainTBLBindingNavigator
        '
        Me.LedgerMainTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerMainTBLBindingNavigator.BindingSource = Me.LedgerMainTBLBindingSource
        Me.LedgerMainTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerMainTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerMainTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerMainTBLBindingNavigatorSaveItem})
        Me.LedgerMainTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerMainTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerMainTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerMainTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerMainTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerMainTBLBindingNavigator.Name = "LedgerMainTBLBindingNavigator"
        Me.LedgerMainTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerMainTBLBindingNavigator.Size = New System.Drawing.Size(1169, 25)
        Me.LedgerMainTBLBindingNavigator.TabIndex = 0
        Me.LedgerMainTBLBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerMainTBLBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'LedgerMainTBLBindingNavigatorSaveItem
        '
        Me.LedgerMainTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerMainTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerMainTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerMainTBLBindingNavigatorSaveItem.Name = "LedgerMainTBLBindingNavigatorSaveItem"
        Me.LedgerMainTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerMainTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.Ledger2, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.LedVoucherType, Me.LedID})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(0, 220)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.ReadOnly = True
        Me.LedgerMainTBLDataGridView.RowHeadersVisible = False
        Me.LedgerMainTBLDataGridView.RowTemplate.Height = 26
        Me.LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(243, 77)
        Me.LedgerMainTBLDataGridView.TabIndex = 1
        Me.LedgerMainTBLDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedDate"
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LedReconDate"
        Me.DataGridViewTextBoxColumn22.HeaderText = "StatementDt"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LedReconStatus"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 80
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LedReconDescription"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "LedChqDate"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ChqueDate"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        Me.DataGridViewTextBoxColumn21.Width = 80
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LedChqNo"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Chq No."
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn20.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedBranch"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Vc No."
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 75
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ledger"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'Ledger2
        '
        Me.Ledger2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Ledger2.DataPropertyName = "Ledger2"
        Me.Ledger2.HeaderText = "Ledger"
        Me.Ledger2.MinimumWidth = 100
        Me.Ledger2.Name = "Ledger2"
        Me.Ledger2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedDr"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn8.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedCr"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn9.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LedBalance"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn10.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'LedVoucherType
        '
        Me.LedVoucherType.DataPropertyName = "LedVoucherType"
        Me.LedVoucherType.HeaderText = "LedVoucherType"
        Me.LedVoucherType.Name = "LedVoucherType"
        Me.LedVoucherType.ReadOnly = True
        Me.LedVoucherType.Visible = False
        '
        'LedID
        '
        Me.LedID.DataPropertyName = "LedID"
        Me.LedID.HeaderText = "LedID"
        Me.LedID.Name = "LedID"
        Me.LedID.ReadOnly = True
        Me.LedID.Visible = False
        '
        'StartDate
        '
        Me.StartDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(102, 206)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(153, 26)
        Me.StartDate.TabIndex = 3
        '
        'EndDate
        '
        Me.EndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(102, 238)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(153, 26)
        Me.EndDate.TabIndex = 4
        '
        'VeryOldDate
        '
        Me.VeryOldDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.VeryOldDate.Location = New System.Drawing.Point(36, 27)
        Me.VeryOldDate.Name = "VeryOldDate"
        Me.VeryOldDate.Size = New System.Drawing.Size(123, 20)
        Me.VeryOldDate.TabIndex = 8
        Me.VeryOldDate.Value = New Date(1800, 4, 11, 0, 0, 0, 0)
        '
        'StartDateMin1
        '
        Me.StartDateMin1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDateMin1.Location = New System.Drawing.Point(36, 53)
        Me.StartDateMin1.Name = "StartDateMin1"
        Me.StartDateMin1.Size = New System.Drawing.Size(123, 20)
        Me.StartDateMin1.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.OpBal)
        Me.Panel1.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.Panel1.Controls.Add(LedNameLabel)
        Me.Panel1.Controls.Add(Me.adduseractivity)
        Me.Panel1.Controls.Add(Me.pdcpickerstart)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Controls.Add(Me.LedNameTextBox)
        Me.Panel1.Controls.Add(Me.loadtransactions)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.pdcpicker)
        Me.Panel1.Controls.Add(Me.loadDT)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 14)
        Me.Panel1.TabIndex = 402
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(138, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 39)
        Me.Label3.TabIndex = 393
        Me.Label3.Text = "Opening : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OpBal
        '
        Me.OpBal.BackColor = System.Drawing.Color.White
        Me.OpBal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.OpBal.ForeColor = System.Drawing.Color.Black
        Me.OpBal.Location = New System.Drawing.Point(210, 36)
        Me.OpBal.Name = "OpBal"
        Me.OpBal.Size = New System.Drawing.Size(126, 39)
        Me.OpBal.TabIndex = 391
        Me.OpBal.Text = "0"
        Me.OpBal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn39})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(124, 136)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(69, 55)
        Me.TransactionSingleTBLDataGridView.TabIndex = 397
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MSVoucherName"
        Me.DataGridViewTextBoxColumn28.HeaderText = "MSVoucherName"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "MSParyt"
        Me.DataGridViewTextBoxColumn31.HeaderText = "MSParyt"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "MSNetTotal"
        Me.DataGridViewTextBoxColumn49.HeaderText = "MSNetTotal"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "MSMOPCashAmt"
        Me.DataGridViewTextBoxColumn53.HeaderText = "MSMOPCashAmt"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "MSMOPBankAmt"
        Me.DataGridViewTextBoxColumn55.HeaderText = "MSMOPBankAmt"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "MSMOPCreditAmt"
        Me.DataGridViewTextBoxColumn57.HeaderText = "MSMOPCreditAmt"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MSProfitTotal"
        Me.DataGridViewTextBoxColumn50.HeaderText = "MSProfitTotal"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "MSBranch"
        Me.DataGridViewTextBoxColumn39.HeaderText = "MSBranch"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'adduseractivity
        '
        Me.adduseractivity.Location = New System.Drawing.Point(105, 98)
        Me.adduseractivity.Name = "adduseractivity"
        Me.adduseractivity.Size = New System.Drawing.Size(39, 24)
        Me.adduseractivity.TabIndex = 421
        Me.adduseractivity.Text = "Load"
        Me.adduseractivity.UseVisualStyleBackColor = True
        '
        'pdcpickerstart
        '
        Me.pdcpickerstart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.pdcpickerstart.Location = New System.Drawing.Point(24, 10)
        Me.pdcpickerstart.Name = "pdcpickerstart"
        Me.pdcpickerstart.Size = New System.Drawing.Size(109, 20)
        Me.pdcpickerstart.TabIndex = 412
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker2.Location = New System.Drawing.Point(42, 62)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(32, 20)
        Me.DateTimePicker2.TabIndex = 420
        '
        'LedNameTextBox
        '
        Me.LedNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedName", True))
        Me.LedNameTextBox.Location = New System.Drawing.Point(80, 65)
        Me.LedNameTextBox.Name = "LedNameTextBox"
        Me.LedNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedNameTextBox.TabIndex = 396
        '
        'loadtransactions
        '
        Me.loadtransactions.Location = New System.Drawing.Point(58, 98)
        Me.loadtransactions.Name = "loadtransactions"
        Me.loadtransactions.Size = New System.Drawing.Size(42, 24)
        Me.loadtransactions.TabIndex = 397
        Me.loadtransactions.Text = "Load"
        Me.loadtransactions.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(3, 62)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(33, 20)
        Me.DateTimePicker1.TabIndex = 419
        '
        'pdcpicker
        '
        Me.pdcpicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.pdcpicker.Location = New System.Drawing.Point(24, 39)
        Me.pdcpicker.Name = "pdcpicker"
        Me.pdcpicker.Size = New System.Drawing.Size(109, 20)
        Me.pdcpicker.TabIndex = 406
        '
        'loadDT
        '
        Me.loadDT.Location = New System.Drawing.Point(3, 98)
        Me.loadDT.Name = "loadDT"
        Me.loadDT.Size = New System.Drawing.Size(50, 24)
        Me.loadDT.TabIndex = 396
        Me.loadDT.Text = "Load"
        Me.loadDT.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(RptBranchLabel1)
        Me.GroupBox1.Controls.Add(RptIDLabel1)
        Me.GroupBox1.Controls.Add(Me.RptBranchTextBox1)
        Me.GroupBox1.Controls.Add(RptTittleLabel1)
        Me.GroupBox1.Controls.Add(Me.RptIDTextBox1)
        Me.GroupBox1.Controls.Add(Me.RptTittleTextBox1)
        Me.GroupBox1.Controls.Add(RptDateFrmAndToLabel1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.RptDateFrmAndToTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(ReportGeneratedAtLabel1)
        Me.GroupBox1.Controls.Add(Me.VeryOldDate)
        Me.GroupBox1.Controls.Add(Me.ReportGeneratedAtTextBox1)
        Me.GroupBox1.Controls.Add(Me.StartDateMin1)
        Me.GroupBox1.Controls.Add(OpeningBalanceLabel1)
        Me.GroupBox1.Controls.Add(Me.OpeningBalanceTextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(186, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(30, 20)
        Me.GroupBox1.TabIndex = 391
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'RptBranchTextBox1
        '
        Me.RptBranchTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptBranch", True))
        Me.RptBranchTextBox1.Location = New System.Drawing.Point(368, 42)
        Me.RptBranchTextBox1.Name = "RptBranchTextBox1"
        Me.RptBranchTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.RptBranchTextBox1.TabIndex = 3
        '
        'RptIDTextBox1
        '
        Me.RptIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptID", True))
        Me.RptIDTextBox1.Location = New System.Drawing.Point(368, 19)
        Me.RptIDTextBox1.Name = "RptIDTextBox1"
        Me.RptIDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.RptIDTextBox1.TabIndex = 1
        '
        'RptTittleTextBox1
        '
        Me.RptTittleTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptTittle", True))
        Me.RptTittleTextBox1.Location = New System.Drawing.Point(368, 68)
        Me.RptTittleTextBox1.Name = "RptTittleTextBox1"
        Me.RptTittleTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.RptTittleTextBox1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(78, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 25)
        Me.Label1.TabIndex = 378
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RptDateFrmAndToTextBox1
        '
        Me.RptDateFrmAndToTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptDateFrmAndTo", True))
        Me.RptDateFrmAndToTextBox1.Location = New System.Drawing.Point(368, 94)
        Me.RptDateFrmAndToTextBox1.Name = "RptDateFrmAndToTextBox1"
        Me.RptDateFrmAndToTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.RptDateFrmAndToTextBox1.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(32, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 25)
        Me.Label2.TabIndex = 377
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReportGeneratedAtTextBox1
        '
        Me.ReportGeneratedAtTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "ReportGeneratedAt", True))
        Me.ReportGeneratedAtTextBox1.Location = New System.Drawing.Point(368, 120)
        Me.ReportGeneratedAtTextBox1.Name = "ReportGeneratedAtTextBox1"
        Me.ReportGeneratedAtTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ReportGeneratedAtTextBox1.TabIndex = 9
        '
        'OpeningBalanceTextBox1
        '
        Me.OpeningBalanceTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "OpeningBalance", True))
        Me.OpeningBalanceTextBox1.Location = New System.Drawing.Point(368, 146)
        Me.OpeningBalanceTextBox1.Name = "OpeningBalanceTextBox1"
        Me.OpeningBalanceTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.OpeningBalanceTextBox1.TabIndex = 11
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel3.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Panel3.Controls.Add(Me.cltxt)
        Me.Panel3.Controls.Add(Me.optxt)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.Collection)
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.StartDate)
        Me.Panel3.Controls.Add(Me.EndDate)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 176)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(267, 376)
        Me.Panel3.TabIndex = 390
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveBorder
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.ColumnHeadersVisible = False
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle7
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(11, 18)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.RowTemplate.Height = 26
        Me.LedgerHeadTblDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(244, 179)
        Me.LedgerHeadTblDataGridView.TabIndex = 423
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn27.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'cltxt
        '
        Me.cltxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cltxt.Location = New System.Drawing.Point(102, 300)
        Me.cltxt.Name = "cltxt"
        Me.cltxt.Size = New System.Drawing.Size(153, 26)
        Me.cltxt.TabIndex = 423
        '
        'optxt
        '
        Me.optxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optxt.Location = New System.Drawing.Point(102, 268)
        Me.optxt.Name = "optxt"
        Me.optxt.Size = New System.Drawing.Size(153, 26)
        Me.optxt.TabIndex = 422
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(11, 268)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(91, 26)
        Me.Button5.TabIndex = 417
        Me.Button5.Text = "Opening Bal"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Collection
        '
        Me.Collection.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Collection.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Collection.FlatAppearance.BorderSize = 0
        Me.Collection.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Collection.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Collection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Collection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Collection.ForeColor = System.Drawing.Color.White
        Me.Collection.Location = New System.Drawing.Point(11, 300)
        Me.Collection.Name = "Collection"
        Me.Collection.Size = New System.Drawing.Size(91, 26)
        Me.Collection.TabIndex = 418
        Me.Collection.Text = "Clossing Bal"
        Me.Collection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Collection.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(11, 206)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(91, 26)
        Me.Button9.TabIndex = 415
        Me.Button9.Text = "From Date"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(11, 238)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(91, 26)
        Me.Button10.TabIndex = 416
        Me.Button10.Text = "To Date"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(11, 332)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(244, 30)
        Me.Button4.TabIndex = 357
        Me.Button4.Text = "Show Statement"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(11, 7)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(89, 21)
        Me.Button7.TabIndex = 398
        Me.Button7.Text = "Print Template"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'TemplateCmb
        '
        Me.TemplateCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TemplateCmb.FormattingEnabled = True
        Me.TemplateCmb.Location = New System.Drawing.Point(100, 7)
        Me.TemplateCmb.Name = "TemplateCmb"
        Me.TemplateCmb.Size = New System.Drawing.Size(221, 21)
        Me.TemplateCmb.TabIndex = 397
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(321, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(69, 21)
        Me.Button3.TabIndex = 396
        Me.Button3.Text = "Print View"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'DashBordCalcTimer
        '
        Me.DashBordCalcTimer.Interval = 200
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'ReportTittleTableAdapter
        '
        Me.ReportTittleTableAdapter.ClearBeforeFill = True
        '
        'RptIDTextBox
        '
        Me.RptIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptID", True))
        Me.RptIDTextBox.Location = New System.Drawing.Point(970, 343)
        Me.RptIDTextBox.Name = "RptIDTextBox"
        Me.RptIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RptIDTextBox.TabIndex = 1
        '
        'RptBranchTextBox
        '
        Me.RptBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptBranch", True))
        Me.RptBranchTextBox.Location = New System.Drawing.Point(970, 369)
        Me.RptBranchTextBox.Name = "RptBranchTextBox"
        Me.RptBranchTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RptBranchTextBox.TabIndex = 3
        '
        'RptTittleTextBox
        '
        Me.RptTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptTittle", True))
        Me.RptTittleTextBox.Location = New System.Drawing.Point(970, 395)
        Me.RptTittleTextBox.Name = "RptTittleTextBox"
        Me.RptTittleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RptTittleTextBox.TabIndex = 5
        '
        'RptDateFrmAndToTextBox
        '
        Me.RptDateFrmAndToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptDateFrmAndTo", True))
        Me.RptDateFrmAndToTextBox.Location = New System.Drawing.Point(970, 421)
        Me.RptDateFrmAndToTextBox.Name = "RptDateFrmAndToTextBox"
        Me.RptDateFrmAndToTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RptDateFrmAndToTextBox.TabIndex = 7
        '
        'ReportGeneratedAtTextBox
        '
        Me.ReportGeneratedAtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "ReportGeneratedAt", True))
        Me.ReportGeneratedAtTextBox.Location = New System.Drawing.Point(970, 447)
        Me.ReportGeneratedAtTextBox.Name = "ReportGeneratedAtTextBox"
        Me.ReportGeneratedAtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ReportGeneratedAtTextBox.TabIndex = 9
        '
        'OpeningBalanceTextBox
        '
        Me.OpeningBalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "OpeningBalance", True))
        Me.OpeningBalanceTextBox.Location = New System.Drawing.Point(970, 473)
        Me.OpeningBalanceTextBox.Name = "OpeningBalanceTextBox"
        Me.OpeningBalanceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OpeningBalanceTextBox.TabIndex = 11
        '
        'TotalBtn
        '
        Me.TotalBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalBtn.Image = CType(resources.GetObject("TotalBtn.Image"), System.Drawing.Image)
        Me.TotalBtn.Location = New System.Drawing.Point(273, 39)
        Me.TotalBtn.Name = "TotalBtn"
        Me.TotalBtn.Size = New System.Drawing.Size(1165, 720)
        Me.TotalBtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.TotalBtn.TabIndex = 395
        Me.TotalBtn.TabStop = False
        '
        'clickload
        '
        Me.clickload.Enabled = True
        Me.clickload.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Panel9)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(273, 759)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1165, 36)
        Me.Panel4.TabIndex = 400
        Me.Panel4.Visible = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.pvtemplagridbtn)
        Me.Panel9.Controls.Add(Me.Button3)
        Me.Panel9.Controls.Add(Me.LinkLabel2)
        Me.Panel9.Controls.Add(Me.TemplateCmb)
        Me.Panel9.Controls.Add(Me.Button7)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel9.Location = New System.Drawing.Point(695, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(470, 36)
        Me.Panel9.TabIndex = 413
        '
        'pvtemplagridbtn
        '
        Me.pvtemplagridbtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pvtemplagridbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.pvtemplagridbtn.FlatAppearance.BorderSize = 0
        Me.pvtemplagridbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.pvtemplagridbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.pvtemplagridbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pvtemplagridbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvtemplagridbtn.ForeColor = System.Drawing.Color.White
        Me.pvtemplagridbtn.Location = New System.Drawing.Point(391, 7)
        Me.pvtemplagridbtn.Name = "pvtemplagridbtn"
        Me.pvtemplagridbtn.Size = New System.Drawing.Size(69, 21)
        Me.pvtemplagridbtn.TabIndex = 413
        Me.pvtemplagridbtn.Text = "Grid View"
        Me.pvtemplagridbtn.UseVisualStyleBackColor = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel2.Location = New System.Drawing.Point(259, 10)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(45, 13)
        Me.LinkLabel2.TabIndex = 412
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Settings"
        '
        'FillByLedLedgerNameStatementToolStrip
        '
        Me.FillByLedLedgerNameStatementToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel, Me.LedLedgerNameToolStripTextBox, Me.FillByLedLedgerNameStatementToolStripButton})
        Me.FillByLedLedgerNameStatementToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerNameStatementToolStrip.Name = "FillByLedLedgerNameStatementToolStrip"
        Me.FillByLedLedgerNameStatementToolStrip.Size = New System.Drawing.Size(1336, 25)
        Me.FillByLedLedgerNameStatementToolStrip.TabIndex = 401
        Me.FillByLedLedgerNameStatementToolStrip.Text = "FillByLedLedgerNameStatementToolStrip"
        Me.FillByLedLedgerNameStatementToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel
        '
        Me.LedLedgerNameToolStripLabel.Name = "LedLedgerNameToolStripLabel"
        Me.LedLedgerNameToolStripLabel.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox
        '
        Me.LedLedgerNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox"
        Me.LedLedgerNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerNameStatementToolStripButton
        '
        Me.FillByLedLedgerNameStatementToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerNameStatementToolStripButton.Name = "FillByLedLedgerNameStatementToolStripButton"
        Me.FillByLedLedgerNameStatementToolStripButton.Size = New System.Drawing.Size(180, 22)
        Me.FillByLedLedgerNameStatementToolStripButton.Text = "FillByLedLedgerNameStatement"
        '
        'FillByLedLedgerNameLedBranchLedgerToolStrip
        '
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel1, Me.LedLedgerNameToolStripTextBox1, Me.LedBranchToolStripLabel, Me.LedBranchToolStripTextBox, Me.FillByLedLedgerNameLedBranchLedgerToolStripButton})
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip.Name = "FillByLedLedgerNameLedBranchLedgerToolStrip"
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip.Size = New System.Drawing.Size(1336, 25)
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip.TabIndex = 402
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip.Text = "FillByLedLedgerNameLedBranchLedgerToolStrip"
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel1
        '
        Me.LedLedgerNameToolStripLabel1.Name = "LedLedgerNameToolStripLabel1"
        Me.LedLedgerNameToolStripLabel1.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel1.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox1
        '
        Me.LedLedgerNameToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerNameToolStripTextBox1.Name = "LedLedgerNameToolStripTextBox1"
        Me.LedLedgerNameToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedBranchToolStripLabel
        '
        Me.LedBranchToolStripLabel.Name = "LedBranchToolStripLabel"
        Me.LedBranchToolStripLabel.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox
        '
        Me.LedBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox"
        Me.LedBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerNameLedBranchLedgerToolStripButton
        '
        Me.FillByLedLedgerNameLedBranchLedgerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerNameLedBranchLedgerToolStripButton.Name = "FillByLedLedgerNameLedBranchLedgerToolStripButton"
        Me.FillByLedLedgerNameLedBranchLedgerToolStripButton.Size = New System.Drawing.Size(218, 22)
        Me.FillByLedLedgerNameLedBranchLedgerToolStripButton.Text = "FillByLedLedgerNameLedBranchLedger"
        '
        'FillByLedLedgerNameLedBranchLedDateToolStrip
        '
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel2, Me.LedLedgerNameToolStripTextBox2, Me.LedBranchToolStripLabel1, Me.LedBranchToolStripTextBox1, Me.LedDateToolStripLabel, Me.LedDateToolStripTextBox, Me.LedDate2ToolStripLabel, Me.LedDate2ToolStripTextBox, Me.FillByLedLedgerNameLedBranchLedDateToolStripButton})
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Name = "FillByLedLedgerNameLedBranchLedDateToolStrip"
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Size = New System.Drawing.Size(1438, 25)
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.TabIndex = 403
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Text = "FillByLedLedgerNameLedBranchLedDateToolStrip"
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel2
        '
        Me.LedLedgerNameToolStripLabel2.Name = "LedLedgerNameToolStripLabel2"
        Me.LedLedgerNameToolStripLabel2.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel2.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox2
        '
        Me.LedLedgerNameToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerNameToolStripTextBox2.Name = "LedLedgerNameToolStripTextBox2"
        Me.LedLedgerNameToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'LedBranchToolStripLabel1
        '
        Me.LedBranchToolStripLabel1.Name = "LedBranchToolStripLabel1"
        Me.LedBranchToolStripLabel1.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel1.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox1
        '
        Me.LedBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedBranchToolStripTextBox1.Name = "LedBranchToolStripTextBox1"
        Me.LedBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedDateToolStripLabel
        '
        Me.LedDateToolStripLabel.Name = "LedDateToolStripLabel"
        Me.LedDateToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.LedDateToolStripLabel.Text = "LedDate:"
        '
        'LedDateToolStripTextBox
        '
        Me.LedDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDateToolStripTextBox.Name = "LedDateToolStripTextBox"
        Me.LedDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedDate2ToolStripLabel
        '
        Me.LedDate2ToolStripLabel.Name = "LedDate2ToolStripLabel"
        Me.LedDate2ToolStripLabel.Size = New System.Drawing.Size(59, 22)
        Me.LedDate2ToolStripLabel.Text = "LedDate2:"
        '
        'LedDate2ToolStripTextBox
        '
        Me.LedDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDate2ToolStripTextBox.Name = "LedDate2ToolStripTextBox"
        Me.LedDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerNameLedBranchLedDateToolStripButton
        '
        Me.FillByLedLedgerNameLedBranchLedDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerNameLedBranchLedDateToolStripButton.Name = "FillByLedLedgerNameLedBranchLedDateToolStripButton"
        Me.FillByLedLedgerNameLedBranchLedDateToolStripButton.Size = New System.Drawing.Size(225, 22)
        Me.FillByLedLedgerNameLedBranchLedDateToolStripButton.Text = "FillByLedLedgerNameLedBranchLedDate"
        '
        'FillByLedLedgerNameLedDateRangeToolStrip
        '
        Me.FillByLedLedgerNameLedDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel3, Me.LedLedgerNameToolStripTextBox3, Me.LedDateToolStripLabel1, Me.LedDateToolStripTextBox1, Me.LedDate2ToolStripLabel1, Me.LedDate2ToolStripTextBox1, Me.FillByLedLedgerNameLedDateRangeToolStripButton})
        Me.FillByLedLedgerNameLedDateRangeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerNameLedDateRangeToolStrip.Name = "FillByLedLedgerNameLedDateRangeToolStrip"
        Me.FillByLedLedgerNameLedDateRangeToolStrip.Size = New System.Drawing.Size(1336, 25)
        Me.FillByLedLedgerNameLedDateRangeToolStrip.TabIndex = 404
        Me.FillByLedLedgerNameLedDateRangeToolStrip.Text = "FillByLedLedgerNameLedDateRangeToolStrip"
        Me.FillByLedLedgerNameLedDateRangeToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel3
        '
        Me.LedLedgerNameToolStripLabel3.Name = "LedLedgerNameToolStripLabel3"
        Me.LedLedgerNameToolStripLabel3.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel3.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox3
        '
        Me.LedLedgerNameToolStripTextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerNameToolStripTextBox3.Name = "LedLedgerNameToolStripTextBox3"
        Me.LedLedgerNameToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'LedDateToolStripLabel1
        '
        Me.LedDateToolStripLabel1.Name = "LedDateToolStripLabel1"
        Me.LedDateToolStripLabel1.Size = New System.Drawing.Size(53, 22)
        Me.LedDateToolStripLabel1.Text = "LedDate:"
        '
        'LedDateToolStripTextBox1
        '
        Me.LedDateToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDateToolStripTextBox1.Name = "LedDateToolStripTextBox1"
        Me.LedDateToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedDate2ToolStripLabel1
        '
        Me.LedDate2ToolStripLabel1.Name = "LedDate2ToolStripLabel1"
        Me.LedDate2ToolStripLabel1.Size = New System.Drawing.Size(59, 22)
        Me.LedDate2ToolStripLabel1.Text = "LedDate2:"
        '
        'LedDate2ToolStripTextBox1
        '
        Me.LedDate2ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDate2ToolStripTextBox1.Name = "LedDate2ToolStripTextBox1"
        Me.LedDate2ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerNameLedDateRangeToolStripButton
        '
        Me.FillByLedLedgerNameLedDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerNameLedDateRangeToolStripButton.Name = "FillByLedLedgerNameLedDateRangeToolStripButton"
        Me.FillByLedLedgerNameLedDateRangeToolStripButton.Size = New System.Drawing.Size(202, 22)
        Me.FillByLedLedgerNameLedDateRangeToolStripButton.Text = "FillByLedLedgerNameLedDateRange"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReDesignTemplateToolStripMenuItem, Me.ImportNewTemplatesFromStoreToolStripMenuItem, Me.ImportTemplatesFromFileToolStripMenuItem, Me.CopyTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(255, 136)
        '
        'ReDesignTemplateToolStripMenuItem
        '
        Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
        Me.ReDesignTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template"
        '
        'ImportNewTemplatesFromStoreToolStripMenuItem
        '
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Name = "ImportNewTemplatesFromStoreToolStripMenuItem"
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store"
        '
        'ImportTemplatesFromFileToolStripMenuItem
        '
        Me.ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem"
        Me.ImportTemplatesFromFileToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File"
        '
        'CopyTemplateToolStripMenuItem
        '
        Me.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem"
        Me.CopyTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.CopyTemplateToolStripMenuItem.Text = "Copy Template"
        '
        'DeleteTemplateToolStripMenuItem
        '
        Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.DeleteTemplateToolStripMenuItem.Text = "Delete Template"
        '
        'RefreshTemplateToolStripMenuItem
        '
        Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.RefreshTemplateToolStripMenuItem.Text = "Refresh Template"
        '
        'FillByLedNameAnyWhereToolStrip
        '
        Me.FillByLedNameAnyWhereToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedNameToolStripLabel, Me.LedNameToolStripTextBox, Me.FillByLedNameAnyWhereToolStripButton})
        Me.FillByLedNameAnyWhereToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedNameAnyWhereToolStrip.Name = "FillByLedNameAnyWhereToolStrip"
        Me.FillByLedNameAnyWhereToolStrip.Size = New System.Drawing.Size(1329, 25)
        Me.FillByLedNameAnyWhereToolStrip.TabIndex = 406
        Me.FillByLedNameAnyWhereToolStrip.Text = "FillByLedNameAnyWhereToolStrip"
        Me.FillByLedNameAnyWhereToolStrip.Visible = False
        '
        'LedNameToolStripLabel
        '
        Me.LedNameToolStripLabel.Name = "LedNameToolStripLabel"
        Me.LedNameToolStripLabel.Size = New System.Drawing.Size(61, 22)
        Me.LedNameToolStripLabel.Text = "LedName:"
        '
        'LedNameToolStripTextBox
        '
        Me.LedNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedNameToolStripTextBox.Name = "LedNameToolStripTextBox"
        Me.LedNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedNameAnyWhereToolStripButton
        '
        Me.FillByLedNameAnyWhereToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedNameAnyWhereToolStripButton.Name = "FillByLedNameAnyWhereToolStripButton"
        Me.FillByLedNameAnyWhereToolStripButton.Size = New System.Drawing.Size(145, 22)
        Me.FillByLedNameAnyWhereToolStripButton.Text = "FillByLedNameAnyWhere"
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.White
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.MoveLbl.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.MoveLbl.ForeColor = System.Drawing.Color.Black
        Me.MoveLbl.Location = New System.Drawing.Point(13, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(424, 39)
        Me.MoveLbl.TabIndex = 443
        Me.MoveLbl.Text = "Day Summary"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SerchTimer
        '
        Me.SerchTimer.Interval = 500
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.76101!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.05032!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(273, 795)
        Me.TableLayoutPanel1.TabIndex = 446
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(273, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1165, 39)
        Me.Panel2.TabIndex = 447
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Button1)
        Me.Panel10.Controls.Add(Me.CloseBtn)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(742, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(423, 39)
        Me.Panel10.TabIndex = 394
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(297, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 39)
        Me.Button1.TabIndex = 393
        Me.Button1.Text = "_"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.Color.White
        Me.CloseBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseBtn.ForeColor = System.Drawing.Color.Black
        Me.CloseBtn.Location = New System.Drawing.Point(339, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 39)
        Me.CloseBtn.TabIndex = 392
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.MoveLbl)
        Me.Panel5.Controls.Add(Me.Panel12)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(505, 39)
        Me.Panel5.TabIndex = 0
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(13, 39)
        Me.Panel12.TabIndex = 448
        '
        'GridPnl
        '
        Me.GridPnl.Controls.Add(Me.Panel13)
        Me.GridPnl.Controls.Add(Me.Panel11)
        Me.GridPnl.Location = New System.Drawing.Point(513, 253)
        Me.GridPnl.Name = "GridPnl"
        Me.GridPnl.Size = New System.Drawing.Size(282, 177)
        Me.GridPnl.TabIndex = 448
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.CounterTrSummaryDataGridView)
        Me.Panel13.Controls.Add(Me.Label10)
        Me.Panel13.Controls.Add(Me.Label14)
        Me.Panel13.Controls.Add(Me.Label13)
        Me.Panel13.Controls.Add(Me.Label11)
        Me.Panel13.Controls.Add(Me.Label12)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 383)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(282, 0)
        Me.Panel13.TabIndex = 397
        '
        'CounterTrSummaryDataGridView
        '
        Me.CounterTrSummaryDataGridView.AllowUserToAddRows = False
        Me.CounterTrSummaryDataGridView.AllowUserToDeleteRows = False
        Me.CounterTrSummaryDataGridView.AutoGenerateColumns = False
        Me.CounterTrSummaryDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.CounterTrSummaryDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CounterTrSummaryDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.CounterTrSummaryDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CounterTrSummaryDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.CounterTrSummaryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CounterTrSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.CounterTrSummaryDataGridView.DataSource = Me.CounterTrSummaryBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CounterTrSummaryDataGridView.DefaultCellStyle = DataGridViewCellStyle19
        Me.CounterTrSummaryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CounterTrSummaryDataGridView.EnableHeadersVisualStyles = False
        Me.CounterTrSummaryDataGridView.Location = New System.Drawing.Point(21, 47)
        Me.CounterTrSummaryDataGridView.Name = "CounterTrSummaryDataGridView"
        Me.CounterTrSummaryDataGridView.ReadOnly = True
        Me.CounterTrSummaryDataGridView.RowHeadersVisible = False
        Me.CounterTrSummaryDataGridView.RowTemplate.Height = 26
        Me.CounterTrSummaryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CounterTrSummaryDataGridView.Size = New System.Drawing.Size(241, 0)
        Me.CounterTrSummaryDataGridView.TabIndex = 395
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ConTRVoucher"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 150
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ConTRDescription"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ConTRTotal"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn17.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ConTRCash"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn18.HeaderText = "Cash"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ConTRBank"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn19.HeaderText = "Bank / Card"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ConTRCredit"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn25.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ConTRProfit"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn26.HeaderText = "Profit"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(21, -18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(241, 18)
        Me.Label10.TabIndex = 448
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(21, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(241, 29)
        Me.Label14.TabIndex = 452
        Me.Label14.Text = "Transactions Summary"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(21, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(241, 18)
        Me.Label13.TabIndex = 451
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(262, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 0)
        Me.Label11.TabIndex = 449
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 0)
        Me.Label12.TabIndex = 450
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Panel15)
        Me.Panel11.Controls.Add(Me.Panel14)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(282, 383)
        Me.Panel11.TabIndex = 396
        '
        'Panel15
        '
        Me.Panel15.AutoScroll = True
        Me.Panel15.Controls.Add(Me.CounterUserLoginDataGridView)
        Me.Panel15.Controls.Add(Me.Label17)
        Me.Panel15.Controls.Add(Me.UserAct)
        Me.Panel15.Controls.Add(Me.Label15)
        Me.Panel15.Controls.Add(Me.Label16)
        Me.Panel15.Controls.Add(Me.Label18)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(642, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(0, 383)
        Me.Panel15.TabIndex = 397
        '
        'CounterUserLoginDataGridView
        '
        Me.CounterUserLoginDataGridView.AllowUserToAddRows = False
        Me.CounterUserLoginDataGridView.AllowUserToDeleteRows = False
        Me.CounterUserLoginDataGridView.AutoGenerateColumns = False
        Me.CounterUserLoginDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.CounterUserLoginDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CounterUserLoginDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.CounterUserLoginDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CounterUserLoginDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.CounterUserLoginDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CounterUserLoginDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34})
        Me.CounterUserLoginDataGridView.DataSource = Me.CounterUserLoginBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CounterUserLoginDataGridView.DefaultCellStyle = DataGridViewCellStyle17
        Me.CounterUserLoginDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CounterUserLoginDataGridView.EnableHeadersVisualStyles = False
        Me.CounterUserLoginDataGridView.Location = New System.Drawing.Point(21, 47)
        Me.CounterUserLoginDataGridView.Name = "CounterUserLoginDataGridView"
        Me.CounterUserLoginDataGridView.ReadOnly = True
        Me.CounterUserLoginDataGridView.RowHeadersVisible = False
        Me.CounterUserLoginDataGridView.RowTemplate.Height = 26
        Me.CounterUserLoginDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CounterUserLoginDataGridView.Size = New System.Drawing.Size(0, 318)
        Me.CounterUserLoginDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ConUsrDate"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 80
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "ConSysDt"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Action Date"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "ConUsrOpeningBalance"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn32.HeaderText = "Opening"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 80
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "ConUsrClossingBalance"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn33.HeaderText = "Clossing"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 80
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "ConUsrBalance"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn34.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 80
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(21, 365)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 18)
        Me.Label17.TabIndex = 448
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UserAct
        '
        Me.UserAct.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.UserAct.Dock = System.Windows.Forms.DockStyle.Top
        Me.UserAct.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserAct.ForeColor = System.Drawing.Color.Black
        Me.UserAct.Location = New System.Drawing.Point(21, 18)
        Me.UserAct.Name = "UserAct"
        Me.UserAct.Size = New System.Drawing.Size(0, 29)
        Me.UserAct.TabIndex = 450
        Me.UserAct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(21, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(0, 18)
        Me.Label15.TabIndex = 446
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 383)
        Me.Label16.TabIndex = 447
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(21, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 383)
        Me.Label18.TabIndex = 449
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.CounterClossingDataGridView)
        Me.Panel14.Controls.Add(Me.statementhead)
        Me.Panel14.Controls.Add(Me.Label6)
        Me.Panel14.Controls.Add(Me.Panel16)
        Me.Panel14.Controls.Add(Me.Label8)
        Me.Panel14.Controls.Add(Me.Label7)
        Me.Panel14.Controls.Add(Me.Label9)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(642, 383)
        Me.Panel14.TabIndex = 396
        '
        'CounterClossingDataGridView
        '
        Me.CounterClossingDataGridView.AllowUserToAddRows = False
        Me.CounterClossingDataGridView.AllowUserToDeleteRows = False
        Me.CounterClossingDataGridView.AutoGenerateColumns = False
        Me.CounterClossingDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.CounterClossingDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CounterClossingDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.CounterClossingDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CounterClossingDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.CounterClossingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CounterClossingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.CounterClossingDataGridView.DataSource = Me.CounterClossingBindingSource
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CounterClossingDataGridView.DefaultCellStyle = DataGridViewCellStyle24
        Me.CounterClossingDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CounterClossingDataGridView.EnableHeadersVisualStyles = False
        Me.CounterClossingDataGridView.Location = New System.Drawing.Point(21, 47)
        Me.CounterClossingDataGridView.Name = "CounterClossingDataGridView"
        Me.CounterClossingDataGridView.ReadOnly = True
        Me.CounterClossingDataGridView.RowHeadersVisible = False
        Me.CounterClossingDataGridView.RowTemplate.Height = 26
        Me.CounterClossingDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CounterClossingDataGridView.Size = New System.Drawing.Size(601, 276)
        Me.CounterClossingDataGridView.TabIndex = 395
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ConVoucher"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ConDescription"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ConDr"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn13.HeaderText = "Dr (IN)"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ConCR"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn14.HeaderText = "Cr (OUT)"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'statementhead
        '
        Me.statementhead.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.statementhead.Dock = System.Windows.Forms.DockStyle.Top
        Me.statementhead.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statementhead.ForeColor = System.Drawing.Color.Black
        Me.statementhead.Location = New System.Drawing.Point(21, 18)
        Me.statementhead.Name = "statementhead"
        Me.statementhead.Size = New System.Drawing.Size(601, 29)
        Me.statementhead.TabIndex = 444
        Me.statementhead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(21, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(601, 18)
        Me.Label6.TabIndex = 445
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel16.Controls.Add(Me.Label23)
        Me.Panel16.Controls.Add(Me.balancetxt)
        Me.Panel16.Controls.Add(Me.totalcr)
        Me.Panel16.Controls.Add(Me.totaldr)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel16.Location = New System.Drawing.Point(21, 323)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(601, 42)
        Me.Panel16.TabIndex = 449
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label23.Location = New System.Drawing.Point(0, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(404, 39)
        Me.Label23.TabIndex = 3
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'balancetxt
        '
        Me.balancetxt.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.balancetxt.Location = New System.Drawing.Point(405, 22)
        Me.balancetxt.Name = "balancetxt"
        Me.balancetxt.Size = New System.Drawing.Size(196, 19)
        Me.balancetxt.TabIndex = 2
        Me.balancetxt.Text = "0"
        Me.balancetxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'totalcr
        '
        Me.totalcr.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.totalcr.Location = New System.Drawing.Point(502, 2)
        Me.totalcr.Name = "totalcr"
        Me.totalcr.Size = New System.Drawing.Size(99, 19)
        Me.totalcr.TabIndex = 1
        Me.totalcr.Text = "0"
        Me.totalcr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'totaldr
        '
        Me.totaldr.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.totaldr.Location = New System.Drawing.Point(405, 2)
        Me.totaldr.Name = "totaldr"
        Me.totaldr.Size = New System.Drawing.Size(96, 19)
        Me.totaldr.TabIndex = 0
        Me.totaldr.Text = "0"
        Me.totaldr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(21, 365)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(601, 18)
        Me.Label8.TabIndex = 447
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 383)
        Me.Label7.TabIndex = 446
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(622, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 383)
        Me.Label9.TabIndex = 448
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'showtimer
        '
        Me.showtimer.Interval = 500
        '
        'FillByEqlLedNameToolStrip
        '
        Me.FillByEqlLedNameToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedNameToolStripLabel1, Me.LedNameToolStripTextBox1, Me.FillByEqlLedNameToolStripButton})
        Me.FillByEqlLedNameToolStrip.Location = New System.Drawing.Point(273, 39)
        Me.FillByEqlLedNameToolStrip.Name = "FillByEqlLedNameToolStrip"
        Me.FillByEqlLedNameToolStrip.Size = New System.Drawing.Size(1165, 25)
        Me.FillByEqlLedNameToolStrip.TabIndex = 449
        Me.FillByEqlLedNameToolStrip.Text = "FillByEqlLedNameToolStrip"
        Me.FillByEqlLedNameToolStrip.Visible = False
        '
        'LedNameToolStripLabel1
        '
        Me.LedNameToolStripLabel1.Name = "LedNameToolStripLabel1"
        Me.LedNameToolStripLabel1.Size = New System.Drawing.Size(61, 22)
        Me.LedNameToolStripLabel1.Text = "LedName:"
        '
        'LedNameToolStripTextBox1
        '
        Me.LedNameToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedNameToolStripTextBox1.Name = "LedNameToolStripTextBox1"
        Me.LedNameToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByEqlLedNameToolStripButton
        '
        Me.FillByEqlLedNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByEqlLedNameToolStripButton.Name = "FillByEqlLedNameToolStripButton"
        Me.FillByEqlLedNameToolStripButton.Size = New System.Drawing.Size(106, 22)
        Me.FillByEqlLedNameToolStripButton.Text = "FillByEqlLedName"
        '
        'CounterClossingTableAdapter
        '
        Me.CounterClossingTableAdapter.ClearBeforeFill = True
        '
        'CounterTrSummaryTableAdapter
        '
        Me.CounterTrSummaryTableAdapter.ClearBeforeFill = True
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        '
        'FillByMSDateRangeToolStrip
        '
        Me.FillByMSDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSDateToolStripLabel, Me.MSDateToolStripTextBox, Me.MSDate2ToolStripLabel, Me.MSDate2ToolStripTextBox, Me.FillByMSDateRangeToolStripButton})
        Me.FillByMSDateRangeToolStrip.Location = New System.Drawing.Point(273, 39)
        Me.FillByMSDateRangeToolStrip.Name = "FillByMSDateRangeToolStrip"
        Me.FillByMSDateRangeToolStrip.Size = New System.Drawing.Size(1165, 25)
        Me.FillByMSDateRangeToolStrip.TabIndex = 450
        Me.FillByMSDateRangeToolStrip.Text = "FillByMSDateRangeToolStrip"
        Me.FillByMSDateRangeToolStrip.Visible = False
        '
        'MSDateToolStripLabel
        '
        Me.MSDateToolStripLabel.Name = "MSDateToolStripLabel"
        Me.MSDateToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.MSDateToolStripLabel.Text = "MSDate:"
        '
        'MSDateToolStripTextBox
        '
        Me.MSDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDateToolStripTextBox.Name = "MSDateToolStripTextBox"
        Me.MSDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSDate2ToolStripLabel
        '
        Me.MSDate2ToolStripLabel.Name = "MSDate2ToolStripLabel"
        Me.MSDate2ToolStripLabel.Size = New System.Drawing.Size(57, 22)
        Me.MSDate2ToolStripLabel.Text = "MSDate2:"
        '
        'MSDate2ToolStripTextBox
        '
        Me.MSDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDate2ToolStripTextBox.Name = "MSDate2ToolStripTextBox"
        Me.MSDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSDateRangeToolStripButton
        '
        Me.FillByMSDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSDateRangeToolStripButton.Name = "FillByMSDateRangeToolStripButton"
        Me.FillByMSDateRangeToolStripButton.Size = New System.Drawing.Size(113, 22)
        Me.FillByMSDateRangeToolStripButton.Text = "FillByMSDateRange"
        '
        'FillByMSBranchDaterangeToolStrip
        '
        Me.FillByMSBranchDaterangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel, Me.MSBranchToolStripTextBox, Me.MSDateToolStripLabel1, Me.MSDateToolStripTextBox1, Me.MSDate2ToolStripLabel1, Me.MSDate2ToolStripTextBox1, Me.FillByMSBranchDaterangeToolStripButton})
        Me.FillByMSBranchDaterangeToolStrip.Location = New System.Drawing.Point(273, 39)
        Me.FillByMSBranchDaterangeToolStrip.Name = "FillByMSBranchDaterangeToolStrip"
        Me.FillByMSBranchDaterangeToolStrip.Size = New System.Drawing.Size(1165, 25)
        Me.FillByMSBranchDaterangeToolStrip.TabIndex = 451
        Me.FillByMSBranchDaterangeToolStrip.Text = "FillByMSBranchDaterangeToolStrip"
        Me.FillByMSBranchDaterangeToolStrip.Visible = False
        '
        'MSBranchToolStripLabel
        '
        Me.MSBranchToolStripLabel.Name = "MSBranchToolStripLabel"
        Me.MSBranchToolStripLabel.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel.Text = "MSBranch:"
        '
        'MSBranchToolStripTextBox
        '
        Me.MSBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox"
        Me.MSBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSDateToolStripLabel1
        '
        Me.MSDateToolStripLabel1.Name = "MSDateToolStripLabel1"
        Me.MSDateToolStripLabel1.Size = New System.Drawing.Size(51, 22)
        Me.MSDateToolStripLabel1.Text = "MSDate:"
        '
        'MSDateToolStripTextBox1
        '
        Me.MSDateToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDateToolStripTextBox1.Name = "MSDateToolStripTextBox1"
        Me.MSDateToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MSDate2ToolStripLabel1
        '
        Me.MSDate2ToolStripLabel1.Name = "MSDate2ToolStripLabel1"
        Me.MSDate2ToolStripLabel1.Size = New System.Drawing.Size(57, 22)
        Me.MSDate2ToolStripLabel1.Text = "MSDate2:"
        '
        'MSDate2ToolStripTextBox1
        '
        Me.MSDate2ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDate2ToolStripTextBox1.Name = "MSDate2ToolStripTextBox1"
        Me.MSDate2ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSBranchDaterangeToolStripButton
        '
        Me.FillByMSBranchDaterangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSBranchDaterangeToolStripButton.Name = "FillByMSBranchDaterangeToolStripButton"
        Me.FillByMSBranchDaterangeToolStripButton.Size = New System.Drawing.Size(147, 22)
        Me.FillByMSBranchDaterangeToolStripButton.Text = "FillByMSBranchDaterange"
        '
        'CounterUserLoginTableAdapter
        '
        Me.CounterUserLoginTableAdapter.ClearBeforeFill = True
        '
        'FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip
        '
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConUserToolStripLabel, Me.ConUserToolStripTextBox, Me.ConUsrDateToolStripLabel, Me.ConUsrDateToolStripTextBox, Me.ConUsrBranchToolStripLabel, Me.ConUsrBranchToolStripTextBox, Me.ConUsrLedgerToolStripLabel, Me.ConUsrLedgerToolStripTextBox, Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton})
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Location = New System.Drawing.Point(273, 39)
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Name = "FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip"
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Size = New System.Drawing.Size(1165, 25)
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.TabIndex = 452
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Text = "FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip"
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Visible = False
        '
        'ConUserToolStripLabel
        '
        Me.ConUserToolStripLabel.Name = "ConUserToolStripLabel"
        Me.ConUserToolStripLabel.Size = New System.Drawing.Size(55, 22)
        Me.ConUserToolStripLabel.Text = "ConUser:"
        '
        'ConUserToolStripTextBox
        '
        Me.ConUserToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ConUserToolStripTextBox.Name = "ConUserToolStripTextBox"
        Me.ConUserToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ConUsrDateToolStripLabel
        '
        Me.ConUsrDateToolStripLabel.Name = "ConUsrDateToolStripLabel"
        Me.ConUsrDateToolStripLabel.Size = New System.Drawing.Size(73, 22)
        Me.ConUsrDateToolStripLabel.Text = "ConUsrDate:"
        '
        'ConUsrDateToolStripTextBox
        '
        Me.ConUsrDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ConUsrDateToolStripTextBox.Name = "ConUsrDateToolStripTextBox"
        Me.ConUsrDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ConUsrBranchToolStripLabel
        '
        Me.ConUsrBranchToolStripLabel.Name = "ConUsrBranchToolStripLabel"
        Me.ConUsrBranchToolStripLabel.Size = New System.Drawing.Size(86, 22)
        Me.ConUsrBranchToolStripLabel.Text = "ConUsrBranch:"
        '
        'ConUsrBranchToolStripTextBox
        '
        Me.ConUsrBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ConUsrBranchToolStripTextBox.Name = "ConUsrBranchToolStripTextBox"
        Me.ConUsrBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ConUsrLedgerToolStripLabel
        '
        Me.ConUsrLedgerToolStripLabel.Name = "ConUsrLedgerToolStripLabel"
        Me.ConUsrLedgerToolStripLabel.Size = New System.Drawing.Size(85, 22)
        Me.ConUsrLedgerToolStripLabel.Text = "ConUsrLedger:"
        Me.ConUsrLedgerToolStripLabel.Visible = False
        '
        'ConUsrLedgerToolStripTextBox
        '
        Me.ConUsrLedgerToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ConUsrLedgerToolStripTextBox.Name = "ConUsrLedgerToolStripTextBox"
        Me.ConUsrLedgerToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton
        '
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton.Name = "FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton"
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton.Size = New System.Drawing.Size(298, 22)
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton.Text = "FillByConUserConUsrDateConUsrBranchConUsrLedger"
        '
        'FillByLedAccountSpecificToolStrip
        '
        Me.FillByLedAccountSpecificToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedAccountSpecificToolStripLabel, Me.LedAccountSpecificToolStripTextBox, Me.FillByLedAccountSpecificToolStripButton})
        Me.FillByLedAccountSpecificToolStrip.Location = New System.Drawing.Point(273, 39)
        Me.FillByLedAccountSpecificToolStrip.Name = "FillByLedAccountSpecificToolStrip"
        Me.FillByLedAccountSpecificToolStrip.Size = New System.Drawing.Size(1165, 25)
        Me.FillByLedAccountSpecificToolStrip.TabIndex = 453
        Me.FillByLedAccountSpecificToolStrip.Text = "FillByLedAccountSpecificToolStrip"
        Me.FillByLedAccountSpecificToolStrip.Visible = False
        '
        'LedAccountSpecificToolStripLabel
        '
        Me.LedAccountSpecificToolStripLabel.Name = "LedAccountSpecificToolStripLabel"
        Me.LedAccountSpecificToolStripLabel.Size = New System.Drawing.Size(115, 22)
        Me.LedAccountSpecificToolStripLabel.Text = "LedAccountSpecific:"
        '
        'LedAccountSpecificToolStripTextBox
        '
        Me.LedAccountSpecificToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedAccountSpecificToolStripTextBox.Name = "LedAccountSpecificToolStripTextBox"
        Me.LedAccountSpecificToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedAccountSpecificToolStripButton
        '
        Me.FillByLedAccountSpecificToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedAccountSpecificToolStripButton.Name = "FillByLedAccountSpecificToolStripButton"
        Me.FillByLedAccountSpecificToolStripButton.Size = New System.Drawing.Size(144, 22)
        Me.FillByLedAccountSpecificToolStripButton.Text = "FillByLedAccountSpecific"
        '
        'PRINTPNL
        '
        Me.PRINTPNL.Controls.Add(Me.ReportViewer1)
        Me.PRINTPNL.Location = New System.Drawing.Point(829, 138)
        Me.PRINTPNL.Name = "PRINTPNL"
        Me.PRINTPNL.Size = New System.Drawing.Size(459, 178)
        Me.PRINTPNL.TabIndex = 454
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "ReportTittle"
        ReportDataSource1.Value = Me.ReportTittleBindingSource
        ReportDataSource2.Name = "Company"
        ReportDataSource2.Value = Me.CompanyTBLBindingSource
        ReportDataSource3.Name = "Account"
        ReportDataSource3.Value = Me.LedgerHeadTblBindingSource
        ReportDataSource4.Name = "StatementSummary"
        ReportDataSource4.Value = Me.CounterClossingBindingSource
        ReportDataSource5.Name = "TransactionSummary"
        ReportDataSource5.Value = Me.CounterTrSummaryBindingSource
        ReportDataSource6.Name = "UserLogin"
        ReportDataSource6.Value = Me.CounterUserLoginBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.DailySummary.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(459, 178)
        Me.ReportViewer1.TabIndex = 0
        '
        'CounterClossingFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1438, 795)
        Me.Controls.Add(Me.TotalBtn)
        Me.Controls.Add(Me.PRINTPNL)
        Me.Controls.Add(Me.FillByLedAccountSpecificToolStrip)
        Me.Controls.Add(Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip)
        Me.Controls.Add(Me.FillByEqlLedNameToolStrip)
        Me.Controls.Add(Me.FillByMSDateRangeToolStrip)
        Me.Controls.Add(Me.FillByMSBranchDaterangeToolStrip)
        Me.Controls.Add(Me.GridPnl)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.LedgerMainTBLBindingNavigator)
        Me.Controls.Add(Me.FillByLedLedgerNameStatementToolStrip)
        Me.Controls.Add(Me.FillByLedLedgerNameLedBranchLedgerToolStrip)
        Me.Controls.Add(Me.FillByLedNameAnyWhereToolStrip)
        Me.Controls.Add(Me.FillByLedLedgerNameLedBranchLedDateToolStrip)
        Me.Controls.Add(Me.FillByLedLedgerNameLedDateRangeToolStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "CounterClossingFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Loading..."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CounterClossingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CounterTrSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CounterUserLoginBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerMainTBLBindingNavigator.ResumeLayout(False)
        Me.LedgerMainTBLBindingNavigator.PerformLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.FillByLedLedgerNameStatementToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerNameStatementToolStrip.PerformLayout()
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip.PerformLayout()
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.PerformLayout()
        Me.FillByLedLedgerNameLedDateRangeToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerNameLedDateRangeToolStrip.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.FillByLedNameAnyWhereToolStrip.ResumeLayout(False)
        Me.FillByLedNameAnyWhereToolStrip.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GridPnl.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        CType(Me.CounterTrSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        CType(Me.CounterUserLoginDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        CType(Me.CounterClossingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.FillByEqlLedNameToolStrip.ResumeLayout(False)
        Me.FillByEqlLedNameToolStrip.PerformLayout()
        Me.FillByMSDateRangeToolStrip.ResumeLayout(False)
        Me.FillByMSDateRangeToolStrip.PerformLayout()
        Me.FillByMSBranchDaterangeToolStrip.ResumeLayout(False)
        Me.FillByMSBranchDaterangeToolStrip.PerformLayout()
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.ResumeLayout(False)
        Me.FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.PerformLayout()
        Me.FillByLedAccountSpecificToolStrip.ResumeLayout(False)
        Me.FillByLedAccountSpecificToolStrip.PerformLayout()
        Me.PRINTPNL.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
