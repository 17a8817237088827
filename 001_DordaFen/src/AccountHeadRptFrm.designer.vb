<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AccountHeadRptFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AccountHeadRptFrm))
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.VeryOldDate = New System.Windows.Forms.DateTimePicker()
        Me.StartDateMin1 = New System.Windows.Forms.DateTimePicker()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedLedgerType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedStatementBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerUnder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDebit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalCredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.HedderLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RptBranchTextBox1 = New System.Windows.Forms.TextBox()
        Me.RptIDTextBox1 = New System.Windows.Forms.TextBox()
        Me.RptTittleTextBox1 = New System.Windows.Forms.TextBox()
        Me.RptDateFrmAndToTextBox1 = New System.Windows.Forms.TextBox()
        Me.ReportGeneratedAtTextBox1 = New System.Windows.Forms.TextBox()
        Me.OpeningBalanceTextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ShowTTBtn = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.AllCheck = New System.Windows.Forms.CheckBox()
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.totbn = New System.Windows.Forms.Button()
        Me.LrdSrchTxt = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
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
        Me.StdStateBtn = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TodayPicker = New System.Windows.Forms.DateTimePicker()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ToExcel = New System.Windows.Forms.Button()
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
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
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
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportTittleBindingSource
        '
        Me.ReportTittleBindingSource.DataMember = "ReportTittle"
        Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AlternativeItemsTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Nothing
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
        Me.TableAdapterManager.InquiryListTblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemAddonsTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.KOTStatusTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Me.LedgerHeadTblTableAdapter
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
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
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'StartDate
        '
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(629, 299)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(108, 20)
        Me.StartDate.TabIndex = 3
        '
        'EndDate
        '
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(818, 299)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(108, 20)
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
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.Color.Silver
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.ColumnHeadersVisible = False
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.LedLedgerType, Me.LedStatementBalance, Me.LedgerUnder, Me.TotalDebit, Me.TotalCredit})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(8, 156)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(328, 355)
        Me.LedgerHeadTblDataGridView.TabIndex = 9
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = "0"
        Me.LedStatementBalance.DefaultCellStyle = DataGridViewCellStyle2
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.HedderLabel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1160, 33)
        Me.Panel2.TabIndex = 375
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(1062, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(98, 33)
        Me.Button5.TabIndex = 375
        Me.Button5.Text = "X"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'HedderLabel
        '
        Me.HedderLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.HedderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.HedderLabel.ForeColor = System.Drawing.Color.White
        Me.HedderLabel.Location = New System.Drawing.Point(0, 0)
        Me.HedderLabel.Name = "HedderLabel"
        Me.HedderLabel.Size = New System.Drawing.Size(243, 33)
        Me.HedderLabel.TabIndex = 44
        Me.HedderLabel.Text = "  Statement Of Accounts"
        Me.HedderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(73, 66)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(44, 33)
        Me.Panel1.TabIndex = 402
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
        Me.GroupBox1.Controls.Add(Me.RptDateFrmAndToTextBox1)
        Me.GroupBox1.Controls.Add(ReportGeneratedAtLabel1)
        Me.GroupBox1.Controls.Add(Me.VeryOldDate)
        Me.GroupBox1.Controls.Add(Me.ReportGeneratedAtTextBox1)
        Me.GroupBox1.Controls.Add(Me.StartDateMin1)
        Me.GroupBox1.Controls.Add(OpeningBalanceLabel1)
        Me.GroupBox1.Controls.Add(Me.OpeningBalanceTextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(124, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(574, 307)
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
        'RptDateFrmAndToTextBox1
        '
        Me.RptDateFrmAndToTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptDateFrmAndTo", True))
        Me.RptDateFrmAndToTextBox1.Location = New System.Drawing.Point(368, 94)
        Me.RptDateFrmAndToTextBox1.Name = "RptDateFrmAndToTextBox1"
        Me.RptDateFrmAndToTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.RptDateFrmAndToTextBox1.TabIndex = 7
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
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.ToExcel)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.totbn)
        Me.Panel3.Controls.Add(Me.LrdSrchTxt)
        Me.Panel3.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Panel3.Controls.Add(Me.Button29)
        Me.Panel3.Location = New System.Drawing.Point(2, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(346, 571)
        Me.Panel3.TabIndex = 390
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.DarkGray
        Me.Panel6.Controls.Add(Me.ShowTTBtn)
        Me.Panel6.Controls.Add(Me.ComboBox1)
        Me.Panel6.Controls.Add(Me.Button10)
        Me.Panel6.Controls.Add(Me.AllCheck)
        Me.Panel6.Controls.Add(Me.BranchCombo)
        Me.Panel6.Controls.Add(Me.Button2)
        Me.Panel6.Controls.Add(Me.CheckBox1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(346, 103)
        Me.Panel6.TabIndex = 421
        '
        'ShowTTBtn
        '
        Me.ShowTTBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowTTBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ShowTTBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ShowTTBtn.FlatAppearance.BorderSize = 0
        Me.ShowTTBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ShowTTBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShowTTBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowTTBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ShowTTBtn.ForeColor = System.Drawing.Color.White
        Me.ShowTTBtn.Location = New System.Drawing.Point(307, 32)
        Me.ShowTTBtn.Name = "ShowTTBtn"
        Me.ShowTTBtn.Size = New System.Drawing.Size(30, 55)
        Me.ShowTTBtn.TabIndex = 409
        Me.ShowTTBtn.Text = ">>"
        Me.ShowTTBtn.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"All", "Customer", "Supplier", "Employee", "Income", "Expenses", "Assets", "Liabilities", "Capital", "CASH ON HAND", "CASH ON BANK", "PAYABLES", "RECEIVABLES", "FIXED ASSETS", "Direct Expenses", "Indirect Expenses", "Direct Income", "Indirect Income"})
        Me.ComboBox1.Location = New System.Drawing.Point(114, 32)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(194, 26)
        Me.ComboBox1.TabIndex = 226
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
        Me.Button10.Location = New System.Drawing.Point(8, 32)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(107, 26)
        Me.Button10.TabIndex = 445
        Me.Button10.Text = "Acconts Group"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'AllCheck
        '
        Me.AllCheck.AutoSize = True
        Me.AllCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AllCheck.ForeColor = System.Drawing.Color.White
        Me.AllCheck.Location = New System.Drawing.Point(71, 65)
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
        Me.BranchCombo.Location = New System.Drawing.Point(114, 61)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(195, 26)
        Me.BranchCombo.TabIndex = 390
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.Button2.Location = New System.Drawing.Point(8, 61)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(107, 26)
        Me.Button2.TabIndex = 429
        Me.Button2.Text = "Branch"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(8, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(187, 17)
        Me.CheckBox1.TabIndex = 388
        Me.CheckBox1.Text = "Include Zero Outstanding Ledgers"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 529)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 18)
        Me.Label5.TabIndex = 410
        Me.Label5.Text = "Total"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'totbn
        '
        Me.totbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.totbn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.totbn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.totbn.FlatAppearance.BorderSize = 0
        Me.totbn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.totbn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.totbn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.totbn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.totbn.ForeColor = System.Drawing.Color.White
        Me.totbn.Location = New System.Drawing.Point(8, 517)
        Me.totbn.Name = "totbn"
        Me.totbn.Size = New System.Drawing.Size(285, 45)
        Me.totbn.TabIndex = 403
        Me.totbn.Text = "0"
        Me.totbn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.totbn.UseVisualStyleBackColor = False
        '
        'LrdSrchTxt
        '
        Me.LrdSrchTxt.BackColor = System.Drawing.SystemColors.Control
        Me.LrdSrchTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LrdSrchTxt.Font = New System.Drawing.Font("Arial", 18.0!)
        Me.LrdSrchTxt.Location = New System.Drawing.Point(49, 119)
        Me.LrdSrchTxt.Name = "LrdSrchTxt"
        Me.LrdSrchTxt.Size = New System.Drawing.Size(286, 28)
        Me.LrdSrchTxt.TabIndex = 389
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Teal
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(8, 117)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(329, 32)
        Me.Button29.TabIndex = 420
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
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
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(846, 565)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(152, 33)
        Me.Button6.TabIndex = 412
        Me.Button6.Text = "Bill Wise Statement"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1248, 573)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(46, 13)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1160, 606)
        Me.ShapeContainer1.TabIndex = 392
        Me.ShapeContainer1.TabStop = False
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
        Me.clickload.Interval = 500
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'StdStateBtn
        '
        Me.StdStateBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StdStateBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StdStateBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.StdStateBtn.FlatAppearance.BorderSize = 0
        Me.StdStateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.StdStateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.StdStateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StdStateBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StdStateBtn.ForeColor = System.Drawing.Color.White
        Me.StdStateBtn.Location = New System.Drawing.Point(999, 565)
        Me.StdStateBtn.Name = "StdStateBtn"
        Me.StdStateBtn.Size = New System.Drawing.Size(152, 33)
        Me.StdStateBtn.TabIndex = 425
        Me.StdStateBtn.Text = "Standard Statement"
        Me.StdStateBtn.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel1)
        Me.Panel5.Location = New System.Drawing.Point(1097, 55)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 26)
        Me.Panel5.TabIndex = 406
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(755, 299)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(64, 20)
        Me.Button8.TabIndex = 444
        Me.Button8.Text = "End Date"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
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
        Me.Button9.Location = New System.Drawing.Point(565, 299)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(64, 20)
        Me.Button9.TabIndex = 443
        Me.Button9.Text = "Start Date"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton4.ForeColor = System.Drawing.Color.Black
        Me.RadioButton4.Location = New System.Drawing.Point(832, 275)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(93, 17)
        Me.RadioButton4.TabIndex = 442
        Me.RadioButton4.Text = "Last 365 Days"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.Location = New System.Drawing.Point(734, 275)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(87, 17)
        Me.RadioButton3.TabIndex = 441
        Me.RadioButton3.Text = "Last 30 Days"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(638, 275)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton2.TabIndex = 440
        Me.RadioButton2.Text = "Last 7 Days"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(565, 275)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton1.TabIndex = 439
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Today"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'TodayPicker
        '
        Me.TodayPicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TodayPicker.Location = New System.Drawing.Point(1166, 230)
        Me.TodayPicker.Name = "TodayPicker"
        Me.TodayPicker.Size = New System.Drawing.Size(115, 20)
        Me.TodayPicker.TabIndex = 445
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(354, 581)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(117, 13)
        Me.LinkLabel1.TabIndex = 446
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Statement (GroupWise)"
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
        Me.ToExcel.Location = New System.Drawing.Point(294, 517)
        Me.ToExcel.Name = "ToExcel"
        Me.ToExcel.Size = New System.Drawing.Size(45, 45)
        Me.ToExcel.TabIndex = 22261
        Me.ToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToExcel.UseVisualStyleBackColor = False
        '
        'AccountHeadRptFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1160, 606)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TodayPicker)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.StdStateBtn)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.EndDate)
        Me.Controls.Add(Me.StartDate)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "AccountHeadRptFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Loading..."
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents StartDate As DateTimePicker
    Friend WithEvents EndDate As DateTimePicker
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents VeryOldDate As DateTimePicker
    Friend WithEvents StartDateMin1 As DateTimePicker
    Friend WithEvents LedgerHeadTblDataGridView As DataGridView
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents HedderLabel As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents LrdSrchTxt As TextBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents BranchCombo As ComboBox
    Friend WithEvents BranchHeadTblBindingSource As BindingSource
    Friend WithEvents BranchHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents CompanyTBLBindingSource As BindingSource
    Friend WithEvents ReportTittleBindingSource As BindingSource
    Friend WithEvents CompanyTBLTableAdapter As DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
    Friend WithEvents ReportTittleTableAdapter As DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter
    Friend WithEvents RptIDTextBox As TextBox
    Friend WithEvents RptBranchTextBox As TextBox
    Friend WithEvents RptTittleTextBox As TextBox
    Friend WithEvents RptDateFrmAndToTextBox As TextBox
    Friend WithEvents ReportGeneratedAtTextBox As TextBox
    Friend WithEvents OpeningBalanceTextBox As TextBox
    Friend WithEvents RptIDTextBox1 As TextBox
    Friend WithEvents RptBranchTextBox1 As TextBox
    Friend WithEvents RptTittleTextBox1 As TextBox
    Friend WithEvents RptDateFrmAndToTextBox1 As TextBox
    Friend WithEvents ReportGeneratedAtTextBox1 As TextBox
    Friend WithEvents OpeningBalanceTextBox1 As TextBox
    Friend WithEvents clickload As Timer
    Friend WithEvents Panel1 As Panel
    Friend WithEvents totbn As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents AllCheck As CheckBox
    Friend WithEvents ShowTTBtn As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents LedLedgerType As DataGridViewTextBoxColumn
    Friend WithEvents LedStatementBalance As DataGridViewTextBoxColumn
    Friend WithEvents LedgerUnder As DataGridViewTextBoxColumn
    Friend WithEvents TotalDebit As DataGridViewTextBoxColumn
    Friend WithEvents TotalCredit As DataGridViewTextBoxColumn
    Friend WithEvents Button6 As Button
    Friend WithEvents StdStateBtn As Button
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Button29 As Button
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents TodayPicker As DateTimePicker
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents ToExcel As Button
End Class
