Partial Class FinalAccountsFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FinalAccountsFrm))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim reportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim reportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim reportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccTBtblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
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
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccTBtblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AccTBtblTableAdapter()
        Me.AccTBtblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedGroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedLedgerType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedStatementBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerUnder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDebit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalCredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedAct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalBtn = New System.Windows.Forms.Button()
        Me.DRBtn = New System.Windows.Forms.Button()
        Me.OKBtn = New System.Windows.Forms.Button()
        Me.CrBTN = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.HedderLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.OldDate = New System.Windows.Forms.DateTimePicker()
        Me.OpeningstkLastDate = New System.Windows.Forms.DateTimePicker()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.closingout = New System.Windows.Forms.Button()
        Me.closingin = New System.Windows.Forms.Button()
        Me.closingload = New System.Windows.Forms.Button()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.ItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemBarcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemAvailableQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemManufacturer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemRack = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemStockValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemReOrderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReOrderCalc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockOUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemTAXClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OutBtn = New System.Windows.Forms.Button()
        Me.StkInBtn = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.ClosingStkBtn = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.OpeningStockBtn = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.PurchaseTot = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.StkValTot = New System.Windows.Forms.Button()
        Me.TotStockoutVal = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.TotStkinVal = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.StoTranOutTxt = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DeliveryNoteTxt = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.JobCardsTxt = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.StockOutTxt = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PurchasertnTxt = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ReceiptNotes = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.StockTransferInTxt = New System.Windows.Forms.TextBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.StockInTxt = New System.Windows.Forms.TextBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.OpeningStkTxt = New System.Windows.Forms.TextBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.SalesRtnTxt = New System.Windows.Forms.TextBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.SalesAmtTxt = New System.Windows.Forms.TextBox()
        Me.ClosingStk = New System.Windows.Forms.TextBox()
        Me.OpeningStk = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RptDateFrmAndToTextBox = New System.Windows.Forms.TextBox()
        Me.RptTittleTextBox = New System.Windows.Forms.TextBox()
        Me.RptBranchTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetProfitTxt = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PLBtn = New System.Windows.Forms.Button()
        Me.TBBtn = New System.Windows.Forms.Button()
        Me.Bsheet = New System.Windows.Forms.Button()
        Me.AllCheck = New System.Windows.Forms.CheckBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.stockvaluationcmb = New System.Windows.Forms.ComboBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TemplateCmb = New System.Windows.Forms.ComboBox()
        Me.MoreTemplate = New System.Windows.Forms.LinkLabel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.CarryCheck = New System.Windows.Forms.CheckBox()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReDesignTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportNewTemplatesFromStoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportTemplatesFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Dim RptBranchLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim RptTittleLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim RptDateFrmAndToLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccTBtblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerHeadTblBindingNavigator.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccTBtblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RptBranchLabel
        '
        RptBranchLabel.AutoSize = True
        RptBranchLabel.Location = New System.Drawing.Point(23, 116)
        RptBranchLabel.Name = "RptBranchLabel"
        RptBranchLabel.Size = New System.Drawing.Size(64, 13)
        RptBranchLabel.TabIndex = 406
        RptBranchLabel.Text = "Rpt Branch:"
        '
        'RptTittleLabel
        '
        RptTittleLabel.AutoSize = True
        RptTittleLabel.Location = New System.Drawing.Point(34, 73)
        RptTittleLabel.Name = "RptTittleLabel"
        RptTittleLabel.Size = New System.Drawing.Size(53, 13)
        RptTittleLabel.TabIndex = 407
        RptTittleLabel.Text = "Rpt Tittle:"
        '
        'RptDateFrmAndToLabel
        '
        RptDateFrmAndToLabel.AutoSize = True
        RptDateFrmAndToLabel.Location = New System.Drawing.Point(23, 155)
        RptDateFrmAndToLabel.Name = "RptDateFrmAndToLabel"
        RptDateFrmAndToLabel.Size = New System.Drawing.Size(111, 13)
        RptDateFrmAndToLabel.TabIndex = 408
        RptDateFrmAndToLabel.Text = "Rpt Date Frm And To:"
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
        'AccTBtblBindingSource
        '
        Me.AccTBtblBindingSource.DataMember = "AccTBtbl"
        Me.AccTBtblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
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
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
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
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'LedgerHeadTblBindingNavigator
        '
        Me.LedgerHeadTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerHeadTblBindingNavigator.BindingSource = Me.LedgerHeadTblBindingSource
        Me.LedgerHeadTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerHeadTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerHeadTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerHeadTblBindingNavigatorSaveItem})
        Me.LedgerHeadTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerHeadTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerHeadTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerHeadTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerHeadTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerHeadTblBindingNavigator.Name = "LedgerHeadTblBindingNavigator"
        Me.LedgerHeadTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerHeadTblBindingNavigator.Size = New System.Drawing.Size(1210, 25)
        Me.LedgerHeadTblBindingNavigator.TabIndex = 0
        Me.LedgerHeadTblBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerHeadTblBindingNavigator.Visible = False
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
        'LedgerHeadTblBindingNavigatorSaveItem
        '
        Me.LedgerHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerHeadTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerHeadTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerHeadTblBindingNavigatorSaveItem.Name = "LedgerHeadTblBindingNavigatorSaveItem"
        Me.LedgerHeadTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerHeadTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'StartDate
        '
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(104, 390)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(155, 20)
        Me.StartDate.TabIndex = 13
        '
        'EndDate
        '
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(104, 414)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(155, 20)
        Me.EndDate.TabIndex = 14
        '
        'BranchCombo
        '
        Me.BranchCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BranchCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BranchCombo.BackColor = System.Drawing.Color.White
        Me.BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.BranchCombo.ForeColor = System.Drawing.Color.Black
        Me.BranchCombo.FormattingEnabled = True
        Me.BranchCombo.Location = New System.Drawing.Point(104, 364)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(155, 21)
        Me.BranchCombo.TabIndex = 391
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'AccTBtblTableAdapter
        '
        Me.AccTBtblTableAdapter.ClearBeforeFill = True
        '
        'AccTBtblDataGridView
        '
        Me.AccTBtblDataGridView.AllowUserToAddRows = False
        Me.AccTBtblDataGridView.AllowUserToDeleteRows = False
        Me.AccTBtblDataGridView.AutoGenerateColumns = False
        Me.AccTBtblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.AccTBtblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccTBtblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.AccTBtblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AccTBtblDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.AccTBtblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccTBtblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn13, Me.LedGroup, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.AccTBtblDataGridView.DataSource = Me.AccTBtblBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AccTBtblDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.AccTBtblDataGridView.Location = New System.Drawing.Point(276, 55)
        Me.AccTBtblDataGridView.Name = "AccTBtblDataGridView"
        Me.AccTBtblDataGridView.ReadOnly = True
        Me.AccTBtblDataGridView.RowHeadersVisible = False
        Me.AccTBtblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AccTBtblDataGridView.Size = New System.Drawing.Size(977, 500)
        Me.AccTBtblDataGridView.TabIndex = 391
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TBId"
        Me.DataGridViewTextBoxColumn1.HeaderText = "TBId"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TBDate"
        Me.DataGridViewTextBoxColumn3.HeaderText = "TBDate"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "TBParticulars"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Particulars"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 300
        '
        'LedGroup
        '
        Me.LedGroup.DataPropertyName = "LedGroup"
        Me.LedGroup.HeaderText = "A/C Group"
        Me.LedGroup.Name = "LedGroup"
        Me.LedGroup.ReadOnly = True
        Me.LedGroup.Width = 150
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "TBDr"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N3"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn14.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 150
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "TBCr"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N3"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn15.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 150
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "TBTotal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "n3"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn16.HeaderText = ""
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 150
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.GroupBox1.Controls.Add(Me.BalBtn)
        Me.GroupBox1.Controls.Add(Me.DRBtn)
        Me.GroupBox1.Controls.Add(Me.OKBtn)
        Me.GroupBox1.Controls.Add(Me.CrBTN)
        Me.GroupBox1.Location = New System.Drawing.Point(377, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(428, 333)
        Me.GroupBox1.TabIndex = 392
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ledger Balance Listing"
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.ColumnHeadersVisible = False
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.LedLedgerType, Me.LedStatementBalance, Me.LedgerUnder, Me.TotalDebit, Me.TotalCredit, Me.LedAct})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(27, 46)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(342, 155)
        Me.LedgerHeadTblDataGridView.TabIndex = 447
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'LedLedgerType
        '
        Me.LedLedgerType.DataPropertyName = "LedLedgerType"
        Me.LedLedgerType.HeaderText = "LedLedgerType"
        Me.LedLedgerType.Name = "LedLedgerType"
        Me.LedLedgerType.ReadOnly = True
        Me.LedLedgerType.Width = 80
        '
        'LedStatementBalance
        '
        Me.LedStatementBalance.DataPropertyName = "LedStatementBalance"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = "0"
        Me.LedStatementBalance.DefaultCellStyle = DataGridViewCellStyle10
        Me.LedStatementBalance.HeaderText = "LedStatementBalance"
        Me.LedStatementBalance.Name = "LedStatementBalance"
        Me.LedStatementBalance.ReadOnly = True
        Me.LedStatementBalance.Width = 80
        '
        'LedgerUnder
        '
        Me.LedgerUnder.DataPropertyName = "LedgerUnder"
        Me.LedgerUnder.HeaderText = "LedgerUnder"
        Me.LedgerUnder.Name = "LedgerUnder"
        Me.LedgerUnder.ReadOnly = True
        Me.LedgerUnder.Visible = False
        '
        'TotalDebit
        '
        Me.TotalDebit.DataPropertyName = "TotalDebit"
        Me.TotalDebit.HeaderText = "TotalDebit"
        Me.TotalDebit.Name = "TotalDebit"
        Me.TotalDebit.ReadOnly = True
        Me.TotalDebit.Visible = False
        '
        'TotalCredit
        '
        Me.TotalCredit.DataPropertyName = "TotalCredit"
        Me.TotalCredit.HeaderText = "TotalCredit"
        Me.TotalCredit.Name = "TotalCredit"
        Me.TotalCredit.ReadOnly = True
        Me.TotalCredit.Visible = False
        '
        'LedAct
        '
        Me.LedAct.DataPropertyName = "LedAct"
        Me.LedAct.HeaderText = "LedAct"
        Me.LedAct.Name = "LedAct"
        Me.LedAct.ReadOnly = True
        '
        'BalBtn
        '
        Me.BalBtn.Location = New System.Drawing.Point(27, 256)
        Me.BalBtn.Name = "BalBtn"
        Me.BalBtn.Size = New System.Drawing.Size(122, 31)
        Me.BalBtn.TabIndex = 446
        Me.BalBtn.Text = "BalenceBtn"
        Me.BalBtn.UseVisualStyleBackColor = True
        '
        'DRBtn
        '
        Me.DRBtn.BackColor = System.Drawing.Color.Crimson
        Me.DRBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DRBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DRBtn.FlatAppearance.BorderSize = 0
        Me.DRBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DRBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DRBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DRBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.DRBtn.ForeColor = System.Drawing.Color.White
        Me.DRBtn.Location = New System.Drawing.Point(27, 223)
        Me.DRBtn.Name = "DRBtn"
        Me.DRBtn.Size = New System.Drawing.Size(58, 27)
        Me.DRBtn.TabIndex = 443
        Me.DRBtn.Text = "DR"
        Me.DRBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DRBtn.UseVisualStyleBackColor = False
        '
        'OKBtn
        '
        Me.OKBtn.BackColor = System.Drawing.Color.Crimson
        Me.OKBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OKBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OKBtn.FlatAppearance.BorderSize = 0
        Me.OKBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.OKBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OKBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.OKBtn.ForeColor = System.Drawing.Color.White
        Me.OKBtn.Location = New System.Drawing.Point(27, 290)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.Size = New System.Drawing.Size(122, 31)
        Me.OKBtn.TabIndex = 445
        Me.OKBtn.Text = "Show >>"
        Me.OKBtn.UseVisualStyleBackColor = False
        '
        'CrBTN
        '
        Me.CrBTN.BackColor = System.Drawing.Color.Crimson
        Me.CrBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CrBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CrBTN.FlatAppearance.BorderSize = 0
        Me.CrBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CrBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CrBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CrBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CrBTN.ForeColor = System.Drawing.Color.White
        Me.CrBTN.Location = New System.Drawing.Point(91, 223)
        Me.CrBTN.Name = "CrBTN"
        Me.CrBTN.Size = New System.Drawing.Size(58, 27)
        Me.CrBTN.TabIndex = 444
        Me.CrBTN.Text = "CR"
        Me.CrBTN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CrBTN.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Teal
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.Button13)
        Me.Panel3.Controls.Add(Me.HedderLabel)
        Me.Panel3.Location = New System.Drawing.Point(-2, -1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1268, 50)
        Me.Panel3.TabIndex = 393
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1170, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(98, 50)
        Me.Button2.TabIndex = 375
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.Location = New System.Drawing.Point(11, 5)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(42, 36)
        Me.Button13.TabIndex = 192
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'HedderLabel
        '
        Me.HedderLabel.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.HedderLabel.ForeColor = System.Drawing.Color.White
        Me.HedderLabel.Location = New System.Drawing.Point(59, 13)
        Me.HedderLabel.Name = "HedderLabel"
        Me.HedderLabel.Size = New System.Drawing.Size(243, 25)
        Me.HedderLabel.TabIndex = 44
        Me.HedderLabel.Text = "Trial Balance"
        Me.HedderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.stockvaluationcmb)
        Me.Panel1.Controls.Add(Me.Button35)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.TemplateCmb)
        Me.Panel1.Controls.Add(Me.MoreTemplate)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.EndDate)
        Me.Panel1.Controls.Add(Me.ViewReport)
        Me.Panel1.Controls.Add(Me.StartDate)
        Me.Panel1.Controls.Add(Me.BranchCombo)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.CarryCheck)
        Me.Panel1.Location = New System.Drawing.Point(-1, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(271, 549)
        Me.Panel1.TabIndex = 394
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.NetProfitTxt)
        Me.Panel2.Location = New System.Drawing.Point(71, 71)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(28, 15)
        Me.Panel2.TabIndex = 396
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.OldDate)
        Me.GroupBox3.Controls.Add(Me.OpeningstkLastDate)
        Me.GroupBox3.Controls.Add(Me.Panel6)
        Me.GroupBox3.Controls.Add(Me.Panel5)
        Me.GroupBox3.Controls.Add(Me.ClosingStk)
        Me.GroupBox3.Controls.Add(Me.OpeningStk)
        Me.GroupBox3.Location = New System.Drawing.Point(187, 29)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(95, 11)
        Me.GroupBox3.TabIndex = 442
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Stock Value"
        '
        'OldDate
        '
        Me.OldDate.Enabled = False
        Me.OldDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OldDate.Location = New System.Drawing.Point(167, 366)
        Me.OldDate.Name = "OldDate"
        Me.OldDate.Size = New System.Drawing.Size(94, 20)
        Me.OldDate.TabIndex = 489
        Me.OldDate.Value = New Date(1800, 5, 20, 12, 56, 0, 0)
        '
        'OpeningstkLastDate
        '
        Me.OpeningstkLastDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OpeningstkLastDate.Location = New System.Drawing.Point(267, 366)
        Me.OpeningstkLastDate.Name = "OpeningstkLastDate"
        Me.OpeningstkLastDate.Size = New System.Drawing.Size(97, 20)
        Me.OpeningstkLastDate.TabIndex = 488
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.closingout)
        Me.Panel6.Controls.Add(Me.closingin)
        Me.Panel6.Controls.Add(Me.closingload)
        Me.Panel6.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.Panel6.Controls.Add(Me.OutBtn)
        Me.Panel6.Controls.Add(Me.StkInBtn)
        Me.Panel6.Controls.Add(Me.Button34)
        Me.Panel6.Location = New System.Drawing.Point(167, 19)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(597, 319)
        Me.Panel6.TabIndex = 487
        '
        'closingout
        '
        Me.closingout.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.closingout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.closingout.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.closingout.FlatAppearance.BorderSize = 0
        Me.closingout.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.closingout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.closingout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closingout.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closingout.ForeColor = System.Drawing.Color.White
        Me.closingout.Location = New System.Drawing.Point(330, 222)
        Me.closingout.Name = "closingout"
        Me.closingout.Size = New System.Drawing.Size(83, 28)
        Me.closingout.TabIndex = 420
        Me.closingout.Text = "Out"
        Me.closingout.UseVisualStyleBackColor = False
        '
        'closingin
        '
        Me.closingin.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.closingin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.closingin.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.closingin.FlatAppearance.BorderSize = 0
        Me.closingin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.closingin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.closingin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closingin.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closingin.ForeColor = System.Drawing.Color.White
        Me.closingin.Location = New System.Drawing.Point(241, 222)
        Me.closingin.Name = "closingin"
        Me.closingin.Size = New System.Drawing.Size(83, 28)
        Me.closingin.TabIndex = 419
        Me.closingin.Text = "in"
        Me.closingin.UseVisualStyleBackColor = False
        '
        'closingload
        '
        Me.closingload.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.closingload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.closingload.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.closingload.FlatAppearance.BorderSize = 0
        Me.closingload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.closingload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.closingload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closingload.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closingload.ForeColor = System.Drawing.Color.White
        Me.closingload.Location = New System.Drawing.Point(241, 256)
        Me.closingload.Name = "closingload"
        Me.closingload.Size = New System.Drawing.Size(172, 35)
        Me.closingload.TabIndex = 418
        Me.closingload.Text = "Load Report"
        Me.closingload.UseVisualStyleBackColor = False
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ItemHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ItemHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemName, Me.ItemCode, Me.ItemBarcode, Me.ItemAvailableQty, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn25, Me.ItemCategory, Me.ItemManufacturer, Me.ItemRack, Me.ItemStockValue, Me.ItemReOrderLevel, Me.ReOrderCalc, Me.StockIN, Me.StockOUT, Me.ItemTAXClass, Me.ItemMode})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle11
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(61, 15)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.ReadOnly = True
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(449, 169)
        Me.ItemHeadTblDataGridView.TabIndex = 417
        '
        'ItemName
        '
        Me.ItemName.DataPropertyName = "ItemName"
        Me.ItemName.HeaderText = "ItemName"
        Me.ItemName.Name = "ItemName"
        Me.ItemName.ReadOnly = True
        Me.ItemName.Width = 120
        '
        'ItemCode
        '
        Me.ItemCode.DataPropertyName = "ItemCode"
        Me.ItemCode.HeaderText = "ItemCode"
        Me.ItemCode.Name = "ItemCode"
        Me.ItemCode.ReadOnly = True
        '
        'ItemBarcode
        '
        Me.ItemBarcode.DataPropertyName = "ItemBarcode"
        Me.ItemBarcode.HeaderText = "ItemBarcode"
        Me.ItemBarcode.Name = "ItemBarcode"
        Me.ItemBarcode.ReadOnly = True
        Me.ItemBarcode.Width = 80
        '
        'ItemAvailableQty
        '
        Me.ItemAvailableQty.DataPropertyName = "ItemAvailableQty"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ItemAvailableQty.DefaultCellStyle = DataGridViewCellStyle12
        Me.ItemAvailableQty.HeaderText = "Qty"
        Me.ItemAvailableQty.Name = "ItemAvailableQty"
        Me.ItemAvailableQty.ReadOnly = True
        Me.ItemAvailableQty.Width = 70
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ItemUnit"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 70
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ItemCostRate"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn18.HeaderText = "Cost Rate"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 70
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ItemSaleRate"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn19.HeaderText = "Sale Rate"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 70
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ItemWholesaleRate"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn25.HeaderText = "Wh Rate"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 70
        '
        'ItemCategory
        '
        Me.ItemCategory.DataPropertyName = "ItemCategory"
        Me.ItemCategory.HeaderText = "Category"
        Me.ItemCategory.Name = "ItemCategory"
        Me.ItemCategory.ReadOnly = True
        Me.ItemCategory.Width = 80
        '
        'ItemManufacturer
        '
        Me.ItemManufacturer.DataPropertyName = "ItemManufacturer"
        Me.ItemManufacturer.HeaderText = "Manufacturer"
        Me.ItemManufacturer.Name = "ItemManufacturer"
        Me.ItemManufacturer.ReadOnly = True
        Me.ItemManufacturer.Width = 80
        '
        'ItemRack
        '
        Me.ItemRack.DataPropertyName = "ItemRack"
        Me.ItemRack.HeaderText = "Rack"
        Me.ItemRack.Name = "ItemRack"
        Me.ItemRack.ReadOnly = True
        Me.ItemRack.Width = 60
        '
        'ItemStockValue
        '
        Me.ItemStockValue.DataPropertyName = "ItemStockValue"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.ItemStockValue.DefaultCellStyle = DataGridViewCellStyle13
        Me.ItemStockValue.HeaderText = "Stock Value"
        Me.ItemStockValue.Name = "ItemStockValue"
        Me.ItemStockValue.ReadOnly = True
        Me.ItemStockValue.Width = 80
        '
        'ItemReOrderLevel
        '
        Me.ItemReOrderLevel.DataPropertyName = "ItemReOrderLevel"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.ItemReOrderLevel.DefaultCellStyle = DataGridViewCellStyle14
        Me.ItemReOrderLevel.HeaderText = "Re Order Level"
        Me.ItemReOrderLevel.Name = "ItemReOrderLevel"
        Me.ItemReOrderLevel.ReadOnly = True
        '
        'ReOrderCalc
        '
        Me.ReOrderCalc.DataPropertyName = "ReOrderCalc"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ReOrderCalc.DefaultCellStyle = DataGridViewCellStyle15
        Me.ReOrderCalc.HeaderText = "ReOrderCalc"
        Me.ReOrderCalc.Name = "ReOrderCalc"
        Me.ReOrderCalc.ReadOnly = True
        Me.ReOrderCalc.Visible = False
        '
        'StockIN
        '
        Me.StockIN.DataPropertyName = "StockIN"
        Me.StockIN.HeaderText = "StockIN"
        Me.StockIN.Name = "StockIN"
        Me.StockIN.ReadOnly = True
        Me.StockIN.Visible = False
        '
        'StockOUT
        '
        Me.StockOUT.DataPropertyName = "StockOUT"
        Me.StockOUT.HeaderText = "StockOUT"
        Me.StockOUT.Name = "StockOUT"
        Me.StockOUT.ReadOnly = True
        Me.StockOUT.Visible = False
        '
        'ItemTAXClass
        '
        Me.ItemTAXClass.DataPropertyName = "ItemTAXClass"
        Me.ItemTAXClass.HeaderText = "TaxClass / HSN"
        Me.ItemTAXClass.Name = "ItemTAXClass"
        Me.ItemTAXClass.ReadOnly = True
        '
        'ItemMode
        '
        Me.ItemMode.DataPropertyName = "ItemMode"
        Me.ItemMode.HeaderText = "Mode"
        Me.ItemMode.Name = "ItemMode"
        Me.ItemMode.ReadOnly = True
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'OutBtn
        '
        Me.OutBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OutBtn.FlatAppearance.BorderSize = 0
        Me.OutBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.OutBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OutBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutBtn.ForeColor = System.Drawing.Color.White
        Me.OutBtn.Location = New System.Drawing.Point(107, 222)
        Me.OutBtn.Name = "OutBtn"
        Me.OutBtn.Size = New System.Drawing.Size(83, 28)
        Me.OutBtn.TabIndex = 416
        Me.OutBtn.Text = "Out"
        Me.OutBtn.UseVisualStyleBackColor = False
        '
        'StkInBtn
        '
        Me.StkInBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StkInBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StkInBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.StkInBtn.FlatAppearance.BorderSize = 0
        Me.StkInBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.StkInBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.StkInBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StkInBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkInBtn.ForeColor = System.Drawing.Color.White
        Me.StkInBtn.Location = New System.Drawing.Point(18, 222)
        Me.StkInBtn.Name = "StkInBtn"
        Me.StkInBtn.Size = New System.Drawing.Size(83, 28)
        Me.StkInBtn.TabIndex = 415
        Me.StkInBtn.Text = "in"
        Me.StkInBtn.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(18, 256)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(172, 35)
        Me.Button34.TabIndex = 414
        Me.Button34.Text = "Load Report"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Button26)
        Me.Panel5.Controls.Add(Me.Button27)
        Me.Panel5.Controls.Add(Me.ClosingStkBtn)
        Me.Panel5.Controls.Add(Me.Button28)
        Me.Panel5.Controls.Add(Me.OpeningStockBtn)
        Me.Panel5.Controls.Add(Me.Button29)
        Me.Panel5.Controls.Add(Me.Button30)
        Me.Panel5.Controls.Add(Me.Button24)
        Me.Panel5.Controls.Add(Me.Button25)
        Me.Panel5.Controls.Add(Me.Button22)
        Me.Panel5.Controls.Add(Me.Button23)
        Me.Panel5.Controls.Add(Me.Button21)
        Me.Panel5.Controls.Add(Me.Button20)
        Me.Panel5.Controls.Add(Me.PurchaseTot)
        Me.Panel5.Controls.Add(Me.Button16)
        Me.Panel5.Controls.Add(Me.Button15)
        Me.Panel5.Controls.Add(Me.StkValTot)
        Me.Panel5.Controls.Add(Me.TotStockoutVal)
        Me.Panel5.Controls.Add(Me.Button17)
        Me.Panel5.Controls.Add(Me.TotStkinVal)
        Me.Panel5.Controls.Add(Me.Button14)
        Me.Panel5.Controls.Add(Me.Button1)
        Me.Panel5.Controls.Add(Me.StoTranOutTxt)
        Me.Panel5.Controls.Add(Me.Button5)
        Me.Panel5.Controls.Add(Me.DeliveryNoteTxt)
        Me.Panel5.Controls.Add(Me.Button6)
        Me.Panel5.Controls.Add(Me.JobCardsTxt)
        Me.Panel5.Controls.Add(Me.Button10)
        Me.Panel5.Controls.Add(Me.StockOutTxt)
        Me.Panel5.Controls.Add(Me.Button9)
        Me.Panel5.Controls.Add(Me.PurchasertnTxt)
        Me.Panel5.Controls.Add(Me.Button8)
        Me.Panel5.Controls.Add(Me.ReceiptNotes)
        Me.Panel5.Controls.Add(Me.Button7)
        Me.Panel5.Controls.Add(Me.StockTransferInTxt)
        Me.Panel5.Controls.Add(Me.Button18)
        Me.Panel5.Controls.Add(Me.StockInTxt)
        Me.Panel5.Controls.Add(Me.Button19)
        Me.Panel5.Controls.Add(Me.OpeningStkTxt)
        Me.Panel5.Controls.Add(Me.Button31)
        Me.Panel5.Controls.Add(Me.Button32)
        Me.Panel5.Controls.Add(Me.SalesRtnTxt)
        Me.Panel5.Controls.Add(Me.Button33)
        Me.Panel5.Controls.Add(Me.SalesAmtTxt)
        Me.Panel5.Location = New System.Drawing.Point(17, 30)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(13, 10)
        Me.Panel5.TabIndex = 486
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Crimson
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(819, 148)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(28, 22)
        Me.Button26.TabIndex = 482
        Me.Button26.Text = ">>"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Crimson
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(819, 120)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(28, 22)
        Me.Button27.TabIndex = 481
        Me.Button27.Text = ">>"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'ClosingStkBtn
        '
        Me.ClosingStkBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClosingStkBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClosingStkBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ClosingStkBtn.FlatAppearance.BorderSize = 0
        Me.ClosingStkBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ClosingStkBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ClosingStkBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClosingStkBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ClosingStkBtn.ForeColor = System.Drawing.Color.White
        Me.ClosingStkBtn.Location = New System.Drawing.Point(285, 285)
        Me.ClosingStkBtn.Name = "ClosingStkBtn"
        Me.ClosingStkBtn.Size = New System.Drawing.Size(83, 21)
        Me.ClosingStkBtn.TabIndex = 409
        Me.ClosingStkBtn.Text = "ClosingStk"
        Me.ClosingStkBtn.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Crimson
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(819, 92)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(28, 22)
        Me.Button28.TabIndex = 480
        Me.Button28.Text = ">>"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'OpeningStockBtn
        '
        Me.OpeningStockBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OpeningStockBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpeningStockBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OpeningStockBtn.FlatAppearance.BorderSize = 0
        Me.OpeningStockBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.OpeningStockBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OpeningStockBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpeningStockBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OpeningStockBtn.ForeColor = System.Drawing.Color.White
        Me.OpeningStockBtn.Location = New System.Drawing.Point(196, 285)
        Me.OpeningStockBtn.Name = "OpeningStockBtn"
        Me.OpeningStockBtn.Size = New System.Drawing.Size(83, 21)
        Me.OpeningStockBtn.TabIndex = 408
        Me.OpeningStockBtn.Text = "OpStock"
        Me.OpeningStockBtn.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Crimson
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(819, 64)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(28, 22)
        Me.Button29.TabIndex = 479
        Me.Button29.Text = ">>"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Crimson
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(819, 36)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(28, 22)
        Me.Button30.TabIndex = 478
        Me.Button30.Text = ">>"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Crimson
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(397, 148)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(28, 22)
        Me.Button24.TabIndex = 477
        Me.Button24.Text = ">>"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Crimson
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(397, 120)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(28, 22)
        Me.Button25.TabIndex = 476
        Me.Button25.Text = ">>"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Crimson
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(397, 92)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(28, 22)
        Me.Button22.TabIndex = 475
        Me.Button22.Text = ">>"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Crimson
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(397, 64)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(28, 22)
        Me.Button23.TabIndex = 474
        Me.Button23.Text = ">>"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Crimson
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(397, 36)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(28, 22)
        Me.Button21.TabIndex = 473
        Me.Button21.Text = ">>"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Crimson
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(819, 8)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(28, 22)
        Me.Button20.TabIndex = 472
        Me.Button20.Text = ">>"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'PurchaseTot
        '
        Me.PurchaseTot.Enabled = False
        Me.PurchaseTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PurchaseTot.Location = New System.Drawing.Point(220, 8)
        Me.PurchaseTot.Name = "PurchaseTot"
        Me.PurchaseTot.Size = New System.Drawing.Size(177, 22)
        Me.PurchaseTot.TabIndex = 445
        Me.PurchaseTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Crimson
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(397, 8)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(28, 22)
        Me.Button16.TabIndex = 471
        Me.Button16.Text = ">>"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Crimson
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(615, 205)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(232, 39)
        Me.Button15.TabIndex = 470
        Me.Button15.Text = "View Stock Report  >>"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'StkValTot
        '
        Me.StkValTot.BackColor = System.Drawing.Color.Teal
        Me.StkValTot.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.StkValTot.FlatAppearance.BorderSize = 0
        Me.StkValTot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.StkValTot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.StkValTot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StkValTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkValTot.ForeColor = System.Drawing.Color.White
        Me.StkValTot.Location = New System.Drawing.Point(24, 205)
        Me.StkValTot.Name = "StkValTot"
        Me.StkValTot.Size = New System.Drawing.Size(590, 39)
        Me.StkValTot.TabIndex = 469
        Me.StkValTot.Text = "0"
        Me.StkValTot.UseVisualStyleBackColor = False
        '
        'TotStockoutVal
        '
        Me.TotStockoutVal.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStockoutVal.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.TotStockoutVal.FlatAppearance.BorderSize = 0
        Me.TotStockoutVal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStockoutVal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStockoutVal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotStockoutVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotStockoutVal.ForeColor = System.Drawing.Color.White
        Me.TotStockoutVal.Location = New System.Drawing.Point(642, 176)
        Me.TotStockoutVal.Name = "TotStockoutVal"
        Me.TotStockoutVal.Size = New System.Drawing.Size(205, 23)
        Me.TotStockoutVal.TabIndex = 468
        Me.TotStockoutVal.Text = "0"
        Me.TotStockoutVal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotStockoutVal.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(446, 176)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(196, 23)
        Me.Button17.TabIndex = 467
        Me.Button17.Text = "Total Stock Out Value"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'TotStkinVal
        '
        Me.TotStkinVal.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStkinVal.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.TotStkinVal.FlatAppearance.BorderSize = 0
        Me.TotStkinVal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStkinVal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStkinVal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotStkinVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotStkinVal.ForeColor = System.Drawing.Color.White
        Me.TotStkinVal.Location = New System.Drawing.Point(220, 176)
        Me.TotStkinVal.Name = "TotStkinVal"
        Me.TotStkinVal.Size = New System.Drawing.Size(205, 23)
        Me.TotStkinVal.TabIndex = 466
        Me.TotStkinVal.Text = "0"
        Me.TotStkinVal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotStkinVal.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(24, 176)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(196, 23)
        Me.Button14.TabIndex = 465
        Me.Button14.Text = "Total Stock IN Value"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(446, 148)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(196, 22)
        Me.Button1.TabIndex = 464
        Me.Button1.Text = "Cost Of Stock Transfer OUT"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'StoTranOutTxt
        '
        Me.StoTranOutTxt.Enabled = False
        Me.StoTranOutTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StoTranOutTxt.Location = New System.Drawing.Point(639, 148)
        Me.StoTranOutTxt.Name = "StoTranOutTxt"
        Me.StoTranOutTxt.Size = New System.Drawing.Size(180, 22)
        Me.StoTranOutTxt.TabIndex = 463
        Me.StoTranOutTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(446, 120)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(196, 22)
        Me.Button5.TabIndex = 462
        Me.Button5.Text = "Cost Of Non Imported Deliverynote"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'DeliveryNoteTxt
        '
        Me.DeliveryNoteTxt.Enabled = False
        Me.DeliveryNoteTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.DeliveryNoteTxt.Location = New System.Drawing.Point(639, 120)
        Me.DeliveryNoteTxt.Name = "DeliveryNoteTxt"
        Me.DeliveryNoteTxt.Size = New System.Drawing.Size(180, 22)
        Me.DeliveryNoteTxt.TabIndex = 461
        Me.DeliveryNoteTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(446, 92)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(196, 22)
        Me.Button6.TabIndex = 460
        Me.Button6.Text = "Cost Of Non Imported JobCard"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'JobCardsTxt
        '
        Me.JobCardsTxt.Enabled = False
        Me.JobCardsTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.JobCardsTxt.Location = New System.Drawing.Point(639, 92)
        Me.JobCardsTxt.Name = "JobCardsTxt"
        Me.JobCardsTxt.Size = New System.Drawing.Size(180, 22)
        Me.JobCardsTxt.TabIndex = 459
        Me.JobCardsTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(446, 64)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(196, 22)
        Me.Button10.TabIndex = 458
        Me.Button10.Text = "Cost Of Stock Stock Adjustment Out"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'StockOutTxt
        '
        Me.StockOutTxt.Enabled = False
        Me.StockOutTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StockOutTxt.Location = New System.Drawing.Point(639, 64)
        Me.StockOutTxt.Name = "StockOutTxt"
        Me.StockOutTxt.Size = New System.Drawing.Size(180, 22)
        Me.StockOutTxt.TabIndex = 457
        Me.StockOutTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(446, 36)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(196, 22)
        Me.Button9.TabIndex = 456
        Me.Button9.Text = "Cost Of Purchase Return"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'PurchasertnTxt
        '
        Me.PurchasertnTxt.Enabled = False
        Me.PurchasertnTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PurchasertnTxt.Location = New System.Drawing.Point(639, 36)
        Me.PurchasertnTxt.Name = "PurchasertnTxt"
        Me.PurchasertnTxt.Size = New System.Drawing.Size(180, 22)
        Me.PurchasertnTxt.TabIndex = 455
        Me.PurchasertnTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(24, 120)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(196, 22)
        Me.Button8.TabIndex = 454
        Me.Button8.Text = "Cost Of Non Imported Receipt Notes"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'ReceiptNotes
        '
        Me.ReceiptNotes.Enabled = False
        Me.ReceiptNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ReceiptNotes.Location = New System.Drawing.Point(220, 120)
        Me.ReceiptNotes.Name = "ReceiptNotes"
        Me.ReceiptNotes.Size = New System.Drawing.Size(177, 22)
        Me.ReceiptNotes.TabIndex = 453
        Me.ReceiptNotes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(24, 148)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(196, 22)
        Me.Button7.TabIndex = 452
        Me.Button7.Text = "Cost Of Stock Transfer IN"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'StockTransferInTxt
        '
        Me.StockTransferInTxt.Enabled = False
        Me.StockTransferInTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StockTransferInTxt.Location = New System.Drawing.Point(220, 148)
        Me.StockTransferInTxt.Name = "StockTransferInTxt"
        Me.StockTransferInTxt.Size = New System.Drawing.Size(177, 22)
        Me.StockTransferInTxt.TabIndex = 451
        Me.StockTransferInTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Teal
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(24, 92)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(196, 22)
        Me.Button18.TabIndex = 450
        Me.Button18.Text = "Cost Of Stock Adjustment IN"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = False
        '
        'StockInTxt
        '
        Me.StockInTxt.Enabled = False
        Me.StockInTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StockInTxt.Location = New System.Drawing.Point(220, 92)
        Me.StockInTxt.Name = "StockInTxt"
        Me.StockInTxt.Size = New System.Drawing.Size(177, 22)
        Me.StockInTxt.TabIndex = 449
        Me.StockInTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(24, 64)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(196, 22)
        Me.Button19.TabIndex = 448
        Me.Button19.Text = "Cost Of Opening Stock"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'OpeningStkTxt
        '
        Me.OpeningStkTxt.Enabled = False
        Me.OpeningStkTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.OpeningStkTxt.Location = New System.Drawing.Point(220, 64)
        Me.OpeningStkTxt.Name = "OpeningStkTxt"
        Me.OpeningStkTxt.Size = New System.Drawing.Size(177, 22)
        Me.OpeningStkTxt.TabIndex = 447
        Me.OpeningStkTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Teal
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(24, 8)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(196, 22)
        Me.Button31.TabIndex = 446
        Me.Button31.Text = "Cost Of Purchase"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Teal
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(24, 36)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(196, 22)
        Me.Button32.TabIndex = 444
        Me.Button32.Text = "Cost Of Sales Return"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        '
        'SalesRtnTxt
        '
        Me.SalesRtnTxt.Enabled = False
        Me.SalesRtnTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SalesRtnTxt.Location = New System.Drawing.Point(220, 36)
        Me.SalesRtnTxt.Name = "SalesRtnTxt"
        Me.SalesRtnTxt.Size = New System.Drawing.Size(177, 22)
        Me.SalesRtnTxt.TabIndex = 443
        Me.SalesRtnTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Teal
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(446, 8)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(196, 22)
        Me.Button33.TabIndex = 442
        Me.Button33.Text = "Cost Of Sold Goods"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button33.UseVisualStyleBackColor = False
        '
        'SalesAmtTxt
        '
        Me.SalesAmtTxt.Enabled = False
        Me.SalesAmtTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SalesAmtTxt.Location = New System.Drawing.Point(639, 8)
        Me.SalesAmtTxt.Name = "SalesAmtTxt"
        Me.SalesAmtTxt.Size = New System.Drawing.Size(180, 22)
        Me.SalesAmtTxt.TabIndex = 441
        Me.SalesAmtTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClosingStk
        '
        Me.ClosingStk.Location = New System.Drawing.Point(6, 387)
        Me.ClosingStk.Name = "ClosingStk"
        Me.ClosingStk.Size = New System.Drawing.Size(100, 20)
        Me.ClosingStk.TabIndex = 484
        '
        'OpeningStk
        '
        Me.OpeningStk.Location = New System.Drawing.Point(6, 361)
        Me.OpeningStk.Name = "OpeningStk"
        Me.OpeningStk.Size = New System.Drawing.Size(100, 20)
        Me.OpeningStk.TabIndex = 483
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(RptDateFrmAndToLabel)
        Me.GroupBox2.Controls.Add(Me.RptDateFrmAndToTextBox)
        Me.GroupBox2.Controls.Add(RptTittleLabel)
        Me.GroupBox2.Controls.Add(Me.RptTittleTextBox)
        Me.GroupBox2.Controls.Add(RptBranchLabel)
        Me.GroupBox2.Controls.Add(Me.RptBranchTextBox)
        Me.GroupBox2.Controls.Add(Me.CompanyTBLDataGridView)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(188, 219)
        Me.GroupBox2.TabIndex = 410
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'RptDateFrmAndToTextBox
        '
        Me.RptDateFrmAndToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptDateFrmAndTo", True))
        Me.RptDateFrmAndToTextBox.Location = New System.Drawing.Point(26, 171)
        Me.RptDateFrmAndToTextBox.Name = "RptDateFrmAndToTextBox"
        Me.RptDateFrmAndToTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RptDateFrmAndToTextBox.TabIndex = 409
        '
        'RptTittleTextBox
        '
        Me.RptTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptTittle", True))
        Me.RptTittleTextBox.Location = New System.Drawing.Point(34, 93)
        Me.RptTittleTextBox.Name = "RptTittleTextBox"
        Me.RptTittleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RptTittleTextBox.TabIndex = 408
        '
        'RptBranchTextBox
        '
        Me.RptBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptBranch", True))
        Me.RptBranchTextBox.Location = New System.Drawing.Point(26, 132)
        Me.RptBranchTextBox.Name = "RptBranchTextBox"
        Me.RptBranchTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RptBranchTextBox.TabIndex = 407
        '
        'CompanyTBLDataGridView
        '
        Me.CompanyTBLDataGridView.AutoGenerateColumns = False
        Me.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompanyTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47})
        Me.CompanyTBLDataGridView.DataSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLDataGridView.Location = New System.Drawing.Point(26, 22)
        Me.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView"
        Me.CompanyTBLDataGridView.Size = New System.Drawing.Size(151, 48)
        Me.CompanyTBLDataGridView.TabIndex = 400
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "ComID"
        Me.DataGridViewTextBoxColumn27.HeaderText = "ComID"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ComName"
        Me.DataGridViewTextBoxColumn29.HeaderText = "ComName"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "ComTaxNo"
        Me.DataGridViewTextBoxColumn30.HeaderText = "ComTaxNo"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "ComCountry"
        Me.DataGridViewTextBoxColumn31.HeaderText = "ComCountry"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "ComState"
        Me.DataGridViewTextBoxColumn33.HeaderText = "ComState"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "ComAddress"
        Me.DataGridViewTextBoxColumn34.HeaderText = "ComAddress"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ComLogo"
        Me.DataGridViewImageColumn1.HeaderText = "ComLogo"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn35.HeaderText = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "ComMajorCur"
        Me.DataGridViewTextBoxColumn39.HeaderText = "ComMajorCur"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "ComMinorCur"
        Me.DataGridViewTextBoxColumn40.HeaderText = "ComMinorCur"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "ComSymbol"
        Me.DataGridViewTextBoxColumn41.HeaderText = "ComSymbol"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn42.HeaderText = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn43.HeaderText = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn46.HeaderText = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "ComBranch"
        Me.DataGridViewTextBoxColumn47.HeaderText = "ComBranch"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'NetProfitTxt
        '
        Me.NetProfitTxt.Location = New System.Drawing.Point(187, 20)
        Me.NetProfitTxt.Name = "NetProfitTxt"
        Me.NetProfitTxt.Size = New System.Drawing.Size(100, 20)
        Me.NetProfitTxt.TabIndex = 396
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.PLBtn)
        Me.Panel4.Controls.Add(Me.GroupBox3)
        Me.Panel4.Controls.Add(Me.TBBtn)
        Me.Panel4.Controls.Add(Me.Bsheet)
        Me.Panel4.Controls.Add(Me.AllCheck)
        Me.Panel4.Controls.Add(Me.RadioButton3)
        Me.Panel4.Controls.Add(Me.RadioButton1)
        Me.Panel4.Controls.Add(Me.RadioButton2)
        Me.Panel4.Location = New System.Drawing.Point(114, 28)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(32, 15)
        Me.Panel4.TabIndex = 400
        '
        'PLBtn
        '
        Me.PLBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PLBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PLBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PLBtn.FlatAppearance.BorderSize = 0
        Me.PLBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PLBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PLBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PLBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLBtn.ForeColor = System.Drawing.Color.White
        Me.PLBtn.Location = New System.Drawing.Point(34, 213)
        Me.PLBtn.Name = "PLBtn"
        Me.PLBtn.Size = New System.Drawing.Size(248, 35)
        Me.PLBtn.TabIndex = 399
        Me.PLBtn.Text = "Profit And Loss"
        Me.PLBtn.UseVisualStyleBackColor = False
        '
        'TBBtn
        '
        Me.TBBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TBBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TBBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TBBtn.FlatAppearance.BorderSize = 0
        Me.TBBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.TBBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TBBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBtn.ForeColor = System.Drawing.Color.White
        Me.TBBtn.Location = New System.Drawing.Point(34, 176)
        Me.TBBtn.Name = "TBBtn"
        Me.TBBtn.Size = New System.Drawing.Size(248, 35)
        Me.TBBtn.TabIndex = 398
        Me.TBBtn.Text = "Trial Balance"
        Me.TBBtn.UseVisualStyleBackColor = False
        '
        'Bsheet
        '
        Me.Bsheet.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bsheet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsheet.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Bsheet.FlatAppearance.BorderSize = 0
        Me.Bsheet.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Bsheet.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Bsheet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bsheet.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bsheet.ForeColor = System.Drawing.Color.White
        Me.Bsheet.Location = New System.Drawing.Point(34, 250)
        Me.Bsheet.Name = "Bsheet"
        Me.Bsheet.Size = New System.Drawing.Size(248, 35)
        Me.Bsheet.TabIndex = 397
        Me.Bsheet.Text = "Balance Sheet"
        Me.Bsheet.UseVisualStyleBackColor = False
        '
        'AllCheck
        '
        Me.AllCheck.AutoSize = True
        Me.AllCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AllCheck.ForeColor = System.Drawing.Color.White
        Me.AllCheck.Location = New System.Drawing.Point(49, 23)
        Me.AllCheck.Name = "AllCheck"
        Me.AllCheck.Size = New System.Drawing.Size(37, 17)
        Me.AllCheck.TabIndex = 442
        Me.AllCheck.Text = "All"
        Me.AllCheck.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        Me.RadioButton3.Location = New System.Drawing.Point(60, 104)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(95, 17)
        Me.RadioButton3.TabIndex = 404
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Balance Sheet"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(60, 59)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(87, 17)
        Me.RadioButton1.TabIndex = 402
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Trial Balance"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(60, 82)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(96, 17)
        Me.RadioButton2.TabIndex = 403
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Profit And Loss"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel1.Location = New System.Drawing.Point(205, 342)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(39, 13)
        Me.LinkLabel1.TabIndex = 410
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Details"
        '
        'stockvaluationcmb
        '
        Me.stockvaluationcmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.stockvaluationcmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.stockvaluationcmb.BackColor = System.Drawing.Color.White
        Me.stockvaluationcmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stockvaluationcmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.stockvaluationcmb.ForeColor = System.Drawing.Color.Black
        Me.stockvaluationcmb.FormattingEnabled = True
        Me.stockvaluationcmb.Items.AddRange(New Object() {"By Vouchers Value", "By Item Cost"})
        Me.stockvaluationcmb.Location = New System.Drawing.Point(104, 338)
        Me.stockvaluationcmb.Name = "stockvaluationcmb"
        Me.stockvaluationcmb.Size = New System.Drawing.Size(155, 21)
        Me.stockvaluationcmb.TabIndex = 408
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(11, 338)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(93, 21)
        Me.Button35.TabIndex = 407
        Me.Button35.Text = "Sotck Valuation"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.UseVisualStyleBackColor = False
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
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(176, 508)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(83, 21)
        Me.Button4.TabIndex = 404
        Me.Button4.Text = "Print >>"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TemplateCmb
        '
        Me.TemplateCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TemplateCmb.FormattingEnabled = True
        Me.TemplateCmb.Location = New System.Drawing.Point(11, 508)
        Me.TemplateCmb.Name = "TemplateCmb"
        Me.TemplateCmb.Size = New System.Drawing.Size(162, 21)
        Me.TemplateCmb.TabIndex = 405
        '
        'MoreTemplate
        '
        Me.MoreTemplate.AutoSize = True
        Me.MoreTemplate.LinkColor = System.Drawing.Color.Yellow
        Me.MoreTemplate.Location = New System.Drawing.Point(128, 494)
        Me.MoreTemplate.Name = "MoreTemplate"
        Me.MoreTemplate.Size = New System.Drawing.Size(45, 13)
        Me.MoreTemplate.TabIndex = 406
        Me.MoreTemplate.TabStop = True
        Me.MoreTemplate.Text = "Settings"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(11, 414)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(93, 19)
        Me.Button3.TabIndex = 380
        Me.Button3.Text = "To"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(11, 390)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(93, 19)
        Me.Button12.TabIndex = 223
        Me.Button12.Text = "From"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'ViewReport
        '
        Me.ViewReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(10, 456)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(249, 35)
        Me.ViewReport.TabIndex = 397
        Me.ViewReport.Text = "Load Report"
        Me.ViewReport.UseVisualStyleBackColor = False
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
        Me.Button11.Location = New System.Drawing.Point(11, 364)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(93, 21)
        Me.Button11.TabIndex = 211
        Me.Button11.Text = "Branch"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'CarryCheck
        '
        Me.CarryCheck.AutoSize = True
        Me.CarryCheck.Checked = True
        Me.CarryCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CarryCheck.ForeColor = System.Drawing.Color.White
        Me.CarryCheck.Location = New System.Drawing.Point(10, 440)
        Me.CarryCheck.Name = "CarryCheck"
        Me.CarryCheck.Size = New System.Drawing.Size(170, 17)
        Me.CarryCheck.TabIndex = 409
        Me.CarryCheck.Text = "Carry Forward Closing Balance"
        Me.CarryCheck.UseVisualStyleBackColor = True
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 4
        Me.RectangleShape2.Location = New System.Drawing.Point(325, 567)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(247, 9)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1266, 587)
        Me.ShapeContainer1.TabIndex = 395
        Me.ShapeContainer1.TabStop = False
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        reportDataSource4.Name = "CompanyDetails"
        reportDataSource4.Value = Me.CompanyTBLBindingSource
        reportDataSource5.Name = "ReportTittle"
        reportDataSource5.Value = Me.ReportTittleBindingSource
        reportDataSource6.Name = "Accounts"
        reportDataSource6.Value = Me.AccTBtblBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.AccReports.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(276, 55)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(978, 522)
        Me.ReportViewer1.TabIndex = 396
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
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(276, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(977, 522)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 398
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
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
        'FinalAccountsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1266, 587)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.AccTBtblDataGridView)
        Me.Controls.Add(Me.LedgerHeadTblBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FinalAccountsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TrialBalanceFrm"
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccTBtblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerHeadTblBindingNavigator.ResumeLayout(False)
        Me.LedgerHeadTblBindingNavigator.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccTBtblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
