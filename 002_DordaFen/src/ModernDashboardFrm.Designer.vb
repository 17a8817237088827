Namespace Global.DordaFen
Partial Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim PaymentHeaderStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim PaymentCellStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim PaymentTransactionsStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim PaymentSalesStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim PaymentReturnsStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim PaymentNetSalesStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim BillHeaderStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim BillCellStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim BillAmountStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim BillSettledStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim BillOutstandingStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim BandHeaderStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim BandCellStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim BandOutstandingStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim StatementHeaderStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim StatementCellStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim AccountStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim BalanceStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim Age30Style As New System.Windows.Forms.DataGridViewCellStyle()
        Dim Age60Style As New System.Windows.Forms.DataGridViewCellStyle()
        Dim Age90Style As New System.Windows.Forms.DataGridViewCellStyle()
        Dim Age120Style As New System.Windows.Forms.DataGridViewCellStyle()
        Dim OlderStyle As New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ModernDashboardFrm))
        Me.DashboardTabs = New DordaFen.DashboardTabControl()
        Me.SalesSummaryPage = New System.Windows.Forms.TabPage()
        Me.OuterScroll = New System.Windows.Forms.Panel()
        Me.PageContent = New System.Windows.Forms.Panel()
        Me.ContentDeck = New System.Windows.Forms.Panel()
        Me.SummaryPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.ChartCard = New System.Windows.Forms.Panel()
        Me.ChartCanvas = New System.Windows.Forms.Panel()
        Me.ChartHeader = New System.Windows.Forms.Panel()
        Me.ChartTitle = New System.Windows.Forms.Label()
        Me.ChartSubtitle = New System.Windows.Forms.Label()
        Me.PreviousDaysButton = New System.Windows.Forms.Button()
        Me.NextDaysButton = New System.Windows.Forms.Button()
        Me.BestDayRule = New System.Windows.Forms.Panel()
        Me.BestDayLabel = New System.Windows.Forms.Label()
        Me.RankingCard = New System.Windows.Forms.Panel()
        Me.RankingCanvas = New System.Windows.Forms.Panel()
        Me.RankingHeader = New System.Windows.Forms.Panel()
        Me.RankingTitle = New System.Windows.Forms.Label()
        Me.RankingSubtitle = New System.Windows.Forms.Label()
        Me.MetricsPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.NetCard = New System.Windows.Forms.Panel()
        Me.NetTitle = New System.Windows.Forms.Label()
        Me.NetValue = New System.Windows.Forms.Label()
        Me.NetDetail = New System.Windows.Forms.Label()
        Me.SalesCard = New System.Windows.Forms.Panel()
        Me.SalesTitle = New System.Windows.Forms.Label()
        Me.SalesValue = New System.Windows.Forms.Label()
        Me.ReturnsCard = New System.Windows.Forms.Panel()
        Me.ReturnsTitle = New System.Windows.Forms.Label()
        Me.ReturnsValue = New System.Windows.Forms.Label()
        Me.PeriodFilters = New System.Windows.Forms.Panel()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.ScopeFilters = New System.Windows.Forms.Panel()
        Me.BranchCombo = New DordaFen.DashboardFilterComboBox()
        Me.RangeLabel = New System.Windows.Forms.Label()
        Me.PeriodStrip = New System.Windows.Forms.Panel()
        Me.TodayButton = New System.Windows.Forms.Button()
        Me.YesterdayButton = New System.Windows.Forms.Button()
        Me.Last7DaysButton = New System.Windows.Forms.Button()
        Me.ThisMonthButton = New System.Windows.Forms.Button()
        Me.PreviousMonthButton = New System.Windows.Forms.Button()
        Me.CustomDatesButton = New System.Windows.Forms.Button()
        Me.CustomRangePanel = New System.Windows.Forms.Panel()
        Me.FromLabel = New System.Windows.Forms.Label()
        Me.FromPicker = New System.Windows.Forms.DateTimePicker()
        Me.ToLabel = New System.Windows.Forms.Label()
        Me.ToPicker = New System.Windows.Forms.DateTimePicker()
        Me.ApplyDatesButton = New System.Windows.Forms.Button()
        Me.PaymentModePage = New System.Windows.Forms.TabPage()
        Me.PaymentScroll = New System.Windows.Forms.Panel()
        Me.PaymentPageContent = New System.Windows.Forms.Panel()
        Me.PaymentContentDeck = New System.Windows.Forms.Panel()
        Me.PaymentPanel = New System.Windows.Forms.Panel()
        Me.PaymentCanvas = New System.Windows.Forms.TableLayoutPanel()
        Me.PaymentAccountsGrid = New DordaFen.DashboardPaymentGrid()
        Me.PaymentAccountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentTransactionsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentSalesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentReturnsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentNetSalesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentSalesPie = New DordaFen.DashboardPaymentPie()
        Me.PaymentHeader = New System.Windows.Forms.Panel()
        Me.PaymentTitle = New System.Windows.Forms.Label()
        Me.PaymentSubtitle = New System.Windows.Forms.Label()
        Me.PaymentMetricsPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.PaymentNetCard = New System.Windows.Forms.Panel()
        Me.PaymentNetTitle = New System.Windows.Forms.Label()
        Me.PaymentNetValue = New System.Windows.Forms.Label()
        Me.PaymentNetDetail = New System.Windows.Forms.Label()
        Me.PaymentSalesCard = New System.Windows.Forms.Panel()
        Me.PaymentSalesTitle = New System.Windows.Forms.Label()
        Me.PaymentSalesValue = New System.Windows.Forms.Label()
        Me.PaymentReturnsCard = New System.Windows.Forms.Panel()
        Me.PaymentReturnsTitle = New System.Windows.Forms.Label()
        Me.PaymentReturnsValue = New System.Windows.Forms.Label()
        Me.PaymentFiltersPanel = New System.Windows.Forms.Panel()
        Me.ShiftLabel = New System.Windows.Forms.Label()
        Me.ShiftCombo = New DordaFen.DashboardFilterComboBox()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.UserCombo = New DordaFen.DashboardFilterComboBox()
        Me.ApplyPaymentButton = New System.Windows.Forms.Button()
        Me.PaymentPeriodFilters = New System.Windows.Forms.Panel()
        Me.PaymentStatusLabel = New System.Windows.Forms.Label()
        Me.PaymentScopeFilters = New System.Windows.Forms.Panel()
        Me.PaymentBranchCombo = New DordaFen.DashboardFilterComboBox()
        Me.PaymentRangeLabel = New System.Windows.Forms.Label()
        Me.PaymentPeriodStrip = New System.Windows.Forms.Panel()
        Me.PaymentTodayButton = New System.Windows.Forms.Button()
        Me.PaymentYesterdayButton = New System.Windows.Forms.Button()
        Me.PaymentLast7DaysButton = New System.Windows.Forms.Button()
        Me.PaymentThisMonthButton = New System.Windows.Forms.Button()
        Me.PaymentPreviousMonthButton = New System.Windows.Forms.Button()
        Me.PaymentCustomDatesButton = New System.Windows.Forms.Button()
        Me.PaymentCustomRangePanel = New System.Windows.Forms.Panel()
        Me.PaymentFromLabel = New System.Windows.Forms.Label()
        Me.PaymentFromPicker = New System.Windows.Forms.DateTimePicker()
        Me.PaymentToLabel = New System.Windows.Forms.Label()
        Me.PaymentToPicker = New System.Windows.Forms.DateTimePicker()
        Me.PaymentApplyDatesButton = New System.Windows.Forms.Button()
        Me.StatementPage = New System.Windows.Forms.TabPage()
        Me.StatementLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.StatementFilters = New System.Windows.Forms.TableLayoutPanel()
        Me.StatementPartyButtons = New System.Windows.Forms.TableLayoutPanel()
        Me.StatementCustomersButton = New System.Windows.Forms.Button()
        Me.StatementSuppliersButton = New System.Windows.Forms.Button()
        Me.StatementBranchCaption = New System.Windows.Forms.Label()
        Me.StatementEmployeeCaption = New System.Windows.Forms.Label()
        Me.StatementAsAtCaption = New System.Windows.Forms.Label()
        Me.StatementBranchCombo = New DordaFen.DashboardFilterComboBox()
        Me.StatementEmployeeCombo = New DordaFen.DashboardFilterComboBox()
        Me.StatementAsAtPicker = New System.Windows.Forms.DateTimePicker()
        Me.StatementApplyButton = New System.Windows.Forms.Button()
        Me.StatementCards = New System.Windows.Forms.TableLayoutPanel()
        Me.StatementTotalCard = New System.Windows.Forms.TableLayoutPanel()
        Me.StatementTotalCaption = New System.Windows.Forms.Label()
        Me.StatementTotalLabel = New System.Windows.Forms.Label()
        Me.StatementCountCard = New System.Windows.Forms.TableLayoutPanel()
        Me.StatementCountCaption = New System.Windows.Forms.Label()
        Me.StatementCountLabel = New System.Windows.Forms.Label()
        Me.StatementOlderCard = New System.Windows.Forms.TableLayoutPanel()
        Me.StatementOlderCaption = New System.Windows.Forms.Label()
        Me.StatementOver120Label = New System.Windows.Forms.Label()
        Me.StatementToolbar = New System.Windows.Forms.TableLayoutPanel()
        Me.StatementSearchCaption = New System.Windows.Forms.Label()
        Me.StatementSearchBox = New System.Windows.Forms.TextBox()
        Me.StatementPartySearchCaption = New System.Windows.Forms.Label()
        Me.StatementPartySearchBox = New System.Windows.Forms.TextBox()
        Me.StatementSortCaption = New System.Windows.Forms.Label()
        Me.StatementSortCombo = New DordaFen.DashboardFilterComboBox()
        Me.StatementPrintButton = New System.Windows.Forms.Button()
        Me.StatementExcelButton = New System.Windows.Forms.Button()
        Me.StatementBands = New System.Windows.Forms.TableLayoutPanel()
        Me.StatementAllButton = New System.Windows.Forms.Button()
        Me.StatementAge30Button = New System.Windows.Forms.Button()
        Me.StatementAge60Button = New System.Windows.Forms.Button()
        Me.StatementAge90Button = New System.Windows.Forms.Button()
        Me.StatementAge120Button = New System.Windows.Forms.Button()
        Me.StatementOlderButton = New System.Windows.Forms.Button()
        Me.StatementCurrencyLabel = New System.Windows.Forms.Label()
        Me.StatementResultsPanel = New System.Windows.Forms.Panel()
        Me.StatementDetailPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.StatementDetailHeader = New System.Windows.Forms.TableLayoutPanel()
        Me.StatementDetailBackButton = New System.Windows.Forms.Button()
        Me.StatementDetailTitle = New System.Windows.Forms.Label()
        Me.StatementAllBillsButton = New System.Windows.Forms.Button()
        Me.StatementDetailScopeLabel = New System.Windows.Forms.Label()
        Me.StatementBillArea = New System.Windows.Forms.Panel()
        Me.StatementDetailGrid = New DordaFen.DashboardPaymentGrid()
        Me.StmtBillDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtBillVoucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtBillReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtBillAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtBillSettled = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtBillOutstanding = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtBillStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtBillAge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatementBreakdownGrid = New DordaFen.DashboardPaymentGrid()
        Me.StmtBandPeriod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtBandOutstanding = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatementGrid = New DordaFen.DashboardPaymentGrid()
        Me.StmtColAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtColEmployee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtColBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtColAge30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtColAge60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtColAge90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtColAge120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StmtColOlder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatementStatusLabel = New System.Windows.Forms.Label()
        Me.TabsBar = New System.Windows.Forms.Panel()
        Me.logopnl = New System.Windows.Forms.PictureBox()
        Me.HeaderLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.DashboardTabs.SuspendLayout()
        Me.SalesSummaryPage.SuspendLayout()
        Me.OuterScroll.SuspendLayout()
        Me.PageContent.SuspendLayout()
        Me.ContentDeck.SuspendLayout()
        Me.SummaryPanel.SuspendLayout()
        Me.ChartCard.SuspendLayout()
        Me.ChartHeader.SuspendLayout()
        Me.RankingCard.SuspendLayout()
        Me.RankingHeader.SuspendLayout()
        Me.MetricsPanel.SuspendLayout()
        Me.NetCard.SuspendLayout()
        Me.SalesCard.SuspendLayout()
        Me.ReturnsCard.SuspendLayout()
        Me.PeriodFilters.SuspendLayout()
        Me.ScopeFilters.SuspendLayout()
        Me.PeriodStrip.SuspendLayout()
        Me.CustomRangePanel.SuspendLayout()
        Me.PaymentModePage.SuspendLayout()
        Me.PaymentScroll.SuspendLayout()
        Me.PaymentPageContent.SuspendLayout()
        Me.PaymentContentDeck.SuspendLayout()
        Me.PaymentPanel.SuspendLayout()
        Me.PaymentCanvas.SuspendLayout()
        CType(Me.PaymentAccountsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaymentHeader.SuspendLayout()
        Me.PaymentMetricsPanel.SuspendLayout()
        Me.PaymentNetCard.SuspendLayout()
        Me.PaymentSalesCard.SuspendLayout()
        Me.PaymentReturnsCard.SuspendLayout()
        Me.PaymentFiltersPanel.SuspendLayout()
        Me.PaymentPeriodFilters.SuspendLayout()
        Me.PaymentScopeFilters.SuspendLayout()
        Me.PaymentPeriodStrip.SuspendLayout()
        Me.PaymentCustomRangePanel.SuspendLayout()
        Me.StatementPage.SuspendLayout()
        Me.StatementLayout.SuspendLayout()
        Me.StatementFilters.SuspendLayout()
        Me.StatementPartyButtons.SuspendLayout()
        Me.StatementCards.SuspendLayout()
        Me.StatementTotalCard.SuspendLayout()
        Me.StatementCountCard.SuspendLayout()
        Me.StatementOlderCard.SuspendLayout()
        Me.StatementToolbar.SuspendLayout()
        Me.StatementBands.SuspendLayout()
        Me.StatementResultsPanel.SuspendLayout()
        Me.StatementDetailPanel.SuspendLayout()
        Me.StatementDetailHeader.SuspendLayout()
        Me.StatementBillArea.SuspendLayout()
        CType(Me.StatementDetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatementBreakdownGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatementGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabsBar.SuspendLayout()
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'DashboardTabs
        '
        Me.DashboardTabs.Controls.Add(Me.SalesSummaryPage)
        Me.DashboardTabs.Controls.Add(Me.PaymentModePage)
        Me.DashboardTabs.Controls.Add(Me.StatementPage)
        Me.DashboardTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DashboardTabs.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.DashboardTabs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DashboardTabs.ItemSize = New System.Drawing.Size(169, 38)
        Me.DashboardTabs.Location = New System.Drawing.Point(0, 104)
        Me.DashboardTabs.Name = "DashboardTabs"
        Me.DashboardTabs.SelectedIndex = 0
        Me.DashboardTabs.Size = New System.Drawing.Size(1472, 776)
        Me.DashboardTabs.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.DashboardTabs.TabIndex = 0
        '
        'SalesSummaryPage
        '
        Me.SalesSummaryPage.BackColor = System.Drawing.Color.Azure
        Me.SalesSummaryPage.Controls.Add(Me.OuterScroll)
        Me.SalesSummaryPage.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SalesSummaryPage.Location = New System.Drawing.Point(4, 42)
        Me.SalesSummaryPage.Name = "SalesSummaryPage"
        Me.SalesSummaryPage.Size = New System.Drawing.Size(1464, 730)
        Me.SalesSummaryPage.TabIndex = 0
        Me.SalesSummaryPage.Text = "Sales summary"
        '
        'OuterScroll
        '
        Me.OuterScroll.AutoScroll = True
        Me.OuterScroll.AutoScrollMinSize = New System.Drawing.Size(876, 677)
        Me.OuterScroll.Controls.Add(Me.PageContent)
        Me.OuterScroll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OuterScroll.Location = New System.Drawing.Point(0, 0)
        Me.OuterScroll.Name = "OuterScroll"
        Me.OuterScroll.Size = New System.Drawing.Size(1464, 730)
        Me.OuterScroll.TabIndex = 0
        '
        'PageContent
        '
        Me.PageContent.Controls.Add(Me.ContentDeck)
        Me.PageContent.Controls.Add(Me.MetricsPanel)
        Me.PageContent.Controls.Add(Me.PeriodFilters)
        Me.PageContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageContent.Location = New System.Drawing.Point(0, 0)
        Me.PageContent.Name = "PageContent"
        Me.PageContent.Padding = New System.Windows.Forms.Padding(30, 0, 30, 16)
        Me.PageContent.Size = New System.Drawing.Size(1464, 730)
        Me.PageContent.TabIndex = 0
        '
        'ContentDeck
        '
        Me.ContentDeck.Controls.Add(Me.SummaryPanel)
        Me.ContentDeck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentDeck.Location = New System.Drawing.Point(30, 275)
        Me.ContentDeck.Name = "ContentDeck"
        Me.ContentDeck.Padding = New System.Windows.Forms.Padding(0, 13, 0, 0)
        Me.ContentDeck.Size = New System.Drawing.Size(1404, 439)
        Me.ContentDeck.TabIndex = 4
        '
        'SummaryPanel
        '
        Me.SummaryPanel.ColumnCount = 2
        Me.SummaryPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.4!))
        Me.SummaryPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.6!))
        Me.SummaryPanel.Controls.Add(Me.ChartCard, 0, 0)
        Me.SummaryPanel.Controls.Add(Me.RankingCard, 1, 0)
        Me.SummaryPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SummaryPanel.Location = New System.Drawing.Point(0, 13)
        Me.SummaryPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.SummaryPanel.Name = "SummaryPanel"
        Me.SummaryPanel.RowCount = 1
        Me.SummaryPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SummaryPanel.Size = New System.Drawing.Size(1404, 426)
        Me.SummaryPanel.TabIndex = 0
        '
        'ChartCard
        '
        Me.ChartCard.Controls.Add(Me.ChartCanvas)
        Me.ChartCard.Controls.Add(Me.ChartHeader)
        Me.ChartCard.Controls.Add(Me.BestDayRule)
        Me.ChartCard.Controls.Add(Me.BestDayLabel)
        Me.ChartCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartCard.Location = New System.Drawing.Point(0, 0)
        Me.ChartCard.Margin = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.ChartCard.Name = "ChartCard"
        Me.ChartCard.Padding = New System.Windows.Forms.Padding(25, 16, 25, 11)
        Me.ChartCard.Size = New System.Drawing.Size(784, 426)
        Me.ChartCard.TabIndex = 0
        '
        'ChartCanvas
        '
        Me.ChartCanvas.AccessibleName = "Daily net sales chart"
        Me.ChartCanvas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartCanvas.Location = New System.Drawing.Point(25, 81)
        Me.ChartCanvas.Name = "ChartCanvas"
        Me.ChartCanvas.Size = New System.Drawing.Size(734, 292)
        Me.ChartCanvas.TabIndex = 0
        '
        'ChartHeader
        '
        Me.ChartHeader.BackColor = System.Drawing.Color.Transparent
        Me.ChartHeader.Controls.Add(Me.ChartTitle)
        Me.ChartHeader.Controls.Add(Me.ChartSubtitle)
        Me.ChartHeader.Controls.Add(Me.PreviousDaysButton)
        Me.ChartHeader.Controls.Add(Me.NextDaysButton)
        Me.ChartHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.ChartHeader.Location = New System.Drawing.Point(25, 16)
        Me.ChartHeader.Name = "ChartHeader"
        Me.ChartHeader.Size = New System.Drawing.Size(734, 65)
        Me.ChartHeader.TabIndex = 1
        '
        'ChartTitle
        '
        Me.ChartTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartTitle.AutoEllipsis = True
        Me.ChartTitle.BackColor = System.Drawing.Color.Transparent
        Me.ChartTitle.Font = New System.Drawing.Font("Segoe UI", 17.0!, System.Drawing.FontStyle.Bold)
        Me.ChartTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.ChartTitle.Location = New System.Drawing.Point(0, 3)
        Me.ChartTitle.Name = "ChartTitle"
        Me.ChartTitle.Size = New System.Drawing.Size(598, 35)
        Me.ChartTitle.TabIndex = 0
        Me.ChartTitle.Text = "Daily net sales"
        Me.ChartTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ChartTitle.UseMnemonic = False
        '
        'ChartSubtitle
        '
        Me.ChartSubtitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartSubtitle.AutoEllipsis = True
        Me.ChartSubtitle.BackColor = System.Drawing.Color.Transparent
        Me.ChartSubtitle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ChartSubtitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.ChartSubtitle.Location = New System.Drawing.Point(0, 40)
        Me.ChartSubtitle.Name = "ChartSubtitle"
        Me.ChartSubtitle.Size = New System.Drawing.Size(644, 21)
        Me.ChartSubtitle.TabIndex = 1
        Me.ChartSubtitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ChartSubtitle.UseMnemonic = False
        '
        'PreviousDaysButton
        '
        Me.PreviousDaysButton.AccessibleName = "Previous chart dates"
        Me.PreviousDaysButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PreviousDaysButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PreviousDaysButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.PreviousDaysButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PreviousDaysButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PreviousDaysButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviousDaysButton.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.PreviousDaysButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.PreviousDaysButton.Location = New System.Drawing.Point(667, 5)
        Me.PreviousDaysButton.Name = "PreviousDaysButton"
        Me.PreviousDaysButton.Size = New System.Drawing.Size(31, 28)
        Me.PreviousDaysButton.TabIndex = 0
        Me.PreviousDaysButton.Text = "‹"
        Me.PreviousDaysButton.UseVisualStyleBackColor = False
        Me.PreviousDaysButton.Visible = False
        '
        'NextDaysButton
        '
        Me.NextDaysButton.AccessibleName = "Next chart dates"
        Me.NextDaysButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NextDaysButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextDaysButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.NextDaysButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.NextDaysButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.NextDaysButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextDaysButton.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.NextDaysButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.NextDaysButton.Location = New System.Drawing.Point(703, 5)
        Me.NextDaysButton.Name = "NextDaysButton"
        Me.NextDaysButton.Size = New System.Drawing.Size(31, 28)
        Me.NextDaysButton.TabIndex = 1
        Me.NextDaysButton.Text = "›"
        Me.NextDaysButton.UseVisualStyleBackColor = False
        Me.NextDaysButton.Visible = False
        '
        'BestDayRule
        '
        Me.BestDayRule.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.BestDayRule.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BestDayRule.Location = New System.Drawing.Point(25, 373)
        Me.BestDayRule.Name = "BestDayRule"
        Me.BestDayRule.Size = New System.Drawing.Size(734, 1)
        Me.BestDayRule.TabIndex = 2
        '
        'BestDayLabel
        '
        Me.BestDayLabel.AutoEllipsis = True
        Me.BestDayLabel.BackColor = System.Drawing.Color.Transparent
        Me.BestDayLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BestDayLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BestDayLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.BestDayLabel.Location = New System.Drawing.Point(25, 374)
        Me.BestDayLabel.Name = "BestDayLabel"
        Me.BestDayLabel.Size = New System.Drawing.Size(734, 41)
        Me.BestDayLabel.TabIndex = 3
        Me.BestDayLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BestDayLabel.UseMnemonic = False
        '
        'RankingCard
        '
        Me.RankingCard.Controls.Add(Me.RankingCanvas)
        Me.RankingCard.Controls.Add(Me.RankingHeader)
        Me.RankingCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RankingCard.Location = New System.Drawing.Point(798, 0)
        Me.RankingCard.Margin = New System.Windows.Forms.Padding(7, 0, 0, 0)
        Me.RankingCard.Name = "RankingCard"
        Me.RankingCard.Padding = New System.Windows.Forms.Padding(25, 16, 25, 12)
        Me.RankingCard.Size = New System.Drawing.Size(606, 426)
        Me.RankingCard.TabIndex = 1
        '
        'RankingCanvas
        '
        Me.RankingCanvas.AccessibleName = "Fast-selling item ranking"
        Me.RankingCanvas.AutoScroll = True
        Me.RankingCanvas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RankingCanvas.Location = New System.Drawing.Point(25, 81)
        Me.RankingCanvas.Name = "RankingCanvas"
        Me.RankingCanvas.Size = New System.Drawing.Size(556, 333)
        Me.RankingCanvas.TabIndex = 0
        '
        'RankingHeader
        '
        Me.RankingHeader.BackColor = System.Drawing.Color.Transparent
        Me.RankingHeader.Controls.Add(Me.RankingTitle)
        Me.RankingHeader.Controls.Add(Me.RankingSubtitle)
        Me.RankingHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.RankingHeader.Location = New System.Drawing.Point(25, 16)
        Me.RankingHeader.Name = "RankingHeader"
        Me.RankingHeader.Size = New System.Drawing.Size(556, 65)
        Me.RankingHeader.TabIndex = 1
        '
        'RankingTitle
        '
        Me.RankingTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RankingTitle.AutoEllipsis = True
        Me.RankingTitle.BackColor = System.Drawing.Color.Transparent
        Me.RankingTitle.Font = New System.Drawing.Font("Segoe UI", 17.0!, System.Drawing.FontStyle.Bold)
        Me.RankingTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.RankingTitle.Location = New System.Drawing.Point(0, 3)
        Me.RankingTitle.Name = "RankingTitle"
        Me.RankingTitle.Size = New System.Drawing.Size(551, 35)
        Me.RankingTitle.TabIndex = 0
        Me.RankingTitle.Text = "Fast-selling items"
        Me.RankingTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RankingTitle.UseMnemonic = False
        '
        'RankingSubtitle
        '
        Me.RankingSubtitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RankingSubtitle.AutoEllipsis = True
        Me.RankingSubtitle.BackColor = System.Drawing.Color.Transparent
        Me.RankingSubtitle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RankingSubtitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.RankingSubtitle.Location = New System.Drawing.Point(0, 40)
        Me.RankingSubtitle.Name = "RankingSubtitle"
        Me.RankingSubtitle.Size = New System.Drawing.Size(551, 21)
        Me.RankingSubtitle.TabIndex = 1
        Me.RankingSubtitle.Text = "Top 10 by quantity sold"
        Me.RankingSubtitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RankingSubtitle.UseMnemonic = False
        '
        'MetricsPanel
        '
        Me.MetricsPanel.ColumnCount = 3
        Me.MetricsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.4!))
        Me.MetricsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.8!))
        Me.MetricsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.8!))
        Me.MetricsPanel.Controls.Add(Me.NetCard, 0, 0)
        Me.MetricsPanel.Controls.Add(Me.SalesCard, 1, 0)
        Me.MetricsPanel.Controls.Add(Me.ReturnsCard, 2, 0)
        Me.MetricsPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetricsPanel.Location = New System.Drawing.Point(30, 122)
        Me.MetricsPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.MetricsPanel.Name = "MetricsPanel"
        Me.MetricsPanel.RowCount = 1
        Me.MetricsPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MetricsPanel.Size = New System.Drawing.Size(1404, 153)
        Me.MetricsPanel.TabIndex = 3
        '
        'NetCard
        '
        Me.NetCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(11, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.NetCard.Controls.Add(Me.NetTitle)
        Me.NetCard.Controls.Add(Me.NetValue)
        Me.NetCard.Controls.Add(Me.NetDetail)
        Me.NetCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NetCard.Location = New System.Drawing.Point(0, 0)
        Me.NetCard.Margin = New System.Windows.Forms.Padding(0, 0, 9, 0)
        Me.NetCard.Name = "NetCard"
        Me.NetCard.Size = New System.Drawing.Size(642, 153)
        Me.NetCard.TabIndex = 0
        '
        'NetTitle
        '
        Me.NetTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NetTitle.AutoEllipsis = True
        Me.NetTitle.BackColor = System.Drawing.Color.Transparent
        Me.NetTitle.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.NetTitle.ForeColor = System.Drawing.Color.White
        Me.NetTitle.Location = New System.Drawing.Point(24, 14)
        Me.NetTitle.Name = "NetTitle"
        Me.NetTitle.Size = New System.Drawing.Size(566, 28)
        Me.NetTitle.TabIndex = 0
        Me.NetTitle.Text = "NET SALES"
        Me.NetTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NetTitle.UseMnemonic = False
        '
        'NetValue
        '
        Me.NetValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NetValue.AutoEllipsis = True
        Me.NetValue.BackColor = System.Drawing.Color.Transparent
        Me.NetValue.Font = New System.Drawing.Font("Segoe UI", 33.0!, System.Drawing.FontStyle.Bold)
        Me.NetValue.ForeColor = System.Drawing.Color.White
        Me.NetValue.Location = New System.Drawing.Point(24, 46)
        Me.NetValue.Name = "NetValue"
        Me.NetValue.Size = New System.Drawing.Size(596, 60)
        Me.NetValue.TabIndex = 1
        Me.NetValue.Text = "—"
        Me.NetValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NetValue.UseMnemonic = False
        '
        'NetDetail
        '
        Me.NetDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NetDetail.AutoEllipsis = True
        Me.NetDetail.BackColor = System.Drawing.Color.Transparent
        Me.NetDetail.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.NetDetail.ForeColor = System.Drawing.Color.White
        Me.NetDetail.Location = New System.Drawing.Point(24, 113)
        Me.NetDetail.Name = "NetDetail"
        Me.NetDetail.Size = New System.Drawing.Size(596, 24)
        Me.NetDetail.TabIndex = 2
        Me.NetDetail.Text = "Sales − Sales Return"
        Me.NetDetail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NetDetail.UseMnemonic = False
        '
        'SalesCard
        '
        Me.SalesCard.Controls.Add(Me.SalesTitle)
        Me.SalesCard.Controls.Add(Me.SalesValue)
        Me.SalesCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SalesCard.Location = New System.Drawing.Point(656, 0)
        Me.SalesCard.Margin = New System.Windows.Forms.Padding(5, 0, 9, 0)
        Me.SalesCard.Name = "SalesCard"
        Me.SalesCard.Size = New System.Drawing.Size(362, 153)
        Me.SalesCard.TabIndex = 1
        '
        'SalesTitle
        '
        Me.SalesTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SalesTitle.AutoEllipsis = True
        Me.SalesTitle.BackColor = System.Drawing.Color.Transparent
        Me.SalesTitle.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SalesTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.SalesTitle.Location = New System.Drawing.Point(24, 27)
        Me.SalesTitle.Name = "SalesTitle"
        Me.SalesTitle.Size = New System.Drawing.Size(286, 28)
        Me.SalesTitle.TabIndex = 0
        Me.SalesTitle.Text = "Sales"
        Me.SalesTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SalesTitle.UseMnemonic = False
        '
        'SalesValue
        '
        Me.SalesValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SalesValue.AutoEllipsis = True
        Me.SalesValue.BackColor = System.Drawing.Color.Transparent
        Me.SalesValue.Font = New System.Drawing.Font("Segoe UI", 23.0!, System.Drawing.FontStyle.Bold)
        Me.SalesValue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.SalesValue.Location = New System.Drawing.Point(24, 65)
        Me.SalesValue.Name = "SalesValue"
        Me.SalesValue.Size = New System.Drawing.Size(316, 47)
        Me.SalesValue.TabIndex = 1
        Me.SalesValue.Text = "—"
        Me.SalesValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SalesValue.UseMnemonic = False
        '
        'ReturnsCard
        '
        Me.ReturnsCard.Controls.Add(Me.ReturnsTitle)
        Me.ReturnsCard.Controls.Add(Me.ReturnsValue)
        Me.ReturnsCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReturnsCard.Location = New System.Drawing.Point(1032, 0)
        Me.ReturnsCard.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ReturnsCard.Name = "ReturnsCard"
        Me.ReturnsCard.Size = New System.Drawing.Size(372, 153)
        Me.ReturnsCard.TabIndex = 2
        '
        'ReturnsTitle
        '
        Me.ReturnsTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReturnsTitle.AutoEllipsis = True
        Me.ReturnsTitle.BackColor = System.Drawing.Color.Transparent
        Me.ReturnsTitle.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ReturnsTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.ReturnsTitle.Location = New System.Drawing.Point(24, 27)
        Me.ReturnsTitle.Name = "ReturnsTitle"
        Me.ReturnsTitle.Size = New System.Drawing.Size(296, 28)
        Me.ReturnsTitle.TabIndex = 0
        Me.ReturnsTitle.Text = "Sales Return"
        Me.ReturnsTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ReturnsTitle.UseMnemonic = False
        '
        'ReturnsValue
        '
        Me.ReturnsValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReturnsValue.AutoEllipsis = True
        Me.ReturnsValue.BackColor = System.Drawing.Color.Transparent
        Me.ReturnsValue.Font = New System.Drawing.Font("Segoe UI", 23.0!, System.Drawing.FontStyle.Bold)
        Me.ReturnsValue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.ReturnsValue.Location = New System.Drawing.Point(24, 65)
        Me.ReturnsValue.Name = "ReturnsValue"
        Me.ReturnsValue.Size = New System.Drawing.Size(326, 47)
        Me.ReturnsValue.TabIndex = 1
        Me.ReturnsValue.Text = "—"
        Me.ReturnsValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ReturnsValue.UseMnemonic = False
        '
        'PeriodFilters
        '
        Me.PeriodFilters.Controls.Add(Me.StatusLabel)
        Me.PeriodFilters.Controls.Add(Me.ScopeFilters)
        Me.PeriodFilters.Controls.Add(Me.PeriodStrip)
        Me.PeriodFilters.Controls.Add(Me.CustomRangePanel)
        Me.PeriodFilters.Dock = System.Windows.Forms.DockStyle.Top
        Me.PeriodFilters.Location = New System.Drawing.Point(30, 0)
        Me.PeriodFilters.Margin = New System.Windows.Forms.Padding(0)
        Me.PeriodFilters.Name = "PeriodFilters"
        Me.PeriodFilters.Size = New System.Drawing.Size(1404, 122)
        Me.PeriodFilters.TabIndex = 0
        '
        'StatusLabel
        '
        Me.StatusLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.StatusBar
        Me.StatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusLabel.AutoEllipsis = True
        Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatusLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.StatusLabel.Location = New System.Drawing.Point(0, 1)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(1404, 28)
        Me.StatusLabel.TabIndex = 0
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StatusLabel.UseMnemonic = False
        '
        'ScopeFilters
        '
        Me.ScopeFilters.Controls.Add(Me.BranchCombo)
        Me.ScopeFilters.Controls.Add(Me.RangeLabel)
        Me.ScopeFilters.Location = New System.Drawing.Point(563, 33)
        Me.ScopeFilters.Margin = New System.Windows.Forms.Padding(0)
        Me.ScopeFilters.Name = "ScopeFilters"
        Me.ScopeFilters.Size = New System.Drawing.Size(238, 85)
        Me.ScopeFilters.TabIndex = 1
        '
        'BranchCombo
        '
        Me.BranchCombo.AccessibleName = "Branch"
        Me.BranchCombo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BranchCombo.BackColor = System.Drawing.Color.Azure
        Me.BranchCombo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BranchCombo.DropDownHeight = 245
        Me.BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BranchCombo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BranchCombo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.BranchCombo.IntegralHeight = False
        Me.BranchCombo.ItemHeight = 19
        Me.BranchCombo.Location = New System.Drawing.Point(0, 8)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(238, 25)
        Me.BranchCombo.TabIndex = 1
        '
        'RangeLabel
        '
        Me.RangeLabel.AccessibleDescription = "Click to choose custom dates."
        Me.RangeLabel.AccessibleName = "Selected date range"
        Me.RangeLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RangeLabel.BackColor = System.Drawing.Color.Transparent
        Me.RangeLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RangeLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RangeLabel.Location = New System.Drawing.Point(0, 35)
        Me.RangeLabel.Name = "RangeLabel"
        Me.RangeLabel.Size = New System.Drawing.Size(238, 34)
        Me.RangeLabel.TabIndex = 2
        Me.RangeLabel.Text = "Date range"
        Me.RangeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RangeLabel.UseMnemonic = False
        '
        'PeriodStrip
        '
        Me.PeriodStrip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PeriodStrip.Controls.Add(Me.TodayButton)
        Me.PeriodStrip.Controls.Add(Me.YesterdayButton)
        Me.PeriodStrip.Controls.Add(Me.Last7DaysButton)
        Me.PeriodStrip.Controls.Add(Me.ThisMonthButton)
        Me.PeriodStrip.Controls.Add(Me.PreviousMonthButton)
        Me.PeriodStrip.Controls.Add(Me.CustomDatesButton)
        Me.PeriodStrip.Location = New System.Drawing.Point(0, 33)
        Me.PeriodStrip.Name = "PeriodStrip"
        Me.PeriodStrip.Size = New System.Drawing.Size(550, 44)
        Me.PeriodStrip.TabIndex = 1
        '
        'TodayButton
        '
        Me.TodayButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TodayButton.FlatAppearance.BorderSize = 0
        Me.TodayButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.TodayButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TodayButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TodayButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TodayButton.Location = New System.Drawing.Point(2, 3)
        Me.TodayButton.Name = "TodayButton"
        Me.TodayButton.Size = New System.Drawing.Size(56, 36)
        Me.TodayButton.TabIndex = 0
        Me.TodayButton.Tag = "Today"
        Me.TodayButton.Text = "Today"
        Me.TodayButton.UseVisualStyleBackColor = False
        '
        'YesterdayButton
        '
        Me.YesterdayButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YesterdayButton.FlatAppearance.BorderSize = 0
        Me.YesterdayButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.YesterdayButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.YesterdayButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YesterdayButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.YesterdayButton.Location = New System.Drawing.Point(58, 3)
        Me.YesterdayButton.Name = "YesterdayButton"
        Me.YesterdayButton.Size = New System.Drawing.Size(77, 36)
        Me.YesterdayButton.TabIndex = 1
        Me.YesterdayButton.Tag = "Yesterday"
        Me.YesterdayButton.Text = "Yesterday"
        Me.YesterdayButton.UseVisualStyleBackColor = False
        '
        'Last7DaysButton
        '
        Me.Last7DaysButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Last7DaysButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Last7DaysButton.FlatAppearance.BorderSize = 0
        Me.Last7DaysButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Last7DaysButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Last7DaysButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Last7DaysButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Last7DaysButton.ForeColor = System.Drawing.Color.White
        Me.Last7DaysButton.Location = New System.Drawing.Point(135, 3)
        Me.Last7DaysButton.Name = "Last7DaysButton"
        Me.Last7DaysButton.Size = New System.Drawing.Size(89, 36)
        Me.Last7DaysButton.TabIndex = 2
        Me.Last7DaysButton.Tag = "Last7Days"
        Me.Last7DaysButton.Text = "Last 7 days"
        Me.Last7DaysButton.UseVisualStyleBackColor = False
        '
        'ThisMonthButton
        '
        Me.ThisMonthButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ThisMonthButton.FlatAppearance.BorderSize = 0
        Me.ThisMonthButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ThisMonthButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.ThisMonthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThisMonthButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ThisMonthButton.Location = New System.Drawing.Point(224, 3)
        Me.ThisMonthButton.Name = "ThisMonthButton"
        Me.ThisMonthButton.Size = New System.Drawing.Size(88, 36)
        Me.ThisMonthButton.TabIndex = 3
        Me.ThisMonthButton.Tag = "ThisMonth"
        Me.ThisMonthButton.Text = "This month"
        Me.ThisMonthButton.UseVisualStyleBackColor = False
        '
        'PreviousMonthButton
        '
        Me.PreviousMonthButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PreviousMonthButton.FlatAppearance.BorderSize = 0
        Me.PreviousMonthButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PreviousMonthButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PreviousMonthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviousMonthButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PreviousMonthButton.Location = New System.Drawing.Point(312, 3)
        Me.PreviousMonthButton.Name = "PreviousMonthButton"
        Me.PreviousMonthButton.Size = New System.Drawing.Size(128, 36)
        Me.PreviousMonthButton.TabIndex = 4
        Me.PreviousMonthButton.Tag = "PreviousMonth"
        Me.PreviousMonthButton.Text = "Previous month"
        Me.PreviousMonthButton.UseVisualStyleBackColor = False
        '
        'CustomDatesButton
        '
        Me.CustomDatesButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomDatesButton.FlatAppearance.BorderSize = 0
        Me.CustomDatesButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.CustomDatesButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.CustomDatesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomDatesButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CustomDatesButton.Location = New System.Drawing.Point(440, 3)
        Me.CustomDatesButton.Name = "CustomDatesButton"
        Me.CustomDatesButton.Size = New System.Drawing.Size(106, 36)
        Me.CustomDatesButton.TabIndex = 5
        Me.CustomDatesButton.Tag = "CustomDates"
        Me.CustomDatesButton.Text = "Custom dates"
        Me.CustomDatesButton.UseVisualStyleBackColor = False
        '
        'CustomRangePanel
        '
        Me.CustomRangePanel.Controls.Add(Me.FromLabel)
        Me.CustomRangePanel.Controls.Add(Me.FromPicker)
        Me.CustomRangePanel.Controls.Add(Me.ToLabel)
        Me.CustomRangePanel.Controls.Add(Me.ToPicker)
        Me.CustomRangePanel.Controls.Add(Me.ApplyDatesButton)
        Me.CustomRangePanel.Location = New System.Drawing.Point(0, 82)
        Me.CustomRangePanel.Name = "CustomRangePanel"
        Me.CustomRangePanel.Size = New System.Drawing.Size(550, 36)
        Me.CustomRangePanel.TabIndex = 3
        '
        'FromLabel
        '
        Me.FromLabel.AutoEllipsis = True
        Me.FromLabel.BackColor = System.Drawing.Color.Transparent
        Me.FromLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.FromLabel.Location = New System.Drawing.Point(1, 2)
        Me.FromLabel.Name = "FromLabel"
        Me.FromLabel.Size = New System.Drawing.Size(38, 29)
        Me.FromLabel.TabIndex = 0
        Me.FromLabel.Text = "From"
        Me.FromLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FromLabel.UseMnemonic = False
        '
        'FromPicker
        '
        Me.FromPicker.AccessibleName = "Start date"
        Me.FromPicker.CustomFormat = "dd MMM yyyy"
        Me.FromPicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FromPicker.Location = New System.Drawing.Point(42, 3)
        Me.FromPicker.Name = "FromPicker"
        Me.FromPicker.Size = New System.Drawing.Size(130, 23)
        Me.FromPicker.TabIndex = 0
        '
        'ToLabel
        '
        Me.ToLabel.AutoEllipsis = True
        Me.ToLabel.BackColor = System.Drawing.Color.Transparent
        Me.ToLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.ToLabel.Location = New System.Drawing.Point(185, 2)
        Me.ToLabel.Name = "ToLabel"
        Me.ToLabel.Size = New System.Drawing.Size(23, 29)
        Me.ToLabel.TabIndex = 1
        Me.ToLabel.Text = "To"
        Me.ToLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToLabel.UseMnemonic = False
        '
        'ToPicker
        '
        Me.ToPicker.AccessibleName = "End date"
        Me.ToPicker.CustomFormat = "dd MMM yyyy"
        Me.ToPicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ToPicker.Location = New System.Drawing.Point(214, 3)
        Me.ToPicker.Name = "ToPicker"
        Me.ToPicker.Size = New System.Drawing.Size(130, 23)
        Me.ToPicker.TabIndex = 1
        '
        'ApplyDatesButton
        '
        Me.ApplyDatesButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.ApplyDatesButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ApplyDatesButton.FlatAppearance.BorderSize = 0
        Me.ApplyDatesButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(11, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.ApplyDatesButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ApplyDatesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ApplyDatesButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ApplyDatesButton.ForeColor = System.Drawing.Color.White
        Me.ApplyDatesButton.Location = New System.Drawing.Point(355, 0)
        Me.ApplyDatesButton.Name = "ApplyDatesButton"
        Me.ApplyDatesButton.Size = New System.Drawing.Size(102, 31)
        Me.ApplyDatesButton.TabIndex = 2
        Me.ApplyDatesButton.Text = "Apply dates"
        Me.ApplyDatesButton.UseVisualStyleBackColor = False
        '
        'PaymentModePage
        '
        Me.PaymentModePage.BackColor = System.Drawing.Color.Azure
        Me.PaymentModePage.Controls.Add(Me.PaymentScroll)
        Me.PaymentModePage.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PaymentModePage.Location = New System.Drawing.Point(4, 42)
        Me.PaymentModePage.Name = "PaymentModePage"
        Me.PaymentModePage.Size = New System.Drawing.Size(1464, 730)
        Me.PaymentModePage.TabIndex = 1
        Me.PaymentModePage.Text = "By mode of payment"
        '
        'PaymentScroll
        '
        Me.PaymentScroll.AutoScroll = True
        Me.PaymentScroll.AutoScrollMinSize = New System.Drawing.Size(876, 677)
        Me.PaymentScroll.Controls.Add(Me.PaymentPageContent)
        Me.PaymentScroll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentScroll.Location = New System.Drawing.Point(0, 0)
        Me.PaymentScroll.Name = "PaymentScroll"
        Me.PaymentScroll.Size = New System.Drawing.Size(1464, 730)
        Me.PaymentScroll.TabIndex = 0
        '
        'PaymentPageContent
        '
        Me.PaymentPageContent.Controls.Add(Me.PaymentContentDeck)
        Me.PaymentPageContent.Controls.Add(Me.PaymentMetricsPanel)
        Me.PaymentPageContent.Controls.Add(Me.PaymentFiltersPanel)
        Me.PaymentPageContent.Controls.Add(Me.PaymentPeriodFilters)
        Me.PaymentPageContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentPageContent.Location = New System.Drawing.Point(0, 0)
        Me.PaymentPageContent.Name = "PaymentPageContent"
        Me.PaymentPageContent.Padding = New System.Windows.Forms.Padding(30, 0, 30, 16)
        Me.PaymentPageContent.Size = New System.Drawing.Size(1464, 730)
        Me.PaymentPageContent.TabIndex = 0
        '
        'PaymentContentDeck
        '
        Me.PaymentContentDeck.Controls.Add(Me.PaymentPanel)
        Me.PaymentContentDeck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentContentDeck.Location = New System.Drawing.Point(30, 340)
        Me.PaymentContentDeck.Name = "PaymentContentDeck"
        Me.PaymentContentDeck.Padding = New System.Windows.Forms.Padding(0, 13, 0, 0)
        Me.PaymentContentDeck.Size = New System.Drawing.Size(1404, 374)
        Me.PaymentContentDeck.TabIndex = 4
        '
        'PaymentPanel
        '
        Me.PaymentPanel.Controls.Add(Me.PaymentCanvas)
        Me.PaymentPanel.Controls.Add(Me.PaymentHeader)
        Me.PaymentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentPanel.Location = New System.Drawing.Point(0, 13)
        Me.PaymentPanel.Name = "PaymentPanel"
        Me.PaymentPanel.Padding = New System.Windows.Forms.Padding(25, 16, 25, 15)
        Me.PaymentPanel.Size = New System.Drawing.Size(1404, 361)
        Me.PaymentPanel.TabIndex = 1
        '
        'PaymentCanvas
        '
        Me.PaymentCanvas.AccessibleName = "Sales by payment method"
        Me.PaymentCanvas.ColumnCount = 2
        Me.PaymentCanvas.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 66.0!))
        Me.PaymentCanvas.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.PaymentCanvas.Controls.Add(Me.PaymentAccountsGrid, 0, 0)
        Me.PaymentCanvas.Controls.Add(Me.PaymentSalesPie, 1, 0)
        Me.PaymentCanvas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentCanvas.Location = New System.Drawing.Point(25, 81)
        Me.PaymentCanvas.Name = "PaymentCanvas"
        Me.PaymentCanvas.RowCount = 1
        Me.PaymentCanvas.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PaymentCanvas.Size = New System.Drawing.Size(1354, 265)
        Me.PaymentCanvas.TabIndex = 0
        '
        'PaymentAccountsGrid
        '
        Me.PaymentAccountsGrid.AccessibleName = "Sales by mode of payment"
        Me.PaymentAccountsGrid.AllowUserToAddRows = False
        Me.PaymentAccountsGrid.AllowUserToDeleteRows = False
        Me.PaymentAccountsGrid.AllowUserToResizeRows = False
        Me.PaymentAccountsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PaymentAccountsGrid.BackgroundColor = System.Drawing.Color.Azure
        Me.PaymentAccountsGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PaymentAccountsGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.PaymentAccountsGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        PaymentHeaderStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PaymentHeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        PaymentHeaderStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        PaymentHeaderStyle.ForeColor = System.Drawing.Color.White
        PaymentHeaderStyle.Padding = New System.Windows.Forms.Padding(8, 0, 8, 0)
        PaymentHeaderStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        PaymentHeaderStyle.SelectionForeColor = System.Drawing.Color.White
        PaymentHeaderStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PaymentAccountsGrid.ColumnHeadersDefaultCellStyle = PaymentHeaderStyle
        Me.PaymentAccountsGrid.ColumnHeadersHeight = 38
        Me.PaymentAccountsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PaymentAccountsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaymentAccountColumn, Me.PaymentTransactionsColumn, Me.PaymentSalesColumn, Me.PaymentReturnsColumn, Me.PaymentNetSalesColumn})
        PaymentCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PaymentCellStyle.BackColor = System.Drawing.Color.Azure
        PaymentCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        PaymentCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        PaymentCellStyle.Padding = New System.Windows.Forms.Padding(8, 0, 8, 0)
        PaymentCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        PaymentCellStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(53, Byte), Integer))
        PaymentCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PaymentAccountsGrid.DefaultCellStyle = PaymentCellStyle
        Me.PaymentAccountsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentAccountsGrid.EnableHeadersVisualStyles = False
        Me.PaymentAccountsGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.PaymentAccountsGrid.Location = New System.Drawing.Point(0, 0)
        Me.PaymentAccountsGrid.Margin = New System.Windows.Forms.Padding(0)
        Me.PaymentAccountsGrid.MultiSelect = False
        Me.PaymentAccountsGrid.Name = "PaymentAccountsGrid"
        Me.PaymentAccountsGrid.ReadOnly = True
        Me.PaymentAccountsGrid.RowHeadersVisible = False
        Me.PaymentAccountsGrid.RowTemplate.Height = 35
        Me.PaymentAccountsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PaymentAccountsGrid.Size = New System.Drawing.Size(893, 265)
        Me.PaymentAccountsGrid.TabIndex = 0
        '
        'PaymentAccountColumn
        '
        Me.PaymentAccountColumn.FillWeight = 200.0!
        Me.PaymentAccountColumn.HeaderText = "Payment method / account"
        Me.PaymentAccountColumn.Name = "PaymentAccountColumn"
        Me.PaymentAccountColumn.ReadOnly = True
        Me.PaymentAccountColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PaymentTransactionsColumn
        '
        PaymentTransactionsStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PaymentTransactionsColumn.DefaultCellStyle = PaymentTransactionsStyle
        Me.PaymentTransactionsColumn.FillWeight = 80.0!
        Me.PaymentTransactionsColumn.HeaderText = "Transactions"
        Me.PaymentTransactionsColumn.Name = "PaymentTransactionsColumn"
        Me.PaymentTransactionsColumn.ReadOnly = True
        Me.PaymentTransactionsColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PaymentSalesColumn
        '
        PaymentSalesStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PaymentSalesColumn.DefaultCellStyle = PaymentSalesStyle
        Me.PaymentSalesColumn.FillWeight = 80.0!
        Me.PaymentSalesColumn.HeaderText = "Sales"
        Me.PaymentSalesColumn.Name = "PaymentSalesColumn"
        Me.PaymentSalesColumn.ReadOnly = True
        Me.PaymentSalesColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PaymentReturnsColumn
        '
        PaymentReturnsStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PaymentReturnsColumn.DefaultCellStyle = PaymentReturnsStyle
        Me.PaymentReturnsColumn.FillWeight = 80.0!
        Me.PaymentReturnsColumn.HeaderText = "Return"
        Me.PaymentReturnsColumn.Name = "PaymentReturnsColumn"
        Me.PaymentReturnsColumn.ReadOnly = True
        Me.PaymentReturnsColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PaymentNetSalesColumn
        '
        PaymentNetSalesStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PaymentNetSalesColumn.DefaultCellStyle = PaymentNetSalesStyle
        Me.PaymentNetSalesColumn.FillWeight = 80.0!
        Me.PaymentNetSalesColumn.HeaderText = "Net sales"
        Me.PaymentNetSalesColumn.Name = "PaymentNetSalesColumn"
        Me.PaymentNetSalesColumn.ReadOnly = True
        Me.PaymentNetSalesColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PaymentSalesPie
        '
        Me.PaymentSalesPie.AccessibleName = "Share of sales by payment method"
        Me.PaymentSalesPie.AccessibleRole = System.Windows.Forms.AccessibleRole.Chart
        Me.PaymentSalesPie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentSalesPie.Location = New System.Drawing.Point(913, 0)
        Me.PaymentSalesPie.Margin = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.PaymentSalesPie.Name = "PaymentSalesPie"
        Me.PaymentSalesPie.Size = New System.Drawing.Size(441, 265)
        Me.PaymentSalesPie.TabIndex = 1
        Me.PaymentSalesPie.TabStop = False
        Me.PaymentSalesPie.Text = "Share of sales"
        '
        'PaymentHeader
        '
        Me.PaymentHeader.BackColor = System.Drawing.Color.Transparent
        Me.PaymentHeader.Controls.Add(Me.PaymentTitle)
        Me.PaymentHeader.Controls.Add(Me.PaymentSubtitle)
        Me.PaymentHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PaymentHeader.Location = New System.Drawing.Point(25, 16)
        Me.PaymentHeader.Name = "PaymentHeader"
        Me.PaymentHeader.Size = New System.Drawing.Size(1354, 65)
        Me.PaymentHeader.TabIndex = 1
        '
        'PaymentTitle
        '
        Me.PaymentTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentTitle.AutoEllipsis = True
        Me.PaymentTitle.BackColor = System.Drawing.Color.Transparent
        Me.PaymentTitle.Font = New System.Drawing.Font("Segoe UI", 17.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.PaymentTitle.Location = New System.Drawing.Point(0, 3)
        Me.PaymentTitle.Name = "PaymentTitle"
        Me.PaymentTitle.Size = New System.Drawing.Size(1342, 35)
        Me.PaymentTitle.TabIndex = 0
        Me.PaymentTitle.Text = "Sales by mode of payment"
        Me.PaymentTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentTitle.UseMnemonic = False
        '
        'PaymentSubtitle
        '
        Me.PaymentSubtitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentSubtitle.AutoEllipsis = True
        Me.PaymentSubtitle.BackColor = System.Drawing.Color.Transparent
        Me.PaymentSubtitle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PaymentSubtitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.PaymentSubtitle.Location = New System.Drawing.Point(0, 40)
        Me.PaymentSubtitle.Name = "PaymentSubtitle"
        Me.PaymentSubtitle.Size = New System.Drawing.Size(1342, 21)
        Me.PaymentSubtitle.TabIndex = 1
        Me.PaymentSubtitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentSubtitle.UseMnemonic = False
        '
        'PaymentMetricsPanel
        '
        Me.PaymentMetricsPanel.ColumnCount = 3
        Me.PaymentMetricsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.4!))
        Me.PaymentMetricsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.8!))
        Me.PaymentMetricsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.8!))
        Me.PaymentMetricsPanel.Controls.Add(Me.PaymentNetCard, 0, 0)
        Me.PaymentMetricsPanel.Controls.Add(Me.PaymentSalesCard, 1, 0)
        Me.PaymentMetricsPanel.Controls.Add(Me.PaymentReturnsCard, 2, 0)
        Me.PaymentMetricsPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PaymentMetricsPanel.Location = New System.Drawing.Point(30, 187)
        Me.PaymentMetricsPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.PaymentMetricsPanel.Name = "PaymentMetricsPanel"
        Me.PaymentMetricsPanel.RowCount = 1
        Me.PaymentMetricsPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PaymentMetricsPanel.Size = New System.Drawing.Size(1404, 153)
        Me.PaymentMetricsPanel.TabIndex = 3
        '
        'PaymentNetCard
        '
        Me.PaymentNetCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(11, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.PaymentNetCard.Controls.Add(Me.PaymentNetTitle)
        Me.PaymentNetCard.Controls.Add(Me.PaymentNetValue)
        Me.PaymentNetCard.Controls.Add(Me.PaymentNetDetail)
        Me.PaymentNetCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentNetCard.Location = New System.Drawing.Point(0, 0)
        Me.PaymentNetCard.Margin = New System.Windows.Forms.Padding(0, 0, 9, 0)
        Me.PaymentNetCard.Name = "PaymentNetCard"
        Me.PaymentNetCard.Size = New System.Drawing.Size(642, 153)
        Me.PaymentNetCard.TabIndex = 0
        '
        'PaymentNetTitle
        '
        Me.PaymentNetTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentNetTitle.AutoEllipsis = True
        Me.PaymentNetTitle.BackColor = System.Drawing.Color.Transparent
        Me.PaymentNetTitle.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentNetTitle.ForeColor = System.Drawing.Color.White
        Me.PaymentNetTitle.Location = New System.Drawing.Point(24, 14)
        Me.PaymentNetTitle.Name = "PaymentNetTitle"
        Me.PaymentNetTitle.Size = New System.Drawing.Size(566, 28)
        Me.PaymentNetTitle.TabIndex = 0
        Me.PaymentNetTitle.Text = "NET SALES"
        Me.PaymentNetTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentNetTitle.UseMnemonic = False
        '
        'PaymentNetValue
        '
        Me.PaymentNetValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentNetValue.AutoEllipsis = True
        Me.PaymentNetValue.BackColor = System.Drawing.Color.Transparent
        Me.PaymentNetValue.Font = New System.Drawing.Font("Segoe UI", 33.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentNetValue.ForeColor = System.Drawing.Color.White
        Me.PaymentNetValue.Location = New System.Drawing.Point(24, 46)
        Me.PaymentNetValue.Name = "PaymentNetValue"
        Me.PaymentNetValue.Size = New System.Drawing.Size(596, 60)
        Me.PaymentNetValue.TabIndex = 1
        Me.PaymentNetValue.Text = "—"
        Me.PaymentNetValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentNetValue.UseMnemonic = False
        '
        'PaymentNetDetail
        '
        Me.PaymentNetDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentNetDetail.AutoEllipsis = True
        Me.PaymentNetDetail.BackColor = System.Drawing.Color.Transparent
        Me.PaymentNetDetail.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PaymentNetDetail.ForeColor = System.Drawing.Color.White
        Me.PaymentNetDetail.Location = New System.Drawing.Point(24, 113)
        Me.PaymentNetDetail.Name = "PaymentNetDetail"
        Me.PaymentNetDetail.Size = New System.Drawing.Size(596, 24)
        Me.PaymentNetDetail.TabIndex = 2
        Me.PaymentNetDetail.Text = "Sales − Sales Return"
        Me.PaymentNetDetail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentNetDetail.UseMnemonic = False
        '
        'PaymentSalesCard
        '
        Me.PaymentSalesCard.Controls.Add(Me.PaymentSalesTitle)
        Me.PaymentSalesCard.Controls.Add(Me.PaymentSalesValue)
        Me.PaymentSalesCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentSalesCard.Location = New System.Drawing.Point(656, 0)
        Me.PaymentSalesCard.Margin = New System.Windows.Forms.Padding(5, 0, 9, 0)
        Me.PaymentSalesCard.Name = "PaymentSalesCard"
        Me.PaymentSalesCard.Size = New System.Drawing.Size(362, 153)
        Me.PaymentSalesCard.TabIndex = 1
        '
        'PaymentSalesTitle
        '
        Me.PaymentSalesTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentSalesTitle.AutoEllipsis = True
        Me.PaymentSalesTitle.BackColor = System.Drawing.Color.Transparent
        Me.PaymentSalesTitle.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentSalesTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.PaymentSalesTitle.Location = New System.Drawing.Point(24, 27)
        Me.PaymentSalesTitle.Name = "PaymentSalesTitle"
        Me.PaymentSalesTitle.Size = New System.Drawing.Size(286, 28)
        Me.PaymentSalesTitle.TabIndex = 0
        Me.PaymentSalesTitle.Text = "Sales"
        Me.PaymentSalesTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentSalesTitle.UseMnemonic = False
        '
        'PaymentSalesValue
        '
        Me.PaymentSalesValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentSalesValue.AutoEllipsis = True
        Me.PaymentSalesValue.BackColor = System.Drawing.Color.Transparent
        Me.PaymentSalesValue.Font = New System.Drawing.Font("Segoe UI", 23.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentSalesValue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.PaymentSalesValue.Location = New System.Drawing.Point(24, 65)
        Me.PaymentSalesValue.Name = "PaymentSalesValue"
        Me.PaymentSalesValue.Size = New System.Drawing.Size(316, 47)
        Me.PaymentSalesValue.TabIndex = 1
        Me.PaymentSalesValue.Text = "—"
        Me.PaymentSalesValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentSalesValue.UseMnemonic = False
        '
        'PaymentReturnsCard
        '
        Me.PaymentReturnsCard.Controls.Add(Me.PaymentReturnsTitle)
        Me.PaymentReturnsCard.Controls.Add(Me.PaymentReturnsValue)
        Me.PaymentReturnsCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PaymentReturnsCard.Location = New System.Drawing.Point(1032, 0)
        Me.PaymentReturnsCard.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.PaymentReturnsCard.Name = "PaymentReturnsCard"
        Me.PaymentReturnsCard.Size = New System.Drawing.Size(372, 153)
        Me.PaymentReturnsCard.TabIndex = 2
        '
        'PaymentReturnsTitle
        '
        Me.PaymentReturnsTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentReturnsTitle.AutoEllipsis = True
        Me.PaymentReturnsTitle.BackColor = System.Drawing.Color.Transparent
        Me.PaymentReturnsTitle.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentReturnsTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.PaymentReturnsTitle.Location = New System.Drawing.Point(24, 27)
        Me.PaymentReturnsTitle.Name = "PaymentReturnsTitle"
        Me.PaymentReturnsTitle.Size = New System.Drawing.Size(296, 28)
        Me.PaymentReturnsTitle.TabIndex = 0
        Me.PaymentReturnsTitle.Text = "Sales Return"
        Me.PaymentReturnsTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentReturnsTitle.UseMnemonic = False
        '
        'PaymentReturnsValue
        '
        Me.PaymentReturnsValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentReturnsValue.AutoEllipsis = True
        Me.PaymentReturnsValue.BackColor = System.Drawing.Color.Transparent
        Me.PaymentReturnsValue.Font = New System.Drawing.Font("Segoe UI", 23.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentReturnsValue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.PaymentReturnsValue.Location = New System.Drawing.Point(24, 65)
        Me.PaymentReturnsValue.Name = "PaymentReturnsValue"
        Me.PaymentReturnsValue.Size = New System.Drawing.Size(326, 47)
        Me.PaymentReturnsValue.TabIndex = 1
        Me.PaymentReturnsValue.Text = "—"
        Me.PaymentReturnsValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentReturnsValue.UseMnemonic = False
        '
        'PaymentFiltersPanel
        '
        Me.PaymentFiltersPanel.Controls.Add(Me.ShiftLabel)
        Me.PaymentFiltersPanel.Controls.Add(Me.ShiftCombo)
        Me.PaymentFiltersPanel.Controls.Add(Me.UserLabel)
        Me.PaymentFiltersPanel.Controls.Add(Me.UserCombo)
        Me.PaymentFiltersPanel.Controls.Add(Me.ApplyPaymentButton)
        Me.PaymentFiltersPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PaymentFiltersPanel.Location = New System.Drawing.Point(30, 122)
        Me.PaymentFiltersPanel.Name = "PaymentFiltersPanel"
        Me.PaymentFiltersPanel.Size = New System.Drawing.Size(1404, 65)
        Me.PaymentFiltersPanel.TabIndex = 2
        '
        'ShiftLabel
        '
        Me.ShiftLabel.AutoEllipsis = True
        Me.ShiftLabel.BackColor = System.Drawing.Color.Transparent
        Me.ShiftLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ShiftLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.ShiftLabel.Location = New System.Drawing.Point(0, 0)
        Me.ShiftLabel.Name = "ShiftLabel"
        Me.ShiftLabel.Size = New System.Drawing.Size(232, 21)
        Me.ShiftLabel.TabIndex = 0
        Me.ShiftLabel.Text = "Shift"
        Me.ShiftLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShiftLabel.UseMnemonic = False
        '
        'ShiftCombo
        '
        Me.ShiftCombo.BackColor = System.Drawing.Color.Azure
        Me.ShiftCombo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ShiftCombo.DropDownHeight = 245
        Me.ShiftCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShiftCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShiftCombo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ShiftCombo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.ShiftCombo.IntegralHeight = False
        Me.ShiftCombo.ItemHeight = 19
        Me.ShiftCombo.Location = New System.Drawing.Point(0, 23)
        Me.ShiftCombo.Name = "ShiftCombo"
        Me.ShiftCombo.Size = New System.Drawing.Size(248, 25)
        Me.ShiftCombo.TabIndex = 1
        '
        'UserLabel
        '
        Me.UserLabel.AutoEllipsis = True
        Me.UserLabel.BackColor = System.Drawing.Color.Transparent
        Me.UserLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UserLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.UserLabel.Location = New System.Drawing.Point(260, 0)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Size = New System.Drawing.Size(218, 21)
        Me.UserLabel.TabIndex = 2
        Me.UserLabel.Text = "User"
        Me.UserLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UserLabel.UseMnemonic = False
        '
        'UserCombo
        '
        Me.UserCombo.BackColor = System.Drawing.Color.Azure
        Me.UserCombo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.UserCombo.DropDownHeight = 245
        Me.UserCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserCombo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.UserCombo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.UserCombo.IntegralHeight = False
        Me.UserCombo.ItemHeight = 19
        Me.UserCombo.Location = New System.Drawing.Point(260, 23)
        Me.UserCombo.Name = "UserCombo"
        Me.UserCombo.Size = New System.Drawing.Size(206, 25)
        Me.UserCombo.TabIndex = 3
        '
        'ApplyPaymentButton
        '
        Me.ApplyPaymentButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.ApplyPaymentButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ApplyPaymentButton.FlatAppearance.BorderSize = 0
        Me.ApplyPaymentButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(11, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.ApplyPaymentButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ApplyPaymentButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ApplyPaymentButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ApplyPaymentButton.ForeColor = System.Drawing.Color.White
        Me.ApplyPaymentButton.Location = New System.Drawing.Point(480, 19)
        Me.ApplyPaymentButton.Name = "ApplyPaymentButton"
        Me.ApplyPaymentButton.Size = New System.Drawing.Size(110, 32)
        Me.ApplyPaymentButton.TabIndex = 2
        Me.ApplyPaymentButton.Text = "Apply filters"
        Me.ApplyPaymentButton.UseVisualStyleBackColor = False
        '
        'PaymentPeriodFilters
        '
        Me.PaymentPeriodFilters.Controls.Add(Me.PaymentStatusLabel)
        Me.PaymentPeriodFilters.Controls.Add(Me.PaymentScopeFilters)
        Me.PaymentPeriodFilters.Controls.Add(Me.PaymentPeriodStrip)
        Me.PaymentPeriodFilters.Controls.Add(Me.PaymentCustomRangePanel)
        Me.PaymentPeriodFilters.Dock = System.Windows.Forms.DockStyle.Top
        Me.PaymentPeriodFilters.Location = New System.Drawing.Point(30, 0)
        Me.PaymentPeriodFilters.Margin = New System.Windows.Forms.Padding(0)
        Me.PaymentPeriodFilters.Name = "PaymentPeriodFilters"
        Me.PaymentPeriodFilters.Size = New System.Drawing.Size(1404, 122)
        Me.PaymentPeriodFilters.TabIndex = 0
        '
        'PaymentStatusLabel
        '
        Me.PaymentStatusLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.StatusBar
        Me.PaymentStatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentStatusLabel.AutoEllipsis = True
        Me.PaymentStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.PaymentStatusLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PaymentStatusLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.PaymentStatusLabel.Location = New System.Drawing.Point(0, 1)
        Me.PaymentStatusLabel.Name = "PaymentStatusLabel"
        Me.PaymentStatusLabel.Size = New System.Drawing.Size(1404, 28)
        Me.PaymentStatusLabel.TabIndex = 0
        Me.PaymentStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentStatusLabel.UseMnemonic = False
        '
        'PaymentScopeFilters
        '
        Me.PaymentScopeFilters.Controls.Add(Me.PaymentBranchCombo)
        Me.PaymentScopeFilters.Controls.Add(Me.PaymentRangeLabel)
        Me.PaymentScopeFilters.Location = New System.Drawing.Point(563, 33)
        Me.PaymentScopeFilters.Margin = New System.Windows.Forms.Padding(0)
        Me.PaymentScopeFilters.Name = "PaymentScopeFilters"
        Me.PaymentScopeFilters.Size = New System.Drawing.Size(238, 85)
        Me.PaymentScopeFilters.TabIndex = 1
        '
        'PaymentBranchCombo
        '
        Me.PaymentBranchCombo.AccessibleName = "Branch"
        Me.PaymentBranchCombo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentBranchCombo.BackColor = System.Drawing.Color.Azure
        Me.PaymentBranchCombo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PaymentBranchCombo.DropDownHeight = 245
        Me.PaymentBranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaymentBranchCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentBranchCombo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.PaymentBranchCombo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.PaymentBranchCombo.IntegralHeight = False
        Me.PaymentBranchCombo.ItemHeight = 19
        Me.PaymentBranchCombo.Location = New System.Drawing.Point(0, 8)
        Me.PaymentBranchCombo.Name = "PaymentBranchCombo"
        Me.PaymentBranchCombo.Size = New System.Drawing.Size(238, 25)
        Me.PaymentBranchCombo.TabIndex = 1
        '
        'PaymentRangeLabel
        '
        Me.PaymentRangeLabel.AccessibleDescription = "Click to choose custom dates."
        Me.PaymentRangeLabel.AccessibleName = "Selected date range"
        Me.PaymentRangeLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentRangeLabel.BackColor = System.Drawing.Color.Transparent
        Me.PaymentRangeLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentRangeLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentRangeLabel.Location = New System.Drawing.Point(0, 35)
        Me.PaymentRangeLabel.Name = "PaymentRangeLabel"
        Me.PaymentRangeLabel.Size = New System.Drawing.Size(238, 34)
        Me.PaymentRangeLabel.TabIndex = 2
        Me.PaymentRangeLabel.Text = "Date range"
        Me.PaymentRangeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentRangeLabel.UseMnemonic = False
        '
        'PaymentPeriodStrip
        '
        Me.PaymentPeriodStrip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentPeriodStrip.Controls.Add(Me.PaymentTodayButton)
        Me.PaymentPeriodStrip.Controls.Add(Me.PaymentYesterdayButton)
        Me.PaymentPeriodStrip.Controls.Add(Me.PaymentLast7DaysButton)
        Me.PaymentPeriodStrip.Controls.Add(Me.PaymentThisMonthButton)
        Me.PaymentPeriodStrip.Controls.Add(Me.PaymentPreviousMonthButton)
        Me.PaymentPeriodStrip.Controls.Add(Me.PaymentCustomDatesButton)
        Me.PaymentPeriodStrip.Location = New System.Drawing.Point(0, 33)
        Me.PaymentPeriodStrip.Name = "PaymentPeriodStrip"
        Me.PaymentPeriodStrip.Size = New System.Drawing.Size(550, 44)
        Me.PaymentPeriodStrip.TabIndex = 1
        '
        'PaymentTodayButton
        '
        Me.PaymentTodayButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentTodayButton.FlatAppearance.BorderSize = 0
        Me.PaymentTodayButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PaymentTodayButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PaymentTodayButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentTodayButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PaymentTodayButton.Location = New System.Drawing.Point(2, 3)
        Me.PaymentTodayButton.Name = "PaymentTodayButton"
        Me.PaymentTodayButton.Size = New System.Drawing.Size(56, 36)
        Me.PaymentTodayButton.TabIndex = 0
        Me.PaymentTodayButton.Tag = "Today"
        Me.PaymentTodayButton.Text = "Today"
        Me.PaymentTodayButton.UseVisualStyleBackColor = False
        '
        'PaymentYesterdayButton
        '
        Me.PaymentYesterdayButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentYesterdayButton.FlatAppearance.BorderSize = 0
        Me.PaymentYesterdayButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PaymentYesterdayButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PaymentYesterdayButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentYesterdayButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PaymentYesterdayButton.Location = New System.Drawing.Point(58, 3)
        Me.PaymentYesterdayButton.Name = "PaymentYesterdayButton"
        Me.PaymentYesterdayButton.Size = New System.Drawing.Size(77, 36)
        Me.PaymentYesterdayButton.TabIndex = 1
        Me.PaymentYesterdayButton.Tag = "Yesterday"
        Me.PaymentYesterdayButton.Text = "Yesterday"
        Me.PaymentYesterdayButton.UseVisualStyleBackColor = False
        '
        'PaymentLast7DaysButton
        '
        Me.PaymentLast7DaysButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.PaymentLast7DaysButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentLast7DaysButton.FlatAppearance.BorderSize = 0
        Me.PaymentLast7DaysButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PaymentLast7DaysButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PaymentLast7DaysButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentLast7DaysButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentLast7DaysButton.ForeColor = System.Drawing.Color.White
        Me.PaymentLast7DaysButton.Location = New System.Drawing.Point(135, 3)
        Me.PaymentLast7DaysButton.Name = "PaymentLast7DaysButton"
        Me.PaymentLast7DaysButton.Size = New System.Drawing.Size(89, 36)
        Me.PaymentLast7DaysButton.TabIndex = 2
        Me.PaymentLast7DaysButton.Tag = "Last7Days"
        Me.PaymentLast7DaysButton.Text = "Last 7 days"
        Me.PaymentLast7DaysButton.UseVisualStyleBackColor = False
        '
        'PaymentThisMonthButton
        '
        Me.PaymentThisMonthButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentThisMonthButton.FlatAppearance.BorderSize = 0
        Me.PaymentThisMonthButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PaymentThisMonthButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PaymentThisMonthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentThisMonthButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PaymentThisMonthButton.Location = New System.Drawing.Point(224, 3)
        Me.PaymentThisMonthButton.Name = "PaymentThisMonthButton"
        Me.PaymentThisMonthButton.Size = New System.Drawing.Size(88, 36)
        Me.PaymentThisMonthButton.TabIndex = 3
        Me.PaymentThisMonthButton.Tag = "ThisMonth"
        Me.PaymentThisMonthButton.Text = "This month"
        Me.PaymentThisMonthButton.UseVisualStyleBackColor = False
        '
        'PaymentPreviousMonthButton
        '
        Me.PaymentPreviousMonthButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentPreviousMonthButton.FlatAppearance.BorderSize = 0
        Me.PaymentPreviousMonthButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PaymentPreviousMonthButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PaymentPreviousMonthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentPreviousMonthButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PaymentPreviousMonthButton.Location = New System.Drawing.Point(312, 3)
        Me.PaymentPreviousMonthButton.Name = "PaymentPreviousMonthButton"
        Me.PaymentPreviousMonthButton.Size = New System.Drawing.Size(128, 36)
        Me.PaymentPreviousMonthButton.TabIndex = 4
        Me.PaymentPreviousMonthButton.Tag = "PreviousMonth"
        Me.PaymentPreviousMonthButton.Text = "Previous month"
        Me.PaymentPreviousMonthButton.UseVisualStyleBackColor = False
        '
        'PaymentCustomDatesButton
        '
        Me.PaymentCustomDatesButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentCustomDatesButton.FlatAppearance.BorderSize = 0
        Me.PaymentCustomDatesButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PaymentCustomDatesButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PaymentCustomDatesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentCustomDatesButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PaymentCustomDatesButton.Location = New System.Drawing.Point(440, 3)
        Me.PaymentCustomDatesButton.Name = "PaymentCustomDatesButton"
        Me.PaymentCustomDatesButton.Size = New System.Drawing.Size(106, 36)
        Me.PaymentCustomDatesButton.TabIndex = 5
        Me.PaymentCustomDatesButton.Tag = "CustomDates"
        Me.PaymentCustomDatesButton.Text = "Custom dates"
        Me.PaymentCustomDatesButton.UseVisualStyleBackColor = False
        '
        'PaymentCustomRangePanel
        '
        Me.PaymentCustomRangePanel.Controls.Add(Me.PaymentFromLabel)
        Me.PaymentCustomRangePanel.Controls.Add(Me.PaymentFromPicker)
        Me.PaymentCustomRangePanel.Controls.Add(Me.PaymentToLabel)
        Me.PaymentCustomRangePanel.Controls.Add(Me.PaymentToPicker)
        Me.PaymentCustomRangePanel.Controls.Add(Me.PaymentApplyDatesButton)
        Me.PaymentCustomRangePanel.Location = New System.Drawing.Point(0, 82)
        Me.PaymentCustomRangePanel.Name = "PaymentCustomRangePanel"
        Me.PaymentCustomRangePanel.Size = New System.Drawing.Size(550, 36)
        Me.PaymentCustomRangePanel.TabIndex = 3
        '
        'PaymentFromLabel
        '
        Me.PaymentFromLabel.AutoEllipsis = True
        Me.PaymentFromLabel.BackColor = System.Drawing.Color.Transparent
        Me.PaymentFromLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentFromLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.PaymentFromLabel.Location = New System.Drawing.Point(1, 2)
        Me.PaymentFromLabel.Name = "PaymentFromLabel"
        Me.PaymentFromLabel.Size = New System.Drawing.Size(38, 29)
        Me.PaymentFromLabel.TabIndex = 0
        Me.PaymentFromLabel.Text = "From"
        Me.PaymentFromLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentFromLabel.UseMnemonic = False
        '
        'PaymentFromPicker
        '
        Me.PaymentFromPicker.AccessibleName = "Start date"
        Me.PaymentFromPicker.CustomFormat = "dd MMM yyyy"
        Me.PaymentFromPicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.PaymentFromPicker.Location = New System.Drawing.Point(42, 3)
        Me.PaymentFromPicker.Name = "PaymentFromPicker"
        Me.PaymentFromPicker.Size = New System.Drawing.Size(130, 23)
        Me.PaymentFromPicker.TabIndex = 0
        '
        'PaymentToLabel
        '
        Me.PaymentToLabel.AutoEllipsis = True
        Me.PaymentToLabel.BackColor = System.Drawing.Color.Transparent
        Me.PaymentToLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.PaymentToLabel.Location = New System.Drawing.Point(185, 2)
        Me.PaymentToLabel.Name = "PaymentToLabel"
        Me.PaymentToLabel.Size = New System.Drawing.Size(23, 29)
        Me.PaymentToLabel.TabIndex = 1
        Me.PaymentToLabel.Text = "To"
        Me.PaymentToLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentToLabel.UseMnemonic = False
        '
        'PaymentToPicker
        '
        Me.PaymentToPicker.AccessibleName = "End date"
        Me.PaymentToPicker.CustomFormat = "dd MMM yyyy"
        Me.PaymentToPicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.PaymentToPicker.Location = New System.Drawing.Point(214, 3)
        Me.PaymentToPicker.Name = "PaymentToPicker"
        Me.PaymentToPicker.Size = New System.Drawing.Size(130, 23)
        Me.PaymentToPicker.TabIndex = 1
        '
        'PaymentApplyDatesButton
        '
        Me.PaymentApplyDatesButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.PaymentApplyDatesButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentApplyDatesButton.FlatAppearance.BorderSize = 0
        Me.PaymentApplyDatesButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(11, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.PaymentApplyDatesButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.PaymentApplyDatesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentApplyDatesButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PaymentApplyDatesButton.ForeColor = System.Drawing.Color.White
        Me.PaymentApplyDatesButton.Location = New System.Drawing.Point(355, 0)
        Me.PaymentApplyDatesButton.Name = "PaymentApplyDatesButton"
        Me.PaymentApplyDatesButton.Size = New System.Drawing.Size(102, 31)
        Me.PaymentApplyDatesButton.TabIndex = 2
        Me.PaymentApplyDatesButton.Text = "Apply dates"
        Me.PaymentApplyDatesButton.UseVisualStyleBackColor = False
        '
        'StatementPage
        '
        Me.StatementPage.AutoScroll = True
        Me.StatementPage.AutoScrollMinSize = New System.Drawing.Size(880, 460)
        Me.StatementPage.BackColor = System.Drawing.Color.Azure
        Me.StatementPage.Controls.Add(Me.StatementLayout)
        Me.StatementPage.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatementPage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.StatementPage.Location = New System.Drawing.Point(4, 42)
        Me.StatementPage.Name = "StatementPage"
        Me.StatementPage.Size = New System.Drawing.Size(1464, 730)
        Me.StatementPage.TabIndex = 2
        Me.StatementPage.Text = "Bill-Wise Aging"
        '
        'StatementLayout
        '
        Me.StatementLayout.ColumnCount = 1
        Me.StatementLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementLayout.Controls.Add(Me.StatementFilters, 0, 0)
        Me.StatementLayout.Controls.Add(Me.StatementCards, 0, 1)
        Me.StatementLayout.Controls.Add(Me.StatementToolbar, 0, 2)
        Me.StatementLayout.Controls.Add(Me.StatementBands, 0, 3)
        Me.StatementLayout.Controls.Add(Me.StatementResultsPanel, 0, 4)
        Me.StatementLayout.Controls.Add(Me.StatementStatusLabel, 0, 5)
        Me.StatementLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementLayout.Location = New System.Drawing.Point(0, 0)
        Me.StatementLayout.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementLayout.Name = "StatementLayout"
        Me.StatementLayout.Padding = New System.Windows.Forms.Padding(20, 8, 20, 5)
        Me.StatementLayout.RowCount = 6
        Me.StatementLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.StatementLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.StatementLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.StatementLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.StatementLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.StatementLayout.Size = New System.Drawing.Size(1464, 730)
        Me.StatementLayout.TabIndex = 0
        '
        'StatementFilters
        '
        Me.StatementFilters.ColumnCount = 5
        Me.StatementFilters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 198.0!))
        Me.StatementFilters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.0!))
        Me.StatementFilters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.StatementFilters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.StatementFilters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.StatementFilters.Controls.Add(Me.StatementPartyButtons, 0, 1)
        Me.StatementFilters.Controls.Add(Me.StatementBranchCaption, 1, 0)
        Me.StatementFilters.Controls.Add(Me.StatementEmployeeCaption, 2, 0)
        Me.StatementFilters.Controls.Add(Me.StatementAsAtCaption, 3, 0)
        Me.StatementFilters.Controls.Add(Me.StatementBranchCombo, 1, 1)
        Me.StatementFilters.Controls.Add(Me.StatementEmployeeCombo, 2, 1)
        Me.StatementFilters.Controls.Add(Me.StatementAsAtPicker, 3, 1)
        Me.StatementFilters.Controls.Add(Me.StatementApplyButton, 4, 1)
        Me.StatementFilters.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementFilters.Location = New System.Drawing.Point(20, 8)
        Me.StatementFilters.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.StatementFilters.Name = "StatementFilters"
        Me.StatementFilters.Padding = New System.Windows.Forms.Padding(11, 3, 10, 6)
        Me.StatementFilters.RowCount = 2
        Me.StatementFilters.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.StatementFilters.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementFilters.Size = New System.Drawing.Size(1424, 68)
        Me.StatementFilters.TabIndex = 1
        '
        'StatementPartyButtons
        '
        Me.StatementPartyButtons.ColumnCount = 2
        Me.StatementPartyButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.StatementPartyButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.StatementPartyButtons.Controls.Add(Me.StatementCustomersButton, 0, 0)
        Me.StatementPartyButtons.Controls.Add(Me.StatementSuppliersButton, 1, 0)
        Me.StatementPartyButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementPartyButtons.Location = New System.Drawing.Point(11, 25)
        Me.StatementPartyButtons.Margin = New System.Windows.Forms.Padding(0, 1, 14, 1)
        Me.StatementPartyButtons.Name = "StatementPartyButtons"
        Me.StatementPartyButtons.RowCount = 1
        Me.StatementPartyButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementPartyButtons.Size = New System.Drawing.Size(184, 36)
        Me.StatementPartyButtons.TabIndex = 0
        '
        'StatementCustomersButton
        '
        Me.StatementCustomersButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementCustomersButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementCustomersButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementCustomersButton.FlatAppearance.BorderSize = 0
        Me.StatementCustomersButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementCustomersButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatementCustomersButton.ForeColor = System.Drawing.Color.White
        Me.StatementCustomersButton.Location = New System.Drawing.Point(0, 0)
        Me.StatementCustomersButton.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementCustomersButton.Name = "StatementCustomersButton"
        Me.StatementCustomersButton.Size = New System.Drawing.Size(92, 36)
        Me.StatementCustomersButton.TabIndex = 0
        Me.StatementCustomersButton.Text = "Customers"
        Me.StatementCustomersButton.UseVisualStyleBackColor = False
        '
        'StatementSuppliersButton
        '
        Me.StatementSuppliersButton.BackColor = System.Drawing.Color.Transparent
        Me.StatementSuppliersButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementSuppliersButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementSuppliersButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementSuppliersButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatementSuppliersButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementSuppliersButton.Location = New System.Drawing.Point(92, 0)
        Me.StatementSuppliersButton.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementSuppliersButton.Name = "StatementSuppliersButton"
        Me.StatementSuppliersButton.Size = New System.Drawing.Size(92, 36)
        Me.StatementSuppliersButton.TabIndex = 1
        Me.StatementSuppliersButton.Text = "Suppliers"
        Me.StatementSuppliersButton.UseVisualStyleBackColor = False
        '
        'StatementBranchCaption
        '
        Me.StatementBranchCaption.AutoEllipsis = True
        Me.StatementBranchCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementBranchCaption.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatementBranchCaption.Location = New System.Drawing.Point(209, 3)
        Me.StatementBranchCaption.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementBranchCaption.Name = "StatementBranchCaption"
        Me.StatementBranchCaption.Size = New System.Drawing.Size(424, 21)
        Me.StatementBranchCaption.TabIndex = 1
        Me.StatementBranchCaption.Text = "Branch"
        Me.StatementBranchCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementEmployeeCaption
        '
        Me.StatementEmployeeCaption.AutoEllipsis = True
        Me.StatementEmployeeCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementEmployeeCaption.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatementEmployeeCaption.Location = New System.Drawing.Point(633, 3)
        Me.StatementEmployeeCaption.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementEmployeeCaption.Name = "StatementEmployeeCaption"
        Me.StatementEmployeeCaption.Size = New System.Drawing.Size(380, 21)
        Me.StatementEmployeeCaption.TabIndex = 2
        Me.StatementEmployeeCaption.Text = "Employee"
        Me.StatementEmployeeCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementAsAtCaption
        '
        Me.StatementAsAtCaption.AutoEllipsis = True
        Me.StatementAsAtCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementAsAtCaption.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatementAsAtCaption.Location = New System.Drawing.Point(1013, 3)
        Me.StatementAsAtCaption.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementAsAtCaption.Name = "StatementAsAtCaption"
        Me.StatementAsAtCaption.Size = New System.Drawing.Size(313, 21)
        Me.StatementAsAtCaption.TabIndex = 3
        Me.StatementAsAtCaption.Text = "As at"
        Me.StatementAsAtCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementBranchCombo
        '
        Me.StatementBranchCombo.AccessibleName = "Statement branch"
        Me.StatementBranchCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatementBranchCombo.BackColor = System.Drawing.Color.Azure
        Me.StatementBranchCombo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.StatementBranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatementBranchCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementBranchCombo.FormattingEnabled = True
        Me.StatementBranchCombo.ItemHeight = 23
        Me.StatementBranchCombo.Location = New System.Drawing.Point(209, 28)
        Me.StatementBranchCombo.Margin = New System.Windows.Forms.Padding(0, 0, 12, 0)
        Me.StatementBranchCombo.Name = "StatementBranchCombo"
        Me.StatementBranchCombo.Size = New System.Drawing.Size(412, 29)
        Me.StatementBranchCombo.TabIndex = 1
        '
        'StatementEmployeeCombo
        '
        Me.StatementEmployeeCombo.AccessibleName = "Statement employee"
        Me.StatementEmployeeCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatementEmployeeCombo.BackColor = System.Drawing.Color.Azure
        Me.StatementEmployeeCombo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.StatementEmployeeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatementEmployeeCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementEmployeeCombo.FormattingEnabled = True
        Me.StatementEmployeeCombo.ItemHeight = 23
        Me.StatementEmployeeCombo.Location = New System.Drawing.Point(633, 28)
        Me.StatementEmployeeCombo.Margin = New System.Windows.Forms.Padding(0, 0, 12, 0)
        Me.StatementEmployeeCombo.Name = "StatementEmployeeCombo"
        Me.StatementEmployeeCombo.Size = New System.Drawing.Size(368, 29)
        Me.StatementEmployeeCombo.TabIndex = 2
        '
        'StatementAsAtPicker
        '
        Me.StatementAsAtPicker.AccessibleName = "As at date"
        Me.StatementAsAtPicker.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatementAsAtPicker.CustomFormat = "dd/MM/yyyy"
        Me.StatementAsAtPicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.StatementAsAtPicker.Location = New System.Drawing.Point(1013, 31)
        Me.StatementAsAtPicker.Margin = New System.Windows.Forms.Padding(0, 0, 12, 0)
        Me.StatementAsAtPicker.Name = "StatementAsAtPicker"
        Me.StatementAsAtPicker.Size = New System.Drawing.Size(301, 23)
        Me.StatementAsAtPicker.TabIndex = 3
        '
        'StatementApplyButton
        '
        Me.StatementApplyButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementApplyButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementApplyButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementApplyButton.FlatAppearance.BorderSize = 0
        Me.StatementApplyButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementApplyButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatementApplyButton.ForeColor = System.Drawing.Color.White
        Me.StatementApplyButton.Location = New System.Drawing.Point(1326, 25)
        Me.StatementApplyButton.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.StatementApplyButton.Name = "StatementApplyButton"
        Me.StatementApplyButton.Size = New System.Drawing.Size(88, 36)
        Me.StatementApplyButton.TabIndex = 4
        Me.StatementApplyButton.Text = "Apply"
        Me.StatementApplyButton.UseVisualStyleBackColor = False
        '
        'StatementCards
        '
        Me.StatementCards.ColumnCount = 3
        Me.StatementCards.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.StatementCards.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.0!))
        Me.StatementCards.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.StatementCards.Controls.Add(Me.StatementTotalCard, 0, 0)
        Me.StatementCards.Controls.Add(Me.StatementCountCard, 1, 0)
        Me.StatementCards.Controls.Add(Me.StatementOlderCard, 2, 0)
        Me.StatementCards.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementCards.Location = New System.Drawing.Point(20, 86)
        Me.StatementCards.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.StatementCards.Name = "StatementCards"
        Me.StatementCards.RowCount = 1
        Me.StatementCards.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementCards.Size = New System.Drawing.Size(1424, 96)
        Me.StatementCards.TabIndex = 2
        '
        'StatementTotalCard
        '
        Me.StatementTotalCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementTotalCard.ColumnCount = 1
        Me.StatementTotalCard.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementTotalCard.Controls.Add(Me.StatementTotalCaption, 0, 0)
        Me.StatementTotalCard.Controls.Add(Me.StatementTotalLabel, 0, 1)
        Me.StatementTotalCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementTotalCard.Location = New System.Drawing.Point(0, 0)
        Me.StatementTotalCard.Margin = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.StatementTotalCard.Name = "StatementTotalCard"
        Me.StatementTotalCard.Padding = New System.Windows.Forms.Padding(16, 8, 14, 9)
        Me.StatementTotalCard.RowCount = 2
        Me.StatementTotalCard.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.StatementTotalCard.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementTotalCard.Size = New System.Drawing.Size(492, 96)
        Me.StatementTotalCard.TabIndex = 0
        '
        'StatementTotalCaption
        '
        Me.StatementTotalCaption.AutoEllipsis = True
        Me.StatementTotalCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementTotalCaption.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.StatementTotalCaption.ForeColor = System.Drawing.Color.White
        Me.StatementTotalCaption.Location = New System.Drawing.Point(16, 8)
        Me.StatementTotalCaption.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementTotalCaption.Name = "StatementTotalCaption"
        Me.StatementTotalCaption.Size = New System.Drawing.Size(462, 28)
        Me.StatementTotalCaption.TabIndex = 0
        Me.StatementTotalCaption.Text = "Total outstanding"
        Me.StatementTotalCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementTotalLabel
        '
        Me.StatementTotalLabel.AutoEllipsis = True
        Me.StatementTotalLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementTotalLabel.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Bold)
        Me.StatementTotalLabel.ForeColor = System.Drawing.Color.White
        Me.StatementTotalLabel.Location = New System.Drawing.Point(16, 36)
        Me.StatementTotalLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementTotalLabel.Name = "StatementTotalLabel"
        Me.StatementTotalLabel.Size = New System.Drawing.Size(462, 51)
        Me.StatementTotalLabel.TabIndex = 1
        Me.StatementTotalLabel.Text = "0.000"
        Me.StatementTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementCountCard
        '
        Me.StatementCountCard.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatementCountCard.ColumnCount = 1
        Me.StatementCountCard.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementCountCard.Controls.Add(Me.StatementCountCaption, 0, 0)
        Me.StatementCountCard.Controls.Add(Me.StatementCountLabel, 0, 1)
        Me.StatementCountCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementCountCard.Location = New System.Drawing.Point(504, 0)
        Me.StatementCountCard.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.StatementCountCard.Name = "StatementCountCard"
        Me.StatementCountCard.Padding = New System.Windows.Forms.Padding(16, 8, 14, 9)
        Me.StatementCountCard.RowCount = 2
        Me.StatementCountCard.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.StatementCountCard.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementCountCard.Size = New System.Drawing.Size(429, 96)
        Me.StatementCountCard.TabIndex = 1
        '
        'StatementCountCaption
        '
        Me.StatementCountCaption.AutoEllipsis = True
        Me.StatementCountCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementCountCaption.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.StatementCountCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementCountCaption.Location = New System.Drawing.Point(16, 8)
        Me.StatementCountCaption.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementCountCaption.Name = "StatementCountCaption"
        Me.StatementCountCaption.Size = New System.Drawing.Size(399, 28)
        Me.StatementCountCaption.TabIndex = 0
        Me.StatementCountCaption.Text = "Accounts with a balance"
        Me.StatementCountCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementCountLabel
        '
        Me.StatementCountLabel.AutoEllipsis = True
        Me.StatementCountLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementCountLabel.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Bold)
        Me.StatementCountLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementCountLabel.Location = New System.Drawing.Point(16, 36)
        Me.StatementCountLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementCountLabel.Name = "StatementCountLabel"
        Me.StatementCountLabel.Size = New System.Drawing.Size(399, 51)
        Me.StatementCountLabel.TabIndex = 1
        Me.StatementCountLabel.Text = "0"
        Me.StatementCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementOlderCard
        '
        Me.StatementOlderCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.StatementOlderCard.ColumnCount = 1
        Me.StatementOlderCard.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementOlderCard.Controls.Add(Me.StatementOlderCaption, 0, 0)
        Me.StatementOlderCard.Controls.Add(Me.StatementOver120Label, 0, 1)
        Me.StatementOlderCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementOlderCard.Location = New System.Drawing.Point(945, 0)
        Me.StatementOlderCard.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.StatementOlderCard.Name = "StatementOlderCard"
        Me.StatementOlderCard.Padding = New System.Windows.Forms.Padding(16, 8, 14, 9)
        Me.StatementOlderCard.RowCount = 2
        Me.StatementOlderCard.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.StatementOlderCard.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementOlderCard.Size = New System.Drawing.Size(479, 96)
        Me.StatementOlderCard.TabIndex = 2
        '
        'StatementOlderCaption
        '
        Me.StatementOlderCaption.AutoEllipsis = True
        Me.StatementOlderCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementOlderCaption.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.StatementOlderCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementOlderCaption.Location = New System.Drawing.Point(16, 8)
        Me.StatementOlderCaption.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementOlderCaption.Name = "StatementOlderCaption"
        Me.StatementOlderCaption.Size = New System.Drawing.Size(449, 28)
        Me.StatementOlderCaption.TabIndex = 0
        Me.StatementOlderCaption.Text = "Over 120 days"
        Me.StatementOlderCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementOver120Label
        '
        Me.StatementOver120Label.AutoEllipsis = True
        Me.StatementOver120Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementOver120Label.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Bold)
        Me.StatementOver120Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementOver120Label.Location = New System.Drawing.Point(16, 36)
        Me.StatementOver120Label.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementOver120Label.Name = "StatementOver120Label"
        Me.StatementOver120Label.Size = New System.Drawing.Size(449, 51)
        Me.StatementOver120Label.TabIndex = 1
        Me.StatementOver120Label.Text = "0.000"
        Me.StatementOver120Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementToolbar
        '
        Me.StatementToolbar.ColumnCount = 5
        Me.StatementToolbar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.StatementToolbar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.StatementToolbar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 184.0!))
        Me.StatementToolbar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.StatementToolbar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.StatementToolbar.Controls.Add(Me.StatementSearchCaption, 0, 0)
        Me.StatementToolbar.Controls.Add(Me.StatementSearchBox, 0, 1)
        Me.StatementToolbar.Controls.Add(Me.StatementPartySearchCaption, 1, 0)
        Me.StatementToolbar.Controls.Add(Me.StatementPartySearchBox, 1, 1)
        Me.StatementToolbar.Controls.Add(Me.StatementSortCaption, 2, 0)
        Me.StatementToolbar.Controls.Add(Me.StatementSortCombo, 2, 1)
        Me.StatementToolbar.Controls.Add(Me.StatementPrintButton, 3, 1)
        Me.StatementToolbar.Controls.Add(Me.StatementExcelButton, 4, 1)
        Me.StatementToolbar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementToolbar.Location = New System.Drawing.Point(20, 192)
        Me.StatementToolbar.Margin = New System.Windows.Forms.Padding(0, 0, 0, 8)
        Me.StatementToolbar.Name = "StatementToolbar"
        Me.StatementToolbar.RowCount = 2
        Me.StatementToolbar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.StatementToolbar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementToolbar.Size = New System.Drawing.Size(1424, 56)
        Me.StatementToolbar.TabIndex = 3
        '
        'StatementSearchCaption
        '
        Me.StatementSearchCaption.AutoEllipsis = True
        Me.StatementSearchCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementSearchCaption.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatementSearchCaption.Location = New System.Drawing.Point(0, 0)
        Me.StatementSearchCaption.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementSearchCaption.Name = "StatementSearchCaption"
        Me.StatementSearchCaption.Size = New System.Drawing.Size(522, 21)
        Me.StatementSearchCaption.TabIndex = 0
        Me.StatementSearchCaption.Text = "Search account or employee"
        Me.StatementSearchCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementSearchBox
        '
        Me.StatementSearchBox.AccessibleName = "Search account or employee"
        Me.StatementSearchBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatementSearchBox.BackColor = System.Drawing.Color.Azure
        Me.StatementSearchBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatementSearchBox.Location = New System.Drawing.Point(0, 27)
        Me.StatementSearchBox.Margin = New System.Windows.Forms.Padding(0, 0, 12, 0)
        Me.StatementSearchBox.Name = "StatementSearchBox"
        Me.StatementSearchBox.Size = New System.Drawing.Size(510, 23)
        Me.StatementSearchBox.TabIndex = 0
        '
        'StatementPartySearchCaption
        '
        Me.StatementPartySearchCaption.AutoEllipsis = True
        Me.StatementPartySearchCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementPartySearchCaption.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatementPartySearchCaption.Location = New System.Drawing.Point(522, 0)
        Me.StatementPartySearchCaption.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementPartySearchCaption.Name = "StatementPartySearchCaption"
        Me.StatementPartySearchCaption.Size = New System.Drawing.Size(522, 21)
        Me.StatementPartySearchCaption.TabIndex = 1
        Me.StatementPartySearchCaption.Text = "Search by customer name"
        Me.StatementPartySearchCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementPartySearchBox
        '
        Me.StatementPartySearchBox.AccessibleName = "Search by customer name"
        Me.StatementPartySearchBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatementPartySearchBox.BackColor = System.Drawing.Color.Azure
        Me.StatementPartySearchBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatementPartySearchBox.Location = New System.Drawing.Point(522, 27)
        Me.StatementPartySearchBox.Margin = New System.Windows.Forms.Padding(0, 0, 12, 0)
        Me.StatementPartySearchBox.Name = "StatementPartySearchBox"
        Me.StatementPartySearchBox.Size = New System.Drawing.Size(510, 23)
        Me.StatementPartySearchBox.TabIndex = 1
        '
        'StatementSortCaption
        '
        Me.StatementSortCaption.AutoEllipsis = True
        Me.StatementSortCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementSortCaption.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatementSortCaption.Location = New System.Drawing.Point(1044, 0)
        Me.StatementSortCaption.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementSortCaption.Name = "StatementSortCaption"
        Me.StatementSortCaption.Size = New System.Drawing.Size(184, 21)
        Me.StatementSortCaption.TabIndex = 2
        Me.StatementSortCaption.Text = "Sort by"
        Me.StatementSortCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementSortCombo
        '
        Me.StatementSortCombo.AccessibleName = "Sort accounts"
        Me.StatementSortCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatementSortCombo.BackColor = System.Drawing.Color.Azure
        Me.StatementSortCombo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.StatementSortCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatementSortCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementSortCombo.FormattingEnabled = True
        Me.StatementSortCombo.ItemHeight = 23
        Me.StatementSortCombo.Items.AddRange(New Object() {"Sort: Name", "Highest balance", "Over 120 days"})
        Me.StatementSortCombo.Location = New System.Drawing.Point(1044, 24)
        Me.StatementSortCombo.Margin = New System.Windows.Forms.Padding(0, 0, 12, 0)
        Me.StatementSortCombo.Name = "StatementSortCombo"
        Me.StatementSortCombo.Size = New System.Drawing.Size(172, 29)
        Me.StatementSortCombo.TabIndex = 2
        '
        'StatementPrintButton
        '
        Me.StatementPrintButton.BackColor = System.Drawing.Color.Transparent
        Me.StatementPrintButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementPrintButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementPrintButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementPrintButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatementPrintButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementPrintButton.Location = New System.Drawing.Point(1228, 21)
        Me.StatementPrintButton.Margin = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.StatementPrintButton.Name = "StatementPrintButton"
        Me.StatementPrintButton.Size = New System.Drawing.Size(106, 35)
        Me.StatementPrintButton.TabIndex = 3
        Me.StatementPrintButton.Text = "Print / PDF"
        Me.StatementPrintButton.UseVisualStyleBackColor = False
        '
        'StatementExcelButton
        '
        Me.StatementExcelButton.BackColor = System.Drawing.Color.Transparent
        Me.StatementExcelButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementExcelButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementExcelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementExcelButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatementExcelButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementExcelButton.Location = New System.Drawing.Point(1342, 21)
        Me.StatementExcelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementExcelButton.Name = "StatementExcelButton"
        Me.StatementExcelButton.Size = New System.Drawing.Size(82, 35)
        Me.StatementExcelButton.TabIndex = 4
        Me.StatementExcelButton.Text = "Excel"
        Me.StatementExcelButton.UseVisualStyleBackColor = False
        '
        'StatementBands
        '
        Me.StatementBands.ColumnCount = 7
        Me.StatementBands.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.StatementBands.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.StatementBands.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.StatementBands.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.StatementBands.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.StatementBands.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 117.0!))
        Me.StatementBands.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementBands.Controls.Add(Me.StatementAllButton, 0, 0)
        Me.StatementBands.Controls.Add(Me.StatementAge30Button, 1, 0)
        Me.StatementBands.Controls.Add(Me.StatementAge60Button, 2, 0)
        Me.StatementBands.Controls.Add(Me.StatementAge90Button, 3, 0)
        Me.StatementBands.Controls.Add(Me.StatementAge120Button, 4, 0)
        Me.StatementBands.Controls.Add(Me.StatementOlderButton, 5, 0)
        Me.StatementBands.Controls.Add(Me.StatementCurrencyLabel, 6, 0)
        Me.StatementBands.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementBands.Location = New System.Drawing.Point(20, 257)
        Me.StatementBands.Margin = New System.Windows.Forms.Padding(0, 1, 0, 9)
        Me.StatementBands.Name = "StatementBands"
        Me.StatementBands.RowCount = 1
        Me.StatementBands.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementBands.Size = New System.Drawing.Size(1424, 35)
        Me.StatementBands.TabIndex = 4
        '
        'StatementAllButton
        '
        Me.StatementAllButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementAllButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementAllButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementAllButton.FlatAppearance.BorderSize = 0
        Me.StatementAllButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementAllButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatementAllButton.ForeColor = System.Drawing.Color.White
        Me.StatementAllButton.Location = New System.Drawing.Point(0, 1)
        Me.StatementAllButton.Margin = New System.Windows.Forms.Padding(0, 1, 6, 1)
        Me.StatementAllButton.Name = "StatementAllButton"
        Me.StatementAllButton.Size = New System.Drawing.Size(93, 33)
        Me.StatementAllButton.TabIndex = 0
        Me.StatementAllButton.Text = "All balances"
        Me.StatementAllButton.UseVisualStyleBackColor = False
        '
        'StatementAge30Button
        '
        Me.StatementAge30Button.BackColor = System.Drawing.Color.Transparent
        Me.StatementAge30Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementAge30Button.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementAge30Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementAge30Button.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatementAge30Button.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementAge30Button.Location = New System.Drawing.Point(99, 1)
        Me.StatementAge30Button.Margin = New System.Windows.Forms.Padding(0, 1, 6, 1)
        Me.StatementAge30Button.Name = "StatementAge30Button"
        Me.StatementAge30Button.Size = New System.Drawing.Size(84, 33)
        Me.StatementAge30Button.TabIndex = 1
        Me.StatementAge30Button.Text = "0–30 days"
        Me.StatementAge30Button.UseVisualStyleBackColor = False
        '
        'StatementAge60Button
        '
        Me.StatementAge60Button.BackColor = System.Drawing.Color.Transparent
        Me.StatementAge60Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementAge60Button.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementAge60Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementAge60Button.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatementAge60Button.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementAge60Button.Location = New System.Drawing.Point(189, 1)
        Me.StatementAge60Button.Margin = New System.Windows.Forms.Padding(0, 1, 6, 1)
        Me.StatementAge60Button.Name = "StatementAge60Button"
        Me.StatementAge60Button.Size = New System.Drawing.Size(84, 33)
        Me.StatementAge60Button.TabIndex = 2
        Me.StatementAge60Button.Text = "31–60 days"
        Me.StatementAge60Button.UseVisualStyleBackColor = False
        '
        'StatementAge90Button
        '
        Me.StatementAge90Button.BackColor = System.Drawing.Color.Transparent
        Me.StatementAge90Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementAge90Button.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementAge90Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementAge90Button.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatementAge90Button.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementAge90Button.Location = New System.Drawing.Point(279, 1)
        Me.StatementAge90Button.Margin = New System.Windows.Forms.Padding(0, 1, 6, 1)
        Me.StatementAge90Button.Name = "StatementAge90Button"
        Me.StatementAge90Button.Size = New System.Drawing.Size(84, 33)
        Me.StatementAge90Button.TabIndex = 3
        Me.StatementAge90Button.Text = "61–90 days"
        Me.StatementAge90Button.UseVisualStyleBackColor = False
        '
        'StatementAge120Button
        '
        Me.StatementAge120Button.BackColor = System.Drawing.Color.Transparent
        Me.StatementAge120Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementAge120Button.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementAge120Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementAge120Button.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatementAge120Button.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementAge120Button.Location = New System.Drawing.Point(369, 1)
        Me.StatementAge120Button.Margin = New System.Windows.Forms.Padding(0, 1, 6, 1)
        Me.StatementAge120Button.Name = "StatementAge120Button"
        Me.StatementAge120Button.Size = New System.Drawing.Size(92, 33)
        Me.StatementAge120Button.TabIndex = 4
        Me.StatementAge120Button.Text = "91–120 days"
        Me.StatementAge120Button.UseVisualStyleBackColor = False
        '
        'StatementOlderButton
        '
        Me.StatementOlderButton.BackColor = System.Drawing.Color.Transparent
        Me.StatementOlderButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementOlderButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementOlderButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementOlderButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatementOlderButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementOlderButton.Location = New System.Drawing.Point(467, 1)
        Me.StatementOlderButton.Margin = New System.Windows.Forms.Padding(0, 1, 6, 1)
        Me.StatementOlderButton.Name = "StatementOlderButton"
        Me.StatementOlderButton.Size = New System.Drawing.Size(111, 33)
        Me.StatementOlderButton.TabIndex = 5
        Me.StatementOlderButton.Text = "Over 120 days"
        Me.StatementOlderButton.UseVisualStyleBackColor = False
        '
        'StatementCurrencyLabel
        '
        Me.StatementCurrencyLabel.AutoEllipsis = True
        Me.StatementCurrencyLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementCurrencyLabel.Location = New System.Drawing.Point(584, 0)
        Me.StatementCurrencyLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementCurrencyLabel.Name = "StatementCurrencyLabel"
        Me.StatementCurrencyLabel.Size = New System.Drawing.Size(840, 35)
        Me.StatementCurrencyLabel.TabIndex = 6
        Me.StatementCurrencyLabel.Text = "Amounts in local currency"
        Me.StatementCurrencyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StatementResultsPanel
        '
        Me.StatementResultsPanel.Controls.Add(Me.StatementDetailPanel)
        Me.StatementResultsPanel.Controls.Add(Me.StatementGrid)
        Me.StatementResultsPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementResultsPanel.Location = New System.Drawing.Point(20, 301)
        Me.StatementResultsPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementResultsPanel.Name = "StatementResultsPanel"
        Me.StatementResultsPanel.Size = New System.Drawing.Size(1424, 402)
        Me.StatementResultsPanel.TabIndex = 5
        '
        'StatementDetailPanel
        '
        Me.StatementDetailPanel.ColumnCount = 1
        Me.StatementDetailPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementDetailPanel.Controls.Add(Me.StatementDetailHeader, 0, 0)
        Me.StatementDetailPanel.Controls.Add(Me.StatementDetailScopeLabel, 0, 1)
        Me.StatementDetailPanel.Controls.Add(Me.StatementBillArea, 0, 2)
        Me.StatementDetailPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementDetailPanel.Location = New System.Drawing.Point(0, 0)
        Me.StatementDetailPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementDetailPanel.Name = "StatementDetailPanel"
        Me.StatementDetailPanel.RowCount = 3
        Me.StatementDetailPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.StatementDetailPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.StatementDetailPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementDetailPanel.Size = New System.Drawing.Size(1424, 402)
        Me.StatementDetailPanel.TabIndex = 0
        Me.StatementDetailPanel.Visible = False
        '
        'StatementDetailHeader
        '
        Me.StatementDetailHeader.ColumnCount = 3
        Me.StatementDetailHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 149.0!))
        Me.StatementDetailHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementDetailHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 146.0!))
        Me.StatementDetailHeader.Controls.Add(Me.StatementDetailBackButton, 0, 0)
        Me.StatementDetailHeader.Controls.Add(Me.StatementDetailTitle, 1, 0)
        Me.StatementDetailHeader.Controls.Add(Me.StatementAllBillsButton, 2, 0)
        Me.StatementDetailHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementDetailHeader.Location = New System.Drawing.Point(0, 2)
        Me.StatementDetailHeader.Margin = New System.Windows.Forms.Padding(0, 2, 0, 5)
        Me.StatementDetailHeader.Name = "StatementDetailHeader"
        Me.StatementDetailHeader.RowCount = 1
        Me.StatementDetailHeader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.StatementDetailHeader.Size = New System.Drawing.Size(1424, 36)
        Me.StatementDetailHeader.TabIndex = 0
        '
        'StatementDetailBackButton
        '
        Me.StatementDetailBackButton.BackColor = System.Drawing.Color.Transparent
        Me.StatementDetailBackButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementDetailBackButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementDetailBackButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementDetailBackButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatementDetailBackButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementDetailBackButton.Location = New System.Drawing.Point(0, 0)
        Me.StatementDetailBackButton.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementDetailBackButton.Name = "StatementDetailBackButton"
        Me.StatementDetailBackButton.Size = New System.Drawing.Size(149, 36)
        Me.StatementDetailBackButton.TabIndex = 0
        Me.StatementDetailBackButton.Text = "‹  All accounts"
        Me.StatementDetailBackButton.UseVisualStyleBackColor = False
        '
        'StatementDetailTitle
        '
        Me.StatementDetailTitle.AutoEllipsis = True
        Me.StatementDetailTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementDetailTitle.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.StatementDetailTitle.Location = New System.Drawing.Point(159, 0)
        Me.StatementDetailTitle.Margin = New System.Windows.Forms.Padding(10, 0, 6, 0)
        Me.StatementDetailTitle.Name = "StatementDetailTitle"
        Me.StatementDetailTitle.Size = New System.Drawing.Size(1113, 36)
        Me.StatementDetailTitle.TabIndex = 1
        Me.StatementDetailTitle.Text = "Account details"
        Me.StatementDetailTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementAllBillsButton
        '
        Me.StatementAllBillsButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.StatementAllBillsButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementAllBillsButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementAllBillsButton.FlatAppearance.BorderSize = 0
        Me.StatementAllBillsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementAllBillsButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatementAllBillsButton.ForeColor = System.Drawing.Color.White
        Me.StatementAllBillsButton.Location = New System.Drawing.Point(1278, 0)
        Me.StatementAllBillsButton.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementAllBillsButton.Name = "StatementAllBillsButton"
        Me.StatementAllBillsButton.Size = New System.Drawing.Size(146, 36)
        Me.StatementAllBillsButton.TabIndex = 1
        Me.StatementAllBillsButton.Text = "View all invoices"
        Me.StatementAllBillsButton.UseVisualStyleBackColor = False
        '
        'StatementDetailScopeLabel
        '
        Me.StatementDetailScopeLabel.AutoEllipsis = True
        Me.StatementDetailScopeLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementDetailScopeLabel.Location = New System.Drawing.Point(0, 43)
        Me.StatementDetailScopeLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementDetailScopeLabel.Name = "StatementDetailScopeLabel"
        Me.StatementDetailScopeLabel.Size = New System.Drawing.Size(1424, 26)
        Me.StatementDetailScopeLabel.TabIndex = 1
        Me.StatementDetailScopeLabel.Text = "Aging breakdown"
        Me.StatementDetailScopeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatementBillArea
        '
        Me.StatementBillArea.Controls.Add(Me.StatementDetailGrid)
        Me.StatementBillArea.Controls.Add(Me.StatementBreakdownGrid)
        Me.StatementBillArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementBillArea.Location = New System.Drawing.Point(0, 69)
        Me.StatementBillArea.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementBillArea.Name = "StatementBillArea"
        Me.StatementBillArea.Size = New System.Drawing.Size(1424, 333)
        Me.StatementBillArea.TabIndex = 2
        '
        'StatementDetailGrid
        '
        Me.StatementDetailGrid.AccessibleName = "Outstanding invoice details"
        Me.StatementDetailGrid.AllowUserToAddRows = False
        Me.StatementDetailGrid.AllowUserToDeleteRows = False
        Me.StatementDetailGrid.AllowUserToResizeRows = False
        Me.StatementDetailGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StatementDetailGrid.BackgroundColor = System.Drawing.Color.Azure
        Me.StatementDetailGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StatementDetailGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.StatementDetailGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        BillHeaderStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        BillHeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        BillHeaderStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        BillHeaderStyle.ForeColor = System.Drawing.Color.White
        BillHeaderStyle.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        BillHeaderStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        BillHeaderStyle.SelectionForeColor = System.Drawing.Color.White
        BillHeaderStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StatementDetailGrid.ColumnHeadersDefaultCellStyle = BillHeaderStyle
        Me.StatementDetailGrid.ColumnHeadersHeight = 38
        Me.StatementDetailGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.StatementDetailGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StmtBillDate, Me.StmtBillVoucher, Me.StmtBillReference, Me.StmtBillAmount, Me.StmtBillSettled, Me.StmtBillOutstanding, Me.StmtBillStatus, Me.StmtBillAge})
        BillCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        BillCellStyle.BackColor = System.Drawing.Color.Azure
        BillCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        BillCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        BillCellStyle.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        BillCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        BillCellStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        BillCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StatementDetailGrid.DefaultCellStyle = BillCellStyle
        Me.StatementDetailGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementDetailGrid.EnableHeadersVisualStyles = False
        Me.StatementDetailGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementDetailGrid.Location = New System.Drawing.Point(0, 0)
        Me.StatementDetailGrid.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementDetailGrid.MultiSelect = False
        Me.StatementDetailGrid.Name = "StatementDetailGrid"
        Me.StatementDetailGrid.ReadOnly = True
        Me.StatementDetailGrid.RowHeadersVisible = False
        Me.StatementDetailGrid.RowTemplate.Height = 37
        Me.StatementDetailGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StatementDetailGrid.Size = New System.Drawing.Size(1424, 333)
        Me.StatementDetailGrid.TabIndex = 0
        Me.StatementDetailGrid.Visible = False
        '
        'StmtBillDate
        '
        Me.StmtBillDate.FillWeight = 81.0!
        Me.StmtBillDate.HeaderText = "Date"
        Me.StmtBillDate.MinimumWidth = 75
        Me.StmtBillDate.Name = "StmtBillDate"
        Me.StmtBillDate.ReadOnly = True
        Me.StmtBillDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtBillVoucher
        '
        Me.StmtBillVoucher.FillWeight = 128.0!
        Me.StmtBillVoucher.HeaderText = "Voucher / no."
        Me.StmtBillVoucher.MinimumWidth = 95
        Me.StmtBillVoucher.Name = "StmtBillVoucher"
        Me.StmtBillVoucher.ReadOnly = True
        Me.StmtBillVoucher.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtBillReference
        '
        Me.StmtBillReference.FillWeight = 147.0!
        Me.StmtBillReference.HeaderText = "Branch / reference"
        Me.StmtBillReference.MinimumWidth = 120
        Me.StmtBillReference.Name = "StmtBillReference"
        Me.StmtBillReference.ReadOnly = True
        Me.StmtBillReference.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtBillAmount
        '
        BillAmountStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StmtBillAmount.DefaultCellStyle = BillAmountStyle
        Me.StmtBillAmount.FillWeight = 110.0!
        Me.StmtBillAmount.HeaderText = "Bill amount"
        Me.StmtBillAmount.MinimumWidth = 85
        Me.StmtBillAmount.Name = "StmtBillAmount"
        Me.StmtBillAmount.ReadOnly = True
        Me.StmtBillAmount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtBillSettled
        '
        BillSettledStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StmtBillSettled.DefaultCellStyle = BillSettledStyle
        Me.StmtBillSettled.FillWeight = 91.0!
        Me.StmtBillSettled.HeaderText = "Settled"
        Me.StmtBillSettled.MinimumWidth = 75
        Me.StmtBillSettled.Name = "StmtBillSettled"
        Me.StmtBillSettled.ReadOnly = True
        Me.StmtBillSettled.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtBillOutstanding
        '
        BillOutstandingStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        BillOutstandingStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StmtBillOutstanding.DefaultCellStyle = BillOutstandingStyle
        Me.StmtBillOutstanding.FillWeight = 111.0!
        Me.StmtBillOutstanding.HeaderText = "Outstanding"
        Me.StmtBillOutstanding.MinimumWidth = 95
        Me.StmtBillOutstanding.Name = "StmtBillOutstanding"
        Me.StmtBillOutstanding.ReadOnly = True
        Me.StmtBillOutstanding.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtBillStatus
        '
        Me.StmtBillStatus.FillWeight = 106.0!
        Me.StmtBillStatus.HeaderText = "Status"
        Me.StmtBillStatus.MinimumWidth = 85
        Me.StmtBillStatus.Name = "StmtBillStatus"
        Me.StmtBillStatus.ReadOnly = True
        Me.StmtBillStatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtBillAge
        '
        Me.StmtBillAge.FillWeight = 138.0!
        Me.StmtBillAge.HeaderText = "Days / aging period"
        Me.StmtBillAge.MinimumWidth = 106
        Me.StmtBillAge.Name = "StmtBillAge"
        Me.StmtBillAge.ReadOnly = True
        Me.StmtBillAge.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StatementBreakdownGrid
        '
        Me.StatementBreakdownGrid.AccessibleName = "Account aging breakdown"
        Me.StatementBreakdownGrid.AllowUserToAddRows = False
        Me.StatementBreakdownGrid.AllowUserToDeleteRows = False
        Me.StatementBreakdownGrid.AllowUserToResizeRows = False
        Me.StatementBreakdownGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StatementBreakdownGrid.BackgroundColor = System.Drawing.Color.Azure
        Me.StatementBreakdownGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StatementBreakdownGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.StatementBreakdownGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        BandHeaderStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        BandHeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        BandHeaderStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        BandHeaderStyle.ForeColor = System.Drawing.Color.White
        BandHeaderStyle.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        BandHeaderStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        BandHeaderStyle.SelectionForeColor = System.Drawing.Color.White
        BandHeaderStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StatementBreakdownGrid.ColumnHeadersDefaultCellStyle = BandHeaderStyle
        Me.StatementBreakdownGrid.ColumnHeadersHeight = 38
        Me.StatementBreakdownGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.StatementBreakdownGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StmtBandPeriod, Me.StmtBandOutstanding})
        BandCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        BandCellStyle.BackColor = System.Drawing.Color.Azure
        BandCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        BandCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        BandCellStyle.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        BandCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        BandCellStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        BandCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StatementBreakdownGrid.DefaultCellStyle = BandCellStyle
        Me.StatementBreakdownGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementBreakdownGrid.EnableHeadersVisualStyles = False
        Me.StatementBreakdownGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementBreakdownGrid.Location = New System.Drawing.Point(0, 0)
        Me.StatementBreakdownGrid.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementBreakdownGrid.MultiSelect = False
        Me.StatementBreakdownGrid.Name = "StatementBreakdownGrid"
        Me.StatementBreakdownGrid.ReadOnly = True
        Me.StatementBreakdownGrid.RowHeadersVisible = False
        Me.StatementBreakdownGrid.RowTemplate.Height = 37
        Me.StatementBreakdownGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StatementBreakdownGrid.Size = New System.Drawing.Size(1424, 333)
        Me.StatementBreakdownGrid.TabIndex = 1
        '
        'StmtBandPeriod
        '
        Me.StmtBandPeriod.FillWeight = 220.0!
        Me.StmtBandPeriod.HeaderText = "Aging period"
        Me.StmtBandPeriod.MinimumWidth = 140
        Me.StmtBandPeriod.Name = "StmtBandPeriod"
        Me.StmtBandPeriod.ReadOnly = True
        Me.StmtBandPeriod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtBandOutstanding
        '
        BandOutstandingStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        BandOutstandingStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StmtBandOutstanding.DefaultCellStyle = BandOutstandingStyle
        Me.StmtBandOutstanding.FillWeight = 120.0!
        Me.StmtBandOutstanding.HeaderText = "Outstanding"
        Me.StmtBandOutstanding.MinimumWidth = 116
        Me.StmtBandOutstanding.Name = "StmtBandOutstanding"
        Me.StmtBandOutstanding.ReadOnly = True
        Me.StmtBandOutstanding.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StatementGrid
        '
        Me.StatementGrid.AccessibleName = "Outstanding accounts"
        Me.StatementGrid.AllowUserToAddRows = False
        Me.StatementGrid.AllowUserToDeleteRows = False
        Me.StatementGrid.AllowUserToResizeRows = False
        Me.StatementGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StatementGrid.BackgroundColor = System.Drawing.Color.Azure
        Me.StatementGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StatementGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.StatementGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        StatementHeaderStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        StatementHeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        StatementHeaderStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        StatementHeaderStyle.ForeColor = System.Drawing.Color.White
        StatementHeaderStyle.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        StatementHeaderStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        StatementHeaderStyle.SelectionForeColor = System.Drawing.Color.White
        StatementHeaderStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StatementGrid.ColumnHeadersDefaultCellStyle = StatementHeaderStyle
        Me.StatementGrid.ColumnHeadersHeight = 38
        Me.StatementGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.StatementGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StmtColAccount, Me.StmtColEmployee, Me.StmtColBalance, Me.StmtColAge30, Me.StmtColAge60, Me.StmtColAge90, Me.StmtColAge120, Me.StmtColOlder})
        StatementCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        StatementCellStyle.BackColor = System.Drawing.Color.Azure
        StatementCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        StatementCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        StatementCellStyle.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        StatementCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(239, Byte), Integer))
        StatementCellStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(55, Byte), Integer))
        StatementCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StatementGrid.DefaultCellStyle = StatementCellStyle
        Me.StatementGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementGrid.EnableHeadersVisualStyles = False
        Me.StatementGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.StatementGrid.Location = New System.Drawing.Point(0, 0)
        Me.StatementGrid.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementGrid.MultiSelect = False
        Me.StatementGrid.Name = "StatementGrid"
        Me.StatementGrid.ReadOnly = True
        Me.StatementGrid.RowHeadersVisible = False
        Me.StatementGrid.RowTemplate.Height = 37
        Me.StatementGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StatementGrid.Size = New System.Drawing.Size(1424, 402)
        Me.StatementGrid.TabIndex = 1
        '
        'StmtColAccount
        '
        AccountStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StmtColAccount.DefaultCellStyle = AccountStyle
        Me.StmtColAccount.FillWeight = 245.0!
        Me.StmtColAccount.HeaderText = "Account / Party"
        Me.StmtColAccount.MinimumWidth = 138
        Me.StmtColAccount.Name = "StmtColAccount"
        Me.StmtColAccount.ReadOnly = True
        Me.StmtColAccount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtColEmployee
        '
        Me.StmtColEmployee.FillWeight = 130.0!
        Me.StmtColEmployee.HeaderText = "Employee"
        Me.StmtColEmployee.MinimumWidth = 87
        Me.StmtColEmployee.Name = "StmtColEmployee"
        Me.StmtColEmployee.ReadOnly = True
        Me.StmtColEmployee.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtColBalance
        '
        BalanceStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        BalanceStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StmtColBalance.DefaultCellStyle = BalanceStyle
        Me.StmtColBalance.FillWeight = 110.0!
        Me.StmtColBalance.HeaderText = "Balance"
        Me.StmtColBalance.MinimumWidth = 89
        Me.StmtColBalance.Name = "StmtColBalance"
        Me.StmtColBalance.ReadOnly = True
        Me.StmtColBalance.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtColAge30
        '
        Age30Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StmtColAge30.DefaultCellStyle = Age30Style
        Me.StmtColAge30.FillWeight = 77.0!
        Me.StmtColAge30.HeaderText = "0–30"
        Me.StmtColAge30.MinimumWidth = 64
        Me.StmtColAge30.Name = "StmtColAge30"
        Me.StmtColAge30.ReadOnly = True
        Me.StmtColAge30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtColAge60
        '
        Age60Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StmtColAge60.DefaultCellStyle = Age60Style
        Me.StmtColAge60.FillWeight = 77.0!
        Me.StmtColAge60.HeaderText = "31–60"
        Me.StmtColAge60.MinimumWidth = 64
        Me.StmtColAge60.Name = "StmtColAge60"
        Me.StmtColAge60.ReadOnly = True
        Me.StmtColAge60.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtColAge90
        '
        Age90Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StmtColAge90.DefaultCellStyle = Age90Style
        Me.StmtColAge90.FillWeight = 77.0!
        Me.StmtColAge90.HeaderText = "61–90"
        Me.StmtColAge90.MinimumWidth = 64
        Me.StmtColAge90.Name = "StmtColAge90"
        Me.StmtColAge90.ReadOnly = True
        Me.StmtColAge90.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtColAge120
        '
        Age120Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StmtColAge120.DefaultCellStyle = Age120Style
        Me.StmtColAge120.FillWeight = 77.0!
        Me.StmtColAge120.HeaderText = "91–120"
        Me.StmtColAge120.MinimumWidth = 66
        Me.StmtColAge120.Name = "StmtColAge120"
        Me.StmtColAge120.ReadOnly = True
        Me.StmtColAge120.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StmtColOlder
        '
        OlderStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StmtColOlder.DefaultCellStyle = OlderStyle
        Me.StmtColOlder.FillWeight = 86.0!
        Me.StmtColOlder.HeaderText = "Over 120"
        Me.StmtColOlder.MinimumWidth = 75
        Me.StmtColOlder.Name = "StmtColOlder"
        Me.StmtColOlder.ReadOnly = True
        Me.StmtColOlder.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StatementStatusLabel
        '
        Me.StatementStatusLabel.AutoEllipsis = True
        Me.StatementStatusLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatementStatusLabel.Location = New System.Drawing.Point(20, 703)
        Me.StatementStatusLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.StatementStatusLabel.Name = "StatementStatusLabel"
        Me.StatementStatusLabel.Size = New System.Drawing.Size(1424, 22)
        Me.StatementStatusLabel.TabIndex = 6
        Me.StatementStatusLabel.Text = "Select an account or amount to view invoice details."
        Me.StatementStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabsBar
        '
        Me.TabsBar.Controls.Add(Me.logopnl)
        Me.TabsBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabsBar.Location = New System.Drawing.Point(0, 0)
        Me.TabsBar.Margin = New System.Windows.Forms.Padding(0)
        Me.TabsBar.Name = "TabsBar"
        Me.TabsBar.Size = New System.Drawing.Size(1442, 104)
        Me.TabsBar.TabIndex = 0
        '
        'logopnl
        '
        Me.logopnl.Image = CType(resources.GetObject("logopnl.Image"), System.Drawing.Image)
        Me.logopnl.Location = New System.Drawing.Point(15, 5)
        Me.logopnl.Name = "logopnl"
        Me.logopnl.Size = New System.Drawing.Size(252, 93)
        Me.logopnl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.logopnl.TabIndex = 397
        Me.logopnl.TabStop = False
        Me.logopnl.WaitOnLoad = True
        '
        'HeaderLayout
        '
        Me.HeaderLayout.ColumnCount = 1
        Me.HeaderLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HeaderLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.HeaderLayout.Controls.Add(Me.TabsBar, 0, 0)
        Me.HeaderLayout.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderLayout.Location = New System.Drawing.Point(0, 0)
        Me.HeaderLayout.Name = "HeaderLayout"
        Me.HeaderLayout.Padding = New System.Windows.Forms.Padding(0, 0, 30, 0)
        Me.HeaderLayout.RowCount = 1
        Me.HeaderLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HeaderLayout.Size = New System.Drawing.Size(1472, 104)
        Me.HeaderLayout.TabIndex = 1
        '
        'ModernDashboardFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1472, 880)
        Me.Controls.Add(Me.DashboardTabs)
        Me.Controls.Add(Me.HeaderLayout)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ModernDashboardFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Sales Dashboard"
        Me.DashboardTabs.ResumeLayout(False)
        Me.SalesSummaryPage.ResumeLayout(False)
        Me.OuterScroll.ResumeLayout(False)
        Me.PageContent.ResumeLayout(False)
        Me.ContentDeck.ResumeLayout(False)
        Me.SummaryPanel.ResumeLayout(False)
        Me.ChartCard.ResumeLayout(False)
        Me.ChartHeader.ResumeLayout(False)
        Me.RankingCard.ResumeLayout(False)
        Me.RankingHeader.ResumeLayout(False)
        Me.MetricsPanel.ResumeLayout(False)
        Me.NetCard.ResumeLayout(False)
        Me.SalesCard.ResumeLayout(False)
        Me.ReturnsCard.ResumeLayout(False)
        Me.PeriodFilters.ResumeLayout(False)
        Me.ScopeFilters.ResumeLayout(False)
        Me.PeriodStrip.ResumeLayout(False)
        Me.CustomRangePanel.ResumeLayout(False)
        Me.PaymentModePage.ResumeLayout(False)
        Me.PaymentScroll.ResumeLayout(False)
        Me.PaymentPageContent.ResumeLayout(False)
        Me.PaymentContentDeck.ResumeLayout(False)
        Me.PaymentPanel.ResumeLayout(False)
        Me.PaymentCanvas.ResumeLayout(False)
        CType(Me.PaymentAccountsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PaymentHeader.ResumeLayout(False)
        Me.PaymentMetricsPanel.ResumeLayout(False)
        Me.PaymentNetCard.ResumeLayout(False)
        Me.PaymentSalesCard.ResumeLayout(False)
        Me.PaymentReturnsCard.ResumeLayout(False)
        Me.PaymentFiltersPanel.ResumeLayout(False)
        Me.PaymentPeriodFilters.ResumeLayout(False)
        Me.PaymentScopeFilters.ResumeLayout(False)
        Me.PaymentPeriodStrip.ResumeLayout(False)
        Me.PaymentCustomRangePanel.ResumeLayout(False)
        Me.StatementPage.ResumeLayout(False)
        Me.StatementLayout.ResumeLayout(False)
        Me.StatementFilters.ResumeLayout(False)
        Me.StatementPartyButtons.ResumeLayout(False)
        Me.StatementCards.ResumeLayout(False)
        Me.StatementTotalCard.ResumeLayout(False)
        Me.StatementCountCard.ResumeLayout(False)
        Me.StatementOlderCard.ResumeLayout(False)
        Me.StatementToolbar.ResumeLayout(False)
        Me.StatementToolbar.PerformLayout()
        Me.StatementBands.ResumeLayout(False)
        Me.StatementResultsPanel.ResumeLayout(False)
        Me.StatementDetailPanel.ResumeLayout(False)
        Me.StatementDetailHeader.ResumeLayout(False)
        Me.StatementBillArea.ResumeLayout(False)
        CType(Me.StatementDetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatementBreakdownGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatementGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabsBar.ResumeLayout(False)
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderLayout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
