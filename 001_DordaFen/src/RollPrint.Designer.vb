<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RollPrint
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
        Dim MSVoucherNameLabel As System.Windows.Forms.Label
        Dim MSInvNoLabel As System.Windows.Forms.Label
        Dim MSParytLabel As System.Windows.Forms.Label
        Dim MSTaxNoLabel As System.Windows.Forms.Label
        Dim MSDateLabel As System.Windows.Forms.Label
        Dim MSGrandTotalLabel As System.Windows.Forms.Label
        Dim MSDiscountTotalLabel As System.Windows.Forms.Label
        Dim MSTaxableAmtTotalLabel As System.Windows.Forms.Label
        Dim MSTaxTotalLabel As System.Windows.Forms.Label
        Dim MSNetTotalLabel As System.Windows.Forms.Label
        Dim MSModeOfPaymentLabel As System.Windows.Forms.Label
        Dim MSDateLabel1 As System.Windows.Forms.Label
        Dim PrefixLabel As System.Windows.Forms.Label
        Dim SuffixLabel As System.Windows.Forms.Label
        Dim VCNoHeadLabel As System.Windows.Forms.Label
        Dim ComNameLabel As System.Windows.Forms.Label
        Dim ComTaxNoLabel As System.Windows.Forms.Label
        Dim ComAddressLabel As System.Windows.Forms.Label
        Dim TandCLabel As System.Windows.Forms.Label
        Dim MSNonTaxableValueLabel As System.Windows.Forms.Label
        Dim MSDateTimeLabel As System.Windows.Forms.Label
        Dim MSCollectedAmtLabel As System.Windows.Forms.Label
        Dim MSBalanceAmtLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RollPrint))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Preview = New System.Windows.Forms.PrintPreviewDialog()
        Me.Print = New System.Windows.Forms.PrintDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DefaultPrinter2ComboBox = New System.Windows.Forms.ComboBox()
        Me.DefaultPrinterComboBox = New System.Windows.Forms.ComboBox()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.TransactionsTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TransactionsTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTaxClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.MSInvNoTextBox = New System.Windows.Forms.TextBox()
        Me.MSParytTextBox = New System.Windows.Forms.TextBox()
        Me.MSTaxNoTextBox = New System.Windows.Forms.TextBox()
        Me.MSDateTextBox = New System.Windows.Forms.TextBox()
        Me.MSGrandTotalTextBox = New System.Windows.Forms.TextBox()
        Me.MSDiscountTotalTextBox = New System.Windows.Forms.TextBox()
        Me.MSTaxableAmtTotalTextBox = New System.Windows.Forms.TextBox()
        Me.MSTaxTotalTextBox = New System.Windows.Forms.TextBox()
        Me.MSNetTotalTextBox = New System.Windows.Forms.TextBox()
        Me.MSModeOfPaymentTextBox = New System.Windows.Forms.TextBox()
        Me.MSDateTextBox1 = New System.Windows.Forms.TextBox()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.VoucherHeadTextBox = New System.Windows.Forms.TextBox()
        Me.PrefixTextBox = New System.Windows.Forms.TextBox()
        Me.SuffixTextBox = New System.Windows.Forms.TextBox()
        Me.VCNoHeadTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.ComNameTextBox = New System.Windows.Forms.TextBox()
        Me.ComTaxNoTextBox = New System.Windows.Forms.TextBox()
        Me.ComAddressTextBox = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TandCTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.FillByMSInvNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSInvNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSInvNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSInvNoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMInvNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MInvNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MInvNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMInvNoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.MSNonTaxableValueTextBox = New System.Windows.Forms.TextBox()
        Me.TemplateTxt = New System.Windows.Forms.TextBox()
        Me.MSDateTimeTextBox = New System.Windows.Forms.TextBox()
        Me.MSCollectedAmtTextBox = New System.Windows.Forms.TextBox()
        Me.MSBalanceAmtTextBox = New System.Windows.Forms.TextBox()
        MSVoucherNameLabel = New System.Windows.Forms.Label()
        MSInvNoLabel = New System.Windows.Forms.Label()
        MSParytLabel = New System.Windows.Forms.Label()
        MSTaxNoLabel = New System.Windows.Forms.Label()
        MSDateLabel = New System.Windows.Forms.Label()
        MSGrandTotalLabel = New System.Windows.Forms.Label()
        MSDiscountTotalLabel = New System.Windows.Forms.Label()
        MSTaxableAmtTotalLabel = New System.Windows.Forms.Label()
        MSTaxTotalLabel = New System.Windows.Forms.Label()
        MSNetTotalLabel = New System.Windows.Forms.Label()
        MSModeOfPaymentLabel = New System.Windows.Forms.Label()
        MSDateLabel1 = New System.Windows.Forms.Label()
        PrefixLabel = New System.Windows.Forms.Label()
        SuffixLabel = New System.Windows.Forms.Label()
        VCNoHeadLabel = New System.Windows.Forms.Label()
        ComNameLabel = New System.Windows.Forms.Label()
        ComTaxNoLabel = New System.Windows.Forms.Label()
        ComAddressLabel = New System.Windows.Forms.Label()
        TandCLabel = New System.Windows.Forms.Label()
        MSNonTaxableValueLabel = New System.Windows.Forms.Label()
        MSDateTimeLabel = New System.Windows.Forms.Label()
        MSCollectedAmtLabel = New System.Windows.Forms.Label()
        MSBalanceAmtLabel = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionsTBLBindingNavigator.SuspendLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMSInvNoToolStrip.SuspendLayout()
        Me.FillByMInvNoToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MSVoucherNameLabel
        '
        MSVoucherNameLabel.AutoSize = True
        MSVoucherNameLabel.Location = New System.Drawing.Point(703, 122)
        MSVoucherNameLabel.Name = "MSVoucherNameLabel"
        MSVoucherNameLabel.Size = New System.Drawing.Size(47, 13)
        MSVoucherNameLabel.TabIndex = 389
        MSVoucherNameLabel.Text = "Voucher"
        '
        'MSInvNoLabel
        '
        MSInvNoLabel.AutoSize = True
        MSInvNoLabel.Location = New System.Drawing.Point(693, 229)
        MSInvNoLabel.Name = "MSInvNoLabel"
        MSInvNoLabel.Size = New System.Drawing.Size(42, 13)
        MSInvNoLabel.TabIndex = 390
        MSInvNoLabel.Text = "Invoice"
        '
        'MSParytLabel
        '
        MSParytLabel.AutoSize = True
        MSParytLabel.Location = New System.Drawing.Point(719, 175)
        MSParytLabel.Name = "MSParytLabel"
        MSParytLabel.Size = New System.Drawing.Size(31, 13)
        MSParytLabel.TabIndex = 391
        MSParytLabel.Text = "Party"
        '
        'MSTaxNoLabel
        '
        MSTaxNoLabel.AutoSize = True
        MSTaxNoLabel.Location = New System.Drawing.Point(708, 200)
        MSTaxNoLabel.Name = "MSTaxNoLabel"
        MSTaxNoLabel.Size = New System.Drawing.Size(42, 13)
        MSTaxNoLabel.TabIndex = 392
        MSTaxNoLabel.Text = "Tax No"
        '
        'MSDateLabel
        '
        MSDateLabel.AutoSize = True
        MSDateLabel.Location = New System.Drawing.Point(-230, -97)
        MSDateLabel.Name = "MSDateLabel"
        MSDateLabel.Size = New System.Drawing.Size(49, 13)
        MSDateLabel.TabIndex = 393
        MSDateLabel.Text = "MSDate:"
        '
        'MSGrandTotalLabel
        '
        MSGrandTotalLabel.AutoSize = True
        MSGrandTotalLabel.Location = New System.Drawing.Point(581, 370)
        MSGrandTotalLabel.Name = "MSGrandTotalLabel"
        MSGrandTotalLabel.Size = New System.Drawing.Size(82, 13)
        MSGrandTotalLabel.TabIndex = 394
        MSGrandTotalLabel.Text = "MSGrand Total:"
        '
        'MSDiscountTotalLabel
        '
        MSDiscountTotalLabel.AutoSize = True
        MSDiscountTotalLabel.Location = New System.Drawing.Point(568, 396)
        MSDiscountTotalLabel.Name = "MSDiscountTotalLabel"
        MSDiscountTotalLabel.Size = New System.Drawing.Size(95, 13)
        MSDiscountTotalLabel.TabIndex = 395
        MSDiscountTotalLabel.Text = "MSDiscount Total:"
        '
        'MSTaxableAmtTotalLabel
        '
        MSTaxableAmtTotalLabel.AutoSize = True
        MSTaxableAmtTotalLabel.Location = New System.Drawing.Point(551, 441)
        MSTaxableAmtTotalLabel.Name = "MSTaxableAmtTotalLabel"
        MSTaxableAmtTotalLabel.Size = New System.Drawing.Size(112, 13)
        MSTaxableAmtTotalLabel.TabIndex = 396
        MSTaxableAmtTotalLabel.Text = "MSTaxable Amt Total:"
        '
        'MSTaxTotalLabel
        '
        MSTaxTotalLabel.AutoSize = True
        MSTaxTotalLabel.Location = New System.Drawing.Point(592, 467)
        MSTaxTotalLabel.Name = "MSTaxTotalLabel"
        MSTaxTotalLabel.Size = New System.Drawing.Size(71, 13)
        MSTaxTotalLabel.TabIndex = 397
        MSTaxTotalLabel.Text = "MSTax Total:"
        '
        'MSNetTotalLabel
        '
        MSNetTotalLabel.AutoSize = True
        MSNetTotalLabel.Location = New System.Drawing.Point(593, 493)
        MSNetTotalLabel.Name = "MSNetTotalLabel"
        MSNetTotalLabel.Size = New System.Drawing.Size(70, 13)
        MSNetTotalLabel.TabIndex = 398
        MSNetTotalLabel.Text = "MSNet Total:"
        '
        'MSModeOfPaymentLabel
        '
        MSModeOfPaymentLabel.AutoSize = True
        MSModeOfPaymentLabel.Location = New System.Drawing.Point(719, 148)
        MSModeOfPaymentLabel.Name = "MSModeOfPaymentLabel"
        MSModeOfPaymentLabel.Size = New System.Drawing.Size(31, 13)
        MSModeOfPaymentLabel.TabIndex = 399
        MSModeOfPaymentLabel.Text = "MOP"
        '
        'MSDateLabel1
        '
        MSDateLabel1.AutoSize = True
        MSDateLabel1.Location = New System.Drawing.Point(552, 148)
        MSDateLabel1.Name = "MSDateLabel1"
        MSDateLabel1.Size = New System.Drawing.Size(30, 13)
        MSDateLabel1.TabIndex = 400
        MSDateLabel1.Text = "Date"
        '
        'PrefixLabel
        '
        PrefixLabel.AutoSize = True
        PrefixLabel.Location = New System.Drawing.Point(591, 229)
        PrefixLabel.Name = "PrefixLabel"
        PrefixLabel.Size = New System.Drawing.Size(36, 13)
        PrefixLabel.TabIndex = 403
        PrefixLabel.Text = "Prefix:"
        '
        'SuffixLabel
        '
        SuffixLabel.AutoSize = True
        SuffixLabel.Location = New System.Drawing.Point(802, 229)
        SuffixLabel.Name = "SuffixLabel"
        SuffixLabel.Size = New System.Drawing.Size(36, 13)
        SuffixLabel.TabIndex = 404
        SuffixLabel.Text = "Suffix:"
        '
        'VCNoHeadLabel
        '
        VCNoHeadLabel.AutoSize = True
        VCNoHeadLabel.Location = New System.Drawing.Point(450, 229)
        VCNoHeadLabel.Name = "VCNoHeadLabel"
        VCNoHeadLabel.Size = New System.Drawing.Size(67, 13)
        VCNoHeadLabel.TabIndex = 405
        VCNoHeadLabel.Text = "VCNo Head:"
        '
        'ComNameLabel
        '
        ComNameLabel.AutoSize = True
        ComNameLabel.Location = New System.Drawing.Point(695, 37)
        ComNameLabel.Name = "ComNameLabel"
        ComNameLabel.Size = New System.Drawing.Size(62, 13)
        ComNameLabel.TabIndex = 407
        ComNameLabel.Text = "Com Name:"
        '
        'ComTaxNoLabel
        '
        ComTaxNoLabel.AutoSize = True
        ComTaxNoLabel.Location = New System.Drawing.Point(688, 63)
        ComTaxNoLabel.Name = "ComTaxNoLabel"
        ComTaxNoLabel.Size = New System.Drawing.Size(69, 13)
        ComTaxNoLabel.TabIndex = 408
        ComTaxNoLabel.Text = "Com Tax No:"
        '
        'ComAddressLabel
        '
        ComAddressLabel.AutoSize = True
        ComAddressLabel.Location = New System.Drawing.Point(681, 93)
        ComAddressLabel.Name = "ComAddressLabel"
        ComAddressLabel.Size = New System.Drawing.Size(72, 13)
        ComAddressLabel.TabIndex = 409
        ComAddressLabel.Text = "Com Address:"
        '
        'TandCLabel
        '
        TandCLabel.AutoSize = True
        TandCLabel.Location = New System.Drawing.Point(422, 505)
        TandCLabel.Name = "TandCLabel"
        TandCLabel.Size = New System.Drawing.Size(45, 13)
        TandCLabel.TabIndex = 411
        TandCLabel.Text = "Tand C:"
        '
        'MSNonTaxableValueLabel
        '
        MSNonTaxableValueLabel.AutoSize = True
        MSNonTaxableValueLabel.Location = New System.Drawing.Point(546, 419)
        MSNonTaxableValueLabel.Name = "MSNonTaxableValueLabel"
        MSNonTaxableValueLabel.Size = New System.Drawing.Size(117, 13)
        MSNonTaxableValueLabel.TabIndex = 420
        MSNonTaxableValueLabel.Text = "MSNon Taxable Value:"
        '
        'MSDateTimeLabel
        '
        MSDateTimeLabel.AutoSize = True
        MSDateTimeLabel.Location = New System.Drawing.Point(786, 366)
        MSDateTimeLabel.Name = "MSDateTimeLabel"
        MSDateTimeLabel.Size = New System.Drawing.Size(75, 13)
        MSDateTimeLabel.TabIndex = 422
        MSDateTimeLabel.Text = "MSDate Time:"
        '
        'MSCollectedAmtLabel
        '
        MSCollectedAmtLabel.AutoSize = True
        MSCollectedAmtLabel.Location = New System.Drawing.Point(845, 458)
        MSCollectedAmtLabel.Name = "MSCollectedAmtLabel"
        MSCollectedAmtLabel.Size = New System.Drawing.Size(91, 13)
        MSCollectedAmtLabel.TabIndex = 423
        MSCollectedAmtLabel.Text = "MSCollected Amt:"
        '
        'MSBalanceAmtLabel
        '
        MSBalanceAmtLabel.AutoSize = True
        MSBalanceAmtLabel.Location = New System.Drawing.Point(850, 489)
        MSBalanceAmtLabel.Name = "MSBalanceAmtLabel"
        MSBalanceAmtLabel.Size = New System.Drawing.Size(86, 13)
        MSBalanceAmtLabel.TabIndex = 424
        MSBalanceAmtLabel.Text = "MSBalance Amt:"
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        '
        'Preview
        '
        Me.Preview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.Preview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.Preview.ClientSize = New System.Drawing.Size(400, 300)
        Me.Preview.Enabled = True
        Me.Preview.Icon = CType(resources.GetObject("Preview.Icon"), System.Drawing.Icon)
        Me.Preview.Name = "PrintPreviewDialog1"
        Me.Preview.Visible = False
        '
        'Print
        '
        Me.Print.UseEXDialog = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(12, 75)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(382, 29)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Test Print"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DefaultPrinter2ComboBox
        '
        Me.DefaultPrinter2ComboBox.FormattingEnabled = True
        Me.DefaultPrinter2ComboBox.Location = New System.Drawing.Point(101, 39)
        Me.DefaultPrinter2ComboBox.Name = "DefaultPrinter2ComboBox"
        Me.DefaultPrinter2ComboBox.Size = New System.Drawing.Size(293, 21)
        Me.DefaultPrinter2ComboBox.TabIndex = 386
        '
        'DefaultPrinterComboBox
        '
        Me.DefaultPrinterComboBox.FormattingEnabled = True
        Me.DefaultPrinterComboBox.Location = New System.Drawing.Point(101, 12)
        Me.DefaultPrinterComboBox.Name = "DefaultPrinterComboBox"
        Me.DefaultPrinterComboBox.Size = New System.Drawing.Size(293, 21)
        Me.DefaultPrinterComboBox.TabIndex = 384
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Me.TransactionsTBLTableAdapter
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
        'TransactionsTBLBindingNavigator
        '
        Me.TransactionsTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TransactionsTBLBindingNavigator.BindingSource = Me.TransactionsTBLBindingSource
        Me.TransactionsTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TransactionsTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TransactionsTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionsTBLBindingNavigatorSaveItem})
        Me.TransactionsTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TransactionsTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TransactionsTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TransactionsTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TransactionsTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TransactionsTBLBindingNavigator.Name = "TransactionsTBLBindingNavigator"
        Me.TransactionsTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TransactionsTBLBindingNavigator.Size = New System.Drawing.Size(829, 25)
        Me.TransactionsTBLBindingNavigator.TabIndex = 389
        Me.TransactionsTBLBindingNavigator.Text = "BindingNavigator1"
        Me.TransactionsTBLBindingNavigator.Visible = False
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
        'TransactionsTBLBindingNavigatorSaveItem
        '
        Me.TransactionsTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TransactionsTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("TransactionsTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TransactionsTBLBindingNavigatorSaveItem.Name = "TransactionsTBLBindingNavigatorSaveItem"
        Me.TransactionsTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TransactionsTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn32, Me.MTaxClass, Me.DataGridViewTextBoxColumn50})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(425, 261)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.ReadOnly = True
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(375, 84)
        Me.TransactionsTBLDataGridView.TabIndex = 389
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn16.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "MQty"
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn29.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 30
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "MRate"
        DataGridViewCellStyle2.Format = "n3"
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn32.HeaderText = "MRate"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 60
        '
        'MTaxClass
        '
        Me.MTaxClass.DataPropertyName = "MTaxClass"
        Me.MTaxClass.HeaderText = "MTaxClass"
        Me.MTaxClass.Name = "MTaxClass"
        Me.MTaxClass.ReadOnly = True
        Me.MTaxClass.Width = 60
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MNetTotal"
        DataGridViewCellStyle3.Format = "n3"
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn50.HeaderText = "MNetTotal"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Width = 60
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        '
        'MSInvNoTextBox
        '
        Me.MSInvNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSInvNo", True))
        Me.MSInvNoTextBox.Location = New System.Drawing.Point(637, 226)
        Me.MSInvNoTextBox.Name = "MSInvNoTextBox"
        Me.MSInvNoTextBox.Size = New System.Drawing.Size(107, 20)
        Me.MSInvNoTextBox.TabIndex = 391
        '
        'MSParytTextBox
        '
        Me.MSParytTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSParyt", True))
        Me.MSParytTextBox.Location = New System.Drawing.Point(425, 171)
        Me.MSParytTextBox.Name = "MSParytTextBox"
        Me.MSParytTextBox.Size = New System.Drawing.Size(334, 20)
        Me.MSParytTextBox.TabIndex = 392
        '
        'MSTaxNoTextBox
        '
        Me.MSTaxNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSTaxNo", True))
        Me.MSTaxNoTextBox.Location = New System.Drawing.Point(425, 197)
        Me.MSTaxNoTextBox.Name = "MSTaxNoTextBox"
        Me.MSTaxNoTextBox.Size = New System.Drawing.Size(334, 20)
        Me.MSTaxNoTextBox.TabIndex = 393
        '
        'MSDateTextBox
        '
        Me.MSDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSDate", True))
        Me.MSDateTextBox.Location = New System.Drawing.Point(-175, -100)
        Me.MSDateTextBox.Name = "MSDateTextBox"
        Me.MSDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSDateTextBox.TabIndex = 394
        '
        'MSGrandTotalTextBox
        '
        Me.MSGrandTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSGrandTotal", True))
        Me.MSGrandTotalTextBox.Location = New System.Drawing.Point(669, 367)
        Me.MSGrandTotalTextBox.Name = "MSGrandTotalTextBox"
        Me.MSGrandTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSGrandTotalTextBox.TabIndex = 395
        '
        'MSDiscountTotalTextBox
        '
        Me.MSDiscountTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSDiscountTotal", True))
        Me.MSDiscountTotalTextBox.Location = New System.Drawing.Point(669, 393)
        Me.MSDiscountTotalTextBox.Name = "MSDiscountTotalTextBox"
        Me.MSDiscountTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSDiscountTotalTextBox.TabIndex = 396
        '
        'MSTaxableAmtTotalTextBox
        '
        Me.MSTaxableAmtTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSTaxableAmtTotal", True))
        Me.MSTaxableAmtTotalTextBox.Location = New System.Drawing.Point(669, 438)
        Me.MSTaxableAmtTotalTextBox.Name = "MSTaxableAmtTotalTextBox"
        Me.MSTaxableAmtTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSTaxableAmtTotalTextBox.TabIndex = 397
        '
        'MSTaxTotalTextBox
        '
        Me.MSTaxTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSTaxTotal", True))
        Me.MSTaxTotalTextBox.Location = New System.Drawing.Point(669, 464)
        Me.MSTaxTotalTextBox.Name = "MSTaxTotalTextBox"
        Me.MSTaxTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSTaxTotalTextBox.TabIndex = 398
        '
        'MSNetTotalTextBox
        '
        Me.MSNetTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSNetTotal", True))
        Me.MSNetTotalTextBox.Location = New System.Drawing.Point(669, 490)
        Me.MSNetTotalTextBox.Name = "MSNetTotalTextBox"
        Me.MSNetTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSNetTotalTextBox.TabIndex = 399
        '
        'MSModeOfPaymentTextBox
        '
        Me.MSModeOfPaymentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSModeOfPayment", True))
        Me.MSModeOfPaymentTextBox.Location = New System.Drawing.Point(592, 145)
        Me.MSModeOfPaymentTextBox.Name = "MSModeOfPaymentTextBox"
        Me.MSModeOfPaymentTextBox.Size = New System.Drawing.Size(167, 20)
        Me.MSModeOfPaymentTextBox.TabIndex = 400
        '
        'MSDateTextBox1
        '
        Me.MSDateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSDate", True))
        Me.MSDateTextBox1.Location = New System.Drawing.Point(425, 145)
        Me.MSDateTextBox1.Name = "MSDateTextBox1"
        Me.MSDateTextBox1.Size = New System.Drawing.Size(161, 20)
        Me.MSDateTextBox1.TabIndex = 401
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        'VoucherHeadTextBox
        '
        Me.VoucherHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherHead", True))
        Me.VoucherHeadTextBox.Location = New System.Drawing.Point(425, 119)
        Me.VoucherHeadTextBox.Name = "VoucherHeadTextBox"
        Me.VoucherHeadTextBox.Size = New System.Drawing.Size(334, 20)
        Me.VoucherHeadTextBox.TabIndex = 402
        '
        'PrefixTextBox
        '
        Me.PrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Prefix", True))
        Me.PrefixTextBox.Location = New System.Drawing.Point(531, 226)
        Me.PrefixTextBox.Name = "PrefixTextBox"
        Me.PrefixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrefixTextBox.TabIndex = 404
        '
        'SuffixTextBox
        '
        Me.SuffixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Suffix", True))
        Me.SuffixTextBox.Location = New System.Drawing.Point(750, 226)
        Me.SuffixTextBox.Name = "SuffixTextBox"
        Me.SuffixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SuffixTextBox.TabIndex = 405
        '
        'VCNoHeadTextBox
        '
        Me.VCNoHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VCNoHead", True))
        Me.VCNoHeadTextBox.Location = New System.Drawing.Point(425, 226)
        Me.VCNoHeadTextBox.Name = "VCNoHeadTextBox"
        Me.VCNoHeadTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VCNoHeadTextBox.TabIndex = 406
        '
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'ComNameTextBox
        '
        Me.ComNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComName", True))
        Me.ComNameTextBox.Location = New System.Drawing.Point(425, 34)
        Me.ComNameTextBox.Name = "ComNameTextBox"
        Me.ComNameTextBox.Size = New System.Drawing.Size(334, 20)
        Me.ComNameTextBox.TabIndex = 408
        '
        'ComTaxNoTextBox
        '
        Me.ComTaxNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComTaxNo", True))
        Me.ComTaxNoTextBox.Location = New System.Drawing.Point(425, 60)
        Me.ComTaxNoTextBox.Name = "ComTaxNoTextBox"
        Me.ComTaxNoTextBox.Size = New System.Drawing.Size(334, 20)
        Me.ComTaxNoTextBox.TabIndex = 409
        '
        'ComAddressTextBox
        '
        Me.ComAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComAddress", True))
        Me.ComAddressTextBox.Location = New System.Drawing.Point(425, 84)
        Me.ComAddressTextBox.Multiline = True
        Me.ComAddressTextBox.Name = "ComAddressTextBox"
        Me.ComAddressTextBox.Size = New System.Drawing.Size(334, 29)
        Me.ComAddressTextBox.TabIndex = 410
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.TransactionsTBLBindingSource
        Me.ListBox1.DisplayMember = "MItemCode"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(425, 363)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 95)
        Me.ListBox1.TabIndex = 411
        '
        'TandCTextBox
        '
        Me.TandCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "TandC", True))
        Me.TandCTextBox.Location = New System.Drawing.Point(425, 521)
        Me.TandCTextBox.Multiline = True
        Me.TandCTextBox.Name = "TandCTextBox"
        Me.TandCTextBox.Size = New System.Drawing.Size(344, 56)
        Me.TandCTextBox.TabIndex = 412
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(850, 118)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 413
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Teal
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(12, 12)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(89, 21)
        Me.Button41.TabIndex = 414
        Me.Button41.Text = "Rol Printer 1"
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(12, 39)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(89, 21)
        Me.Button3.TabIndex = 415
        Me.Button3.Text = "Rol Printer 2"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(296, 179)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 416
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(193, 174)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 417
        Me.Label2.Text = "0"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(850, 148)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 418
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'FillByMSInvNoToolStrip
        '
        Me.FillByMSInvNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSInvNoToolStripLabel, Me.MSInvNoToolStripTextBox, Me.FillByMSInvNoToolStripButton})
        Me.FillByMSInvNoToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSInvNoToolStrip.Name = "FillByMSInvNoToolStrip"
        Me.FillByMSInvNoToolStrip.Size = New System.Drawing.Size(945, 25)
        Me.FillByMSInvNoToolStrip.TabIndex = 419
        Me.FillByMSInvNoToolStrip.Text = "FillByMSInvNoToolStrip"
        Me.FillByMSInvNoToolStrip.Visible = False
        '
        'MSInvNoToolStripLabel
        '
        Me.MSInvNoToolStripLabel.Name = "MSInvNoToolStripLabel"
        Me.MSInvNoToolStripLabel.Size = New System.Drawing.Size(59, 22)
        Me.MSInvNoToolStripLabel.Text = "MSInvNo:"
        '
        'MSInvNoToolStripTextBox
        '
        Me.MSInvNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSInvNoToolStripTextBox.Name = "MSInvNoToolStripTextBox"
        Me.MSInvNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSInvNoToolStripButton
        '
        Me.FillByMSInvNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSInvNoToolStripButton.Name = "FillByMSInvNoToolStripButton"
        Me.FillByMSInvNoToolStripButton.Size = New System.Drawing.Size(88, 22)
        Me.FillByMSInvNoToolStripButton.Text = "FillByMSInvNo"
        '
        'FillByMInvNoToolStrip
        '
        Me.FillByMInvNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MInvNoToolStripLabel, Me.MInvNoToolStripTextBox, Me.FillByMInvNoToolStripButton})
        Me.FillByMInvNoToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMInvNoToolStrip.Name = "FillByMInvNoToolStrip"
        Me.FillByMInvNoToolStrip.Size = New System.Drawing.Size(402, 25)
        Me.FillByMInvNoToolStrip.TabIndex = 420
        Me.FillByMInvNoToolStrip.Text = "FillByMInvNoToolStrip"
        Me.FillByMInvNoToolStrip.Visible = False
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
        'FillByMInvNoToolStripButton
        '
        Me.FillByMInvNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMInvNoToolStripButton.Name = "FillByMInvNoToolStripButton"
        Me.FillByMInvNoToolStripButton.Size = New System.Drawing.Size(82, 22)
        Me.FillByMInvNoToolStripButton.Text = "FillByMInvNo"
        '
        'MSNonTaxableValueTextBox
        '
        Me.MSNonTaxableValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSNonTaxableValue", True))
        Me.MSNonTaxableValueTextBox.Location = New System.Drawing.Point(669, 416)
        Me.MSNonTaxableValueTextBox.Name = "MSNonTaxableValueTextBox"
        Me.MSNonTaxableValueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSNonTaxableValueTextBox.TabIndex = 421
        '
        'TemplateTxt
        '
        Me.TemplateTxt.Location = New System.Drawing.Point(829, 48)
        Me.TemplateTxt.Name = "TemplateTxt"
        Me.TemplateTxt.Size = New System.Drawing.Size(100, 20)
        Me.TemplateTxt.TabIndex = 422
        '
        'MSDateTimeTextBox
        '
        Me.MSDateTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSDateTime", True))
        Me.MSDateTimeTextBox.Location = New System.Drawing.Point(867, 363)
        Me.MSDateTimeTextBox.Name = "MSDateTimeTextBox"
        Me.MSDateTimeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSDateTimeTextBox.TabIndex = 423
        '
        'MSCollectedAmtTextBox
        '
        Me.MSCollectedAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSCollectedAmt", True))
        Me.MSCollectedAmtTextBox.Location = New System.Drawing.Point(942, 455)
        Me.MSCollectedAmtTextBox.Name = "MSCollectedAmtTextBox"
        Me.MSCollectedAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSCollectedAmtTextBox.TabIndex = 424
        '
        'MSBalanceAmtTextBox
        '
        Me.MSBalanceAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSBalanceAmt", True))
        Me.MSBalanceAmtTextBox.Location = New System.Drawing.Point(942, 486)
        Me.MSBalanceAmtTextBox.Name = "MSBalanceAmtTextBox"
        Me.MSBalanceAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSBalanceAmtTextBox.TabIndex = 425
        '
        'RollPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 115)
        Me.Controls.Add(MSBalanceAmtLabel)
        Me.Controls.Add(Me.MSBalanceAmtTextBox)
        Me.Controls.Add(MSCollectedAmtLabel)
        Me.Controls.Add(Me.MSCollectedAmtTextBox)
        Me.Controls.Add(MSDateTimeLabel)
        Me.Controls.Add(Me.MSDateTimeTextBox)
        Me.Controls.Add(Me.TemplateTxt)
        Me.Controls.Add(MSNonTaxableValueLabel)
        Me.Controls.Add(Me.MSNonTaxableValueTextBox)
        Me.Controls.Add(Me.FillByMSInvNoToolStrip)
        Me.Controls.Add(Me.FillByMInvNoToolStrip)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(TandCLabel)
        Me.Controls.Add(Me.TandCTextBox)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(ComAddressLabel)
        Me.Controls.Add(Me.ComAddressTextBox)
        Me.Controls.Add(ComTaxNoLabel)
        Me.Controls.Add(Me.ComTaxNoTextBox)
        Me.Controls.Add(ComNameLabel)
        Me.Controls.Add(Me.ComNameTextBox)
        Me.Controls.Add(VCNoHeadLabel)
        Me.Controls.Add(Me.VCNoHeadTextBox)
        Me.Controls.Add(SuffixLabel)
        Me.Controls.Add(Me.SuffixTextBox)
        Me.Controls.Add(PrefixLabel)
        Me.Controls.Add(Me.PrefixTextBox)
        Me.Controls.Add(MSDateLabel1)
        Me.Controls.Add(Me.MSDateTextBox1)
        Me.Controls.Add(MSModeOfPaymentLabel)
        Me.Controls.Add(Me.MSModeOfPaymentTextBox)
        Me.Controls.Add(MSNetTotalLabel)
        Me.Controls.Add(Me.MSNetTotalTextBox)
        Me.Controls.Add(MSTaxTotalLabel)
        Me.Controls.Add(Me.MSTaxTotalTextBox)
        Me.Controls.Add(MSTaxableAmtTotalLabel)
        Me.Controls.Add(Me.MSTaxableAmtTotalTextBox)
        Me.Controls.Add(MSDiscountTotalLabel)
        Me.Controls.Add(Me.MSDiscountTotalTextBox)
        Me.Controls.Add(MSGrandTotalLabel)
        Me.Controls.Add(Me.MSGrandTotalTextBox)
        Me.Controls.Add(MSDateLabel)
        Me.Controls.Add(Me.MSDateTextBox)
        Me.Controls.Add(MSTaxNoLabel)
        Me.Controls.Add(Me.MSTaxNoTextBox)
        Me.Controls.Add(MSParytLabel)
        Me.Controls.Add(Me.MSParytTextBox)
        Me.Controls.Add(MSInvNoLabel)
        Me.Controls.Add(Me.MSInvNoTextBox)
        Me.Controls.Add(MSVoucherNameLabel)
        Me.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.Controls.Add(Me.TransactionsTBLBindingNavigator)
        Me.Controls.Add(Me.DefaultPrinter2ComboBox)
        Me.Controls.Add(Me.DefaultPrinterComboBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.VoucherHeadTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RollPrint"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionsTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionsTBLBindingNavigator.PerformLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMSInvNoToolStrip.ResumeLayout(False)
        Me.FillByMSInvNoToolStrip.PerformLayout()
        Me.FillByMInvNoToolStrip.ResumeLayout(False)
        Me.FillByMInvNoToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FontDialog1 As FontDialog
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintDocument1 As Drawing.Printing.PrintDocument
    Friend WithEvents Preview As PrintPreviewDialog
    Friend WithEvents Print As PrintDialog
    Friend WithEvents Button1 As Button
    Friend WithEvents DefaultPrinter2ComboBox As ComboBox
    Friend WithEvents DefaultPrinterComboBox As ComboBox
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents TransactionsTBLBindingSource As BindingSource
    Friend WithEvents TransactionsTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TransactionsTBLBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents TransactionsTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents TransactionsTBLDataGridView As DataGridView
    Friend WithEvents TransactionSingleTBLBindingSource As BindingSource
    Friend WithEvents TransactionSingleTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter
    Friend WithEvents MSInvNoTextBox As TextBox
    Friend WithEvents MSParytTextBox As TextBox
    Friend WithEvents MSTaxNoTextBox As TextBox
    Friend WithEvents MSDateTextBox As TextBox
    Friend WithEvents MSGrandTotalTextBox As TextBox
    Friend WithEvents MSDiscountTotalTextBox As TextBox
    Friend WithEvents MSTaxableAmtTotalTextBox As TextBox
    Friend WithEvents MSTaxTotalTextBox As TextBox
    Friend WithEvents MSNetTotalTextBox As TextBox
    Friend WithEvents MSModeOfPaymentTextBox As TextBox
    Friend WithEvents MSDateTextBox1 As TextBox
    Friend WithEvents VoucherSettingTBLBindingSource As BindingSource
    Friend WithEvents VoucherSettingTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter
    Friend WithEvents VoucherHeadTextBox As TextBox
    Friend WithEvents PrefixTextBox As TextBox
    Friend WithEvents SuffixTextBox As TextBox
    Friend WithEvents VCNoHeadTextBox As TextBox
    Friend WithEvents CompanyTBLBindingSource As BindingSource
    Friend WithEvents CompanyTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
    Friend WithEvents ComNameTextBox As TextBox
    Friend WithEvents ComTaxNoTextBox As TextBox
    Friend WithEvents ComAddressTextBox As TextBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents TandCTextBox As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button41 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents FillByMSInvNoToolStrip As ToolStrip
    Friend WithEvents MSInvNoToolStripLabel As ToolStripLabel
    Friend WithEvents MSInvNoToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByMSInvNoToolStripButton As ToolStripButton
    Friend WithEvents FillByMInvNoToolStrip As ToolStrip
    Friend WithEvents MInvNoToolStripLabel As ToolStripLabel
    Friend WithEvents MInvNoToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByMInvNoToolStripButton As ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents MTaxClass As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As DataGridViewTextBoxColumn
    Friend WithEvents MSNonTaxableValueTextBox As TextBox
    Friend WithEvents TemplateTxt As TextBox
    Friend WithEvents MSDateTimeTextBox As TextBox
    Friend WithEvents MSCollectedAmtTextBox As TextBox
    Friend WithEvents MSBalanceAmtTextBox As TextBox
End Class
