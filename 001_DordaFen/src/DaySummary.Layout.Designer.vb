Partial Class DaySummary
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintBtn As Button
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Panel20 As Panel
    Friend WithEvents pvtemplatescmb As ComboBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents CompanyTBLBindingSource As BindingSource
    Friend WithEvents CompanyTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
    Friend WithEvents ReportTittleBindingSource As BindingSource
    Friend WithEvents ReportTittleTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter

    'Layout written from the declared fields and the code that reads them (no designer copy survives).
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.TransactionSingleTBLBindingSource = New BindingSource(Me.components)
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.TransactionSingleTBLBindingNavigator = New BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New ToolStripButton()
        Me.BindingNavigatorCountItem = New ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New ToolStripButton()
        Me.BindingNavigatorSeparator = New ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New ToolStripButton()
        Me.BindingNavigatorSeparator2 = New ToolStripSeparator()
        Me.TransactionSingleTBLBindingNavigatorSaveItem = New ToolStripButton()
        Me.TabControl1 = New TabControl()
        Me.Button9 = New Button()
        Me.Button10 = New Button()
        Me.Button4 = New Button()
        Me.StartDate = New DateTimePicker()
        Me.EndDate = New DateTimePicker()
        Me.AllCheck = New CheckBox()
        Me.Button2 = New Button()
        Me.BranchCombo = New ComboBox()
        Me.BranchHeadTblBindingSource = New BindingSource(Me.components)
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.Panel1 = New Panel()
        Me.Panel2 = New Panel()
        Me.Panel10 = New Panel()
        Me.Button1 = New Button()
        Me.CloseBtn = New Button()
        Me.Panel3 = New Panel()
        Me.Panel4 = New Panel()
        Me.TabPage1 = New TabPage()
        Me.TabPage2 = New TabPage()
        Me.SalesGrid = New DataGridView()
        Me.TabPage3 = New TabPage()
        Me.DataGridView1 = New DataGridView()
        Me.TransactionSingleTBLBindingSource1 = New BindingSource(Me.components)
        Me.TabPage4 = New TabPage()
        Me.DataGridView2 = New DataGridView()
        Me.TransactionSingleTBLBindingSource2 = New BindingSource(Me.components)
        Me.TabPage5 = New TabPage()
        Me.DataGridView3 = New DataGridView()
        Me.TransactionSingleTBLBindingSource3 = New BindingSource(Me.components)
        Me.Panel5 = New Panel()
        Me.salesbtn = New Button()
        Me.SRETURN = New Button()
        Me.purchasebtn = New Button()
        Me.Prtn = New Button()
        Me.MOPSummaryBindingSource = New BindingSource(Me.components)
        Me.MOPSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPSummaryTableAdapter()
        Me.MOPCashSummary = New Button()
        Me.MOPBankBtn = New Button()
        Me.MOPBankSummaryBindingSource = New BindingSource(Me.components)
        Me.MOPBankSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPBankSummaryTableAdapter()
        Me.MOPBankSummaryDataGridView = New DataGridView()
        Me.MOPCreditSummaryBindingSource = New BindingSource(Me.components)
        Me.MOPCreditSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPCreditSummaryTableAdapter()
        Me.CreditBtn = New Button()
        Me.MOPCreditSummaryDataGridView = New DataGridView()
        Me.MOPEmployeeSummaryBindingSource = New BindingSource(Me.components)
        Me.MOPEmployeeSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPEmployeeSummaryTableAdapter()
        Me.MOPEmployeeSummaryDataGridView = New System.Windows.Forms.DataGridView()
        Me.EmployeeBtn = New Button()
        Me.MOPUserSummaryBindingSource = New BindingSource(Me.components)
        Me.MOPUserSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPUserSummaryTableAdapter()
        Me.MOPUserSummaryDataGridView = New DataGridView()
        Me.UserBtn = New Button()
        Me.Panel6 = New Panel()
        Me.Panel7 = New Panel()
        Me.TableLayoutPanel3 = New TableLayoutPanel()
        Me.Panel8 = New Panel()
        Me.MOPSummaryDataGridView = New DataGridView()
        Me.Panel9 = New Panel()
        Me.UserBtnshow = New Button()
        Me.SalesManBtnShow = New Button()
        Me.CreditBtnshow = New Button()
        Me.BankShowBtn = New Button()
        Me.CashDisplay = New Button()
        Me.TableLayoutPanel4 = New TableLayoutPanel()
        Me.Panel11 = New Panel()
        Me.Panel12 = New Panel()
        Me.Panel13 = New Panel()
        Me.Panel17 = New Panel()
        Me.Panel16 = New Panel()
        Me.Panel15 = New Panel()
        Me.Panel14 = New Panel()
        Me.DataGridViewTextBoxColumn96 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New DataGridViewTextBoxColumn()
        Me.MOPSalesRtn = New DataGridViewTextBoxColumn()
        Me.MOPPurchase = New DataGridViewTextBoxColumn()
        Me.MOPPurchaseReturn = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New DataGridViewTextBoxColumn()
        Me.BackBtn = New Button()
        Me.DataGridViewTextBoxColumn103 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New DataGridViewTextBoxColumn()
        Me.CheckBox1 = New CheckBox()
        Me.DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn()
        Me.MSBranch = New DataGridViewTextBoxColumn()
        Me.MSVoucherType = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New DataGridViewTextBoxColumn()
        Me.ReDesignTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.ImportTemplatesFromFileToolStripMenuItem = New ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.DownloadTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.reportgeneratedtime = New DateTimePicker()
        Me.generatedatpicker = New DateTimePicker()
        Me.pvrptgenat = New TextBox()
        Me.pvdatebetween = New TextBox()
        Me.pvtittle = New TextBox()
        Me.Panel21 = New Panel()
        Me.logopnl = New PictureBox()
        Me.SummaryBtn = New Button()
        Me.TableLayoutPanel2 = New TableLayoutPanel()
        Me.Panel22 = New Panel()
        Me.LinkLabel4 = New LinkLabel()
        Me.LinkLabel3 = New LinkLabel()
        Me.prround = New Button()
        Me.Button21 = New Button()
        Me.prtax = New Button()
        Me.Button33 = New Button()
        Me.prnofbills = New Button()
        Me.Button37 = New Button()
        Me.Button65 = New Button()
        Me.prnettotal = New Button()
        Me.prcash = New Button()
        Me.prnontaxable = New Button()
        Me.Button69 = New Button()
        Me.Button70 = New Button()
        Me.Button71 = New Button()
        Me.Button72 = New Button()
        Me.prdiscount = New Button()
        Me.prcredit = New Button()
        Me.Button75 = New Button()
        Me.prtaxable = New Button()
        Me.prbank = New Button()
        Me.prexcltax = New Button()
        Me.Button79 = New Button()
        Me.Button80 = New Button()
        Me.Button81 = New Button()
        Me.purround = New Button()
        Me.Button7 = New Button()
        Me.purtax = New Button()
        Me.Button17 = New Button()
        Me.purnumberofbills = New Button()
        Me.Button31 = New Button()
        Me.Button32 = New Button()
        Me.purnettotal = New Button()
        Me.purcash = New Button()
        Me.purnontaxable = New Button()
        Me.Button45 = New Button()
        Me.Button47 = New Button()
        Me.Button48 = New Button()
        Me.Button49 = New Button()
        Me.purdiscount = New Button()
        Me.purcredit = New Button()
        Me.Button52 = New Button()
        Me.purtaxable = New Button()
        Me.purbank = New Button()
        Me.purexcltax = New Button()
        Me.Button62 = New Button()
        Me.Button63 = New Button()
        Me.Button64 = New Button()
        Me.LinkLabel2 = New LinkLabel()
        Me.LinkLabel1 = New LinkLabel()
        Me.Button5 = New Button()
        Me.Button18 = New Button()
        Me.Button12 = New Button()
        Me.Button25 = New Button()
        Me.SalesExcltax = New Button()
        Me.SalesBank = New Button()
        Me.SaleTaxable = New Button()
        Me.Button15 = New Button()
        Me.CreditSales = New Button()
        Me.SaleDiscount = New Button()
        Me.Button23 = New Button()
        Me.Button11 = New Button()
        Me.Button8 = New Button()
        Me.Button3 = New Button()
        Me.SaleNonTaxable = New Button()
        Me.cashsales = New Button()
        Me.TotalSales = New Button()
        Me.Button26 = New Button()
        Me.SalesCount2 = New Button()
        Me.Button13 = New Button()
        Me.SaleTax = New Button()
        Me.Button27 = New Button()
        Me.SalesRound = New Button()
        Me.Button57 = New Button()
        Me.Button54 = New Button()
        Me.Button53 = New Button()
        Me.rtnexcluded = New Button()
        Me.rtnbank = New Button()
        Me.rtntaxable = New Button()
        Me.Button46 = New Button()
        Me.rtncredit = New Button()
        Me.rtndiscount = New Button()
        Me.Button42 = New Button()
        Me.Button40 = New Button()
        Me.Button39 = New Button()
        Me.Button38 = New Button()
        Me.rtnnontaxable = New Button()
        Me.rtncash = New Button()
        Me.rtnnettotal = New Button()
        Me.Button29 = New Button()
        Me.Button28 = New Button()
        Me.rtnnumberbills = New Button()
        Me.Button20 = New Button()
        Me.rtntax = New Button()
        Me.Button14 = New Button()
        Me.rtnround = New Button()
        Me.TabControl2 = New TabControl()
        Me.TabPage7 = New TabPage()
        Me.TabPage8 = New TabPage()
        Me.FillByMSDateRangeToolStrip = New ToolStrip()
        Me.MSDateToolStripLabel1 = New ToolStripLabel()
        Me.MSDateToolStripTextBox1 = New ToolStripTextBox()
        Me.MSDate2ToolStripLabel1 = New ToolStripLabel()
        Me.MSDate2ToolStripTextBox1 = New ToolStripTextBox()
        Me.FillByMSDateRangeToolStripButton = New ToolStripButton()
        Me.HedderLabel = New Label()
        Me.UserallChk = New CheckBox()
        Me.Button16 = New Button()
        Me.UserCombo = New ComboBox()
        Me.UserAcc2BindingSource = New BindingSource(Me.components)
        Me.UserAcc2TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter()
        Me.DaySummaryCategoryBindingSource = New BindingSource(Me.components)
        Me.DaySummaryCategoryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.DaySummaryCategoryTableAdapter()
        Me.DaySummaryCategoryDataGridView = New DataGridView()
        Me.DaySummaryItemBindingSource = New BindingSource(Me.components)
        Me.DaySummaryItemTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.DaySummaryItemTableAdapter()
        Me.DaySummaryItemDataGridView = New DataGridView()
        Me.TransactionsTBLBindingSource = New BindingSource(Me.components)
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TransactionsTBLDataGridView = New DataGridView()
        Me.FillByDateRangeToolStrip = New ToolStrip()
        Me.MDateToolStripLabel = New ToolStripLabel()
        Me.MDateToolStripTextBox = New ToolStripTextBox()
        Me.MDate2ToolStripLabel = New ToolStripLabel()
        Me.MDate2ToolStripTextBox = New ToolStripTextBox()
        Me.FillByDateRangeToolStripButton = New ToolStripButton()
        Me.ItemBtn = New Button()
        Me.CategoryBtn = New Button()
        Me.DataGridViewTextBoxColumn147 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn175 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn177 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn178 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn189 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn206 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn209 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn210 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn181 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn182 = New DataGridViewTextBoxColumn()
        Me.MDate = New DataGridViewTextBoxColumn()
        Me.MUser = New DataGridViewTextBoxColumn()
        Me.MBranch = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New DataGridViewTextBoxColumn()
        Me.Panel23 = New Panel()
        Me.ShiftsBindingSource = New BindingSource(Me.components)
        Me.ShiftsTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ShiftsTableAdapter()
        Me.FillByUnameStatusToolStrip = New ToolStrip()
        Me.UserNameToolStripLabel = New ToolStripLabel()
        Me.UserNameToolStripTextBox = New ToolStripTextBox()
        Me.StatusToolStripLabel = New ToolStripLabel()
        Me.StatusToolStripTextBox = New ToolStripTextBox()
        Me.FillByUnameStatusToolStripButton = New ToolStripButton()
        Me.CloseAndShowBtn = New Button()
        Me.FillByMSShiftToolStrip = New ToolStrip()
        Me.MSShiftToolStripLabel = New ToolStripLabel()
        Me.MSShiftToolStripTextBox = New ToolStripTextBox()
        Me.FillByMSShiftToolStripButton = New ToolStripButton()
        Me.OpeningDateLabel1 = New Label()
        Me.UserNameLabel1 = New Label()
        Me.ShiftIDLabel1 = New Label()
        Me.ClosingDateLabel1 = New Label()
        Me.Panel24 = New Panel()
        Me.Panel25 = New Panel()
        Me.RadioButton2 = New RadioButton()
        Me.RadioButton1 = New RadioButton()
        Me.FillByMShiftToolStrip = New ToolStrip()
        Me.MShiftToolStripLabel = New ToolStripLabel()
        Me.MShiftToolStripTextBox = New ToolStripTextBox()
        Me.FillByMShiftToolStripButton = New ToolStripButton()
        Me.StatusLabel1 = New Label()
        Me.LinkLabel5 = New LinkLabel()
        Me.StatusTextBox = New TextBox()
        Me.WhatsAppSend = New Button()
        Me.ShiftTenderTblBindingSource = New BindingSource(Me.components)
        Me.ShiftTenderTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ShiftTenderTblTableAdapter()
        Me.ShiftTenderTblDataGridView = New DataGridView()
        Me.FillByTShiftIDToolStrip = New ToolStrip()
        Me.TShiftIDToolStripLabel = New ToolStripLabel()
        Me.TShiftIDToolStripTextBox = New ToolStripTextBox()
        Me.FillByTShiftIDToolStripButton = New ToolStripButton()
        Me.DataGridViewTextBoxColumn163 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New DataGridViewTextBoxColumn()
        Me.TSales = New DataGridViewTextBoxColumn()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.pvtemplatescmb = New System.Windows.Forms.ComboBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.TSalesRtn = New DataGridViewTextBoxColumn()
        Me.TPurchase = New DataGridViewTextBoxColumn()
        Me.TPurchaseTrn = New DataGridViewTextBoxColumn()
        Me.TCashinHand = New DataGridViewTextBoxColumn()
        Me.TCounted = New DataGridViewTextBoxColumn()
        Me.TVariation = New DataGridViewTextBoxColumn()
        Me.ShowReportWhithouCloseChk = New CheckBox()
        Me.SupervisoryTxt = New TextBox()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.pvtemplatescmb = New System.Windows.Forms.ComboBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        CType(Me.SalesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPBankSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPCreditSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPEmployeeSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPUserSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        ' The grids' sources are not held in initialization: Mono maps a grid's columns when
        ' it is parented, and a source still initializing has no columns then (a hidden grid keeps that).
        CType(Me.DaySummaryCategoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaySummaryItemDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftTenderTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.TransactionSingleTBLBindingSource1.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        Me.TransactionSingleTBLBindingSource2.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource2.DataSource = Me.DordaFenDBDataSet
        Me.TransactionSingleTBLBindingSource3.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource3.DataSource = Me.DordaFenDBDataSet
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.UserAcc2BindingSource.DataMember = "UserAcc2"
        Me.UserAcc2BindingSource.DataSource = Me.DordaFenDBDataSet
        Me.MOPSummaryBindingSource.DataMember = "MOPSummary"
        Me.MOPSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.MOPBankSummaryBindingSource.DataMember = "MOPBankSummary"
        Me.MOPBankSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.MOPCreditSummaryBindingSource.DataMember = "MOPCreditSummary"
        Me.MOPCreditSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.MOPEmployeeSummaryBindingSource.DataMember = "MOPEmployeeSummary"
        Me.MOPEmployeeSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.MOPUserSummaryBindingSource.DataMember = "MOPUserSummary"
        Me.MOPUserSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.DaySummaryItemBindingSource.DataMember = "DaySummaryItem"
        Me.DaySummaryItemBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.DaySummaryCategoryBindingSource.DataMember = "DaySummaryCategory"
        Me.DaySummaryCategoryBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.ShiftsBindingSource.DataMember = "Shifts"
        Me.ShiftsBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.ShiftTenderTblBindingSource.DataMember = "ShiftTenderTbl"
        Me.ShiftTenderTblBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.ReportTittleBindingSource.DataMember = "ReportTittle"
        Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'SalesGrid
        Me.SalesGrid.AllowUserToAddRows = False
        Me.SalesGrid.AutoGenerateColumns = False
        Dim SalesGridMSInvNo As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSInvNo.DataPropertyName = "MSInvNo"
        SalesGridMSInvNo.HeaderText = "Inv No"
        SalesGridMSInvNo.Name = "SalesGridMSInvNo"
        Dim SalesGridMSVoucherName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSVoucherName.DataPropertyName = "MSVoucherName"
        SalesGridMSVoucherName.HeaderText = "Voucher"
        SalesGridMSVoucherName.Name = "SalesGridMSVoucherName"
        Me.MSVoucherType.DataPropertyName = "MSVoucherType"
        Me.MSVoucherType.HeaderText = "Voucher Type"
        Me.MSVoucherType.Name = "MSVoucherType"
        Dim SalesGridMSParyt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSParyt.DataPropertyName = "MSParyt"
        SalesGridMSParyt.HeaderText = "Party"
        SalesGridMSParyt.Name = "SalesGridMSParyt"
        Dim SalesGridMSDate As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSDate.DataPropertyName = "MSDate"
        SalesGridMSDate.HeaderText = "Date"
        SalesGridMSDate.Name = "SalesGridMSDate"
        Me.MSBranch.DataPropertyName = "MSBranch"
        Me.MSBranch.HeaderText = "Branch"
        Me.MSBranch.Name = "MSBranch"
        Dim SalesGridMSEmployee As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSEmployee.DataPropertyName = "MSEmployee"
        SalesGridMSEmployee.HeaderText = "Employee"
        SalesGridMSEmployee.Name = "SalesGridMSEmployee"
        Dim SalesGridMSUser As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSUser.DataPropertyName = "MSUser"
        SalesGridMSUser.HeaderText = "User"
        SalesGridMSUser.Name = "SalesGridMSUser"
        Dim SalesGridMSTotalQty As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSTotalQty.DataPropertyName = "MSTotalQty"
        SalesGridMSTotalQty.HeaderText = "Qty"
        SalesGridMSTotalQty.Name = "SalesGridMSTotalQty"
        Dim SalesGridMSGrandTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSGrandTotal.DataPropertyName = "MSGrandTotal"
        SalesGridMSGrandTotal.HeaderText = "Excl. Tax"
        SalesGridMSGrandTotal.Name = "SalesGridMSGrandTotal"
        Dim SalesGridMSDiscountTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSDiscountTotal.DataPropertyName = "MSDiscountTotal"
        SalesGridMSDiscountTotal.HeaderText = "Discount"
        SalesGridMSDiscountTotal.Name = "SalesGridMSDiscountTotal"
        Dim SalesGridMSTaxableAmtTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSTaxableAmtTotal.DataPropertyName = "MSTaxableAmtTotal"
        SalesGridMSTaxableAmtTotal.HeaderText = "Taxable"
        SalesGridMSTaxableAmtTotal.Name = "SalesGridMSTaxableAmtTotal"
        Dim SalesGridMSNonTaxableValue As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSNonTaxableValue.DataPropertyName = "MSNonTaxableValue"
        SalesGridMSNonTaxableValue.HeaderText = "Non Taxable"
        SalesGridMSNonTaxableValue.Name = "SalesGridMSNonTaxableValue"
        Dim SalesGridMSTaxTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSTaxTotal.DataPropertyName = "MSTaxTotal"
        SalesGridMSTaxTotal.HeaderText = "Tax"
        SalesGridMSTaxTotal.Name = "SalesGridMSTaxTotal"
        Dim SalesGridMSRoud As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSRoud.DataPropertyName = "MSRoud"
        SalesGridMSRoud.HeaderText = "Round"
        SalesGridMSRoud.Name = "SalesGridMSRoud"
        Dim SalesGridMSRoudSymbol As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSRoudSymbol.DataPropertyName = "MSRoudSymbol"
        SalesGridMSRoudSymbol.HeaderText = "Round Symbol"
        SalesGridMSRoudSymbol.Name = "SalesGridMSRoudSymbol"
        Dim SalesGridMSNetTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSNetTotal.DataPropertyName = "MSNetTotal"
        SalesGridMSNetTotal.HeaderText = "Net Total"
        SalesGridMSNetTotal.Name = "SalesGridMSNetTotal"
        Dim SalesGridMSProfitTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSProfitTotal.DataPropertyName = "MSProfitTotal"
        SalesGridMSProfitTotal.HeaderText = "Profit"
        SalesGridMSProfitTotal.Name = "SalesGridMSProfitTotal"
        Dim SalesGridMSMOPCashAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSMOPCashAccount.DataPropertyName = "MSMOPCashAccount"
        SalesGridMSMOPCashAccount.HeaderText = "Cash Account"
        SalesGridMSMOPCashAccount.Name = "SalesGridMSMOPCashAccount"
        Dim SalesGridMSMOPCashAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSMOPCashAmt.DataPropertyName = "MSMOPCashAmt"
        SalesGridMSMOPCashAmt.HeaderText = "Cash"
        SalesGridMSMOPCashAmt.Name = "SalesGridMSMOPCashAmt"
        Dim SalesGridMSMOPBankAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSMOPBankAccount.DataPropertyName = "MSMOPBankAccount"
        SalesGridMSMOPBankAccount.HeaderText = "Bank Account"
        SalesGridMSMOPBankAccount.Name = "SalesGridMSMOPBankAccount"
        Dim SalesGridMSMOPBankAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSMOPBankAmt.DataPropertyName = "MSMOPBankAmt"
        SalesGridMSMOPBankAmt.HeaderText = "Bank"
        SalesGridMSMOPBankAmt.Name = "SalesGridMSMOPBankAmt"
        Dim SalesGridMSMOPCreditAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSMOPCreditAccount.DataPropertyName = "MSMOPCreditAccount"
        SalesGridMSMOPCreditAccount.HeaderText = "Credit Account"
        SalesGridMSMOPCreditAccount.Name = "SalesGridMSMOPCreditAccount"
        Dim SalesGridMSMOPCreditAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        SalesGridMSMOPCreditAmt.DataPropertyName = "MSMOPCreditAmt"
        SalesGridMSMOPCreditAmt.HeaderText = "Credit"
        SalesGridMSMOPCreditAmt.Name = "SalesGridMSMOPCreditAmt"
        Me.SalesGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {SalesGridMSInvNo, SalesGridMSVoucherName, Me.MSVoucherType, SalesGridMSParyt, SalesGridMSDate, Me.MSBranch, SalesGridMSEmployee, SalesGridMSUser, SalesGridMSTotalQty, SalesGridMSGrandTotal, SalesGridMSDiscountTotal, SalesGridMSTaxableAmtTotal, SalesGridMSNonTaxableValue, SalesGridMSTaxTotal, SalesGridMSRoud, SalesGridMSRoudSymbol, SalesGridMSNetTotal, SalesGridMSProfitTotal, SalesGridMSMOPCashAccount, SalesGridMSMOPCashAmt, SalesGridMSMOPBankAccount, SalesGridMSMOPBankAmt, SalesGridMSMOPCreditAccount, SalesGridMSMOPCreditAmt})
        Me.SalesGrid.DataSource = Me.TransactionSingleTBLBindingSource
        Me.SalesGrid.Name = "SalesGrid"
        'DataGridView1
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Dim DataGridView1MSInvNo As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSInvNo.DataPropertyName = "MSInvNo"
        DataGridView1MSInvNo.HeaderText = "Inv No"
        DataGridView1MSInvNo.Name = "DataGridView1MSInvNo"
        Dim DataGridView1MSVoucherName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSVoucherName.DataPropertyName = "MSVoucherName"
        DataGridView1MSVoucherName.HeaderText = "Voucher"
        DataGridView1MSVoucherName.Name = "DataGridView1MSVoucherName"
        Dim DataGridView1MSVoucherType As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSVoucherType.DataPropertyName = "MSVoucherType"
        DataGridView1MSVoucherType.HeaderText = "Voucher Type"
        DataGridView1MSVoucherType.Name = "DataGridView1MSVoucherType"
        Dim DataGridView1MSParyt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSParyt.DataPropertyName = "MSParyt"
        DataGridView1MSParyt.HeaderText = "Party"
        DataGridView1MSParyt.Name = "DataGridView1MSParyt"
        Dim DataGridView1MSDate As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSDate.DataPropertyName = "MSDate"
        DataGridView1MSDate.HeaderText = "Date"
        DataGridView1MSDate.Name = "DataGridView1MSDate"
        Dim DataGridView1MSBranch As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSBranch.DataPropertyName = "MSBranch"
        DataGridView1MSBranch.HeaderText = "Branch"
        DataGridView1MSBranch.Name = "DataGridView1MSBranch"
        Dim DataGridView1MSEmployee As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSEmployee.DataPropertyName = "MSEmployee"
        DataGridView1MSEmployee.HeaderText = "Employee"
        DataGridView1MSEmployee.Name = "DataGridView1MSEmployee"
        Dim DataGridView1MSUser As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSUser.DataPropertyName = "MSUser"
        DataGridView1MSUser.HeaderText = "User"
        DataGridView1MSUser.Name = "DataGridView1MSUser"
        Dim DataGridView1MSTotalQty As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSTotalQty.DataPropertyName = "MSTotalQty"
        DataGridView1MSTotalQty.HeaderText = "Qty"
        DataGridView1MSTotalQty.Name = "DataGridView1MSTotalQty"
        Dim DataGridView1MSGrandTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSGrandTotal.DataPropertyName = "MSGrandTotal"
        DataGridView1MSGrandTotal.HeaderText = "Excl. Tax"
        DataGridView1MSGrandTotal.Name = "DataGridView1MSGrandTotal"
        Dim DataGridView1MSDiscountTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSDiscountTotal.DataPropertyName = "MSDiscountTotal"
        DataGridView1MSDiscountTotal.HeaderText = "Discount"
        DataGridView1MSDiscountTotal.Name = "DataGridView1MSDiscountTotal"
        Dim DataGridView1MSTaxableAmtTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSTaxableAmtTotal.DataPropertyName = "MSTaxableAmtTotal"
        DataGridView1MSTaxableAmtTotal.HeaderText = "Taxable"
        DataGridView1MSTaxableAmtTotal.Name = "DataGridView1MSTaxableAmtTotal"
        Dim DataGridView1MSNonTaxableValue As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSNonTaxableValue.DataPropertyName = "MSNonTaxableValue"
        DataGridView1MSNonTaxableValue.HeaderText = "Non Taxable"
        DataGridView1MSNonTaxableValue.Name = "DataGridView1MSNonTaxableValue"
        Dim DataGridView1MSTaxTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSTaxTotal.DataPropertyName = "MSTaxTotal"
        DataGridView1MSTaxTotal.HeaderText = "Tax"
        DataGridView1MSTaxTotal.Name = "DataGridView1MSTaxTotal"
        Dim DataGridView1MSRoud As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSRoud.DataPropertyName = "MSRoud"
        DataGridView1MSRoud.HeaderText = "Round"
        DataGridView1MSRoud.Name = "DataGridView1MSRoud"
        Dim DataGridView1MSRoudSymbol As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSRoudSymbol.DataPropertyName = "MSRoudSymbol"
        DataGridView1MSRoudSymbol.HeaderText = "Round Symbol"
        DataGridView1MSRoudSymbol.Name = "DataGridView1MSRoudSymbol"
        Dim DataGridView1MSNetTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSNetTotal.DataPropertyName = "MSNetTotal"
        DataGridView1MSNetTotal.HeaderText = "Net Total"
        DataGridView1MSNetTotal.Name = "DataGridView1MSNetTotal"
        Dim DataGridView1MSProfitTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSProfitTotal.DataPropertyName = "MSProfitTotal"
        DataGridView1MSProfitTotal.HeaderText = "Profit"
        DataGridView1MSProfitTotal.Name = "DataGridView1MSProfitTotal"
        Dim DataGridView1MSMOPCashAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSMOPCashAccount.DataPropertyName = "MSMOPCashAccount"
        DataGridView1MSMOPCashAccount.HeaderText = "Cash Account"
        DataGridView1MSMOPCashAccount.Name = "DataGridView1MSMOPCashAccount"
        Dim DataGridView1MSMOPCashAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSMOPCashAmt.DataPropertyName = "MSMOPCashAmt"
        DataGridView1MSMOPCashAmt.HeaderText = "Cash"
        DataGridView1MSMOPCashAmt.Name = "DataGridView1MSMOPCashAmt"
        Dim DataGridView1MSMOPBankAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSMOPBankAccount.DataPropertyName = "MSMOPBankAccount"
        DataGridView1MSMOPBankAccount.HeaderText = "Bank Account"
        DataGridView1MSMOPBankAccount.Name = "DataGridView1MSMOPBankAccount"
        Dim DataGridView1MSMOPBankAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSMOPBankAmt.DataPropertyName = "MSMOPBankAmt"
        DataGridView1MSMOPBankAmt.HeaderText = "Bank"
        DataGridView1MSMOPBankAmt.Name = "DataGridView1MSMOPBankAmt"
        Dim DataGridView1MSMOPCreditAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSMOPCreditAccount.DataPropertyName = "MSMOPCreditAccount"
        DataGridView1MSMOPCreditAccount.HeaderText = "Credit Account"
        DataGridView1MSMOPCreditAccount.Name = "DataGridView1MSMOPCreditAccount"
        Dim DataGridView1MSMOPCreditAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView1MSMOPCreditAmt.DataPropertyName = "MSMOPCreditAmt"
        DataGridView1MSMOPCreditAmt.HeaderText = "Credit"
        DataGridView1MSMOPCreditAmt.Name = "DataGridView1MSMOPCreditAmt"
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridView1MSInvNo, DataGridView1MSVoucherName, DataGridView1MSVoucherType, DataGridView1MSParyt, DataGridView1MSDate, DataGridView1MSBranch, DataGridView1MSEmployee, DataGridView1MSUser, DataGridView1MSTotalQty, DataGridView1MSGrandTotal, DataGridView1MSDiscountTotal, DataGridView1MSTaxableAmtTotal, DataGridView1MSNonTaxableValue, DataGridView1MSTaxTotal, DataGridView1MSRoud, DataGridView1MSRoudSymbol, DataGridView1MSNetTotal, DataGridView1MSProfitTotal, DataGridView1MSMOPCashAccount, DataGridView1MSMOPCashAmt, DataGridView1MSMOPBankAccount, DataGridView1MSMOPBankAmt, DataGridView1MSMOPCreditAccount, DataGridView1MSMOPCreditAmt})
        Me.DataGridView1.DataSource = Me.TransactionSingleTBLBindingSource1
        Me.DataGridView1.Name = "DataGridView1"
        'DataGridView2
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Dim DataGridView2MSInvNo As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSInvNo.DataPropertyName = "MSInvNo"
        DataGridView2MSInvNo.HeaderText = "Inv No"
        DataGridView2MSInvNo.Name = "DataGridView2MSInvNo"
        Dim DataGridView2MSVoucherName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSVoucherName.DataPropertyName = "MSVoucherName"
        DataGridView2MSVoucherName.HeaderText = "Voucher"
        DataGridView2MSVoucherName.Name = "DataGridView2MSVoucherName"
        Dim DataGridView2MSVoucherType As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSVoucherType.DataPropertyName = "MSVoucherType"
        DataGridView2MSVoucherType.HeaderText = "Voucher Type"
        DataGridView2MSVoucherType.Name = "DataGridView2MSVoucherType"
        Dim DataGridView2MSParyt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSParyt.DataPropertyName = "MSParyt"
        DataGridView2MSParyt.HeaderText = "Party"
        DataGridView2MSParyt.Name = "DataGridView2MSParyt"
        Dim DataGridView2MSDate As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSDate.DataPropertyName = "MSDate"
        DataGridView2MSDate.HeaderText = "Date"
        DataGridView2MSDate.Name = "DataGridView2MSDate"
        Dim DataGridView2MSBranch As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSBranch.DataPropertyName = "MSBranch"
        DataGridView2MSBranch.HeaderText = "Branch"
        DataGridView2MSBranch.Name = "DataGridView2MSBranch"
        Dim DataGridView2MSEmployee As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSEmployee.DataPropertyName = "MSEmployee"
        DataGridView2MSEmployee.HeaderText = "Employee"
        DataGridView2MSEmployee.Name = "DataGridView2MSEmployee"
        Dim DataGridView2MSUser As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSUser.DataPropertyName = "MSUser"
        DataGridView2MSUser.HeaderText = "User"
        DataGridView2MSUser.Name = "DataGridView2MSUser"
        Dim DataGridView2MSTotalQty As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSTotalQty.DataPropertyName = "MSTotalQty"
        DataGridView2MSTotalQty.HeaderText = "Qty"
        DataGridView2MSTotalQty.Name = "DataGridView2MSTotalQty"
        Dim DataGridView2MSGrandTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSGrandTotal.DataPropertyName = "MSGrandTotal"
        DataGridView2MSGrandTotal.HeaderText = "Excl. Tax"
        DataGridView2MSGrandTotal.Name = "DataGridView2MSGrandTotal"
        Dim DataGridView2MSDiscountTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSDiscountTotal.DataPropertyName = "MSDiscountTotal"
        DataGridView2MSDiscountTotal.HeaderText = "Discount"
        DataGridView2MSDiscountTotal.Name = "DataGridView2MSDiscountTotal"
        Dim DataGridView2MSTaxableAmtTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSTaxableAmtTotal.DataPropertyName = "MSTaxableAmtTotal"
        DataGridView2MSTaxableAmtTotal.HeaderText = "Taxable"
        DataGridView2MSTaxableAmtTotal.Name = "DataGridView2MSTaxableAmtTotal"
        Dim DataGridView2MSNonTaxableValue As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSNonTaxableValue.DataPropertyName = "MSNonTaxableValue"
        DataGridView2MSNonTaxableValue.HeaderText = "Non Taxable"
        DataGridView2MSNonTaxableValue.Name = "DataGridView2MSNonTaxableValue"
        Dim DataGridView2MSTaxTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSTaxTotal.DataPropertyName = "MSTaxTotal"
        DataGridView2MSTaxTotal.HeaderText = "Tax"
        DataGridView2MSTaxTotal.Name = "DataGridView2MSTaxTotal"
        Dim DataGridView2MSRoud As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSRoud.DataPropertyName = "MSRoud"
        DataGridView2MSRoud.HeaderText = "Round"
        DataGridView2MSRoud.Name = "DataGridView2MSRoud"
        Dim DataGridView2MSRoudSymbol As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSRoudSymbol.DataPropertyName = "MSRoudSymbol"
        DataGridView2MSRoudSymbol.HeaderText = "Round Symbol"
        DataGridView2MSRoudSymbol.Name = "DataGridView2MSRoudSymbol"
        Dim DataGridView2MSNetTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSNetTotal.DataPropertyName = "MSNetTotal"
        DataGridView2MSNetTotal.HeaderText = "Net Total"
        DataGridView2MSNetTotal.Name = "DataGridView2MSNetTotal"
        Dim DataGridView2MSProfitTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSProfitTotal.DataPropertyName = "MSProfitTotal"
        DataGridView2MSProfitTotal.HeaderText = "Profit"
        DataGridView2MSProfitTotal.Name = "DataGridView2MSProfitTotal"
        Dim DataGridView2MSMOPCashAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSMOPCashAccount.DataPropertyName = "MSMOPCashAccount"
        DataGridView2MSMOPCashAccount.HeaderText = "Cash Account"
        DataGridView2MSMOPCashAccount.Name = "DataGridView2MSMOPCashAccount"
        Dim DataGridView2MSMOPCashAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSMOPCashAmt.DataPropertyName = "MSMOPCashAmt"
        DataGridView2MSMOPCashAmt.HeaderText = "Cash"
        DataGridView2MSMOPCashAmt.Name = "DataGridView2MSMOPCashAmt"
        Dim DataGridView2MSMOPBankAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSMOPBankAccount.DataPropertyName = "MSMOPBankAccount"
        DataGridView2MSMOPBankAccount.HeaderText = "Bank Account"
        DataGridView2MSMOPBankAccount.Name = "DataGridView2MSMOPBankAccount"
        Dim DataGridView2MSMOPBankAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSMOPBankAmt.DataPropertyName = "MSMOPBankAmt"
        DataGridView2MSMOPBankAmt.HeaderText = "Bank"
        DataGridView2MSMOPBankAmt.Name = "DataGridView2MSMOPBankAmt"
        Dim DataGridView2MSMOPCreditAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSMOPCreditAccount.DataPropertyName = "MSMOPCreditAccount"
        DataGridView2MSMOPCreditAccount.HeaderText = "Credit Account"
        DataGridView2MSMOPCreditAccount.Name = "DataGridView2MSMOPCreditAccount"
        Dim DataGridView2MSMOPCreditAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView2MSMOPCreditAmt.DataPropertyName = "MSMOPCreditAmt"
        DataGridView2MSMOPCreditAmt.HeaderText = "Credit"
        DataGridView2MSMOPCreditAmt.Name = "DataGridView2MSMOPCreditAmt"
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridView2MSInvNo, DataGridView2MSVoucherName, DataGridView2MSVoucherType, DataGridView2MSParyt, DataGridView2MSDate, DataGridView2MSBranch, DataGridView2MSEmployee, DataGridView2MSUser, DataGridView2MSTotalQty, DataGridView2MSGrandTotal, DataGridView2MSDiscountTotal, DataGridView2MSTaxableAmtTotal, DataGridView2MSNonTaxableValue, DataGridView2MSTaxTotal, DataGridView2MSRoud, DataGridView2MSRoudSymbol, DataGridView2MSNetTotal, DataGridView2MSProfitTotal, DataGridView2MSMOPCashAccount, DataGridView2MSMOPCashAmt, DataGridView2MSMOPBankAccount, DataGridView2MSMOPBankAmt, DataGridView2MSMOPCreditAccount, DataGridView2MSMOPCreditAmt})
        Me.DataGridView2.DataSource = Me.TransactionSingleTBLBindingSource2
        Me.DataGridView2.Name = "DataGridView2"
        'DataGridView3
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Dim DataGridView3MSInvNo As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSInvNo.DataPropertyName = "MSInvNo"
        DataGridView3MSInvNo.HeaderText = "Inv No"
        DataGridView3MSInvNo.Name = "DataGridView3MSInvNo"
        Dim DataGridView3MSVoucherName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSVoucherName.DataPropertyName = "MSVoucherName"
        DataGridView3MSVoucherName.HeaderText = "Voucher"
        DataGridView3MSVoucherName.Name = "DataGridView3MSVoucherName"
        Dim DataGridView3MSVoucherType As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSVoucherType.DataPropertyName = "MSVoucherType"
        DataGridView3MSVoucherType.HeaderText = "Voucher Type"
        DataGridView3MSVoucherType.Name = "DataGridView3MSVoucherType"
        Dim DataGridView3MSParyt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSParyt.DataPropertyName = "MSParyt"
        DataGridView3MSParyt.HeaderText = "Party"
        DataGridView3MSParyt.Name = "DataGridView3MSParyt"
        Dim DataGridView3MSDate As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSDate.DataPropertyName = "MSDate"
        DataGridView3MSDate.HeaderText = "Date"
        DataGridView3MSDate.Name = "DataGridView3MSDate"
        Dim DataGridView3MSBranch As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSBranch.DataPropertyName = "MSBranch"
        DataGridView3MSBranch.HeaderText = "Branch"
        DataGridView3MSBranch.Name = "DataGridView3MSBranch"
        Dim DataGridView3MSEmployee As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSEmployee.DataPropertyName = "MSEmployee"
        DataGridView3MSEmployee.HeaderText = "Employee"
        DataGridView3MSEmployee.Name = "DataGridView3MSEmployee"
        Dim DataGridView3MSUser As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSUser.DataPropertyName = "MSUser"
        DataGridView3MSUser.HeaderText = "User"
        DataGridView3MSUser.Name = "DataGridView3MSUser"
        Dim DataGridView3MSTotalQty As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSTotalQty.DataPropertyName = "MSTotalQty"
        DataGridView3MSTotalQty.HeaderText = "Qty"
        DataGridView3MSTotalQty.Name = "DataGridView3MSTotalQty"
        Dim DataGridView3MSGrandTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSGrandTotal.DataPropertyName = "MSGrandTotal"
        DataGridView3MSGrandTotal.HeaderText = "Excl. Tax"
        DataGridView3MSGrandTotal.Name = "DataGridView3MSGrandTotal"
        Dim DataGridView3MSDiscountTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSDiscountTotal.DataPropertyName = "MSDiscountTotal"
        DataGridView3MSDiscountTotal.HeaderText = "Discount"
        DataGridView3MSDiscountTotal.Name = "DataGridView3MSDiscountTotal"
        Dim DataGridView3MSTaxableAmtTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSTaxableAmtTotal.DataPropertyName = "MSTaxableAmtTotal"
        DataGridView3MSTaxableAmtTotal.HeaderText = "Taxable"
        DataGridView3MSTaxableAmtTotal.Name = "DataGridView3MSTaxableAmtTotal"
        Dim DataGridView3MSNonTaxableValue As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSNonTaxableValue.DataPropertyName = "MSNonTaxableValue"
        DataGridView3MSNonTaxableValue.HeaderText = "Non Taxable"
        DataGridView3MSNonTaxableValue.Name = "DataGridView3MSNonTaxableValue"
        Dim DataGridView3MSTaxTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSTaxTotal.DataPropertyName = "MSTaxTotal"
        DataGridView3MSTaxTotal.HeaderText = "Tax"
        DataGridView3MSTaxTotal.Name = "DataGridView3MSTaxTotal"
        Dim DataGridView3MSRoud As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSRoud.DataPropertyName = "MSRoud"
        DataGridView3MSRoud.HeaderText = "Round"
        DataGridView3MSRoud.Name = "DataGridView3MSRoud"
        Dim DataGridView3MSRoudSymbol As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSRoudSymbol.DataPropertyName = "MSRoudSymbol"
        DataGridView3MSRoudSymbol.HeaderText = "Round Symbol"
        DataGridView3MSRoudSymbol.Name = "DataGridView3MSRoudSymbol"
        Dim DataGridView3MSNetTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSNetTotal.DataPropertyName = "MSNetTotal"
        DataGridView3MSNetTotal.HeaderText = "Net Total"
        DataGridView3MSNetTotal.Name = "DataGridView3MSNetTotal"
        Dim DataGridView3MSProfitTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSProfitTotal.DataPropertyName = "MSProfitTotal"
        DataGridView3MSProfitTotal.HeaderText = "Profit"
        DataGridView3MSProfitTotal.Name = "DataGridView3MSProfitTotal"
        Dim DataGridView3MSMOPCashAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSMOPCashAccount.DataPropertyName = "MSMOPCashAccount"
        DataGridView3MSMOPCashAccount.HeaderText = "Cash Account"
        DataGridView3MSMOPCashAccount.Name = "DataGridView3MSMOPCashAccount"
        Dim DataGridView3MSMOPCashAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSMOPCashAmt.DataPropertyName = "MSMOPCashAmt"
        DataGridView3MSMOPCashAmt.HeaderText = "Cash"
        DataGridView3MSMOPCashAmt.Name = "DataGridView3MSMOPCashAmt"
        Dim DataGridView3MSMOPBankAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSMOPBankAccount.DataPropertyName = "MSMOPBankAccount"
        DataGridView3MSMOPBankAccount.HeaderText = "Bank Account"
        DataGridView3MSMOPBankAccount.Name = "DataGridView3MSMOPBankAccount"
        Dim DataGridView3MSMOPBankAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSMOPBankAmt.DataPropertyName = "MSMOPBankAmt"
        DataGridView3MSMOPBankAmt.HeaderText = "Bank"
        DataGridView3MSMOPBankAmt.Name = "DataGridView3MSMOPBankAmt"
        Dim DataGridView3MSMOPCreditAccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSMOPCreditAccount.DataPropertyName = "MSMOPCreditAccount"
        DataGridView3MSMOPCreditAccount.HeaderText = "Credit Account"
        DataGridView3MSMOPCreditAccount.Name = "DataGridView3MSMOPCreditAccount"
        Dim DataGridView3MSMOPCreditAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3MSMOPCreditAmt.DataPropertyName = "MSMOPCreditAmt"
        DataGridView3MSMOPCreditAmt.HeaderText = "Credit"
        DataGridView3MSMOPCreditAmt.Name = "DataGridView3MSMOPCreditAmt"
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridView3MSInvNo, DataGridView3MSVoucherName, DataGridView3MSVoucherType, DataGridView3MSParyt, DataGridView3MSDate, DataGridView3MSBranch, DataGridView3MSEmployee, DataGridView3MSUser, DataGridView3MSTotalQty, DataGridView3MSGrandTotal, DataGridView3MSDiscountTotal, DataGridView3MSTaxableAmtTotal, DataGridView3MSNonTaxableValue, DataGridView3MSTaxTotal, DataGridView3MSRoud, DataGridView3MSRoudSymbol, DataGridView3MSNetTotal, DataGridView3MSProfitTotal, DataGridView3MSMOPCashAccount, DataGridView3MSMOPCashAmt, DataGridView3MSMOPBankAccount, DataGridView3MSMOPBankAmt, DataGridView3MSMOPCreditAccount, DataGridView3MSMOPCreditAmt})
        Me.DataGridView3.DataSource = Me.TransactionSingleTBLBindingSource3
        Me.DataGridView3.Name = "DataGridView3"
        'MOPSummaryDataGridView
        Me.MOPSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPSummaryDataGridView.AutoGenerateColumns = False
        Dim MOPSummaryDataGridViewMOPaccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPSummaryDataGridViewMOPaccount.DataPropertyName = "MOPaccount"
        MOPSummaryDataGridViewMOPaccount.HeaderText = "Account"
        MOPSummaryDataGridViewMOPaccount.Name = "MOPSummaryDataGridViewMOPaccount"
        Dim MOPSummaryDataGridViewMOPAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPSummaryDataGridViewMOPAmt.DataPropertyName = "MOPAmt"
        MOPSummaryDataGridViewMOPAmt.HeaderText = "Sales"
        MOPSummaryDataGridViewMOPAmt.Name = "MOPSummaryDataGridViewMOPAmt"
        Me.MOPSalesRtn.DataPropertyName = "MOPSalesRtn"
        Me.MOPSalesRtn.HeaderText = "Sales Return"
        Me.MOPSalesRtn.Name = "MOPSalesRtn"
        Me.MOPPurchase.DataPropertyName = "MOPPurchase"
        Me.MOPPurchase.HeaderText = "Purchase"
        Me.MOPPurchase.Name = "MOPPurchase"
        Me.MOPPurchaseReturn.DataPropertyName = "MOPPurchaseReturn"
        Me.MOPPurchaseReturn.HeaderText = "Purchase Return"
        Me.MOPPurchaseReturn.Name = "MOPPurchaseReturn"
        Me.MOPSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {MOPSummaryDataGridViewMOPaccount, MOPSummaryDataGridViewMOPAmt, Me.MOPSalesRtn, Me.MOPPurchase, Me.MOPPurchaseReturn})
        Me.MOPSummaryDataGridView.DataSource = Me.MOPSummaryBindingSource
        Me.MOPSummaryDataGridView.Name = "MOPSummaryDataGridView"
        'MOPBankSummaryDataGridView
        Me.MOPBankSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPBankSummaryDataGridView.AutoGenerateColumns = False
        Dim MOPBankSummaryDataGridViewMOPBankaccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPBankSummaryDataGridViewMOPBankaccount.DataPropertyName = "MOPBankaccount"
        MOPBankSummaryDataGridViewMOPBankaccount.HeaderText = "Account"
        MOPBankSummaryDataGridViewMOPBankaccount.Name = "MOPBankSummaryDataGridViewMOPBankaccount"
        Dim MOPBankSummaryDataGridViewMOPBankSalesAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPBankSummaryDataGridViewMOPBankSalesAmt.DataPropertyName = "MOPBankSalesAmt"
        MOPBankSummaryDataGridViewMOPBankSalesAmt.HeaderText = "Sales"
        MOPBankSummaryDataGridViewMOPBankSalesAmt.Name = "MOPBankSummaryDataGridViewMOPBankSalesAmt"
        Dim MOPBankSummaryDataGridViewMOPBankSalesReturnAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPBankSummaryDataGridViewMOPBankSalesReturnAmt.DataPropertyName = "MOPBankSalesReturnAmt"
        MOPBankSummaryDataGridViewMOPBankSalesReturnAmt.HeaderText = "Sales Return"
        MOPBankSummaryDataGridViewMOPBankSalesReturnAmt.Name = "MOPBankSummaryDataGridViewMOPBankSalesReturnAmt"
        Dim MOPBankSummaryDataGridViewMOPBankPurchsaeAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPBankSummaryDataGridViewMOPBankPurchsaeAmt.DataPropertyName = "MOPBankPurchsaeAmt"
        MOPBankSummaryDataGridViewMOPBankPurchsaeAmt.HeaderText = "Purchase"
        MOPBankSummaryDataGridViewMOPBankPurchsaeAmt.Name = "MOPBankSummaryDataGridViewMOPBankPurchsaeAmt"
        Dim MOPBankSummaryDataGridViewMOPBankPurchRtnAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPBankSummaryDataGridViewMOPBankPurchRtnAmt.DataPropertyName = "MOPBankPurchRtnAmt"
        MOPBankSummaryDataGridViewMOPBankPurchRtnAmt.HeaderText = "Purchase Return"
        MOPBankSummaryDataGridViewMOPBankPurchRtnAmt.Name = "MOPBankSummaryDataGridViewMOPBankPurchRtnAmt"
        Me.MOPBankSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {MOPBankSummaryDataGridViewMOPBankaccount, MOPBankSummaryDataGridViewMOPBankSalesAmt, MOPBankSummaryDataGridViewMOPBankSalesReturnAmt, MOPBankSummaryDataGridViewMOPBankPurchsaeAmt, MOPBankSummaryDataGridViewMOPBankPurchRtnAmt})
        Me.MOPBankSummaryDataGridView.DataSource = Me.MOPBankSummaryBindingSource
        Me.MOPBankSummaryDataGridView.Name = "MOPBankSummaryDataGridView"
        'MOPCreditSummaryDataGridView
        Me.MOPCreditSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPCreditSummaryDataGridView.AutoGenerateColumns = False
        Dim MOPCreditSummaryDataGridViewMOPCreditaccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPCreditSummaryDataGridViewMOPCreditaccount.DataPropertyName = "MOPCreditaccount"
        MOPCreditSummaryDataGridViewMOPCreditaccount.HeaderText = "Account"
        MOPCreditSummaryDataGridViewMOPCreditaccount.Name = "MOPCreditSummaryDataGridViewMOPCreditaccount"
        Dim MOPCreditSummaryDataGridViewMOPCreditSalesAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPCreditSummaryDataGridViewMOPCreditSalesAmt.DataPropertyName = "MOPCreditSalesAmt"
        MOPCreditSummaryDataGridViewMOPCreditSalesAmt.HeaderText = "Sales"
        MOPCreditSummaryDataGridViewMOPCreditSalesAmt.Name = "MOPCreditSummaryDataGridViewMOPCreditSalesAmt"
        Dim MOPCreditSummaryDataGridViewMOPCreditSalesReturnAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPCreditSummaryDataGridViewMOPCreditSalesReturnAmt.DataPropertyName = "MOPCreditSalesReturnAmt"
        MOPCreditSummaryDataGridViewMOPCreditSalesReturnAmt.HeaderText = "Sales Return"
        MOPCreditSummaryDataGridViewMOPCreditSalesReturnAmt.Name = "MOPCreditSummaryDataGridViewMOPCreditSalesReturnAmt"
        Dim MOPCreditSummaryDataGridViewMOPCreditPurchsaeAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPCreditSummaryDataGridViewMOPCreditPurchsaeAmt.DataPropertyName = "MOPCreditPurchsaeAmt"
        MOPCreditSummaryDataGridViewMOPCreditPurchsaeAmt.HeaderText = "Purchase"
        MOPCreditSummaryDataGridViewMOPCreditPurchsaeAmt.Name = "MOPCreditSummaryDataGridViewMOPCreditPurchsaeAmt"
        Dim MOPCreditSummaryDataGridViewMOPCreditPurchRtnAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPCreditSummaryDataGridViewMOPCreditPurchRtnAmt.DataPropertyName = "MOPCreditPurchRtnAmt"
        MOPCreditSummaryDataGridViewMOPCreditPurchRtnAmt.HeaderText = "Purchase Return"
        MOPCreditSummaryDataGridViewMOPCreditPurchRtnAmt.Name = "MOPCreditSummaryDataGridViewMOPCreditPurchRtnAmt"
        Me.MOPCreditSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {MOPCreditSummaryDataGridViewMOPCreditaccount, MOPCreditSummaryDataGridViewMOPCreditSalesAmt, MOPCreditSummaryDataGridViewMOPCreditSalesReturnAmt, MOPCreditSummaryDataGridViewMOPCreditPurchsaeAmt, MOPCreditSummaryDataGridViewMOPCreditPurchRtnAmt})
        Me.MOPCreditSummaryDataGridView.DataSource = Me.MOPCreditSummaryBindingSource
        Me.MOPCreditSummaryDataGridView.Name = "MOPCreditSummaryDataGridView"
        'MOPEmployeeSummaryDataGridView
        Me.MOPEmployeeSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPEmployeeSummaryDataGridView.AutoGenerateColumns = False
        Dim MOPEmployeeSummaryDataGridViewMOPEmployeeaccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPEmployeeSummaryDataGridViewMOPEmployeeaccount.DataPropertyName = "MOPEmployeeaccount"
        MOPEmployeeSummaryDataGridViewMOPEmployeeaccount.HeaderText = "Account"
        MOPEmployeeSummaryDataGridViewMOPEmployeeaccount.Name = "MOPEmployeeSummaryDataGridViewMOPEmployeeaccount"
        Dim MOPEmployeeSummaryDataGridViewMOPEmployeeSalesAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPEmployeeSummaryDataGridViewMOPEmployeeSalesAmt.DataPropertyName = "MOPEmployeeSalesAmt"
        MOPEmployeeSummaryDataGridViewMOPEmployeeSalesAmt.HeaderText = "Sales"
        MOPEmployeeSummaryDataGridViewMOPEmployeeSalesAmt.Name = "MOPEmployeeSummaryDataGridViewMOPEmployeeSalesAmt"
        Dim MOPEmployeeSummaryDataGridViewMOPEmployeeSalesReturnAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPEmployeeSummaryDataGridViewMOPEmployeeSalesReturnAmt.DataPropertyName = "MOPEmployeeSalesReturnAmt"
        MOPEmployeeSummaryDataGridViewMOPEmployeeSalesReturnAmt.HeaderText = "Sales Return"
        MOPEmployeeSummaryDataGridViewMOPEmployeeSalesReturnAmt.Name = "MOPEmployeeSummaryDataGridViewMOPEmployeeSalesReturnAmt"
        Dim MOPEmployeeSummaryDataGridViewMOPEmployeePurchsaeAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPEmployeeSummaryDataGridViewMOPEmployeePurchsaeAmt.DataPropertyName = "MOPEmployeePurchsaeAmt"
        MOPEmployeeSummaryDataGridViewMOPEmployeePurchsaeAmt.HeaderText = "Purchase"
        MOPEmployeeSummaryDataGridViewMOPEmployeePurchsaeAmt.Name = "MOPEmployeeSummaryDataGridViewMOPEmployeePurchsaeAmt"
        Dim MOPEmployeeSummaryDataGridViewMOPEmployeePurchRtnAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPEmployeeSummaryDataGridViewMOPEmployeePurchRtnAmt.DataPropertyName = "MOPEmployeePurchRtnAmt"
        MOPEmployeeSummaryDataGridViewMOPEmployeePurchRtnAmt.HeaderText = "Purchase Return"
        MOPEmployeeSummaryDataGridViewMOPEmployeePurchRtnAmt.Name = "MOPEmployeeSummaryDataGridViewMOPEmployeePurchRtnAmt"
        Me.MOPEmployeeSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {MOPEmployeeSummaryDataGridViewMOPEmployeeaccount, MOPEmployeeSummaryDataGridViewMOPEmployeeSalesAmt, MOPEmployeeSummaryDataGridViewMOPEmployeeSalesReturnAmt, MOPEmployeeSummaryDataGridViewMOPEmployeePurchsaeAmt, MOPEmployeeSummaryDataGridViewMOPEmployeePurchRtnAmt})
        Me.MOPEmployeeSummaryDataGridView.DataSource = Me.MOPEmployeeSummaryBindingSource
        Me.MOPEmployeeSummaryDataGridView.Name = "MOPEmployeeSummaryDataGridView"
        'MOPUserSummaryDataGridView
        Me.MOPUserSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPUserSummaryDataGridView.AutoGenerateColumns = False
        Dim MOPUserSummaryDataGridViewMOPUseraccount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPUserSummaryDataGridViewMOPUseraccount.DataPropertyName = "MOPUseraccount"
        MOPUserSummaryDataGridViewMOPUseraccount.HeaderText = "Account"
        MOPUserSummaryDataGridViewMOPUseraccount.Name = "MOPUserSummaryDataGridViewMOPUseraccount"
        Dim MOPUserSummaryDataGridViewMOPUserSalesAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPUserSummaryDataGridViewMOPUserSalesAmt.DataPropertyName = "MOPUserSalesAmt"
        MOPUserSummaryDataGridViewMOPUserSalesAmt.HeaderText = "Sales"
        MOPUserSummaryDataGridViewMOPUserSalesAmt.Name = "MOPUserSummaryDataGridViewMOPUserSalesAmt"
        Dim MOPUserSummaryDataGridViewMOPUserSalesReturnAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPUserSummaryDataGridViewMOPUserSalesReturnAmt.DataPropertyName = "MOPUserSalesReturnAmt"
        MOPUserSummaryDataGridViewMOPUserSalesReturnAmt.HeaderText = "Sales Return"
        MOPUserSummaryDataGridViewMOPUserSalesReturnAmt.Name = "MOPUserSummaryDataGridViewMOPUserSalesReturnAmt"
        Dim MOPUserSummaryDataGridViewMOPUserPurchsaeAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPUserSummaryDataGridViewMOPUserPurchsaeAmt.DataPropertyName = "MOPUserPurchsaeAmt"
        MOPUserSummaryDataGridViewMOPUserPurchsaeAmt.HeaderText = "Purchase"
        MOPUserSummaryDataGridViewMOPUserPurchsaeAmt.Name = "MOPUserSummaryDataGridViewMOPUserPurchsaeAmt"
        Dim MOPUserSummaryDataGridViewMOPUserPurchRtnAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        MOPUserSummaryDataGridViewMOPUserPurchRtnAmt.DataPropertyName = "MOPUserPurchRtnAmt"
        MOPUserSummaryDataGridViewMOPUserPurchRtnAmt.HeaderText = "Purchase Return"
        MOPUserSummaryDataGridViewMOPUserPurchRtnAmt.Name = "MOPUserSummaryDataGridViewMOPUserPurchRtnAmt"
        Me.MOPUserSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {MOPUserSummaryDataGridViewMOPUseraccount, MOPUserSummaryDataGridViewMOPUserSalesAmt, MOPUserSummaryDataGridViewMOPUserSalesReturnAmt, MOPUserSummaryDataGridViewMOPUserPurchsaeAmt, MOPUserSummaryDataGridViewMOPUserPurchRtnAmt})
        Me.MOPUserSummaryDataGridView.DataSource = Me.MOPUserSummaryBindingSource
        Me.MOPUserSummaryDataGridView.Name = "MOPUserSummaryDataGridView"
        'DaySummaryItemDataGridView
        Me.DaySummaryItemDataGridView.AllowUserToAddRows = False
        Me.DaySummaryItemDataGridView.AutoGenerateColumns = False
        Dim DaySummaryItemDataGridViewDyItmName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryItemDataGridViewDyItmName.DataPropertyName = "DyItmName"
        DaySummaryItemDataGridViewDyItmName.HeaderText = "Item"
        DaySummaryItemDataGridViewDyItmName.Name = "DaySummaryItemDataGridViewDyItmName"
        Dim DaySummaryItemDataGridViewDyItemCode As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryItemDataGridViewDyItemCode.DataPropertyName = "DyItemCode"
        DaySummaryItemDataGridViewDyItemCode.HeaderText = "Item Code"
        DaySummaryItemDataGridViewDyItemCode.Name = "DaySummaryItemDataGridViewDyItemCode"
        Dim DaySummaryItemDataGridViewDyBarcode As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryItemDataGridViewDyBarcode.DataPropertyName = "DyBarcode"
        DaySummaryItemDataGridViewDyBarcode.HeaderText = "Barcode"
        DaySummaryItemDataGridViewDyBarcode.Name = "DaySummaryItemDataGridViewDyBarcode"
        Dim DaySummaryItemDataGridViewDyQty As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryItemDataGridViewDyQty.DataPropertyName = "DyQty"
        DaySummaryItemDataGridViewDyQty.HeaderText = "Qty"
        DaySummaryItemDataGridViewDyQty.Name = "DaySummaryItemDataGridViewDyQty"
        Dim DaySummaryItemDataGridViewDyTotalExcl As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryItemDataGridViewDyTotalExcl.DataPropertyName = "DyTotalExcl"
        DaySummaryItemDataGridViewDyTotalExcl.HeaderText = "Total Excl."
        DaySummaryItemDataGridViewDyTotalExcl.Name = "DaySummaryItemDataGridViewDyTotalExcl"
        Dim DaySummaryItemDataGridViewDyTAX As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryItemDataGridViewDyTAX.DataPropertyName = "DyTAX"
        DaySummaryItemDataGridViewDyTAX.HeaderText = "Tax"
        DaySummaryItemDataGridViewDyTAX.Name = "DaySummaryItemDataGridViewDyTAX"
        Dim DaySummaryItemDataGridViewDyTotalIncl As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryItemDataGridViewDyTotalIncl.DataPropertyName = "DyTotalIncl"
        DaySummaryItemDataGridViewDyTotalIncl.HeaderText = "Total Incl."
        DaySummaryItemDataGridViewDyTotalIncl.Name = "DaySummaryItemDataGridViewDyTotalIncl"
        Me.DaySummaryItemDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DaySummaryItemDataGridViewDyItmName, DaySummaryItemDataGridViewDyItemCode, DaySummaryItemDataGridViewDyBarcode, DaySummaryItemDataGridViewDyQty, DaySummaryItemDataGridViewDyTotalExcl, DaySummaryItemDataGridViewDyTAX, DaySummaryItemDataGridViewDyTotalIncl})
        Me.DaySummaryItemDataGridView.DataSource = Me.DaySummaryItemBindingSource
        Me.DaySummaryItemDataGridView.Name = "DaySummaryItemDataGridView"
        'DaySummaryCategoryDataGridView
        Me.DaySummaryCategoryDataGridView.AllowUserToAddRows = False
        Me.DaySummaryCategoryDataGridView.AutoGenerateColumns = False
        Dim DaySummaryCategoryDataGridViewCDyCategory As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryCategoryDataGridViewCDyCategory.DataPropertyName = "CDyCategory"
        DaySummaryCategoryDataGridViewCDyCategory.HeaderText = "Category"
        DaySummaryCategoryDataGridViewCDyCategory.Name = "DaySummaryCategoryDataGridViewCDyCategory"
        Dim DaySummaryCategoryDataGridViewCDyQty As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryCategoryDataGridViewCDyQty.DataPropertyName = "CDyQty"
        DaySummaryCategoryDataGridViewCDyQty.HeaderText = "Qty"
        DaySummaryCategoryDataGridViewCDyQty.Name = "DaySummaryCategoryDataGridViewCDyQty"
        Dim DaySummaryCategoryDataGridViewCDyTotalExcl As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryCategoryDataGridViewCDyTotalExcl.DataPropertyName = "CDyTotalExcl"
        DaySummaryCategoryDataGridViewCDyTotalExcl.HeaderText = "Total Excl."
        DaySummaryCategoryDataGridViewCDyTotalExcl.Name = "DaySummaryCategoryDataGridViewCDyTotalExcl"
        Dim DaySummaryCategoryDataGridViewCDyTAX As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryCategoryDataGridViewCDyTAX.DataPropertyName = "CDyTAX"
        DaySummaryCategoryDataGridViewCDyTAX.HeaderText = "Tax"
        DaySummaryCategoryDataGridViewCDyTAX.Name = "DaySummaryCategoryDataGridViewCDyTAX"
        Dim DaySummaryCategoryDataGridViewCDyTotalIncl As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DaySummaryCategoryDataGridViewCDyTotalIncl.DataPropertyName = "CDyTotalIncl"
        DaySummaryCategoryDataGridViewCDyTotalIncl.HeaderText = "Total Incl."
        DaySummaryCategoryDataGridViewCDyTotalIncl.Name = "DaySummaryCategoryDataGridViewCDyTotalIncl"
        Me.DaySummaryCategoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DaySummaryCategoryDataGridViewCDyCategory, DaySummaryCategoryDataGridViewCDyQty, DaySummaryCategoryDataGridViewCDyTotalExcl, DaySummaryCategoryDataGridViewCDyTAX, DaySummaryCategoryDataGridViewCDyTotalIncl})
        Me.DaySummaryCategoryDataGridView.DataSource = Me.DaySummaryCategoryBindingSource
        Me.DaySummaryCategoryDataGridView.Name = "DaySummaryCategoryDataGridView"
        'TransactionsTBLDataGridView
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Dim TransactionsTBLDataGridViewMItemName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        TransactionsTBLDataGridViewMItemName.DataPropertyName = "MItemName"
        TransactionsTBLDataGridViewMItemName.HeaderText = "Item"
        TransactionsTBLDataGridViewMItemName.Name = "TransactionsTBLDataGridViewMItemName"
        Dim TransactionsTBLDataGridViewMItemCode As New System.Windows.Forms.DataGridViewTextBoxColumn()
        TransactionsTBLDataGridViewMItemCode.DataPropertyName = "MItemCode"
        TransactionsTBLDataGridViewMItemCode.HeaderText = "Item Code"
        TransactionsTBLDataGridViewMItemCode.Name = "TransactionsTBLDataGridViewMItemCode"
        Dim TransactionsTBLDataGridViewMBarcode As New System.Windows.Forms.DataGridViewTextBoxColumn()
        TransactionsTBLDataGridViewMBarcode.DataPropertyName = "MBarcode"
        TransactionsTBLDataGridViewMBarcode.HeaderText = "Barcode"
        TransactionsTBLDataGridViewMBarcode.Name = "TransactionsTBLDataGridViewMBarcode"
        Dim TransactionsTBLDataGridViewMQty As New System.Windows.Forms.DataGridViewTextBoxColumn()
        TransactionsTBLDataGridViewMQty.DataPropertyName = "MQty"
        TransactionsTBLDataGridViewMQty.HeaderText = "Qty"
        TransactionsTBLDataGridViewMQty.Name = "TransactionsTBLDataGridViewMQty"
        Dim TransactionsTBLDataGridViewMTaxableTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        TransactionsTBLDataGridViewMTaxableTotal.DataPropertyName = "MTaxableTotal"
        TransactionsTBLDataGridViewMTaxableTotal.HeaderText = "Taxable"
        TransactionsTBLDataGridViewMTaxableTotal.Name = "TransactionsTBLDataGridViewMTaxableTotal"
        Dim TransactionsTBLDataGridViewMTaxTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        TransactionsTBLDataGridViewMTaxTotal.DataPropertyName = "MTaxTotal"
        TransactionsTBLDataGridViewMTaxTotal.HeaderText = "Tax"
        TransactionsTBLDataGridViewMTaxTotal.Name = "TransactionsTBLDataGridViewMTaxTotal"
        Dim TransactionsTBLDataGridViewMNetTotal As New System.Windows.Forms.DataGridViewTextBoxColumn()
        TransactionsTBLDataGridViewMNetTotal.DataPropertyName = "MNetTotal"
        TransactionsTBLDataGridViewMNetTotal.HeaderText = "Net Total"
        TransactionsTBLDataGridViewMNetTotal.Name = "TransactionsTBLDataGridViewMNetTotal"
        Dim TransactionsTBLDataGridViewMCategory As New System.Windows.Forms.DataGridViewTextBoxColumn()
        TransactionsTBLDataGridViewMCategory.DataPropertyName = "MCategory"
        TransactionsTBLDataGridViewMCategory.HeaderText = "Category"
        TransactionsTBLDataGridViewMCategory.Name = "TransactionsTBLDataGridViewMCategory"
        Me.MDate.DataPropertyName = "MDate"
        Me.MDate.HeaderText = "Date"
        Me.MDate.Name = "MDate"
        Me.MUser.DataPropertyName = "MUser"
        Me.MUser.HeaderText = "User"
        Me.MUser.Name = "MUser"
        Me.MBranch.DataPropertyName = "MBranch"
        Me.MBranch.HeaderText = "Branch"
        Me.MBranch.Name = "MBranch"
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {TransactionsTBLDataGridViewMItemName, TransactionsTBLDataGridViewMItemCode, TransactionsTBLDataGridViewMBarcode, TransactionsTBLDataGridViewMQty, TransactionsTBLDataGridViewMTaxableTotal, TransactionsTBLDataGridViewMTaxTotal, TransactionsTBLDataGridViewMNetTotal, TransactionsTBLDataGridViewMCategory, Me.MDate, Me.MUser, Me.MBranch})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        'ShiftTenderTblDataGridView
        Me.ShiftTenderTblDataGridView.AllowUserToAddRows = False
        Me.ShiftTenderTblDataGridView.AutoGenerateColumns = False
        Dim ShiftTenderTblDataGridViewTMopAccounts As New System.Windows.Forms.DataGridViewTextBoxColumn()
        ShiftTenderTblDataGridViewTMopAccounts.DataPropertyName = "TMopAccounts"
        ShiftTenderTblDataGridViewTMopAccounts.HeaderText = "Account"
        ShiftTenderTblDataGridViewTMopAccounts.Name = "ShiftTenderTblDataGridViewTMopAccounts"
        Dim ShiftTenderTblDataGridViewTOpening As New System.Windows.Forms.DataGridViewTextBoxColumn()
        ShiftTenderTblDataGridViewTOpening.DataPropertyName = "TOpening"
        ShiftTenderTblDataGridViewTOpening.HeaderText = "Opening"
        ShiftTenderTblDataGridViewTOpening.Name = "ShiftTenderTblDataGridViewTOpening"
        Me.TSales.DataPropertyName = "TSales"
        Me.TSales.HeaderText = "Sales"
        Me.TSales.Name = "TSales"
        Me.TSalesRtn.DataPropertyName = "TSalesRtn"
        Me.TSalesRtn.HeaderText = "Sales Return"
        Me.TSalesRtn.Name = "TSalesRtn"
        Me.TPurchase.DataPropertyName = "TPurchase"
        Me.TPurchase.HeaderText = "Purchase"
        Me.TPurchase.Name = "TPurchase"
        Me.TPurchaseTrn.DataPropertyName = "TPurchaseTrn"
        Me.TPurchaseTrn.HeaderText = "Purchase Return"
        Me.TPurchaseTrn.Name = "TPurchaseTrn"
        Me.TCashinHand.DataPropertyName = "TCashinHand"
        Me.TCashinHand.HeaderText = "Cash in Hand"
        Me.TCashinHand.Name = "TCashinHand"
        Me.TCounted.DataPropertyName = "TCounted"
        Me.TCounted.HeaderText = "Counted"
        Me.TCounted.Name = "TCounted"
        Me.TVariation.DataPropertyName = "TVariation"
        Me.TVariation.HeaderText = "Variation"
        Me.TVariation.Name = "TVariation"
        Me.ShiftTenderTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {ShiftTenderTblDataGridViewTMopAccounts, ShiftTenderTblDataGridViewTOpening, Me.TSales, Me.TSalesRtn, Me.TPurchase, Me.TPurchaseTrn, Me.TCashinHand, Me.TCounted, Me.TVariation})
        Me.ShiftTenderTblDataGridView.DataSource = Me.ShiftTenderTblBindingSource
        Me.ShiftTenderTblDataGridView.Name = "ShiftTenderTblDataGridView"
        Me.Button5.Location = New System.Drawing.Point(6, 6)
        Me.Button5.Size = New System.Drawing.Size(110, 28)
        Me.Button18.Location = New System.Drawing.Point(6, 38)
        Me.Button18.Size = New System.Drawing.Size(110, 28)
        Me.SalesCount2.Location = New System.Drawing.Point(122, 38)
        Me.SalesCount2.Size = New System.Drawing.Size(110, 28)
        Me.Button12.Location = New System.Drawing.Point(6, 70)
        Me.Button12.Size = New System.Drawing.Size(110, 28)
        Me.SalesExcltax.Location = New System.Drawing.Point(122, 70)
        Me.SalesExcltax.Size = New System.Drawing.Size(110, 28)
        Me.Button25.Location = New System.Drawing.Point(6, 102)
        Me.Button25.Size = New System.Drawing.Size(110, 28)
        Me.SaleDiscount.Location = New System.Drawing.Point(122, 102)
        Me.SaleDiscount.Size = New System.Drawing.Size(110, 28)
        Me.Button15.Location = New System.Drawing.Point(6, 134)
        Me.Button15.Size = New System.Drawing.Size(110, 28)
        Me.SaleTaxable.Location = New System.Drawing.Point(122, 134)
        Me.SaleTaxable.Size = New System.Drawing.Size(110, 28)
        Me.Button23.Location = New System.Drawing.Point(6, 166)
        Me.Button23.Size = New System.Drawing.Size(110, 28)
        Me.SaleNonTaxable.Location = New System.Drawing.Point(122, 166)
        Me.SaleNonTaxable.Size = New System.Drawing.Size(110, 28)
        Me.Button11.Location = New System.Drawing.Point(6, 198)
        Me.Button11.Size = New System.Drawing.Size(110, 28)
        Me.SaleTax.Location = New System.Drawing.Point(122, 198)
        Me.SaleTax.Size = New System.Drawing.Size(110, 28)
        Me.Button8.Location = New System.Drawing.Point(6, 230)
        Me.Button8.Size = New System.Drawing.Size(110, 28)
        Me.SalesRound.Location = New System.Drawing.Point(122, 230)
        Me.SalesRound.Size = New System.Drawing.Size(110, 28)
        Me.Button3.Location = New System.Drawing.Point(6, 262)
        Me.Button3.Size = New System.Drawing.Size(110, 28)
        Me.TotalSales.Location = New System.Drawing.Point(122, 262)
        Me.TotalSales.Size = New System.Drawing.Size(110, 28)
        Me.Button26.Location = New System.Drawing.Point(6, 294)
        Me.Button26.Size = New System.Drawing.Size(110, 28)
        Me.cashsales.Location = New System.Drawing.Point(122, 294)
        Me.cashsales.Size = New System.Drawing.Size(110, 28)
        Me.Button13.Location = New System.Drawing.Point(6, 326)
        Me.Button13.Size = New System.Drawing.Size(110, 28)
        Me.SalesBank.Location = New System.Drawing.Point(122, 326)
        Me.SalesBank.Size = New System.Drawing.Size(110, 28)
        Me.Button27.Location = New System.Drawing.Point(6, 358)
        Me.Button27.Size = New System.Drawing.Size(110, 28)
        Me.CreditSales.Location = New System.Drawing.Point(122, 358)
        Me.CreditSales.Size = New System.Drawing.Size(110, 28)
        Me.Panel11.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button5, Me.Button18, Me.SalesCount2, Me.Button12, Me.SalesExcltax, Me.Button25, Me.SaleDiscount, Me.Button15, Me.SaleTaxable, Me.Button23, Me.SaleNonTaxable, Me.Button11, Me.SaleTax, Me.Button8, Me.SalesRound, Me.Button3, Me.TotalSales, Me.Button26, Me.cashsales, Me.Button13, Me.SalesBank, Me.Button27, Me.CreditSales})
        Me.Button57.Location = New System.Drawing.Point(6, 6)
        Me.Button57.Size = New System.Drawing.Size(110, 28)
        Me.Button54.Location = New System.Drawing.Point(6, 38)
        Me.Button54.Size = New System.Drawing.Size(110, 28)
        Me.rtnnumberbills.Location = New System.Drawing.Point(122, 38)
        Me.rtnnumberbills.Size = New System.Drawing.Size(110, 28)
        Me.Button53.Location = New System.Drawing.Point(6, 70)
        Me.Button53.Size = New System.Drawing.Size(110, 28)
        Me.rtnexcluded.Location = New System.Drawing.Point(122, 70)
        Me.rtnexcluded.Size = New System.Drawing.Size(110, 28)
        Me.Button46.Location = New System.Drawing.Point(6, 102)
        Me.Button46.Size = New System.Drawing.Size(110, 28)
        Me.rtndiscount.Location = New System.Drawing.Point(122, 102)
        Me.rtndiscount.Size = New System.Drawing.Size(110, 28)
        Me.Button42.Location = New System.Drawing.Point(6, 134)
        Me.Button42.Size = New System.Drawing.Size(110, 28)
        Me.rtntaxable.Location = New System.Drawing.Point(122, 134)
        Me.rtntaxable.Size = New System.Drawing.Size(110, 28)
        Me.Button40.Location = New System.Drawing.Point(6, 166)
        Me.Button40.Size = New System.Drawing.Size(110, 28)
        Me.rtnnontaxable.Location = New System.Drawing.Point(122, 166)
        Me.rtnnontaxable.Size = New System.Drawing.Size(110, 28)
        Me.Button39.Location = New System.Drawing.Point(6, 198)
        Me.Button39.Size = New System.Drawing.Size(110, 28)
        Me.rtntax.Location = New System.Drawing.Point(122, 198)
        Me.rtntax.Size = New System.Drawing.Size(110, 28)
        Me.Button38.Location = New System.Drawing.Point(6, 230)
        Me.Button38.Size = New System.Drawing.Size(110, 28)
        Me.rtnround.Location = New System.Drawing.Point(122, 230)
        Me.rtnround.Size = New System.Drawing.Size(110, 28)
        Me.Button29.Location = New System.Drawing.Point(6, 262)
        Me.Button29.Size = New System.Drawing.Size(110, 28)
        Me.rtnnettotal.Location = New System.Drawing.Point(122, 262)
        Me.rtnnettotal.Size = New System.Drawing.Size(110, 28)
        Me.Button28.Location = New System.Drawing.Point(6, 294)
        Me.Button28.Size = New System.Drawing.Size(110, 28)
        Me.rtncash.Location = New System.Drawing.Point(122, 294)
        Me.rtncash.Size = New System.Drawing.Size(110, 28)
        Me.Button20.Location = New System.Drawing.Point(6, 326)
        Me.Button20.Size = New System.Drawing.Size(110, 28)
        Me.rtnbank.Location = New System.Drawing.Point(122, 326)
        Me.rtnbank.Size = New System.Drawing.Size(110, 28)
        Me.Button14.Location = New System.Drawing.Point(6, 358)
        Me.Button14.Size = New System.Drawing.Size(110, 28)
        Me.rtncredit.Location = New System.Drawing.Point(122, 358)
        Me.rtncredit.Size = New System.Drawing.Size(110, 28)
        Me.Panel12.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button57, Me.Button54, Me.rtnnumberbills, Me.Button53, Me.rtnexcluded, Me.Button46, Me.rtndiscount, Me.Button42, Me.rtntaxable, Me.Button40, Me.rtnnontaxable, Me.Button39, Me.rtntax, Me.Button38, Me.rtnround, Me.Button29, Me.rtnnettotal, Me.Button28, Me.rtncash, Me.Button20, Me.rtnbank, Me.Button14, Me.rtncredit})
        Me.Button7.Location = New System.Drawing.Point(6, 6)
        Me.Button7.Size = New System.Drawing.Size(110, 28)
        Me.Button17.Location = New System.Drawing.Point(6, 38)
        Me.Button17.Size = New System.Drawing.Size(110, 28)
        Me.purnumberofbills.Location = New System.Drawing.Point(122, 38)
        Me.purnumberofbills.Size = New System.Drawing.Size(110, 28)
        Me.Button31.Location = New System.Drawing.Point(6, 70)
        Me.Button31.Size = New System.Drawing.Size(110, 28)
        Me.purexcltax.Location = New System.Drawing.Point(122, 70)
        Me.purexcltax.Size = New System.Drawing.Size(110, 28)
        Me.Button32.Location = New System.Drawing.Point(6, 102)
        Me.Button32.Size = New System.Drawing.Size(110, 28)
        Me.purdiscount.Location = New System.Drawing.Point(122, 102)
        Me.purdiscount.Size = New System.Drawing.Size(110, 28)
        Me.Button45.Location = New System.Drawing.Point(6, 134)
        Me.Button45.Size = New System.Drawing.Size(110, 28)
        Me.purtaxable.Location = New System.Drawing.Point(122, 134)
        Me.purtaxable.Size = New System.Drawing.Size(110, 28)
        Me.Button47.Location = New System.Drawing.Point(6, 166)
        Me.Button47.Size = New System.Drawing.Size(110, 28)
        Me.purnontaxable.Location = New System.Drawing.Point(122, 166)
        Me.purnontaxable.Size = New System.Drawing.Size(110, 28)
        Me.Button48.Location = New System.Drawing.Point(6, 198)
        Me.Button48.Size = New System.Drawing.Size(110, 28)
        Me.purtax.Location = New System.Drawing.Point(122, 198)
        Me.purtax.Size = New System.Drawing.Size(110, 28)
        Me.Button49.Location = New System.Drawing.Point(6, 230)
        Me.Button49.Size = New System.Drawing.Size(110, 28)
        Me.purround.Location = New System.Drawing.Point(122, 230)
        Me.purround.Size = New System.Drawing.Size(110, 28)
        Me.Button52.Location = New System.Drawing.Point(6, 262)
        Me.Button52.Size = New System.Drawing.Size(110, 28)
        Me.purnettotal.Location = New System.Drawing.Point(122, 262)
        Me.purnettotal.Size = New System.Drawing.Size(110, 28)
        Me.Button62.Location = New System.Drawing.Point(6, 294)
        Me.Button62.Size = New System.Drawing.Size(110, 28)
        Me.purcash.Location = New System.Drawing.Point(122, 294)
        Me.purcash.Size = New System.Drawing.Size(110, 28)
        Me.Button63.Location = New System.Drawing.Point(6, 326)
        Me.Button63.Size = New System.Drawing.Size(110, 28)
        Me.purbank.Location = New System.Drawing.Point(122, 326)
        Me.purbank.Size = New System.Drawing.Size(110, 28)
        Me.Button64.Location = New System.Drawing.Point(6, 358)
        Me.Button64.Size = New System.Drawing.Size(110, 28)
        Me.purcredit.Location = New System.Drawing.Point(122, 358)
        Me.purcredit.Size = New System.Drawing.Size(110, 28)
        Me.Panel13.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button7, Me.Button17, Me.purnumberofbills, Me.Button31, Me.purexcltax, Me.Button32, Me.purdiscount, Me.Button45, Me.purtaxable, Me.Button47, Me.purnontaxable, Me.Button48, Me.purtax, Me.Button49, Me.purround, Me.Button52, Me.purnettotal, Me.Button62, Me.purcash, Me.Button63, Me.purbank, Me.Button64, Me.purcredit})
        Me.Button21.Location = New System.Drawing.Point(6, 6)
        Me.Button21.Size = New System.Drawing.Size(110, 28)
        Me.Button33.Location = New System.Drawing.Point(6, 38)
        Me.Button33.Size = New System.Drawing.Size(110, 28)
        Me.prnofbills.Location = New System.Drawing.Point(122, 38)
        Me.prnofbills.Size = New System.Drawing.Size(110, 28)
        Me.Button37.Location = New System.Drawing.Point(6, 70)
        Me.Button37.Size = New System.Drawing.Size(110, 28)
        Me.prexcltax.Location = New System.Drawing.Point(122, 70)
        Me.prexcltax.Size = New System.Drawing.Size(110, 28)
        Me.Button65.Location = New System.Drawing.Point(6, 102)
        Me.Button65.Size = New System.Drawing.Size(110, 28)
        Me.prdiscount.Location = New System.Drawing.Point(122, 102)
        Me.prdiscount.Size = New System.Drawing.Size(110, 28)
        Me.Button69.Location = New System.Drawing.Point(6, 134)
        Me.Button69.Size = New System.Drawing.Size(110, 28)
        Me.prtaxable.Location = New System.Drawing.Point(122, 134)
        Me.prtaxable.Size = New System.Drawing.Size(110, 28)
        Me.Button70.Location = New System.Drawing.Point(6, 166)
        Me.Button70.Size = New System.Drawing.Size(110, 28)
        Me.prnontaxable.Location = New System.Drawing.Point(122, 166)
        Me.prnontaxable.Size = New System.Drawing.Size(110, 28)
        Me.Button71.Location = New System.Drawing.Point(6, 198)
        Me.Button71.Size = New System.Drawing.Size(110, 28)
        Me.prtax.Location = New System.Drawing.Point(122, 198)
        Me.prtax.Size = New System.Drawing.Size(110, 28)
        Me.Button72.Location = New System.Drawing.Point(6, 230)
        Me.Button72.Size = New System.Drawing.Size(110, 28)
        Me.prround.Location = New System.Drawing.Point(122, 230)
        Me.prround.Size = New System.Drawing.Size(110, 28)
        Me.Button75.Location = New System.Drawing.Point(6, 262)
        Me.Button75.Size = New System.Drawing.Size(110, 28)
        Me.prnettotal.Location = New System.Drawing.Point(122, 262)
        Me.prnettotal.Size = New System.Drawing.Size(110, 28)
        Me.Button79.Location = New System.Drawing.Point(6, 294)
        Me.Button79.Size = New System.Drawing.Size(110, 28)
        Me.prcash.Location = New System.Drawing.Point(122, 294)
        Me.prcash.Size = New System.Drawing.Size(110, 28)
        Me.Button80.Location = New System.Drawing.Point(6, 326)
        Me.Button80.Size = New System.Drawing.Size(110, 28)
        Me.prbank.Location = New System.Drawing.Point(122, 326)
        Me.prbank.Size = New System.Drawing.Size(110, 28)
        Me.Button81.Location = New System.Drawing.Point(6, 358)
        Me.Button81.Size = New System.Drawing.Size(110, 28)
        Me.prcredit.Location = New System.Drawing.Point(122, 358)
        Me.prcredit.Size = New System.Drawing.Size(110, 28)
        Me.Panel14.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button21, Me.Button33, Me.prnofbills, Me.Button37, Me.prexcltax, Me.Button65, Me.prdiscount, Me.Button69, Me.prtaxable, Me.Button70, Me.prnontaxable, Me.Button71, Me.prtax, Me.Button72, Me.prround, Me.Button75, Me.prnettotal, Me.Button79, Me.prcash, Me.Button80, Me.prbank, Me.Button81, Me.prcredit})
        Me.TableLayoutPanel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel11, Me.Panel12, Me.Panel13, Me.Panel14})
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 6)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(122, 6)
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(238, 6)
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(354, 6)
        Me.LinkLabel4.AutoSize = True
        Me.Panel15.Controls.AddRange(New System.Windows.Forms.Control() {Me.LinkLabel1, Me.LinkLabel2, Me.LinkLabel3, Me.LinkLabel4})
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel15})
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Controls.AddRange(New System.Windows.Forms.Control() {Me.TableLayoutPanel4})
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MOPSummaryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MOPBankSummaryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MOPCreditSummaryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MOPEmployeeSummaryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MOPUserSummaryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DaySummaryItemDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DaySummaryCategoryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Controls.AddRange(New System.Windows.Forms.Control() {Me.DaySummaryCategoryDataGridView, Me.DaySummaryItemDataGridView, Me.MOPUserSummaryDataGridView, Me.MOPEmployeeSummaryDataGridView, Me.MOPCreditSummaryDataGridView, Me.MOPBankSummaryDataGridView, Me.MOPSummaryDataGridView, Me.Panel5})
        Me.SummaryBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.CashDisplay.Dock = System.Windows.Forms.DockStyle.Top
        Me.BankShowBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.CreditBtnshow.Dock = System.Windows.Forms.DockStyle.Top
        Me.SalesManBtnShow.Dock = System.Windows.Forms.DockStyle.Top
        Me.UserBtnshow.Dock = System.Windows.Forms.DockStyle.Top
        Me.ItemBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.CategoryBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Controls.AddRange(New System.Windows.Forms.Control() {Me.CategoryBtn, Me.ItemBtn, Me.UserBtnshow, Me.SalesManBtnShow, Me.CreditBtnshow, Me.BankShowBtn, Me.CashDisplay, Me.SummaryBtn})
        Me.salesbtn.Location = New System.Drawing.Point(6, 6)
        Me.salesbtn.Size = New System.Drawing.Size(110, 28)
        Me.SRETURN.Location = New System.Drawing.Point(122, 6)
        Me.SRETURN.Size = New System.Drawing.Size(110, 28)
        Me.purchasebtn.Location = New System.Drawing.Point(238, 6)
        Me.purchasebtn.Size = New System.Drawing.Size(110, 28)
        Me.Prtn.Location = New System.Drawing.Point(354, 6)
        Me.Prtn.Size = New System.Drawing.Size(110, 28)
        Me.MOPCashSummary.Location = New System.Drawing.Point(470, 6)
        Me.MOPCashSummary.Size = New System.Drawing.Size(110, 28)
        Me.MOPBankBtn.Location = New System.Drawing.Point(586, 6)
        Me.MOPBankBtn.Size = New System.Drawing.Size(110, 28)
        Me.CreditBtn.Location = New System.Drawing.Point(702, 6)
        Me.CreditBtn.Size = New System.Drawing.Size(110, 28)
        Me.EmployeeBtn.Location = New System.Drawing.Point(818, 6)
        Me.EmployeeBtn.Size = New System.Drawing.Size(110, 28)
        Me.UserBtn.Location = New System.Drawing.Point(934, 6)
        Me.UserBtn.Size = New System.Drawing.Size(110, 28)
        Me.Button16.Location = New System.Drawing.Point(1050, 6)
        Me.Button16.Size = New System.Drawing.Size(110, 28)
        Me.Panel10.Controls.AddRange(New System.Windows.Forms.Control() {Me.salesbtn, Me.SRETURN, Me.purchasebtn, Me.Prtn, Me.MOPCashSummary, Me.MOPBankBtn, Me.CreditBtn, Me.EmployeeBtn, Me.UserBtn, Me.Button16})
        Me.TransactionsTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage7.Controls.AddRange(New System.Windows.Forms.Control() {Me.TransactionsTBLDataGridView})
        Me.ShiftTenderTblDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage8.Controls.AddRange(New System.Windows.Forms.Control() {Me.ShiftTenderTblDataGridView})
        Me.TabControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage7, Me.TabPage8})
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel10.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl2})
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel8})
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel7.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel9})
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel10})
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel7})
        Me.SalesGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.SalesGrid})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridView1})
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridView2})
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridView3})
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("Company", Me.CompanyTBLBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("ReportTittle", Me.ReportTittleBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("MOP_Cash", Me.MOPSummaryBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("MOP_Bank", Me.MOPBankSummaryBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("MOP_Credit", Me.MOPCreditSummaryBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("MOP_Summary", Me.MOPEmployeeSummaryBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("MOP_User", Me.MOPUserSummaryBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DaySummaryItem", Me.DaySummaryItemBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DaySummaryCategory", Me.DaySummaryCategoryBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("ShiftTender", Me.ShiftTenderTblBindingSource))
        Me.Panel6.Controls.AddRange(New System.Windows.Forms.Control() {Me.ReportViewer1})
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage6.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel6})
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6})
        Me.logopnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Controls.AddRange(New System.Windows.Forms.Control() {Me.logopnl})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel21, Me.TabControl1})
        Me.ShiftIDLabel1.Location = New System.Drawing.Point(6, 6)
        Me.ShiftIDLabel1.AutoSize = True
        Me.UserNameLabel1.Location = New System.Drawing.Point(122, 6)
        Me.UserNameLabel1.AutoSize = True
        Me.OpeningDateLabel1.Location = New System.Drawing.Point(238, 6)
        Me.OpeningDateLabel1.AutoSize = True
        Me.ClosingDateLabel1.Location = New System.Drawing.Point(354, 6)
        Me.ClosingDateLabel1.AutoSize = True
        Me.StatusLabel1.Location = New System.Drawing.Point(470, 6)
        Me.StatusLabel1.AutoSize = True
        Me.StatusTextBox.Location = New System.Drawing.Point(586, 6)
        Me.StatusTextBox.Size = New System.Drawing.Size(110, 28)
        Me.RadioButton2.Location = New System.Drawing.Point(702, 6)
        Me.RadioButton2.AutoSize = True
        Me.CloseAndShowBtn.Location = New System.Drawing.Point(818, 6)
        Me.CloseAndShowBtn.Size = New System.Drawing.Size(110, 28)
        Me.LinkLabel5.Location = New System.Drawing.Point(934, 6)
        Me.LinkLabel5.AutoSize = True
        Me.ShowReportWhithouCloseChk.Location = New System.Drawing.Point(1050, 6)
        Me.ShowReportWhithouCloseChk.AutoSize = True
        Me.SupervisoryTxt.Location = New System.Drawing.Point(1166, 6)
        Me.SupervisoryTxt.Size = New System.Drawing.Size(110, 28)
        Me.Panel23.Controls.AddRange(New System.Windows.Forms.Control() {Me.ShiftIDLabel1, Me.UserNameLabel1, Me.OpeningDateLabel1, Me.ClosingDateLabel1, Me.StatusLabel1, Me.StatusTextBox, Me.RadioButton2, Me.CloseAndShowBtn, Me.LinkLabel5, Me.ShowReportWhithouCloseChk, Me.SupervisoryTxt})
        Me.RadioButton1.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton1.AutoSize = True
        Me.StartDate.Location = New System.Drawing.Point(122, 6)
        Me.StartDate.Size = New System.Drawing.Size(110, 28)
        Me.EndDate.Location = New System.Drawing.Point(238, 6)
        Me.EndDate.Size = New System.Drawing.Size(110, 28)
        Me.BranchCombo.Location = New System.Drawing.Point(354, 6)
        Me.BranchCombo.Size = New System.Drawing.Size(110, 28)
        Me.AllCheck.Location = New System.Drawing.Point(470, 6)
        Me.AllCheck.AutoSize = True
        Me.UserCombo.Location = New System.Drawing.Point(586, 6)
        Me.UserCombo.Size = New System.Drawing.Size(110, 28)
        Me.UserallChk.Location = New System.Drawing.Point(702, 6)
        Me.UserallChk.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(818, 6)
        Me.CheckBox1.AutoSize = True
        Me.Button4.Location = New System.Drawing.Point(934, 6)
        Me.Button4.Size = New System.Drawing.Size(110, 28)
        Me.reportgeneratedtime.Location = New System.Drawing.Point(1050, 6)
        Me.reportgeneratedtime.Size = New System.Drawing.Size(110, 28)
        Me.generatedatpicker.Location = New System.Drawing.Point(1166, 6)
        Me.generatedatpicker.Size = New System.Drawing.Size(110, 28)
        Me.Panel24.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton1, Me.StartDate, Me.EndDate, Me.BranchCombo, Me.AllCheck, Me.UserCombo, Me.UserallChk, Me.CheckBox1, Me.Button4, Me.reportgeneratedtime, Me.generatedatpicker})
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel24, Me.Panel23})
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel25})
        Me.HedderLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.HedderLabel})
        Me.BackBtn.Location = New System.Drawing.Point(6, 6)
        Me.BackBtn.Size = New System.Drawing.Size(110, 28)
        Me.Panel18.Controls.AddRange(New System.Windows.Forms.Control() {Me.BackBtn})
        Me.pvtemplatescmb.Location = New System.Drawing.Point(6, 6)
        Me.pvtemplatescmb.Size = New System.Drawing.Size(110, 28)
        Me.pvtittle.Location = New System.Drawing.Point(122, 6)
        Me.pvtittle.Size = New System.Drawing.Size(110, 28)
        Me.pvdatebetween.Location = New System.Drawing.Point(238, 6)
        Me.pvdatebetween.Size = New System.Drawing.Size(110, 28)
        Me.pvrptgenat.Location = New System.Drawing.Point(354, 6)
        Me.pvrptgenat.Size = New System.Drawing.Size(110, 28)
        Me.Panel20.Controls.AddRange(New System.Windows.Forms.Control() {Me.pvtemplatescmb, Me.pvtittle, Me.pvdatebetween, Me.pvrptgenat})
        Me.PrintBtn.Location = New System.Drawing.Point(6, 6)
        Me.PrintBtn.Size = New System.Drawing.Size(110, 28)
        Me.WhatsAppSend.Location = New System.Drawing.Point(122, 6)
        Me.WhatsAppSend.Size = New System.Drawing.Size(110, 28)
        Me.Button2.Location = New System.Drawing.Point(238, 6)
        Me.Button2.Size = New System.Drawing.Size(110, 28)
        Me.Button9.Location = New System.Drawing.Point(354, 6)
        Me.Button9.Size = New System.Drawing.Size(110, 28)
        Me.Button10.Location = New System.Drawing.Point(470, 6)
        Me.Button10.Size = New System.Drawing.Size(110, 28)
        Me.Button1.Location = New System.Drawing.Point(586, 6)
        Me.Button1.Size = New System.Drawing.Size(110, 28)
        Me.CloseBtn.Location = New System.Drawing.Point(702, 6)
        Me.CloseBtn.Size = New System.Drawing.Size(110, 28)
        Me.Panel22.Controls.AddRange(New System.Windows.Forms.Control() {Me.PrintBtn, Me.WhatsAppSend, Me.Button2, Me.Button9, Me.Button10, Me.Button1, Me.CloseBtn})
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel22})
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel17.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel20, Me.Panel18})
        Me.TableLayoutPanel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel4})
        Me.TableLayoutPanel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel17})
        Me.TableLayoutPanel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel1, Me.Panel2, Me.Panel3})
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReDesignTemplateToolStripMenuItem, Me.ImportTemplatesFromFileToolStripMenuItem, Me.CopyTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem, Me.DownloadTemplateToolStripMenuItem})
        Me.TransactionSingleTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionSingleTBLBindingNavigatorSaveItem})
        Me.FillByMSDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSDateToolStripLabel1, Me.MSDateToolStripTextBox1, Me.MSDate2ToolStripLabel1, Me.MSDate2ToolStripTextBox1, Me.FillByMSDateRangeToolStripButton})
        Me.FillByDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MDateToolStripLabel, Me.MDateToolStripTextBox, Me.MDate2ToolStripLabel, Me.MDate2ToolStripTextBox, Me.FillByDateRangeToolStripButton})
        Me.FillByUnameStatusToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserNameToolStripLabel, Me.UserNameToolStripTextBox, Me.StatusToolStripLabel, Me.StatusToolStripTextBox, Me.FillByUnameStatusToolStripButton})
        Me.FillByMSShiftToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSShiftToolStripLabel, Me.MSShiftToolStripTextBox, Me.FillByMSShiftToolStripButton})
        Me.FillByMShiftToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MShiftToolStripLabel, Me.MShiftToolStripTextBox, Me.FillByMShiftToolStripButton})
        Me.FillByTShiftIDToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TShiftIDToolStripLabel, Me.TShiftIDToolStripTextBox, Me.FillByTShiftIDToolStripButton})
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel16})
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TableLayoutPanel1})
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TableLayoutPanel2})
        Me.TransactionSingleTBLBindingNavigator.Dock = System.Windows.Forms.DockStyle.Top
        Me.FillByMSDateRangeToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.FillByDateRangeToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.FillByUnameStatusToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.FillByMSShiftToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.FillByMShiftToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.FillByTShiftIDToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TableLayoutPanel3, Me.FillByTShiftIDToolStrip, Me.FillByMShiftToolStrip, Me.FillByMSShiftToolStrip, Me.FillByUnameStatusToolStrip, Me.FillByDateRangeToolStrip, Me.FillByMSDateRangeToolStrip, Me.TransactionSingleTBLBindingNavigator})
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Height = 80
        Me.TableLayoutPanel2.Height = 44
        Me.TableLayoutPanel3.Visible = False
        Me.Panel9.Width = 150
        Me.Panel10.Height = 40
        Me.Panel10.Visible = False
        Me.Panel15.Height = 30
        Me.Panel18.Width = 140
        Me.Panel20.Width = 520
        Me.Panel18.Visible = False
        Me.Panel20.Visible = False
        Me.BackBtn.Visible = False
        Me.TabControl1.Visible = False
        Me.HedderLabel.Width = 200
        Me.HedderLabel.Text = "Day Summary"
        Me.HedderLabel.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.logopnl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ReportViewer1.Visible = False
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TransactionSingleTBLBindingNavigator.BindingSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLBindingNavigator.Visible = False
        Me.FillByMSDateRangeToolStrip.Visible = False
        Me.FillByDateRangeToolStrip.Visible = False
        Me.FillByUnameStatusToolStrip.Visible = False
        Me.FillByMSShiftToolStrip.Visible = False
        Me.FillByMShiftToolStrip.Visible = False
        Me.FillByTShiftIDToolStrip.Visible = False
        Me.BranchCombo.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCombo.DisplayMember = "BranchName"
        Me.UserCombo.DataSource = Me.UserAcc2BindingSource
        Me.UserCombo.DisplayMember = "UserName"
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.ShiftIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftsBindingSource, "ShiftID", True))
        Me.UserNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftsBindingSource, "UserName", True))
        Me.OpeningDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftsBindingSource, "OpeningDate", True))
        Me.ClosingDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftsBindingSource, "ClosingDate", True))
        Me.StatusLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftsBindingSource, "Status", True))
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftsBindingSource, "Status", True))
        Me.ClientSize = New System.Drawing.Size(1200, 700)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Day Summary"
        Me.TransactionSingleTBLBindingNavigator.Name = "TransactionSingleTBLBindingNavigator"
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "BindingNavigatorCountItem"
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "BindingNavigatorMoveLastItem"
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem"
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Text = "TransactionSingleTBLBindingNavigatorSaveItem"
        Me.TabControl1.Name = "TabControl1"
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Button9"
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "Button10"
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Show"
        Me.StartDate.Name = "StartDate"
        Me.EndDate.Name = "EndDate"
        Me.AllCheck.Name = "AllCheck"
        Me.AllCheck.Text = "All Branches"
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        Me.BranchCombo.Name = "BranchCombo"
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.Panel1.Name = "Panel1"
        Me.Panel2.Name = "Panel2"
        Me.Panel10.Name = "Panel10"
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "_"
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Text = "X"
        Me.Panel3.Name = "Panel3"
        Me.Panel4.Name = "Panel4"
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Summary"
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Sales"
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Sales Return"
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Purchase"
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Purchase Return"
        Me.Panel5.Name = "Panel5"
        Me.salesbtn.Name = "salesbtn"
        Me.salesbtn.Text = "salesbtn"
        Me.SRETURN.Name = "SRETURN"
        Me.SRETURN.Text = "SRETURN"
        Me.purchasebtn.Name = "purchasebtn"
        Me.purchasebtn.Text = "purchasebtn"
        Me.Prtn.Name = "Prtn"
        Me.Prtn.Text = "Prtn"
        Me.MOPCashSummary.Name = "MOPCashSummary"
        Me.MOPCashSummary.Text = "MOPCashSummary"
        Me.MOPBankBtn.Name = "MOPBankBtn"
        Me.MOPBankBtn.Text = "MOPBankBtn"
        Me.CreditBtn.Name = "CreditBtn"
        Me.CreditBtn.Text = "CreditBtn"
        Me.EmployeeBtn.Name = "EmployeeBtn"
        Me.EmployeeBtn.Text = "EmployeeBtn"
        Me.UserBtn.Name = "UserBtn"
        Me.UserBtn.Text = "UserBtn"
        Me.Panel6.Name = "Panel6"
        Me.Panel7.Name = "Panel7"
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.Panel8.Name = "Panel8"
        Me.Panel9.Name = "Panel9"
        Me.UserBtnshow.Name = "UserBtnshow"
        Me.UserBtnshow.Text = "User"
        Me.SalesManBtnShow.Name = "SalesManBtnShow"
        Me.SalesManBtnShow.Text = "Salesman"
        Me.CreditBtnshow.Name = "CreditBtnshow"
        Me.CreditBtnshow.Text = "Credit"
        Me.BankShowBtn.Name = "BankShowBtn"
        Me.BankShowBtn.Text = "Bank"
        Me.CashDisplay.Name = "CashDisplay"
        Me.CashDisplay.Text = "Cash"
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.Panel11.Name = "Panel11"
        Me.Panel12.Name = "Panel12"
        Me.Panel13.Name = "Panel13"
        Me.Panel17.Name = "Panel17"
        Me.Panel16.Name = "Panel16"
        Me.Panel15.Name = "Panel15"
        Me.Panel14.Name = "Panel14"
        Me.BackBtn.Name = "BackBtn"
        Me.BackBtn.Text = "Back"
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "All Columns"
        Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
        Me.ReDesignTemplateToolStripMenuItem.Text = "ReDesignTemplateToolStripMenuItem"
        Me.ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem"
        Me.ImportTemplatesFromFileToolStripMenuItem.Text = "ImportTemplatesFromFileToolStripMenuItem"
        Me.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem"
        Me.CopyTemplateToolStripMenuItem.Text = "CopyTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Text = "DeleteTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Text = "RefreshTemplateToolStripMenuItem"
        Me.DownloadTemplateToolStripMenuItem.Name = "DownloadTemplateToolStripMenuItem"
        Me.DownloadTemplateToolStripMenuItem.Text = "DownloadTemplateToolStripMenuItem"
        Me.reportgeneratedtime.Name = "reportgeneratedtime"
        Me.generatedatpicker.Name = "generatedatpicker"
        Me.pvrptgenat.Name = "pvrptgenat"
        Me.pvdatebetween.Name = "pvdatebetween"
        Me.pvtittle.Name = "pvtittle"
        Me.Panel21.Name = "Panel21"
        Me.logopnl.Name = "logopnl"
        Me.SummaryBtn.Name = "SummaryBtn"
        Me.SummaryBtn.Text = "Summary"
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.Panel22.Name = "Panel22"
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Text = "Purchase Return"
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Text = "Purchase"
        Me.prround.Name = "prround"
        Me.prround.Text = "prround"
        Me.Button21.Name = "Button21"
        Me.Button21.Text = "Purchase Return"
        Me.prtax.Name = "prtax"
        Me.prtax.Text = "prtax"
        Me.Button33.Name = "Button33"
        Me.Button33.Text = "No. of Bills"
        Me.prnofbills.Name = "prnofbills"
        Me.prnofbills.Text = "prnofbills"
        Me.Button37.Name = "Button37"
        Me.Button37.Text = "Excl. Tax"
        Me.Button65.Name = "Button65"
        Me.Button65.Text = "Discount"
        Me.prnettotal.Name = "prnettotal"
        Me.prnettotal.Text = "prnettotal"
        Me.prcash.Name = "prcash"
        Me.prcash.Text = "prcash"
        Me.prnontaxable.Name = "prnontaxable"
        Me.prnontaxable.Text = "prnontaxable"
        Me.Button69.Name = "Button69"
        Me.Button69.Text = "Taxable"
        Me.Button70.Name = "Button70"
        Me.Button70.Text = "Non Taxable"
        Me.Button71.Name = "Button71"
        Me.Button71.Text = "Tax"
        Me.Button72.Name = "Button72"
        Me.Button72.Text = "Round"
        Me.prdiscount.Name = "prdiscount"
        Me.prdiscount.Text = "prdiscount"
        Me.prcredit.Name = "prcredit"
        Me.prcredit.Text = "prcredit"
        Me.Button75.Name = "Button75"
        Me.Button75.Text = "Net Total"
        Me.prtaxable.Name = "prtaxable"
        Me.prtaxable.Text = "prtaxable"
        Me.prbank.Name = "prbank"
        Me.prbank.Text = "prbank"
        Me.prexcltax.Name = "prexcltax"
        Me.prexcltax.Text = "prexcltax"
        Me.Button79.Name = "Button79"
        Me.Button79.Text = "Cash"
        Me.Button80.Name = "Button80"
        Me.Button80.Text = "Bank"
        Me.Button81.Name = "Button81"
        Me.Button81.Text = "Credit"
        Me.purround.Name = "purround"
        Me.purround.Text = "purround"
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "Purchase"
        Me.purtax.Name = "purtax"
        Me.purtax.Text = "purtax"
        Me.Button17.Name = "Button17"
        Me.Button17.Text = "No. of Bills"
        Me.purnumberofbills.Name = "purnumberofbills"
        Me.purnumberofbills.Text = "purnumberofbills"
        Me.Button31.Name = "Button31"
        Me.Button31.Text = "Excl. Tax"
        Me.Button32.Name = "Button32"
        Me.Button32.Text = "Discount"
        Me.purnettotal.Name = "purnettotal"
        Me.purnettotal.Text = "purnettotal"
        Me.purcash.Name = "purcash"
        Me.purcash.Text = "purcash"
        Me.purnontaxable.Name = "purnontaxable"
        Me.purnontaxable.Text = "purnontaxable"
        Me.Button45.Name = "Button45"
        Me.Button45.Text = "Taxable"
        Me.Button47.Name = "Button47"
        Me.Button47.Text = "Non Taxable"
        Me.Button48.Name = "Button48"
        Me.Button48.Text = "Tax"
        Me.Button49.Name = "Button49"
        Me.Button49.Text = "Round"
        Me.purdiscount.Name = "purdiscount"
        Me.purdiscount.Text = "purdiscount"
        Me.purcredit.Name = "purcredit"
        Me.purcredit.Text = "purcredit"
        Me.Button52.Name = "Button52"
        Me.Button52.Text = "Net Total"
        Me.purtaxable.Name = "purtaxable"
        Me.purtaxable.Text = "purtaxable"
        Me.purbank.Name = "purbank"
        Me.purbank.Text = "purbank"
        Me.purexcltax.Name = "purexcltax"
        Me.purexcltax.Text = "purexcltax"
        Me.Button62.Name = "Button62"
        Me.Button62.Text = "Cash"
        Me.Button63.Name = "Button63"
        Me.Button63.Text = "Bank"
        Me.Button64.Name = "Button64"
        Me.Button64.Text = "Credit"
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Text = "Sales Return"
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Text = "Sales"
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "Sales"
        Me.Button18.Name = "Button18"
        Me.Button18.Text = "No. of Bills"
        Me.Button12.Name = "Button12"
        Me.Button12.Text = "Excl. Tax"
        Me.Button25.Name = "Button25"
        Me.Button25.Text = "Discount"
        Me.SalesExcltax.Name = "SalesExcltax"
        Me.SalesExcltax.Text = "SalesExcltax"
        Me.SalesBank.Name = "SalesBank"
        Me.SalesBank.Text = "SalesBank"
        Me.SaleTaxable.Name = "SaleTaxable"
        Me.SaleTaxable.Text = "SaleTaxable"
        Me.Button15.Name = "Button15"
        Me.Button15.Text = "Taxable"
        Me.CreditSales.Name = "CreditSales"
        Me.CreditSales.Text = "CreditSales"
        Me.SaleDiscount.Name = "SaleDiscount"
        Me.SaleDiscount.Text = "SaleDiscount"
        Me.Button23.Name = "Button23"
        Me.Button23.Text = "Non Taxable"
        Me.Button11.Name = "Button11"
        Me.Button11.Text = "Tax"
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "Round"
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Net Total"
        Me.SaleNonTaxable.Name = "SaleNonTaxable"
        Me.SaleNonTaxable.Text = "SaleNonTaxable"
        Me.cashsales.Name = "cashsales"
        Me.cashsales.Text = "cashsales"
        Me.TotalSales.Name = "TotalSales"
        Me.TotalSales.Text = "TotalSales"
        Me.Button26.Name = "Button26"
        Me.Button26.Text = "Cash"
        Me.SalesCount2.Name = "SalesCount2"
        Me.SalesCount2.Text = "SalesCount2"
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "Bank"
        Me.SaleTax.Name = "SaleTax"
        Me.SaleTax.Text = "SaleTax"
        Me.Button27.Name = "Button27"
        Me.Button27.Text = "Credit"
        Me.SalesRound.Name = "SalesRound"
        Me.SalesRound.Text = "SalesRound"
        Me.Button57.Name = "Button57"
        Me.Button57.Text = "Sales Return"
        Me.Button54.Name = "Button54"
        Me.Button54.Text = "No. of Bills"
        Me.Button53.Name = "Button53"
        Me.Button53.Text = "Excl. Tax"
        Me.rtnexcluded.Name = "rtnexcluded"
        Me.rtnexcluded.Text = "rtnexcluded"
        Me.rtnbank.Name = "rtnbank"
        Me.rtnbank.Text = "rtnbank"
        Me.rtntaxable.Name = "rtntaxable"
        Me.rtntaxable.Text = "rtntaxable"
        Me.Button46.Name = "Button46"
        Me.Button46.Text = "Discount"
        Me.rtncredit.Name = "rtncredit"
        Me.rtncredit.Text = "rtncredit"
        Me.rtndiscount.Name = "rtndiscount"
        Me.rtndiscount.Text = "rtndiscount"
        Me.Button42.Name = "Button42"
        Me.Button42.Text = "Taxable"
        Me.Button40.Name = "Button40"
        Me.Button40.Text = "Non Taxable"
        Me.Button39.Name = "Button39"
        Me.Button39.Text = "Tax"
        Me.Button38.Name = "Button38"
        Me.Button38.Text = "Round"
        Me.rtnnontaxable.Name = "rtnnontaxable"
        Me.rtnnontaxable.Text = "rtnnontaxable"
        Me.rtncash.Name = "rtncash"
        Me.rtncash.Text = "rtncash"
        Me.rtnnettotal.Name = "rtnnettotal"
        Me.rtnnettotal.Text = "rtnnettotal"
        Me.Button29.Name = "Button29"
        Me.Button29.Text = "Net Total"
        Me.Button28.Name = "Button28"
        Me.Button28.Text = "Cash"
        Me.rtnnumberbills.Name = "rtnnumberbills"
        Me.rtnnumberbills.Text = "rtnnumberbills"
        Me.Button20.Name = "Button20"
        Me.Button20.Text = "Bank"
        Me.rtntax.Name = "rtntax"
        Me.rtntax.Text = "rtntax"
        Me.Button14.Name = "Button14"
        Me.Button14.Text = "Credit"
        Me.rtnround.Name = "rtnround"
        Me.rtnround.Text = "rtnround"
        Me.TabControl2.Name = "TabControl2"
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "Items"
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Text = "Tender"
        Me.FillByMSDateRangeToolStrip.Name = "FillByMSDateRangeToolStrip"
        Me.MSDateToolStripLabel1.Name = "MSDateToolStripLabel1"
        Me.MSDateToolStripLabel1.Text = "MSDateToolStripLabel1"
        Me.MSDateToolStripTextBox1.Name = "MSDateToolStripTextBox1"
        Me.MSDate2ToolStripLabel1.Name = "MSDate2ToolStripLabel1"
        Me.MSDate2ToolStripLabel1.Text = "MSDate2ToolStripLabel1"
        Me.MSDate2ToolStripTextBox1.Name = "MSDate2ToolStripTextBox1"
        Me.FillByMSDateRangeToolStripButton.Name = "FillByMSDateRangeToolStripButton"
        Me.FillByMSDateRangeToolStripButton.Text = "FillByMSDateRangeToolStripButton"
        Me.HedderLabel.Name = "HedderLabel"
        Me.HedderLabel.Text = "HedderLabel"
        Me.UserallChk.Name = "UserallChk"
        Me.UserallChk.Text = "All Users"
        Me.Button16.Name = "Button16"
        Me.Button16.Text = "Button16"
        Me.UserCombo.Name = "UserCombo"
        Me.FillByDateRangeToolStrip.Name = "FillByDateRangeToolStrip"
        Me.MDateToolStripLabel.Name = "MDateToolStripLabel"
        Me.MDateToolStripLabel.Text = "MDateToolStripLabel"
        Me.MDateToolStripTextBox.Name = "MDateToolStripTextBox"
        Me.MDate2ToolStripLabel.Name = "MDate2ToolStripLabel"
        Me.MDate2ToolStripLabel.Text = "MDate2ToolStripLabel"
        Me.MDate2ToolStripTextBox.Name = "MDate2ToolStripTextBox"
        Me.FillByDateRangeToolStripButton.Name = "FillByDateRangeToolStripButton"
        Me.FillByDateRangeToolStripButton.Text = "FillByDateRangeToolStripButton"
        Me.ItemBtn.Name = "ItemBtn"
        Me.ItemBtn.Text = "Items"
        Me.CategoryBtn.Name = "CategoryBtn"
        Me.CategoryBtn.Text = "Category"
        Me.Panel23.Name = "Panel23"
        Me.FillByUnameStatusToolStrip.Name = "FillByUnameStatusToolStrip"
        Me.UserNameToolStripLabel.Name = "UserNameToolStripLabel"
        Me.UserNameToolStripLabel.Text = "UserNameToolStripLabel"
        Me.UserNameToolStripTextBox.Name = "UserNameToolStripTextBox"
        Me.StatusToolStripLabel.Name = "StatusToolStripLabel"
        Me.StatusToolStripLabel.Text = "StatusToolStripLabel"
        Me.StatusToolStripTextBox.Name = "StatusToolStripTextBox"
        Me.FillByUnameStatusToolStripButton.Name = "FillByUnameStatusToolStripButton"
        Me.FillByUnameStatusToolStripButton.Text = "FillByUnameStatusToolStripButton"
        Me.CloseAndShowBtn.Name = "CloseAndShowBtn"
        Me.CloseAndShowBtn.Text = "Close Shift and Show"
        Me.FillByMSShiftToolStrip.Name = "FillByMSShiftToolStrip"
        Me.MSShiftToolStripLabel.Name = "MSShiftToolStripLabel"
        Me.MSShiftToolStripLabel.Text = "MSShiftToolStripLabel"
        Me.MSShiftToolStripTextBox.Name = "MSShiftToolStripTextBox"
        Me.FillByMSShiftToolStripButton.Name = "FillByMSShiftToolStripButton"
        Me.FillByMSShiftToolStripButton.Text = "FillByMSShiftToolStripButton"
        Me.OpeningDateLabel1.Name = "OpeningDateLabel1"
        Me.OpeningDateLabel1.Text = "OpeningDateLabel1"
        Me.UserNameLabel1.Name = "UserNameLabel1"
        Me.UserNameLabel1.Text = "UserNameLabel1"
        Me.ShiftIDLabel1.Name = "ShiftIDLabel1"
        Me.ShiftIDLabel1.Text = "ShiftIDLabel1"
        Me.ClosingDateLabel1.Name = "ClosingDateLabel1"
        Me.ClosingDateLabel1.Text = "ClosingDateLabel1"
        Me.Panel24.Name = "Panel24"
        Me.Panel25.Name = "Panel25"
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "Shift"
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "Date Range"
        Me.FillByMShiftToolStrip.Name = "FillByMShiftToolStrip"
        Me.MShiftToolStripLabel.Name = "MShiftToolStripLabel"
        Me.MShiftToolStripLabel.Text = "MShiftToolStripLabel"
        Me.MShiftToolStripTextBox.Name = "MShiftToolStripTextBox"
        Me.FillByMShiftToolStripButton.Name = "FillByMShiftToolStripButton"
        Me.FillByMShiftToolStripButton.Text = "FillByMShiftToolStripButton"
        Me.StatusLabel1.Name = "StatusLabel1"
        Me.StatusLabel1.Text = "Status"
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Text = "Shift"
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.WhatsAppSend.Name = "WhatsAppSend"
        Me.WhatsAppSend.Text = "WhatsApp"
        Me.FillByTShiftIDToolStrip.Name = "FillByTShiftIDToolStrip"
        Me.TShiftIDToolStripLabel.Name = "TShiftIDToolStripLabel"
        Me.TShiftIDToolStripLabel.Text = "TShiftIDToolStripLabel"
        Me.TShiftIDToolStripTextBox.Name = "TShiftIDToolStripTextBox"
        Me.FillByTShiftIDToolStripButton.Name = "FillByTShiftIDToolStripButton"
        Me.FillByTShiftIDToolStripButton.Text = "FillByTShiftIDToolStripButton"
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Text = "Print"
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Report"
        Me.Panel18.Name = "Panel18"
        Me.Panel20.Name = "Panel20"
        Me.pvtemplatescmb.Name = "pvtemplatescmb"
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ShowReportWhithouCloseChk.Name = "ShowReportWhithouCloseChk"
        Me.ShowReportWhithouCloseChk.Text = "Show without closing"
        Me.SupervisoryTxt.Name = "SupervisoryTxt"
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Text = "Print"
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Report"
        Me.Panel18.Name = "Panel18"
        Me.Panel20.Name = "Panel20"
        Me.pvtemplatescmb.Name = "pvtemplatescmb"
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        CType(Me.SalesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPBankSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPCreditSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPEmployeeSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPUserSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DaySummaryCategoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DaySummaryItemDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftTenderTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class

