Namespace Global.DordaFen
Partial Class StatementReconciliation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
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
        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StatementReconciliation))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTotalCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cashorbanktxt = New System.Windows.Forms.TextBox()
        Me.pdcpickerstart = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LedNameTextBox = New System.Windows.Forms.TextBox()
        Me.pdcpicker = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.bal = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RptBranchTextBox1 = New System.Windows.Forms.TextBox()
        Me.RptIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.RptTittleTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RptDateFrmAndToTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ReportGeneratedAtTextBox1 = New System.Windows.Forms.TextBox()
        Me.OpeningBalanceTextBox1 = New System.Windows.Forms.TextBox()
        Me.totaldr = New System.Windows.Forms.Label()
        Me.totalcr = New System.Windows.Forms.Label()
        Me.openingg = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.StatusCombo = New System.Windows.Forms.ComboBox()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.AllCheck = New System.Windows.Forms.CheckBox()
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.StatementDT = New System.Windows.Forms.DateTimePicker()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TemplateCmb = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.OpBal = New System.Windows.Forms.Label()
        Me.DashBordCalcTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.RptIDTextBox = New System.Windows.Forms.TextBox()
        Me.RptBranchTextBox = New System.Windows.Forms.TextBox()
        Me.RptTittleTextBox = New System.Windows.Forms.TextBox()
        Me.RptDateFrmAndToTextBox = New System.Windows.Forms.TextBox()
        Me.ReportGeneratedAtTextBox = New System.Windows.Forms.TextBox()
        Me.OpeningBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.clickload = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ReconcleAllBtn = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ActualBankStatementBalance = New System.Windows.Forms.TextBox()
        Me.pdcLBL = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Difference = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.lbl = New System.Windows.Forms.Label()
        Me.ERPOpeningBalance = New System.Windows.Forms.Label()
        Me.TotalERPDebits = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CalculatedClearedBalance = New System.Windows.Forms.Label()
        Me.TotalERPCredits = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ClearedCreditsTicked = New System.Windows.Forms.Label()
        Me.ERPClosingBalance = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ClearedDebitsTicked = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.SentWhatsAppLink = New System.Windows.Forms.LinkLabel()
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
        Me.SerchTimer = New System.Windows.Forms.Timer(Me.components)
        Me.AccountNameLBL = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ToExcel = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.LedgerSelectBtn = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.showtimer = New System.Windows.Forms.Timer(Me.components)
        Me.FillByEqlLedNameToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByEqlLedNameToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BlinkTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.FillByVCNameBranchVcNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MInvNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MInvNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByVCNameBranchVcNoToolStripButton = New System.Windows.Forms.ToolStripButton()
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
        Label5 = New System.Windows.Forms.Label()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerMainTBLBindingNavigator.SuspendLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel11.SuspendLayout()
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
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.FillByEqlLedNameToolStrip.SuspendLayout()
        Me.FillByVCNameBranchVcNoToolStrip.SuspendLayout()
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
        LedNameLabel.Location = New System.Drawing.Point(164, 32)
        LedNameLabel.Name = "LedNameLabel"
        LedNameLabel.Size = New System.Drawing.Size(59, 13)
        LedNameLabel.TabIndex = 395
        LedNameLabel.Text = "Led Name:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(157, 55)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(70, 13)
        Label5.TabIndex = 414
        Label5.Text = "Cash or bank"
        '
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportTittleBindingSource
        '
        Me.ReportTittleBindingSource.DataMember = "ReportTittle"
        Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.TableAdapterManager.AlternativeItemsTableAdapter = Nothing
        Me.TableAdapterManager.AMCTBLTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.ChartOfAccountsTableAdapter = Nothing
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
        Me.TableAdapterManager.DaySummaryCategoryTableAdapter = Nothing
        Me.TableAdapterManager.DaySummaryItemTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.FinancialYearTBLTableAdapter = Nothing
        Me.TableAdapterManager.FTP_TblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryListTblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemAddonsTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemMasterEnableTableAdapter = Nothing
        Me.TableAdapterManager.KOT_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrderSectionHeadTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrdersV2TableAdapter = Nothing
        Me.TableAdapterManager.KOTStatusTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.OrderTBLTableAdapter = Nothing
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
        Me.TableAdapterManager.PandLVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.PartyDataTableAdapter = Nothing
        Me.TableAdapterManager.PaymentFileTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = Nothing
        Me.TableAdapterManager.PRAttendanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.PREmployeeTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.ShiftsTableAdapter = Nothing
        Me.TableAdapterManager.ShiftTenderTblTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StkRptWidthRpTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.StockOrderRequestTableAdapter = Nothing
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
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPNotesTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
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
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.Ledger2, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.LedVoucherType, Me.LedID})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.LedgerMainTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(0, 21)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.ReadOnly = True
        Me.LedgerMainTBLDataGridView.RowHeadersVisible = False
        Me.LedgerMainTBLDataGridView.RowTemplate.Height = 26
        Me.LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(1165, 416)
        Me.LedgerMainTBLDataGridView.TabIndex = 1
        Me.LedgerMainTBLDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LedReconStatus"
        Me.DataGridViewTextBoxColumn23.FalseValue = "Not Reconciled"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn23.TrueValue = "Reconciled"
        Me.DataGridViewTextBoxColumn23.Width = 80
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LedReconDate"
        Me.DataGridViewTextBoxColumn22.HeaderText = "StatementDt"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LedReconDescription"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedDate"
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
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
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn11.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedDr"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle1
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
        Me.StartDate.Location = New System.Drawing.Point(100, 113)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(153, 26)
        Me.StartDate.TabIndex = 3
        '
        'EndDate
        '
        Me.EndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(100, 145)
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
        Me.Panel1.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.RichTextBox1)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cashorbanktxt)
        Me.Panel1.Controls.Add(LedNameLabel)
        Me.Panel1.Controls.Add(Me.pdcpickerstart)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.LedNameTextBox)
        Me.Panel1.Controls.Add(Me.pdcpicker)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.bal)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.totaldr)
        Me.Panel1.Controls.Add(Me.totalcr)
        Me.Panel1.Controls.Add(Me.openingg)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(17, 15)
        Me.Panel1.TabIndex = 402
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn66, Me.MTotalCost})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(24, 78)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.ReadOnly = True
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(198, 43)
        Me.TransactionsTBLDataGridView.TabIndex = 414
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "MVoucherName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "MInvNo"
        DataGridViewCellStyle4.Format = "n0"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn13.HeaderText = "MInvNo"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn14.HeaderText = "MParty"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn16.HeaderText = "MReference"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn28.HeaderText = "MBranch"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "MSlNo"
        Me.DataGridViewTextBoxColumn29.HeaderText = "MSlNo"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn30.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "MQty"
        DataGridViewCellStyle5.Format = "n2"
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn44.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "MCostRate"
        DataGridViewCellStyle6.Format = "n3"
        Me.DataGridViewTextBoxColumn66.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn66.HeaderText = "MCostRate"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'MTotalCost
        '
        Me.MTotalCost.DataPropertyName = "MTotalCost"
        DataGridViewCellStyle11.Format = "n3"
        Me.MTotalCost.DefaultCellStyle = DataGridViewCellStyle11
        Me.MTotalCost.HeaderText = "MTotalCost"
        Me.MTotalCost.Name = "MTotalCost"
        Me.MTotalCost.ReadOnly = True
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.Location = New System.Drawing.Point(21, 185)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 16)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Balance"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(260, 107)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(147, 140)
        Me.RichTextBox1.TabIndex = 403
        Me.RichTextBox1.Text = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.Location = New System.Drawing.Point(21, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Cr"
        '
        'cashorbanktxt
        '
        Me.cashorbanktxt.Location = New System.Drawing.Point(229, 52)
        Me.cashorbanktxt.Name = "cashorbanktxt"
        Me.cashorbanktxt.Size = New System.Drawing.Size(100, 20)
        Me.cashorbanktxt.TabIndex = 413
        '
        'pdcpickerstart
        '
        Me.pdcpickerstart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.pdcpickerstart.Location = New System.Drawing.Point(24, 10)
        Me.pdcpickerstart.Name = "pdcpickerstart"
        Me.pdcpickerstart.Size = New System.Drawing.Size(109, 20)
        Me.pdcpickerstart.TabIndex = 412
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.Location = New System.Drawing.Point(21, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 16)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Dr"
        '
        'LedNameTextBox
        '
        Me.LedNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedName", True))
        Me.LedNameTextBox.Location = New System.Drawing.Point(229, 29)
        Me.LedNameTextBox.Name = "LedNameTextBox"
        Me.LedNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedNameTextBox.TabIndex = 396
        '
        'pdcpicker
        '
        Me.pdcpicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.pdcpicker.Location = New System.Drawing.Point(24, 39)
        Me.pdcpicker.Name = "pdcpicker"
        Me.pdcpicker.Size = New System.Drawing.Size(109, 20)
        Me.pdcpicker.TabIndex = 406
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.Location = New System.Drawing.Point(21, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Opening"
        '
        'bal
        '
        Me.bal.BackColor = System.Drawing.Color.Gainsboro
        Me.bal.Location = New System.Drawing.Point(83, 185)
        Me.bal.Name = "bal"
        Me.bal.Size = New System.Drawing.Size(129, 16)
        Me.bal.TabIndex = 3
        Me.bal.Text = "0.00"
        Me.bal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.GroupBox1.Location = New System.Drawing.Point(335, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(98, 14)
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
        'totaldr
        '
        Me.totaldr.BackColor = System.Drawing.Color.Gainsboro
        Me.totaldr.Location = New System.Drawing.Point(83, 151)
        Me.totaldr.Name = "totaldr"
        Me.totaldr.Size = New System.Drawing.Size(129, 16)
        Me.totaldr.TabIndex = 0
        Me.totaldr.Text = "0.00"
        Me.totaldr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'totalcr
        '
        Me.totalcr.BackColor = System.Drawing.Color.Gainsboro
        Me.totalcr.Location = New System.Drawing.Point(83, 168)
        Me.totalcr.Name = "totalcr"
        Me.totalcr.Size = New System.Drawing.Size(129, 16)
        Me.totalcr.TabIndex = 1
        Me.totalcr.Text = "0.00"
        Me.totalcr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'openingg
        '
        Me.openingg.BackColor = System.Drawing.Color.Gainsboro
        Me.openingg.Location = New System.Drawing.Point(83, 134)
        Me.openingg.Name = "openingg"
        Me.openingg.Size = New System.Drawing.Size(129, 16)
        Me.openingg.TabIndex = 2
        Me.openingg.Text = "0.00"
        Me.openingg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel3.Controls.Add(Me.Button11)
        Me.Panel3.Controls.Add(Me.StatusCombo)
        Me.Panel3.Controls.Add(Me.MoveLbl)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.AllCheck)
        Me.Panel3.Controls.Add(Me.BranchCombo)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.StartDate)
        Me.Panel3.Controls.Add(Me.EndDate)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 224)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(267, 251)
        Me.Panel3.TabIndex = 390
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(9, 48)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(91, 26)
        Me.Button11.TabIndex = 445
        Me.Button11.Text = "Reconciliation"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'StatusCombo
        '
        Me.StatusCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusCombo.FormattingEnabled = True
        Me.StatusCombo.Items.AddRange(New Object() {"Reconciled", "Not Reconciled", "All"})
        Me.StatusCombo.Location = New System.Drawing.Point(100, 48)
        Me.StatusCombo.Name = "StatusCombo"
        Me.StatusCombo.Size = New System.Drawing.Size(153, 26)
        Me.StatusCombo.TabIndex = 444
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.Black
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(267, 28)
        Me.MoveLbl.TabIndex = 443
        Me.MoveLbl.Text = "Statement Reconciliation"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CheckBox3.Location = New System.Drawing.Point(9, 179)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(137, 17)
        Me.CheckBox3.TabIndex = 405
        Me.CheckBox3.Text = "Sort By Statement Date"
        Me.CheckBox3.UseVisualStyleBackColor = False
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
        Me.Button9.Location = New System.Drawing.Point(9, 113)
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
        Me.Button10.Location = New System.Drawing.Point(9, 145)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(91, 26)
        Me.Button10.TabIndex = 416
        Me.Button10.Text = "To Date"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'AllCheck
        '
        Me.AllCheck.AutoSize = True
        Me.AllCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AllCheck.ForeColor = System.Drawing.Color.White
        Me.AllCheck.Location = New System.Drawing.Point(58, 86)
        Me.AllCheck.Name = "AllCheck"
        Me.AllCheck.Size = New System.Drawing.Size(37, 17)
        Me.AllCheck.TabIndex = 401
        Me.AllCheck.Text = "All"
        Me.AllCheck.UseVisualStyleBackColor = False
        '
        'BranchCombo
        '
        Me.BranchCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BranchCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BranchCombo.BackColor = System.Drawing.Color.White
        Me.BranchCombo.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCombo.DisplayMember = "BranchName"
        Me.BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchCombo.ForeColor = System.Drawing.Color.Black
        Me.BranchCombo.FormattingEnabled = True
        Me.BranchCombo.Location = New System.Drawing.Point(100, 81)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(153, 26)
        Me.BranchCombo.TabIndex = 390
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.Button4.Location = New System.Drawing.Point(9, 199)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(244, 30)
        Me.Button4.TabIndex = 357
        Me.Button4.Text = "Show Statement"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(9, 81)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 26)
        Me.Button2.TabIndex = 414
        Me.Button2.Text = "Branch"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'StatementDT
        '
        Me.StatementDT.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatementDT.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StatementDT.Location = New System.Drawing.Point(146, 11)
        Me.StatementDT.Name = "StatementDT"
        Me.StatementDT.Size = New System.Drawing.Size(159, 29)
        Me.StatementDT.TabIndex = 452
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
        Me.Button7.Location = New System.Drawing.Point(6, 207)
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
        Me.TemplateCmb.Location = New System.Drawing.Point(95, 207)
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
        Me.Button3.Location = New System.Drawing.Point(316, 207)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(69, 21)
        Me.Button3.TabIndex = 396
        Me.Button3.Text = "Preview"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'OpBal
        '
        Me.OpBal.BackColor = System.Drawing.Color.White
        Me.OpBal.Dock = System.Windows.Forms.DockStyle.Right
        Me.OpBal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.OpBal.ForeColor = System.Drawing.Color.Black
        Me.OpBal.Location = New System.Drawing.Point(117, 0)
        Me.OpBal.Name = "OpBal"
        Me.OpBal.Size = New System.Drawing.Size(126, 21)
        Me.OpBal.TabIndex = 391
        Me.OpBal.Text = "0"
        Me.OpBal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DashBordCalcTimer
        '
        Me.DashBordCalcTimer.Interval = 200
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(45, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 21)
        Me.Label3.TabIndex = 393
        Me.Label3.Text = "Opening : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        ReportDataSource1.Name = "CompanyHead"
        ReportDataSource1.Value = Me.CompanyTBLBindingSource
        ReportDataSource2.Name = "ReportTittle"
        ReportDataSource2.Value = Me.ReportTittleBindingSource
        ReportDataSource3.Name = "Statement"
        ReportDataSource3.Value = Me.LedgerMainTBLBindingSource
        ReportDataSource4.Name = "Party"
        ReportDataSource4.Value = Me.LedgerHeadTblBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.StandardStatement.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(617, 133)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(383, 145)
        Me.ReportViewer1.TabIndex = 394
        Me.ReportViewer1.Visible = False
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
        Me.Panel4.Controls.Add(Me.Panel14)
        Me.Panel4.Controls.Add(Me.Panel11)
        Me.Panel4.Controls.Add(Me.Panel9)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(273, 492)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1165, 247)
        Me.Panel4.TabIndex = 400
        Me.Panel4.Visible = False
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.StatementDT)
        Me.Panel14.Controls.Add(Me.ReconcleAllBtn)
        Me.Panel14.Controls.Add(Me.Label13)
        Me.Panel14.Controls.Add(Me.Label11)
        Me.Panel14.Controls.Add(Me.ActualBankStatementBalance)
        Me.Panel14.Controls.Add(Me.pdcLBL)
        Me.Panel14.Controls.Add(Me.Label15)
        Me.Panel14.Controls.Add(Me.Label10)
        Me.Panel14.Controls.Add(Me.Difference)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel14.Location = New System.Drawing.Point(151, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(312, 247)
        Me.Panel14.TabIndex = 456
        '
        'ReconcleAllBtn
        '
        Me.ReconcleAllBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ReconcleAllBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ReconcleAllBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ReconcleAllBtn.FlatAppearance.BorderSize = 0
        Me.ReconcleAllBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ReconcleAllBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ReconcleAllBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReconcleAllBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReconcleAllBtn.ForeColor = System.Drawing.Color.White
        Me.ReconcleAllBtn.Location = New System.Drawing.Point(13, 142)
        Me.ReconcleAllBtn.Name = "ReconcleAllBtn"
        Me.ReconcleAllBtn.Size = New System.Drawing.Size(292, 30)
        Me.ReconcleAllBtn.TabIndex = 455
        Me.ReconcleAllBtn.Text = "Tick All"
        Me.ReconcleAllBtn.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Gainsboro
        Me.Label13.Location = New System.Drawing.Point(13, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(135, 29)
        Me.Label13.TabIndex = 453
        Me.Label13.Text = "Default Reconciliation Date"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Gainsboro
        Me.Label11.Location = New System.Drawing.Point(13, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(133, 30)
        Me.Label11.TabIndex = 430
        Me.Label11.Text = "Difference"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ActualBankStatementBalance
        '
        Me.ActualBankStatementBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActualBankStatementBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualBankStatementBalance.Location = New System.Drawing.Point(146, 44)
        Me.ActualBankStatementBalance.Name = "ActualBankStatementBalance"
        Me.ActualBankStatementBalance.Size = New System.Drawing.Size(159, 29)
        Me.ActualBankStatementBalance.TabIndex = 433
        Me.ActualBankStatementBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pdcLBL
        '
        Me.pdcLBL.BackColor = System.Drawing.Color.Moccasin
        Me.pdcLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pdcLBL.ForeColor = System.Drawing.Color.Black
        Me.pdcLBL.Location = New System.Drawing.Point(146, 109)
        Me.pdcLBL.Name = "pdcLBL"
        Me.pdcLBL.Size = New System.Drawing.Size(159, 30)
        Me.pdcLBL.TabIndex = 394
        Me.pdcLBL.Text = "0"
        Me.pdcLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Gainsboro
        Me.Label15.Location = New System.Drawing.Point(13, 44)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(133, 29)
        Me.Label15.TabIndex = 432
        Me.Label15.Text = "Actual Statement Balance"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Moccasin
        Me.Label10.Location = New System.Drawing.Point(13, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 30)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Post Dated"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Difference
        '
        Me.Difference.BackColor = System.Drawing.Color.Gainsboro
        Me.Difference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference.Location = New System.Drawing.Point(146, 76)
        Me.Difference.Name = "Difference"
        Me.Difference.Size = New System.Drawing.Size(159, 30)
        Me.Difference.TabIndex = 429
        Me.Difference.Text = "0.00"
        Me.Difference.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.lbl)
        Me.Panel11.Controls.Add(Me.ERPOpeningBalance)
        Me.Panel11.Controls.Add(Me.TotalERPDebits)
        Me.Panel11.Controls.Add(Me.Label16)
        Me.Panel11.Controls.Add(Me.Label4)
        Me.Panel11.Controls.Add(Me.CalculatedClearedBalance)
        Me.Panel11.Controls.Add(Me.TotalERPCredits)
        Me.Panel11.Controls.Add(Me.Label18)
        Me.Panel11.Controls.Add(Me.Label12)
        Me.Panel11.Controls.Add(Me.ClearedCreditsTicked)
        Me.Panel11.Controls.Add(Me.ERPClosingBalance)
        Me.Panel11.Controls.Add(Me.Label20)
        Me.Panel11.Controls.Add(Me.Label14)
        Me.Panel11.Controls.Add(Me.ClearedDebitsTicked)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel11.Location = New System.Drawing.Point(463, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(299, 247)
        Me.Panel11.TabIndex = 414
        '
        'lbl
        '
        Me.lbl.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl.Location = New System.Drawing.Point(13, 10)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(155, 30)
        Me.lbl.TabIndex = 416
        Me.lbl.Text = "ERP Opening Balance"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ERPOpeningBalance
        '
        Me.ERPOpeningBalance.BackColor = System.Drawing.Color.Gainsboro
        Me.ERPOpeningBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ERPOpeningBalance.Location = New System.Drawing.Point(168, 10)
        Me.ERPOpeningBalance.Name = "ERPOpeningBalance"
        Me.ERPOpeningBalance.Size = New System.Drawing.Size(119, 30)
        Me.ERPOpeningBalance.TabIndex = 415
        Me.ERPOpeningBalance.Text = "0.00"
        Me.ERPOpeningBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalERPDebits
        '
        Me.TotalERPDebits.BackColor = System.Drawing.Color.Gainsboro
        Me.TotalERPDebits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalERPDebits.Location = New System.Drawing.Point(168, 42)
        Me.TotalERPDebits.Name = "TotalERPDebits"
        Me.TotalERPDebits.Size = New System.Drawing.Size(119, 30)
        Me.TotalERPDebits.TabIndex = 417
        Me.TotalERPDebits.Text = "0.00"
        Me.TotalERPDebits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Gainsboro
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(13, 202)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(155, 30)
        Me.Label16.TabIndex = 428
        Me.Label16.Text = "Calculated Cleared Balance"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.Location = New System.Drawing.Point(13, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 30)
        Me.Label4.TabIndex = 418
        Me.Label4.Text = "Total ERP Debits"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CalculatedClearedBalance
        '
        Me.CalculatedClearedBalance.BackColor = System.Drawing.Color.Gainsboro
        Me.CalculatedClearedBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedClearedBalance.Location = New System.Drawing.Point(168, 202)
        Me.CalculatedClearedBalance.Name = "CalculatedClearedBalance"
        Me.CalculatedClearedBalance.Size = New System.Drawing.Size(119, 30)
        Me.CalculatedClearedBalance.TabIndex = 427
        Me.CalculatedClearedBalance.Text = "0.00"
        Me.CalculatedClearedBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalERPCredits
        '
        Me.TotalERPCredits.BackColor = System.Drawing.Color.Gainsboro
        Me.TotalERPCredits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalERPCredits.Location = New System.Drawing.Point(168, 74)
        Me.TotalERPCredits.Name = "TotalERPCredits"
        Me.TotalERPCredits.Size = New System.Drawing.Size(119, 30)
        Me.TotalERPCredits.TabIndex = 419
        Me.TotalERPCredits.Text = "0.00"
        Me.TotalERPCredits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Gainsboro
        Me.Label18.Location = New System.Drawing.Point(13, 170)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(155, 30)
        Me.Label18.TabIndex = 426
        Me.Label18.Text = "Cleared Credits (Ticked)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Gainsboro
        Me.Label12.Location = New System.Drawing.Point(13, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 30)
        Me.Label12.TabIndex = 420
        Me.Label12.Text = "Total ERP Credits"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClearedCreditsTicked
        '
        Me.ClearedCreditsTicked.BackColor = System.Drawing.Color.Gainsboro
        Me.ClearedCreditsTicked.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearedCreditsTicked.Location = New System.Drawing.Point(168, 170)
        Me.ClearedCreditsTicked.Name = "ClearedCreditsTicked"
        Me.ClearedCreditsTicked.Size = New System.Drawing.Size(119, 30)
        Me.ClearedCreditsTicked.TabIndex = 425
        Me.ClearedCreditsTicked.Text = "0.00"
        Me.ClearedCreditsTicked.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ERPClosingBalance
        '
        Me.ERPClosingBalance.BackColor = System.Drawing.Color.Gainsboro
        Me.ERPClosingBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ERPClosingBalance.Location = New System.Drawing.Point(168, 106)
        Me.ERPClosingBalance.Name = "ERPClosingBalance"
        Me.ERPClosingBalance.Size = New System.Drawing.Size(119, 30)
        Me.ERPClosingBalance.TabIndex = 421
        Me.ERPClosingBalance.Text = "0.00"
        Me.ERPClosingBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Gainsboro
        Me.Label20.Location = New System.Drawing.Point(13, 138)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(155, 30)
        Me.Label20.TabIndex = 424
        Me.Label20.Text = "Cleared Debits (Ticked)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Gainsboro
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(13, 106)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(155, 30)
        Me.Label14.TabIndex = 422
        Me.Label14.Text = "ERP Closing Balance"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClearedDebitsTicked
        '
        Me.ClearedDebitsTicked.BackColor = System.Drawing.Color.Gainsboro
        Me.ClearedDebitsTicked.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearedDebitsTicked.Location = New System.Drawing.Point(168, 138)
        Me.ClearedDebitsTicked.Name = "ClearedDebitsTicked"
        Me.ClearedDebitsTicked.Size = New System.Drawing.Size(119, 30)
        Me.ClearedDebitsTicked.TabIndex = 423
        Me.ClearedDebitsTicked.Text = "0.00"
        Me.ClearedDebitsTicked.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.SentWhatsAppLink)
        Me.Panel9.Controls.Add(Me.Button3)
        Me.Panel9.Controls.Add(Me.LinkLabel2)
        Me.Panel9.Controls.Add(Me.TemplateCmb)
        Me.Panel9.Controls.Add(Me.Button7)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel9.Location = New System.Drawing.Point(762, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(403, 247)
        Me.Panel9.TabIndex = 413
        Me.Panel9.Visible = False
        '
        'SentWhatsAppLink
        '
        Me.SentWhatsAppLink.AutoSize = True
        Me.SentWhatsAppLink.BackColor = System.Drawing.Color.White
        Me.SentWhatsAppLink.ForeColor = System.Drawing.Color.White
        Me.SentWhatsAppLink.LinkColor = System.Drawing.Color.Blue
        Me.SentWhatsAppLink.Location = New System.Drawing.Point(300, 166)
        Me.SentWhatsAppLink.Name = "SentWhatsAppLink"
        Me.SentWhatsAppLink.Size = New System.Drawing.Size(85, 13)
        Me.SentWhatsAppLink.TabIndex = 22265
        Me.SentWhatsAppLink.TabStop = True
        Me.SentWhatsAppLink.Text = "Send WhatsApp"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel2.Location = New System.Drawing.Point(254, 210)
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
        Me.FillByLedLedgerNameLedBranchLedgerToolStrip.Size = New System.Drawing.Size(1438, 25)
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
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Size = New System.Drawing.Size(1336, 25)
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
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(256, 136)
        '
        'ReDesignTemplateToolStripMenuItem
        '
        Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
        Me.ReDesignTemplateToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template"
        '
        'ImportNewTemplatesFromStoreToolStripMenuItem
        '
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Name = "ImportNewTemplatesFromStoreToolStripMenuItem"
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store"
        '
        'ImportTemplatesFromFileToolStripMenuItem
        '
        Me.ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem"
        Me.ImportTemplatesFromFileToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File"
        '
        'CopyTemplateToolStripMenuItem
        '
        Me.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem"
        Me.CopyTemplateToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.CopyTemplateToolStripMenuItem.Text = "Copy Template"
        '
        'DeleteTemplateToolStripMenuItem
        '
        Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.DeleteTemplateToolStripMenuItem.Text = "Delete Template"
        '
        'RefreshTemplateToolStripMenuItem
        '
        Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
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
        'SerchTimer
        '
        Me.SerchTimer.Interval = 500
        '
        'AccountNameLBL
        '
        Me.AccountNameLBL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNameLBL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AccountNameLBL.Location = New System.Drawing.Point(10, 0)
        Me.AccountNameLBL.Name = "AccountNameLBL"
        Me.AccountNameLBL.Size = New System.Drawing.Size(629, 20)
        Me.AccountNameLBL.TabIndex = 445
        Me.AccountNameLBL.Text = "Ledger"
        Me.AccountNameLBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.91204!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.18268!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(273, 739)
        Me.TableLayoutPanel1.TabIndex = 446
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(273, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1165, 55)
        Me.Panel2.TabIndex = 447
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Button1)
        Me.Panel10.Controls.Add(Me.CloseBtn)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(984, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(181, 55)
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
        Me.Button1.Location = New System.Drawing.Point(55, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 55)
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
        Me.CloseBtn.Location = New System.Drawing.Point(97, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 55)
        Me.CloseBtn.TabIndex = 392
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.ToExcel)
        Me.Panel5.Controls.Add(Me.Button8)
        Me.Panel5.Controls.Add(Me.Button6)
        Me.Panel5.Controls.Add(Me.Panel12)
        Me.Panel5.Controls.Add(Me.PrintBtn)
        Me.Panel5.Controls.Add(Me.LedgerSelectBtn)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(286, 55)
        Me.Panel5.TabIndex = 0
        '
        'ToExcel
        '
        Me.ToExcel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToExcel.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ToExcel.FlatAppearance.BorderSize = 0
        Me.ToExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ToExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ToExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToExcel.ForeColor = System.Drawing.Color.White
        Me.ToExcel.Image = CType(resources.GetObject("ToExcel.Image"), System.Drawing.Image)
        Me.ToExcel.Location = New System.Drawing.Point(57, 7)
        Me.ToExcel.Name = "ToExcel"
        Me.ToExcel.Size = New System.Drawing.Size(45, 45)
        Me.ToExcel.TabIndex = 22260
        Me.ToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToExcel.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(151, 7)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(45, 45)
        Me.Button8.TabIndex = 451
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(198, 7)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(45, 45)
        Me.Button6.TabIndex = 450
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(10, 55)
        Me.Panel12.TabIndex = 448
        '
        'PrintBtn
        '
        Me.PrintBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PrintBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PrintBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PrintBtn.FlatAppearance.BorderSize = 0
        Me.PrintBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PrintBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintBtn.ForeColor = System.Drawing.Color.White
        Me.PrintBtn.Image = CType(resources.GetObject("PrintBtn.Image"), System.Drawing.Image)
        Me.PrintBtn.Location = New System.Drawing.Point(10, 7)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(45, 45)
        Me.PrintBtn.TabIndex = 415
        Me.PrintBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PrintBtn.UseVisualStyleBackColor = False
        '
        'LedgerSelectBtn
        '
        Me.LedgerSelectBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LedgerSelectBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LedgerSelectBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.LedgerSelectBtn.FlatAppearance.BorderSize = 0
        Me.LedgerSelectBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.LedgerSelectBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.LedgerSelectBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LedgerSelectBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LedgerSelectBtn.ForeColor = System.Drawing.Color.White
        Me.LedgerSelectBtn.Image = CType(resources.GetObject("LedgerSelectBtn.Image"), System.Drawing.Image)
        Me.LedgerSelectBtn.Location = New System.Drawing.Point(104, 7)
        Me.LedgerSelectBtn.Name = "LedgerSelectBtn"
        Me.LedgerSelectBtn.Size = New System.Drawing.Size(45, 45)
        Me.LedgerSelectBtn.TabIndex = 448
        Me.LedgerSelectBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LedgerSelectBtn.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.Panel6.Controls.Add(Me.ReportViewer1)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(273, 55)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1165, 437)
        Me.Panel6.TabIndex = 448
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.AccountNameLBL)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1165, 21)
        Me.Panel7.TabIndex = 0
        Me.Panel7.Visible = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Panel13)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel8.Location = New System.Drawing.Point(837, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(328, 21)
        Me.Panel8.TabIndex = 446
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label3)
        Me.Panel13.Controls.Add(Me.OpBal)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel13.Location = New System.Drawing.Point(85, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(243, 21)
        Me.Panel13.TabIndex = 406
        '
        'showtimer
        '
        Me.showtimer.Interval = 2000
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
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'BlinkTimer
        '
        Me.BlinkTimer.Interval = 500
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'FillByVCNameBranchVcNoToolStrip
        '
        Me.FillByVCNameBranchVcNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MVoucherNameToolStripLabel, Me.MVoucherNameToolStripTextBox, Me.MBranchToolStripLabel, Me.MBranchToolStripTextBox, Me.MInvNoToolStripLabel, Me.MInvNoToolStripTextBox, Me.FillByVCNameBranchVcNoToolStripButton})
        Me.FillByVCNameBranchVcNoToolStrip.Location = New System.Drawing.Point(273, 55)
        Me.FillByVCNameBranchVcNoToolStrip.Name = "FillByVCNameBranchVcNoToolStrip"
        Me.FillByVCNameBranchVcNoToolStrip.Size = New System.Drawing.Size(1165, 25)
        Me.FillByVCNameBranchVcNoToolStrip.TabIndex = 450
        Me.FillByVCNameBranchVcNoToolStrip.Text = "FillByVCNameBranchVcNoToolStrip"
        Me.FillByVCNameBranchVcNoToolStrip.Visible = False
        '
        'MVoucherNameToolStripLabel
        '
        Me.MVoucherNameToolStripLabel.Name = "MVoucherNameToolStripLabel"
        Me.MVoucherNameToolStripLabel.Size = New System.Drawing.Size(96, 22)
        Me.MVoucherNameToolStripLabel.Text = "MVoucherName:"
        '
        'MVoucherNameToolStripTextBox
        '
        Me.MVoucherNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MVoucherNameToolStripTextBox.Name = "MVoucherNameToolStripTextBox"
        Me.MVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MBranchToolStripLabel
        '
        Me.MBranchToolStripLabel.Name = "MBranchToolStripLabel"
        Me.MBranchToolStripLabel.Size = New System.Drawing.Size(58, 22)
        Me.MBranchToolStripLabel.Text = "MBranch:"
        '
        'MBranchToolStripTextBox
        '
        Me.MBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MBranchToolStripTextBox.Name = "MBranchToolStripTextBox"
        Me.MBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MInvNoToolStripLabel
        '
        Me.MInvNoToolStripLabel.Name = "MInvNoToolStripLabel"
        Me.MInvNoToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.MInvNoToolStripLabel.Text = "MInvNo:"
        '
        'MInvNoToolStripTextBox
        '
        Me.MInvNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MInvNoToolStripTextBox.Name = "MInvNoToolStripTextBox"
        Me.MInvNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByVCNameBranchVcNoToolStripButton
        '
        Me.FillByVCNameBranchVcNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByVCNameBranchVcNoToolStripButton.Name = "FillByVCNameBranchVcNoToolStripButton"
        Me.FillByVCNameBranchVcNoToolStripButton.Size = New System.Drawing.Size(151, 22)
        Me.FillByVCNameBranchVcNoToolStripButton.Text = "FillByVCNameBranchVcNo"
        '
        'StatementReconciliation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1438, 739)
        Me.Controls.Add(Me.FillByVCNameBranchVcNoToolStrip)
        Me.Controls.Add(Me.FillByEqlLedNameToolStrip)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FillByLedNameAnyWhereToolStrip)
        Me.Controls.Add(Me.LedgerMainTBLBindingNavigator)
        Me.Controls.Add(Me.FillByLedLedgerNameStatementToolStrip)
        Me.Controls.Add(Me.FillByLedLedgerNameLedBranchLedgerToolStrip)
        Me.Controls.Add(Me.FillByLedLedgerNameLedBranchLedDateToolStrip)
        Me.Controls.Add(Me.FillByLedLedgerNameLedDateRangeToolStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "StatementReconciliation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Loading..."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerMainTBLBindingNavigator.ResumeLayout(False)
        Me.LedgerMainTBLBindingNavigator.PerformLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel11.ResumeLayout(False)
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
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.FillByEqlLedNameToolStrip.ResumeLayout(False)
        Me.FillByEqlLedNameToolStrip.PerformLayout()
        Me.FillByVCNameBranchVcNoToolStrip.ResumeLayout(False)
        Me.FillByVCNameBranchVcNoToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
