<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KOT_OrderSectionFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KOT_OrderSectionFrm))
        Me.OrderTypeCmb = New System.Windows.Forms.ComboBox()
        Me.BranchCmb = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.LocationCmb = New System.Windows.Forms.ComboBox()
        Me.IdendifierTXT = New System.Windows.Forms.TextBox()
        Me.PriceListCmb = New System.Windows.Forms.ComboBox()
        Me.KOT_OrderSectionHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KOT_OrderSectionHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.KOT_OrderSectionHeadTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.KOT_OrderSectionHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByOrderTypeBranchLocationToolStrip = New System.Windows.Forms.ToolStrip()
        Me.OrderTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.OrderTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LocationToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LocationToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByOrderTypeBranchLocationToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.SelectonTab = New System.Windows.Forms.TabPage()
        Me.NextBtn = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DineinTab = New System.Windows.Forms.TabPage()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.AddDineinBtn2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DeliveryTab = New System.Windows.Forms.TabPage()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.AddbtnDelivery2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PriceListDeliveryCMB = New System.Windows.Forms.ComboBox()
        Me.EmployeeCombo = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlatformsTab = New System.Windows.Forms.TabPage()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.AddPlatformBtn2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PricelistPlatformCmb = New System.Windows.Forms.ComboBox()
        Me.PlatformCmb = New System.Windows.Forms.ComboBox()
        Me.TakeawayTab = New System.Windows.Forms.TabPage()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TakeawaypricelistCmb = New System.Windows.Forms.ComboBox()
        Me.DrivthroughTab = New System.Windows.Forms.TabPage()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.AddDrivthroughBtn2 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DrivethroughPricelist = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.FillByLedLedgerTypeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerTypeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DeleteLink = New System.Windows.Forms.LinkLabel()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOT_OrderSectionHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOT_OrderSectionHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByOrderTypeBranchLocationToolStrip.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SelectonTab.SuspendLayout()
        Me.DineinTab.SuspendLayout()
        Me.DeliveryTab.SuspendLayout()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlatformsTab.SuspendLayout()
        Me.TakeawayTab.SuspendLayout()
        Me.DrivthroughTab.SuspendLayout()
        Me.FillByLedLedgerTypeToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'OrderTypeCmb
        '
        Me.OrderTypeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OrderTypeCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderTypeCmb.FormattingEnabled = True
        Me.OrderTypeCmb.Items.AddRange(New Object() {"DINE IN", "DELIVERY", "TAKEAWAY", "PLATFORMS", "DRIVE THROUGH"})
        Me.OrderTypeCmb.Location = New System.Drawing.Point(220, 24)
        Me.OrderTypeCmb.Name = "OrderTypeCmb"
        Me.OrderTypeCmb.Size = New System.Drawing.Size(253, 39)
        Me.OrderTypeCmb.TabIndex = 0
        '
        'BranchCmb
        '
        Me.BranchCmb.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCmb.DisplayMember = "BranchName"
        Me.BranchCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchCmb.FormattingEnabled = True
        Me.BranchCmb.Location = New System.Drawing.Point(14, 24)
        Me.BranchCmb.Name = "BranchCmb"
        Me.BranchCmb.Size = New System.Drawing.Size(200, 39)
        Me.BranchCmb.TabIndex = 1
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'LocationCmb
        '
        Me.LocationCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LocationCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationCmb.FormattingEnabled = True
        Me.LocationCmb.Items.AddRange(New Object() {"Ground Floor", "First Floor", "Second Floor", "VIP Room", "Family Section", "Outdoor", "Terrace", "Garden", "Balcony", "AC Hall", "Non-AC Hall", "Private Dining", "Default"})
        Me.LocationCmb.Location = New System.Drawing.Point(479, 24)
        Me.LocationCmb.Name = "LocationCmb"
        Me.LocationCmb.Size = New System.Drawing.Size(222, 39)
        Me.LocationCmb.TabIndex = 2
        '
        'IdendifierTXT
        '
        Me.IdendifierTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IdendifierTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
        Me.IdendifierTXT.Location = New System.Drawing.Point(18, 23)
        Me.IdendifierTXT.Name = "IdendifierTXT"
        Me.IdendifierTXT.Size = New System.Drawing.Size(209, 38)
        Me.IdendifierTXT.TabIndex = 3
        '
        'PriceListCmb
        '
        Me.PriceListCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PriceListCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
        Me.PriceListCmb.FormattingEnabled = True
        Me.PriceListCmb.Items.AddRange(New Object() {"Retail Price", "WholeSale Price", "Maximum Retail Price"})
        Me.PriceListCmb.Location = New System.Drawing.Point(233, 23)
        Me.PriceListCmb.Name = "PriceListCmb"
        Me.PriceListCmb.Size = New System.Drawing.Size(225, 39)
        Me.PriceListCmb.TabIndex = 4
        '
        'KOT_OrderSectionHeadBindingSource
        '
        Me.KOT_OrderSectionHeadBindingSource.DataMember = "KOT_OrderSectionHead"
        Me.KOT_OrderSectionHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'KOT_OrderSectionHeadTableAdapter
        '
        Me.KOT_OrderSectionHeadTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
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
        Me.TableAdapterManager.KOT_OrderSectionHeadTableAdapter = Me.KOT_OrderSectionHeadTableAdapter
        Me.TableAdapterManager.KOT_OrdersV2TableAdapter = Nothing
        Me.TableAdapterManager.KOTStatusTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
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
        'KOT_OrderSectionHeadDataGridView
        '
        Me.KOT_OrderSectionHeadDataGridView.AllowUserToAddRows = False
        Me.KOT_OrderSectionHeadDataGridView.AllowUserToDeleteRows = False
        Me.KOT_OrderSectionHeadDataGridView.AutoGenerateColumns = False
        Me.KOT_OrderSectionHeadDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.KOT_OrderSectionHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KOT_OrderSectionHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.KOT_OrderSectionHeadDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.KOT_OrderSectionHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KOT_OrderSectionHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.KOT_OrderSectionHeadDataGridView.DataSource = Me.KOT_OrderSectionHeadBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KOT_OrderSectionHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle7
        Me.KOT_OrderSectionHeadDataGridView.Location = New System.Drawing.Point(13, 177)
        Me.KOT_OrderSectionHeadDataGridView.Name = "KOT_OrderSectionHeadDataGridView"
        Me.KOT_OrderSectionHeadDataGridView.ReadOnly = True
        Me.KOT_OrderSectionHeadDataGridView.RowHeadersVisible = False
        Me.KOT_OrderSectionHeadDataGridView.RowTemplate.Height = 30
        Me.KOT_OrderSectionHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KOT_OrderSectionHeadDataGridView.Size = New System.Drawing.Size(838, 445)
        Me.KOT_OrderSectionHeadDataGridView.TabIndex = 6
        Me.KOT_OrderSectionHeadDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SN"
        Me.DataGridViewTextBoxColumn1.HeaderText = "SN"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "OrderType"
        Me.DataGridViewTextBoxColumn2.HeaderText = "OrderType"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Location"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Idendifier"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Idendifier"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "PriceList"
        Me.DataGridViewTextBoxColumn5.HeaderText = "PriceList"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Branch"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'FillByOrderTypeBranchLocationToolStrip
        '
        Me.FillByOrderTypeBranchLocationToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderTypeToolStripLabel, Me.OrderTypeToolStripTextBox, Me.BranchToolStripLabel, Me.BranchToolStripTextBox, Me.LocationToolStripLabel, Me.LocationToolStripTextBox, Me.FillByOrderTypeBranchLocationToolStripButton})
        Me.FillByOrderTypeBranchLocationToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.FillByOrderTypeBranchLocationToolStrip.Name = "FillByOrderTypeBranchLocationToolStrip"
        Me.FillByOrderTypeBranchLocationToolStrip.Size = New System.Drawing.Size(769, 25)
        Me.FillByOrderTypeBranchLocationToolStrip.TabIndex = 7
        Me.FillByOrderTypeBranchLocationToolStrip.Text = "FillByOrderTypeBranchLocationToolStrip"
        Me.FillByOrderTypeBranchLocationToolStrip.Visible = False
        '
        'OrderTypeToolStripLabel
        '
        Me.OrderTypeToolStripLabel.Name = "OrderTypeToolStripLabel"
        Me.OrderTypeToolStripLabel.Size = New System.Drawing.Size(65, 22)
        Me.OrderTypeToolStripLabel.Text = "OrderType:"
        '
        'OrderTypeToolStripTextBox
        '
        Me.OrderTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OrderTypeToolStripTextBox.Name = "OrderTypeToolStripTextBox"
        Me.OrderTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'BranchToolStripLabel
        '
        Me.BranchToolStripLabel.Name = "BranchToolStripLabel"
        Me.BranchToolStripLabel.Size = New System.Drawing.Size(47, 22)
        Me.BranchToolStripLabel.Text = "Branch:"
        '
        'BranchToolStripTextBox
        '
        Me.BranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BranchToolStripTextBox.Name = "BranchToolStripTextBox"
        Me.BranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LocationToolStripLabel
        '
        Me.LocationToolStripLabel.Name = "LocationToolStripLabel"
        Me.LocationToolStripLabel.Size = New System.Drawing.Size(56, 22)
        Me.LocationToolStripLabel.Text = "Location:"
        '
        'LocationToolStripTextBox
        '
        Me.LocationToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LocationToolStripTextBox.Name = "LocationToolStripTextBox"
        Me.LocationToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByOrderTypeBranchLocationToolStripButton
        '
        Me.FillByOrderTypeBranchLocationToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByOrderTypeBranchLocationToolStripButton.Name = "FillByOrderTypeBranchLocationToolStripButton"
        Me.FillByOrderTypeBranchLocationToolStripButton.Size = New System.Drawing.Size(177, 22)
        Me.FillByOrderTypeBranchLocationToolStripButton.Text = "FillByOrderTypeBranchLocation"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.SelectonTab)
        Me.TabControl1.Controls.Add(Me.DineinTab)
        Me.TabControl1.Controls.Add(Me.DeliveryTab)
        Me.TabControl1.Controls.Add(Me.PlatformsTab)
        Me.TabControl1.Controls.Add(Me.TakeawayTab)
        Me.TabControl1.Controls.Add(Me.DrivthroughTab)
        Me.TabControl1.Location = New System.Drawing.Point(9, 59)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(842, 95)
        Me.TabControl1.TabIndex = 9
        '
        'SelectonTab
        '
        Me.SelectonTab.Controls.Add(Me.NextBtn)
        Me.SelectonTab.Controls.Add(Me.OrderTypeCmb)
        Me.SelectonTab.Controls.Add(Me.BranchCmb)
        Me.SelectonTab.Controls.Add(Me.LocationCmb)
        Me.SelectonTab.Controls.Add(Me.Label3)
        Me.SelectonTab.Controls.Add(Me.Label2)
        Me.SelectonTab.Controls.Add(Me.Label1)
        Me.SelectonTab.Location = New System.Drawing.Point(4, 25)
        Me.SelectonTab.Name = "SelectonTab"
        Me.SelectonTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SelectonTab.Size = New System.Drawing.Size(834, 66)
        Me.SelectonTab.TabIndex = 0
        Me.SelectonTab.Text = "Selection"
        Me.SelectonTab.UseVisualStyleBackColor = True
        '
        'NextBtn
        '
        Me.NextBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.NextBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NextBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NextBtn.FlatAppearance.BorderSize = 0
        Me.NextBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.NextBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.NextBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextBtn.ForeColor = System.Drawing.Color.White
        Me.NextBtn.Location = New System.Drawing.Point(707, 24)
        Me.NextBtn.Name = "NextBtn"
        Me.NextBtn.Size = New System.Drawing.Size(121, 39)
        Me.NextBtn.TabIndex = 414
        Me.NextBtn.Text = "Next  >>"
        Me.NextBtn.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(217, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Order Type"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(476, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Location"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Branch"
        '
        'DineinTab
        '
        Me.DineinTab.Controls.Add(Me.LinkLabel1)
        Me.DineinTab.Controls.Add(Me.AddDineinBtn2)
        Me.DineinTab.Controls.Add(Me.Label5)
        Me.DineinTab.Controls.Add(Me.Label4)
        Me.DineinTab.Controls.Add(Me.IdendifierTXT)
        Me.DineinTab.Controls.Add(Me.PriceListCmb)
        Me.DineinTab.Location = New System.Drawing.Point(4, 25)
        Me.DineinTab.Name = "DineinTab"
        Me.DineinTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DineinTab.Size = New System.Drawing.Size(834, 66)
        Me.DineinTab.TabIndex = 1
        Me.DineinTab.Text = "DineIn"
        Me.DineinTab.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(796, 3)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel1.TabIndex = 416
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Back"
        '
        'AddDineinBtn2
        '
        Me.AddDineinBtn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.AddDineinBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddDineinBtn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddDineinBtn2.FlatAppearance.BorderSize = 0
        Me.AddDineinBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.AddDineinBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.AddDineinBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddDineinBtn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddDineinBtn2.ForeColor = System.Drawing.Color.White
        Me.AddDineinBtn2.Location = New System.Drawing.Point(464, 23)
        Me.AddDineinBtn2.Name = "AddDineinBtn2"
        Me.AddDineinBtn2.Size = New System.Drawing.Size(121, 39)
        Me.AddDineinBtn2.TabIndex = 415
        Me.AddDineinBtn2.Text = "Add"
        Me.AddDineinBtn2.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(230, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Price List"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Table"
        '
        'DeliveryTab
        '
        Me.DeliveryTab.Controls.Add(Me.LinkLabel2)
        Me.DeliveryTab.Controls.Add(Me.AddbtnDelivery2)
        Me.DeliveryTab.Controls.Add(Me.Label7)
        Me.DeliveryTab.Controls.Add(Me.Label6)
        Me.DeliveryTab.Controls.Add(Me.PriceListDeliveryCMB)
        Me.DeliveryTab.Controls.Add(Me.EmployeeCombo)
        Me.DeliveryTab.Location = New System.Drawing.Point(4, 25)
        Me.DeliveryTab.Name = "DeliveryTab"
        Me.DeliveryTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DeliveryTab.Size = New System.Drawing.Size(834, 66)
        Me.DeliveryTab.TabIndex = 2
        Me.DeliveryTab.Text = "Delevery"
        Me.DeliveryTab.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(799, 3)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel2.TabIndex = 417
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Back"
        '
        'AddbtnDelivery2
        '
        Me.AddbtnDelivery2.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.AddbtnDelivery2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddbtnDelivery2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddbtnDelivery2.FlatAppearance.BorderSize = 0
        Me.AddbtnDelivery2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.AddbtnDelivery2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.AddbtnDelivery2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddbtnDelivery2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddbtnDelivery2.ForeColor = System.Drawing.Color.White
        Me.AddbtnDelivery2.Location = New System.Drawing.Point(491, 22)
        Me.AddbtnDelivery2.Name = "AddbtnDelivery2"
        Me.AddbtnDelivery2.Size = New System.Drawing.Size(121, 39)
        Me.AddbtnDelivery2.TabIndex = 416
        Me.AddbtnDelivery2.Text = "Add"
        Me.AddbtnDelivery2.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(250, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Price List"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Delivery Person (Employee)"
        '
        'PriceListDeliveryCMB
        '
        Me.PriceListDeliveryCMB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PriceListDeliveryCMB.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
        Me.PriceListDeliveryCMB.FormattingEnabled = True
        Me.PriceListDeliveryCMB.Items.AddRange(New Object() {"Retail Price", "WholeSale Price", "Maximum Retail Price"})
        Me.PriceListDeliveryCMB.Location = New System.Drawing.Point(253, 22)
        Me.PriceListDeliveryCMB.Name = "PriceListDeliveryCMB"
        Me.PriceListDeliveryCMB.Size = New System.Drawing.Size(232, 39)
        Me.PriceListDeliveryCMB.TabIndex = 6
        '
        'EmployeeCombo
        '
        Me.EmployeeCombo.DataSource = Me.LedgerHeadTblBindingSource
        Me.EmployeeCombo.DisplayMember = "LedName"
        Me.EmployeeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EmployeeCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
        Me.EmployeeCombo.FormattingEnabled = True
        Me.EmployeeCombo.Location = New System.Drawing.Point(6, 22)
        Me.EmployeeCombo.Name = "EmployeeCombo"
        Me.EmployeeCombo.Size = New System.Drawing.Size(241, 39)
        Me.EmployeeCombo.TabIndex = 0
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'PlatformsTab
        '
        Me.PlatformsTab.Controls.Add(Me.LinkLabel3)
        Me.PlatformsTab.Controls.Add(Me.AddPlatformBtn2)
        Me.PlatformsTab.Controls.Add(Me.Label9)
        Me.PlatformsTab.Controls.Add(Me.Label8)
        Me.PlatformsTab.Controls.Add(Me.PricelistPlatformCmb)
        Me.PlatformsTab.Controls.Add(Me.PlatformCmb)
        Me.PlatformsTab.Location = New System.Drawing.Point(4, 25)
        Me.PlatformsTab.Name = "PlatformsTab"
        Me.PlatformsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PlatformsTab.Size = New System.Drawing.Size(834, 66)
        Me.PlatformsTab.TabIndex = 3
        Me.PlatformsTab.Text = "Platforms"
        Me.PlatformsTab.UseVisualStyleBackColor = True
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(796, 8)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel3.TabIndex = 418
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Back"
        '
        'AddPlatformBtn2
        '
        Me.AddPlatformBtn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.AddPlatformBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddPlatformBtn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddPlatformBtn2.FlatAppearance.BorderSize = 0
        Me.AddPlatformBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.AddPlatformBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.AddPlatformBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddPlatformBtn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddPlatformBtn2.ForeColor = System.Drawing.Color.White
        Me.AddPlatformBtn2.Location = New System.Drawing.Point(488, 22)
        Me.AddPlatformBtn2.Name = "AddPlatformBtn2"
        Me.AddPlatformBtn2.Size = New System.Drawing.Size(121, 39)
        Me.AddPlatformBtn2.TabIndex = 417
        Me.AddPlatformBtn2.Text = "Add"
        Me.AddPlatformBtn2.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Platforms"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(255, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Price List"
        '
        'PricelistPlatformCmb
        '
        Me.PricelistPlatformCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PricelistPlatformCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
        Me.PricelistPlatformCmb.FormattingEnabled = True
        Me.PricelistPlatformCmb.Items.AddRange(New Object() {"Retail Price", "WholeSale Price", "Maximum Retail Price"})
        Me.PricelistPlatformCmb.Location = New System.Drawing.Point(257, 22)
        Me.PricelistPlatformCmb.Name = "PricelistPlatformCmb"
        Me.PricelistPlatformCmb.Size = New System.Drawing.Size(225, 39)
        Me.PricelistPlatformCmb.TabIndex = 9
        '
        'PlatformCmb
        '
        Me.PlatformCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PlatformCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
        Me.PlatformCmb.FormattingEnabled = True
        Me.PlatformCmb.Items.AddRange(New Object() {"Talabat", "Keeta", "Jahez", "Ahlan", "Deliveroo", "Noon Food", "Ninja"})
        Me.PlatformCmb.Location = New System.Drawing.Point(15, 22)
        Me.PlatformCmb.Name = "PlatformCmb"
        Me.PlatformCmb.Size = New System.Drawing.Size(236, 39)
        Me.PlatformCmb.TabIndex = 8
        '
        'TakeawayTab
        '
        Me.TakeawayTab.Controls.Add(Me.LinkLabel4)
        Me.TakeawayTab.Controls.Add(Me.Button1)
        Me.TakeawayTab.Controls.Add(Me.Label10)
        Me.TakeawayTab.Controls.Add(Me.TakeawaypricelistCmb)
        Me.TakeawayTab.Location = New System.Drawing.Point(4, 25)
        Me.TakeawayTab.Name = "TakeawayTab"
        Me.TakeawayTab.Padding = New System.Windows.Forms.Padding(3)
        Me.TakeawayTab.Size = New System.Drawing.Size(834, 66)
        Me.TakeawayTab.TabIndex = 4
        Me.TakeawayTab.Text = "Takeaway"
        Me.TakeawayTab.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(796, 3)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel4.TabIndex = 421
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Back"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(279, 23)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 39)
        Me.Button1.TabIndex = 420
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 419
        Me.Label10.Text = "Price List"
        '
        'TakeawaypricelistCmb
        '
        Me.TakeawaypricelistCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TakeawaypricelistCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
        Me.TakeawaypricelistCmb.FormattingEnabled = True
        Me.TakeawaypricelistCmb.Items.AddRange(New Object() {"Retail Price", "WholeSale Price", "Maximum Retail Price"})
        Me.TakeawaypricelistCmb.Location = New System.Drawing.Point(6, 23)
        Me.TakeawaypricelistCmb.Name = "TakeawaypricelistCmb"
        Me.TakeawaypricelistCmb.Size = New System.Drawing.Size(267, 39)
        Me.TakeawaypricelistCmb.TabIndex = 11
        '
        'DrivthroughTab
        '
        Me.DrivthroughTab.Controls.Add(Me.LinkLabel5)
        Me.DrivthroughTab.Controls.Add(Me.AddDrivthroughBtn2)
        Me.DrivthroughTab.Controls.Add(Me.Label11)
        Me.DrivthroughTab.Controls.Add(Me.DrivethroughPricelist)
        Me.DrivthroughTab.Location = New System.Drawing.Point(4, 25)
        Me.DrivthroughTab.Name = "DrivthroughTab"
        Me.DrivthroughTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DrivthroughTab.Size = New System.Drawing.Size(834, 66)
        Me.DrivthroughTab.TabIndex = 5
        Me.DrivthroughTab.Text = "Drivthrough"
        Me.DrivthroughTab.UseVisualStyleBackColor = True
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(796, 3)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel5.TabIndex = 421
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Back"
        '
        'AddDrivthroughBtn2
        '
        Me.AddDrivthroughBtn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.AddDrivthroughBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddDrivthroughBtn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddDrivthroughBtn2.FlatAppearance.BorderSize = 0
        Me.AddDrivthroughBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.AddDrivthroughBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.AddDrivthroughBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddDrivthroughBtn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddDrivthroughBtn2.ForeColor = System.Drawing.Color.White
        Me.AddDrivthroughBtn2.Location = New System.Drawing.Point(291, 23)
        Me.AddDrivthroughBtn2.Name = "AddDrivthroughBtn2"
        Me.AddDrivthroughBtn2.Size = New System.Drawing.Size(121, 39)
        Me.AddDrivthroughBtn2.TabIndex = 420
        Me.AddDrivthroughBtn2.Text = "Add"
        Me.AddDrivthroughBtn2.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 419
        Me.Label11.Text = "Price List"
        '
        'DrivethroughPricelist
        '
        Me.DrivethroughPricelist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DrivethroughPricelist.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
        Me.DrivethroughPricelist.FormattingEnabled = True
        Me.DrivethroughPricelist.Items.AddRange(New Object() {"Retail Price", "WholeSale Price", "Maximum Retail Price"})
        Me.DrivethroughPricelist.Location = New System.Drawing.Point(6, 23)
        Me.DrivethroughPricelist.Name = "DrivethroughPricelist"
        Me.DrivethroughPricelist.Size = New System.Drawing.Size(279, 39)
        Me.DrivethroughPricelist.TabIndex = 13
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'FillByLedLedgerTypeToolStrip
        '
        Me.FillByLedLedgerTypeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerTypeToolStripLabel, Me.LedLedgerTypeToolStripTextBox, Me.FillByLedLedgerTypeToolStripButton})
        Me.FillByLedLedgerTypeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerTypeToolStrip.Name = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Size = New System.Drawing.Size(769, 25)
        Me.FillByLedLedgerTypeToolStrip.TabIndex = 10
        Me.FillByLedLedgerTypeToolStrip.Text = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Visible = False
        '
        'LedLedgerTypeToolStripLabel
        '
        Me.LedLedgerTypeToolStripLabel.Name = "LedLedgerTypeToolStripLabel"
        Me.LedLedgerTypeToolStripLabel.Size = New System.Drawing.Size(90, 22)
        Me.LedLedgerTypeToolStripLabel.Text = "LedLedgerType:"
        '
        'LedLedgerTypeToolStripTextBox
        '
        Me.LedLedgerTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerTypeToolStripTextBox.Name = "LedLedgerTypeToolStripTextBox"
        Me.LedLedgerTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerTypeToolStripButton
        '
        Me.FillByLedLedgerTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerTypeToolStripButton.Name = "FillByLedLedgerTypeToolStripButton"
        Me.FillByLedLedgerTypeToolStripButton.Size = New System.Drawing.Size(119, 22)
        Me.FillByLedLedgerTypeToolStripButton.Text = "FillByLedLedgerType"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(743, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(121, 52)
        Me.Button4.TabIndex = 413
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(863, 52)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Order Management Settings"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1018, 73)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(863, 656)
        Me.ShapeContainer1.TabIndex = 415
        Me.ShapeContainer1.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(6, 157)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(852, 10)
        Me.Label12.TabIndex = 416
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeleteLink
        '
        Me.DeleteLink.AutoSize = True
        Me.DeleteLink.Location = New System.Drawing.Point(813, 634)
        Me.DeleteLink.Name = "DeleteLink"
        Me.DeleteLink.Size = New System.Drawing.Size(38, 13)
        Me.DeleteLink.TabIndex = 417
        Me.DeleteLink.TabStop = True
        Me.DeleteLink.Text = "Delete"
        '
        'KOT_OrderSectionFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 656)
        Me.Controls.Add(Me.DeleteLink)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.KOT_OrderSectionHeadDataGridView)
        Me.Controls.Add(Me.FillByOrderTypeBranchLocationToolStrip)
        Me.Controls.Add(Me.FillByLedLedgerTypeToolStrip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "KOT_OrderSectionFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KOT_OrderSectionFrm"
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KOT_OrderSectionHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KOT_OrderSectionHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByOrderTypeBranchLocationToolStrip.ResumeLayout(False)
        Me.FillByOrderTypeBranchLocationToolStrip.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.SelectonTab.ResumeLayout(False)
        Me.SelectonTab.PerformLayout()
        Me.DineinTab.ResumeLayout(False)
        Me.DineinTab.PerformLayout()
        Me.DeliveryTab.ResumeLayout(False)
        Me.DeliveryTab.PerformLayout()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlatformsTab.ResumeLayout(False)
        Me.PlatformsTab.PerformLayout()
        Me.TakeawayTab.ResumeLayout(False)
        Me.TakeawayTab.PerformLayout()
        Me.DrivthroughTab.ResumeLayout(False)
        Me.DrivthroughTab.PerformLayout()
        Me.FillByLedLedgerTypeToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerTypeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OrderTypeCmb As ComboBox
    Friend WithEvents BranchCmb As ComboBox
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents BranchHeadTblBindingSource As BindingSource
    Friend WithEvents BranchHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents LocationCmb As ComboBox
    Friend WithEvents IdendifierTXT As TextBox
    Friend WithEvents PriceListCmb As ComboBox
    Friend WithEvents KOT_OrderSectionHeadBindingSource As BindingSource
    Friend WithEvents KOT_OrderSectionHeadTableAdapter As DordaFenDBDataSetTableAdapters.KOT_OrderSectionHeadTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KOT_OrderSectionHeadDataGridView As DataGridView
    Friend WithEvents FillByOrderTypeBranchLocationToolStrip As ToolStrip
    Friend WithEvents OrderTypeToolStripLabel As ToolStripLabel
    Friend WithEvents OrderTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents BranchToolStripLabel As ToolStripLabel
    Friend WithEvents BranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents LocationToolStripLabel As ToolStripLabel
    Friend WithEvents LocationToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByOrderTypeBranchLocationToolStripButton As ToolStripButton
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents SelectonTab As TabPage
    Friend WithEvents DineinTab As TabPage
    Friend WithEvents DeliveryTab As TabPage
    Friend WithEvents PlatformsTab As TabPage
    Friend WithEvents TakeawayTab As TabPage
    Friend WithEvents EmployeeCombo As ComboBox
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents FillByLedLedgerTypeToolStrip As ToolStrip
    Friend WithEvents LedLedgerTypeToolStripLabel As ToolStripLabel
    Friend WithEvents LedLedgerTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByLedLedgerTypeToolStripButton As ToolStripButton
    Friend WithEvents PriceListDeliveryCMB As ComboBox
    Friend WithEvents PricelistPlatformCmb As ComboBox
    Friend WithEvents PlatformCmb As ComboBox
    Friend WithEvents TakeawaypricelistCmb As ComboBox
    Friend WithEvents DrivthroughTab As TabPage
    Friend WithEvents DrivethroughPricelist As ComboBox
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label1 As Label
    Friend WithEvents NextBtn As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents AddDineinBtn2 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents AddbtnDelivery2 As Button
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents AddPlatformBtn2 As Button
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents Button1 As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents AddDrivthroughBtn2 As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents Label12 As Label
    Friend WithEvents DeleteLink As LinkLabel
End Class
