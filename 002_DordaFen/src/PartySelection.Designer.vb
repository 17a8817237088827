Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PartySelection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PartySelection))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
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
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LedAddressLabel1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LedDescriptionLabel1 = New System.Windows.Forms.Label()
        Me.LedEmailLabel1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LedStateLabel1 = New System.Windows.Forms.Label()
        Me.LedStateIDLabel1 = New System.Windows.Forms.Label()
        Me.LedAreaLabel1 = New System.Windows.Forms.Label()
        Me.LedLedgerTypeLabel1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LedDefaultPricelistLabel1 = New System.Windows.Forms.Label()
        Me.LedDefaultDiscPerLabel1 = New System.Windows.Forms.Label()
        Me.LedCreditLimitAmtLabel1 = New System.Windows.Forms.Label()
        Me.LedCreditLimitAmtPermissionLabel1 = New System.Windows.Forms.Label()
        Me.LedCreditDaysLimitLabel1 = New System.Windows.Forms.Label()
        Me.LedCreditDaysPermissionLabel1 = New System.Windows.Forms.Label()
        Me.LedDefaultMOPLabel1 = New System.Windows.Forms.Label()
        Me.Balance = New System.Windows.Forms.Label()
        Me.OkBtn = New System.Windows.Forms.Button()
        Me.DecimalPlaceBtn = New System.Windows.Forms.Button()
        Me.ViewPermissoin = New System.Windows.Forms.TextBox()
        Me.DeleteTxt = New System.Windows.Forms.TextBox()
        Me.ShortKeyTxt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LedFixedLineLabel1 = New System.Windows.Forms.Label()
        Me.LedDefTaxCalculationLabel1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.okclicktimer = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FillByLedLedgerTypeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerTypeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DefTAXCatShortNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedState = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedStateID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedLedgerType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedDisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedDefaultSalesMan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedCreditLimitAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedCreditLimitAmtPermission = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedCreditDaysLimit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedCreditDaysPermission = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CRIdentifier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Street = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Block = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Building = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RoomUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.City = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountryCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartyCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartyCountry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerHeadTblBindingNavigator.SuspendLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedLedgerTypeToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.SystemColors.Control
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.Black
        Me.MoveLbl.Location = New System.Drawing.Point(12, 428)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(192, 26)
        Me.MoveLbl.TabIndex = 1
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Crimson
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(326, 428)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 26)
        Me.Button1.TabIndex = 483
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.E_Invoice_Attempt_V1TableAdapter = Nothing
        Me.TableAdapterManager.E_Invoice_Device_V1TableAdapter = Nothing
        Me.TableAdapterManager.E_Invoice_Document_V1TableAdapter = Nothing
        Me.TableAdapterManager.E_Invoice_Header_V1TableAdapter = Nothing
        Me.TableAdapterManager.E_Invoice_Items_V1TableAdapter = Nothing
        Me.TableAdapterManager.E_Invoice_VATBreakdown_V1TableAdapter = Nothing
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
        Me.LedgerHeadTblBindingNavigator.Size = New System.Drawing.Size(378, 25)
        Me.LedgerHeadTblBindingNavigator.TabIndex = 485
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
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.ColumnHeadersVisible = False
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DefTAXCatShortNo, Me.LedState, Me.LedStateID, Me.LedLedgerType, Me.LedDisplayName, Me.LedDefaultSalesMan, Me.LedAddress, Me.LedCreditLimitAmt, Me.LedCreditLimitAmtPermission, Me.LedCreditDaysLimit, Me.LedCreditDaysPermission, Me.CRIdentifier, Me.Street, Me.Block, Me.Building, Me.RoomUnit, Me.City, Me.CountryCode, Me.PartyCategory, Me.PartyCountry})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(12, 66)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.RowTemplate.Height = 26
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(355, 347)
        Me.LedgerHeadTblDataGridView.TabIndex = 486
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.LightGray
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Search By Name", "Search By ID", "Search By Mob", "Search By Address"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(252, 17)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(109, 21)
        Me.ItemSearchModeComboBox.TabIndex = 488
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.Color.LightGray
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchText2.ForeColor = System.Drawing.Color.Black
        Me.SearchText2.Location = New System.Drawing.Point(56, 14)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(309, 28)
        Me.SearchText2.TabIndex = 487
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Teal
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(12, 12)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(355, 32)
        Me.Button29.TabIndex = 489
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1094, 293)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 28)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(378, 466)
        Me.ShapeContainer1.TabIndex = 491
        Me.ShapeContainer1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(44, 582)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 23)
        Me.Label2.TabIndex = 492
        Me.Label2.Text = "E-Mail : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(44, 475)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(370, 74)
        Me.Label1.TabIndex = 493
        Me.Label1.Text = "Address : "
        '
        'LedAddressLabel1
        '
        Me.LedAddressLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedAddressLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedAddress", True))
        Me.LedAddressLabel1.Enabled = False
        Me.LedAddressLabel1.Location = New System.Drawing.Point(44, 491)
        Me.LedAddressLabel1.Name = "LedAddressLabel1"
        Me.LedAddressLabel1.Size = New System.Drawing.Size(370, 58)
        Me.LedAddressLabel1.TabIndex = 1
        Me.LedAddressLabel1.Text = "Label3"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(420, 460)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(556, 74)
        Me.Label3.TabIndex = 494
        Me.Label3.Text = "Description : "
        '
        'LedDescriptionLabel1
        '
        Me.LedDescriptionLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedDescriptionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedDescription", True))
        Me.LedDescriptionLabel1.Enabled = False
        Me.LedDescriptionLabel1.Location = New System.Drawing.Point(420, 476)
        Me.LedDescriptionLabel1.Name = "LedDescriptionLabel1"
        Me.LedDescriptionLabel1.Size = New System.Drawing.Size(556, 58)
        Me.LedDescriptionLabel1.TabIndex = 1
        Me.LedDescriptionLabel1.Text = "Label4"
        '
        'LedEmailLabel1
        '
        Me.LedEmailLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedEmailLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedEmail", True))
        Me.LedEmailLabel1.Enabled = False
        Me.LedEmailLabel1.Location = New System.Drawing.Point(87, 582)
        Me.LedEmailLabel1.Name = "LedEmailLabel1"
        Me.LedEmailLabel1.Size = New System.Drawing.Size(327, 23)
        Me.LedEmailLabel1.TabIndex = 1
        Me.LedEmailLabel1.Text = "Label4"
        Me.LedEmailLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(44, 610)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 23)
        Me.Label4.TabIndex = 495
        Me.Label4.Text = "State : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGray
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(44, 666)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 23)
        Me.Label5.TabIndex = 497
        Me.Label5.Text = "Area : "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightGray
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(44, 638)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 23)
        Me.Label6.TabIndex = 496
        Me.Label6.Text = "State Code : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightGray
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(44, 694)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 23)
        Me.Label7.TabIndex = 498
        Me.Label7.Text = "Accounts Group : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedStateLabel1
        '
        Me.LedStateLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedStateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedState", True))
        Me.LedStateLabel1.Enabled = False
        Me.LedStateLabel1.Location = New System.Drawing.Point(90, 610)
        Me.LedStateLabel1.Name = "LedStateLabel1"
        Me.LedStateLabel1.Size = New System.Drawing.Size(324, 23)
        Me.LedStateLabel1.TabIndex = 1
        Me.LedStateLabel1.Text = "Label8"
        Me.LedStateLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedStateIDLabel1
        '
        Me.LedStateIDLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedStateIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedStateID", True))
        Me.LedStateIDLabel1.Enabled = False
        Me.LedStateIDLabel1.Location = New System.Drawing.Point(115, 638)
        Me.LedStateIDLabel1.Name = "LedStateIDLabel1"
        Me.LedStateIDLabel1.Size = New System.Drawing.Size(299, 23)
        Me.LedStateIDLabel1.TabIndex = 1
        Me.LedStateIDLabel1.Text = "Label8"
        Me.LedStateIDLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedAreaLabel1
        '
        Me.LedAreaLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedAreaLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedArea", True))
        Me.LedAreaLabel1.Enabled = False
        Me.LedAreaLabel1.Location = New System.Drawing.Point(90, 666)
        Me.LedAreaLabel1.Name = "LedAreaLabel1"
        Me.LedAreaLabel1.Size = New System.Drawing.Size(324, 23)
        Me.LedAreaLabel1.TabIndex = 1
        Me.LedAreaLabel1.Text = "Label8"
        Me.LedAreaLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedLedgerTypeLabel1
        '
        Me.LedLedgerTypeLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedLedgerTypeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedLedgerType", True))
        Me.LedLedgerTypeLabel1.Enabled = False
        Me.LedLedgerTypeLabel1.Location = New System.Drawing.Point(138, 694)
        Me.LedLedgerTypeLabel1.Name = "LedLedgerTypeLabel1"
        Me.LedLedgerTypeLabel1.Size = New System.Drawing.Size(276, 23)
        Me.LedLedgerTypeLabel1.TabIndex = 1
        Me.LedLedgerTypeLabel1.Text = "Label8"
        Me.LedLedgerTypeLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightGray
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(420, 651)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 23)
        Me.Label8.TabIndex = 503
        Me.Label8.Text = "MOP : "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightGray
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(420, 623)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 23)
        Me.Label9.TabIndex = 502
        Me.Label9.Text = "Credit Limit Days : "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightGray
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(420, 595)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 23)
        Me.Label10.TabIndex = 501
        Me.Label10.Text = "Credit Limit Amt : "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightGray
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(420, 567)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 23)
        Me.Label11.TabIndex = 500
        Me.Label11.Text = "Discount % : "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightGray
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(420, 539)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 23)
        Me.Label12.TabIndex = 499
        Me.Label12.Text = "Price List : "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedDefaultPricelistLabel1
        '
        Me.LedDefaultPricelistLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedDefaultPricelistLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedDefaultPricelist", True))
        Me.LedDefaultPricelistLabel1.Enabled = False
        Me.LedDefaultPricelistLabel1.Location = New System.Drawing.Point(479, 539)
        Me.LedDefaultPricelistLabel1.Name = "LedDefaultPricelistLabel1"
        Me.LedDefaultPricelistLabel1.Size = New System.Drawing.Size(497, 23)
        Me.LedDefaultPricelistLabel1.TabIndex = 1
        Me.LedDefaultPricelistLabel1.Text = "Label13"
        Me.LedDefaultPricelistLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedDefaultDiscPerLabel1
        '
        Me.LedDefaultDiscPerLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedDefaultDiscPerLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedDefaultDiscPer", True))
        Me.LedDefaultDiscPerLabel1.Enabled = False
        Me.LedDefaultDiscPerLabel1.Location = New System.Drawing.Point(492, 567)
        Me.LedDefaultDiscPerLabel1.Name = "LedDefaultDiscPerLabel1"
        Me.LedDefaultDiscPerLabel1.Size = New System.Drawing.Size(484, 23)
        Me.LedDefaultDiscPerLabel1.TabIndex = 1
        Me.LedDefaultDiscPerLabel1.Text = "Label13"
        Me.LedDefaultDiscPerLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedCreditLimitAmtLabel1
        '
        Me.LedCreditLimitAmtLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedCreditLimitAmtLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedCreditLimitAmt", True))
        Me.LedCreditLimitAmtLabel1.Enabled = False
        Me.LedCreditLimitAmtLabel1.Location = New System.Drawing.Point(505, 595)
        Me.LedCreditLimitAmtLabel1.Name = "LedCreditLimitAmtLabel1"
        Me.LedCreditLimitAmtLabel1.Size = New System.Drawing.Size(165, 23)
        Me.LedCreditLimitAmtLabel1.TabIndex = 1
        Me.LedCreditLimitAmtLabel1.Text = "Label13"
        Me.LedCreditLimitAmtLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedCreditLimitAmtPermissionLabel1
        '
        Me.LedCreditLimitAmtPermissionLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedCreditLimitAmtPermissionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedCreditLimitAmtPermission", True))
        Me.LedCreditLimitAmtPermissionLabel1.Enabled = False
        Me.LedCreditLimitAmtPermissionLabel1.Location = New System.Drawing.Point(670, 595)
        Me.LedCreditLimitAmtPermissionLabel1.Name = "LedCreditLimitAmtPermissionLabel1"
        Me.LedCreditLimitAmtPermissionLabel1.Size = New System.Drawing.Size(306, 23)
        Me.LedCreditLimitAmtPermissionLabel1.TabIndex = 1
        Me.LedCreditLimitAmtPermissionLabel1.Text = "Label13"
        Me.LedCreditLimitAmtPermissionLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedCreditDaysLimitLabel1
        '
        Me.LedCreditDaysLimitLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedCreditDaysLimitLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedCreditDaysLimit", True))
        Me.LedCreditDaysLimitLabel1.Enabled = False
        Me.LedCreditDaysLimitLabel1.Location = New System.Drawing.Point(514, 623)
        Me.LedCreditDaysLimitLabel1.Name = "LedCreditDaysLimitLabel1"
        Me.LedCreditDaysLimitLabel1.Size = New System.Drawing.Size(156, 23)
        Me.LedCreditDaysLimitLabel1.TabIndex = 1
        Me.LedCreditDaysLimitLabel1.Text = "Label13"
        Me.LedCreditDaysLimitLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedCreditDaysPermissionLabel1
        '
        Me.LedCreditDaysPermissionLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedCreditDaysPermissionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedCreditDaysPermission", True))
        Me.LedCreditDaysPermissionLabel1.Enabled = False
        Me.LedCreditDaysPermissionLabel1.Location = New System.Drawing.Point(670, 623)
        Me.LedCreditDaysPermissionLabel1.Name = "LedCreditDaysPermissionLabel1"
        Me.LedCreditDaysPermissionLabel1.Size = New System.Drawing.Size(120, 23)
        Me.LedCreditDaysPermissionLabel1.TabIndex = 1
        Me.LedCreditDaysPermissionLabel1.Text = "Label13"
        Me.LedCreditDaysPermissionLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedDefaultMOPLabel1
        '
        Me.LedDefaultMOPLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedDefaultMOPLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedDefaultMOP", True))
        Me.LedDefaultMOPLabel1.Enabled = False
        Me.LedDefaultMOPLabel1.Location = New System.Drawing.Point(457, 651)
        Me.LedDefaultMOPLabel1.Name = "LedDefaultMOPLabel1"
        Me.LedDefaultMOPLabel1.Size = New System.Drawing.Size(333, 23)
        Me.LedDefaultMOPLabel1.TabIndex = 1
        Me.LedDefaultMOPLabel1.Text = "Label13"
        Me.LedDefaultMOPLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Balance
        '
        Me.Balance.BackColor = System.Drawing.Color.Black
        Me.Balance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Balance.ForeColor = System.Drawing.Color.Lime
        Me.Balance.Location = New System.Drawing.Point(1063, 359)
        Me.Balance.Name = "Balance"
        Me.Balance.Size = New System.Drawing.Size(180, 24)
        Me.Balance.TabIndex = 505
        Me.Balance.Text = "0"
        Me.Balance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OkBtn
        '
        Me.OkBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.OkBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.OkBtn.FlatAppearance.BorderSize = 0
        Me.OkBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.OkBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OkBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OkBtn.ForeColor = System.Drawing.Color.White
        Me.OkBtn.Location = New System.Drawing.Point(210, 428)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(115, 26)
        Me.OkBtn.TabIndex = 504
        Me.OkBtn.Text = "Select"
        Me.OkBtn.UseVisualStyleBackColor = False
        '
        'DecimalPlaceBtn
        '
        Me.DecimalPlaceBtn.BackColor = System.Drawing.Color.Teal
        Me.DecimalPlaceBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DecimalPlaceBtn.FlatAppearance.BorderSize = 0
        Me.DecimalPlaceBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.DecimalPlaceBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DecimalPlaceBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DecimalPlaceBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecimalPlaceBtn.ForeColor = System.Drawing.Color.White
        Me.DecimalPlaceBtn.Location = New System.Drawing.Point(1122, 431)
        Me.DecimalPlaceBtn.Name = "DecimalPlaceBtn"
        Me.DecimalPlaceBtn.Size = New System.Drawing.Size(74, 23)
        Me.DecimalPlaceBtn.TabIndex = 507
        Me.DecimalPlaceBtn.Text = "DesimalPlace"
        Me.DecimalPlaceBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DecimalPlaceBtn.UseVisualStyleBackColor = False
        '
        'ViewPermissoin
        '
        Me.ViewPermissoin.Location = New System.Drawing.Point(1096, 71)
        Me.ViewPermissoin.Name = "ViewPermissoin"
        Me.ViewPermissoin.Size = New System.Drawing.Size(100, 20)
        Me.ViewPermissoin.TabIndex = 508
        '
        'DeleteTxt
        '
        Me.DeleteTxt.Location = New System.Drawing.Point(1096, 112)
        Me.DeleteTxt.Name = "DeleteTxt"
        Me.DeleteTxt.Size = New System.Drawing.Size(100, 20)
        Me.DeleteTxt.TabIndex = 509
        '
        'ShortKeyTxt
        '
        Me.ShortKeyTxt.Location = New System.Drawing.Point(1140, 161)
        Me.ShortKeyTxt.Multiline = True
        Me.ShortKeyTxt.Name = "ShortKeyTxt"
        Me.ShortKeyTxt.Size = New System.Drawing.Size(73, 54)
        Me.ShortKeyTxt.TabIndex = 511
        Me.ShortKeyTxt.Text = "F3 : New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F2 : Edit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl+Del : Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F9 : Tracki" & _
    "ng" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F8 : Statement" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F12 : Shift" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esc : Close"
        Me.ShortKeyTxt.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightGray
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(44, 554)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 23)
        Me.Label13.TabIndex = 512
        Me.Label13.Text = "Fixed Phone : "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedFixedLineLabel1
        '
        Me.LedFixedLineLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedFixedLineLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedFixedLine", True))
        Me.LedFixedLineLabel1.Enabled = False
        Me.LedFixedLineLabel1.Location = New System.Drawing.Point(125, 554)
        Me.LedFixedLineLabel1.Name = "LedFixedLineLabel1"
        Me.LedFixedLineLabel1.Size = New System.Drawing.Size(289, 23)
        Me.LedFixedLineLabel1.TabIndex = 1
        Me.LedFixedLineLabel1.Text = "Label14"
        Me.LedFixedLineLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedDefTaxCalculationLabel1
        '
        Me.LedDefTaxCalculationLabel1.BackColor = System.Drawing.Color.LightGray
        Me.LedDefTaxCalculationLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedDefTaxCalculation", True))
        Me.LedDefTaxCalculationLabel1.Enabled = False
        Me.LedDefTaxCalculationLabel1.Location = New System.Drawing.Point(541, 679)
        Me.LedDefTaxCalculationLabel1.Name = "LedDefTaxCalculationLabel1"
        Me.LedDefTaxCalculationLabel1.Size = New System.Drawing.Size(249, 23)
        Me.LedDefTaxCalculationLabel1.TabIndex = 1
        Me.LedDefTaxCalculationLabel1.Text = "Label14"
        Me.LedDefTaxCalculationLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightGray
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(420, 679)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(124, 23)
        Me.Label14.TabIndex = 513
        Me.Label14.Text = "Tax Calculation Mode : "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'okclicktimer
        '
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1063, 332)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(180, 26)
        Me.Button2.TabIndex = 514
        Me.Button2.Text = "Show Balance"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'FillByLedLedgerTypeToolStrip
        '
        Me.FillByLedLedgerTypeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerTypeToolStripLabel, Me.LedLedgerTypeToolStripTextBox, Me.FillByLedLedgerTypeToolStripButton})
        Me.FillByLedLedgerTypeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerTypeToolStrip.Name = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Size = New System.Drawing.Size(378, 25)
        Me.FillByLedLedgerTypeToolStrip.TabIndex = 515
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
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 47)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(63, 13)
        Me.LinkLabel1.TabIndex = 516
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Create New"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedgID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 230
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedTaxReg"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Tax Registration"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 180
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedMobNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Mob No."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 180
        '
        'DefTAXCatShortNo
        '
        Me.DefTAXCatShortNo.DataPropertyName = "DefTAXCatShortNo"
        Me.DefTAXCatShortNo.HeaderText = "DefTAXCatShortNo"
        Me.DefTAXCatShortNo.Name = "DefTAXCatShortNo"
        Me.DefTAXCatShortNo.ReadOnly = True
        Me.DefTAXCatShortNo.Visible = False
        '
        'LedState
        '
        Me.LedState.DataPropertyName = "LedState"
        Me.LedState.HeaderText = "LedState"
        Me.LedState.Name = "LedState"
        Me.LedState.ReadOnly = True
        Me.LedState.Visible = False
        '
        'LedStateID
        '
        Me.LedStateID.DataPropertyName = "LedStateID"
        Me.LedStateID.HeaderText = "LedStateID"
        Me.LedStateID.Name = "LedStateID"
        Me.LedStateID.ReadOnly = True
        Me.LedStateID.Visible = False
        '
        'LedLedgerType
        '
        Me.LedLedgerType.DataPropertyName = "LedLedgerType"
        Me.LedLedgerType.HeaderText = "LedLedgerType"
        Me.LedLedgerType.Name = "LedLedgerType"
        Me.LedLedgerType.ReadOnly = True
        Me.LedLedgerType.Visible = False
        '
        'LedDisplayName
        '
        Me.LedDisplayName.DataPropertyName = "LedDisplayName"
        Me.LedDisplayName.HeaderText = "LedDisplayName"
        Me.LedDisplayName.Name = "LedDisplayName"
        Me.LedDisplayName.ReadOnly = True
        Me.LedDisplayName.Visible = False
        '
        'LedDefaultSalesMan
        '
        Me.LedDefaultSalesMan.DataPropertyName = "LedDefaultSalesMan"
        Me.LedDefaultSalesMan.HeaderText = "LedDefaultSalesMan"
        Me.LedDefaultSalesMan.Name = "LedDefaultSalesMan"
        Me.LedDefaultSalesMan.ReadOnly = True
        Me.LedDefaultSalesMan.Visible = False
        '
        'LedAddress
        '
        Me.LedAddress.DataPropertyName = "LedAddress"
        Me.LedAddress.HeaderText = "LedAddress"
        Me.LedAddress.Name = "LedAddress"
        Me.LedAddress.ReadOnly = True
        Me.LedAddress.Visible = False
        '
        'LedCreditLimitAmt
        '
        Me.LedCreditLimitAmt.DataPropertyName = "LedCreditLimitAmt"
        Me.LedCreditLimitAmt.HeaderText = "LedCreditLimitAmt"
        Me.LedCreditLimitAmt.Name = "LedCreditLimitAmt"
        Me.LedCreditLimitAmt.ReadOnly = True
        Me.LedCreditLimitAmt.Visible = False
        '
        'LedCreditLimitAmtPermission
        '
        Me.LedCreditLimitAmtPermission.DataPropertyName = "LedCreditLimitAmtPermission"
        Me.LedCreditLimitAmtPermission.HeaderText = "LedCreditLimitAmtPermission"
        Me.LedCreditLimitAmtPermission.Name = "LedCreditLimitAmtPermission"
        Me.LedCreditLimitAmtPermission.ReadOnly = True
        Me.LedCreditLimitAmtPermission.Visible = False
        '
        'LedCreditDaysLimit
        '
        Me.LedCreditDaysLimit.DataPropertyName = "LedCreditDaysLimit"
        Me.LedCreditDaysLimit.HeaderText = "LedCreditDaysLimit"
        Me.LedCreditDaysLimit.Name = "LedCreditDaysLimit"
        Me.LedCreditDaysLimit.ReadOnly = True
        Me.LedCreditDaysLimit.Visible = False
        '
        'LedCreditDaysPermission
        '
        Me.LedCreditDaysPermission.DataPropertyName = "LedCreditDaysPermission"
        Me.LedCreditDaysPermission.HeaderText = "LedCreditDaysPermission"
        Me.LedCreditDaysPermission.Name = "LedCreditDaysPermission"
        Me.LedCreditDaysPermission.ReadOnly = True
        Me.LedCreditDaysPermission.Visible = False
        '
        'CRIdentifier
        '
        Me.CRIdentifier.DataPropertyName = "CRIdentifier"
        Me.CRIdentifier.HeaderText = "CRIdentifier 15"
        Me.CRIdentifier.Name = "CRIdentifier"
        Me.CRIdentifier.ReadOnly = True
        Me.CRIdentifier.Visible = False
        '
        'Street
        '
        Me.Street.DataPropertyName = "Street"
        Me.Street.HeaderText = "Street"
        Me.Street.Name = "Street"
        Me.Street.ReadOnly = True
        Me.Street.Visible = False
        '
        'Block
        '
        Me.Block.DataPropertyName = "Block"
        Me.Block.HeaderText = "Block"
        Me.Block.Name = "Block"
        Me.Block.ReadOnly = True
        Me.Block.Visible = False
        '
        'Building
        '
        Me.Building.DataPropertyName = "Building"
        Me.Building.HeaderText = "Building"
        Me.Building.Name = "Building"
        Me.Building.ReadOnly = True
        Me.Building.Visible = False
        '
        'RoomUnit
        '
        Me.RoomUnit.DataPropertyName = "RoomUnit"
        Me.RoomUnit.HeaderText = "RoomUnit"
        Me.RoomUnit.Name = "RoomUnit"
        Me.RoomUnit.ReadOnly = True
        Me.RoomUnit.Visible = False
        '
        'City
        '
        Me.City.DataPropertyName = "City"
        Me.City.HeaderText = "City"
        Me.City.Name = "City"
        Me.City.ReadOnly = True
        Me.City.Visible = False
        '
        'CountryCode
        '
        Me.CountryCode.DataPropertyName = "CountryCode"
        Me.CountryCode.HeaderText = "CountryCode"
        Me.CountryCode.Name = "CountryCode"
        Me.CountryCode.ReadOnly = True
        Me.CountryCode.Visible = False
        '
        'PartyCategory
        '
        Me.PartyCategory.DataPropertyName = "PartyCategory"
        Me.PartyCategory.HeaderText = "PartyCategory"
        Me.PartyCategory.Name = "PartyCategory"
        Me.PartyCategory.ReadOnly = True
        Me.PartyCategory.Visible = False
        '
        'PartyCountry
        '
        Me.PartyCountry.DataPropertyName = "PartyCountry"
        Me.PartyCountry.HeaderText = "PartyCountry"
        Me.PartyCountry.Name = "PartyCountry"
        Me.PartyCountry.ReadOnly = True
        Me.PartyCountry.Visible = False
        '
        'PartySelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(378, 466)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LedDefTaxCalculationLabel1)
        Me.Controls.Add(Me.LedFixedLineLabel1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ShortKeyTxt)
        Me.Controls.Add(Me.DeleteTxt)
        Me.Controls.Add(Me.ViewPermissoin)
        Me.Controls.Add(Me.DecimalPlaceBtn)
        Me.Controls.Add(Me.Balance)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.LedDefaultMOPLabel1)
        Me.Controls.Add(Me.LedCreditDaysPermissionLabel1)
        Me.Controls.Add(Me.LedCreditDaysLimitLabel1)
        Me.Controls.Add(Me.LedCreditLimitAmtPermissionLabel1)
        Me.Controls.Add(Me.LedCreditLimitAmtLabel1)
        Me.Controls.Add(Me.LedDefaultDiscPerLabel1)
        Me.Controls.Add(Me.LedDefaultPricelistLabel1)
        Me.Controls.Add(Me.LedLedgerTypeLabel1)
        Me.Controls.Add(Me.LedAreaLabel1)
        Me.Controls.Add(Me.LedStateIDLabel1)
        Me.Controls.Add(Me.LedStateLabel1)
        Me.Controls.Add(Me.LedEmailLabel1)
        Me.Controls.Add(Me.LedDescriptionLabel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LedAddressLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.FillByLedLedgerTypeToolStrip)
        Me.Controls.Add(Me.LedgerHeadTblBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PartySelection"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PartyHead"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerHeadTblBindingNavigator.ResumeLayout(False)
        Me.LedgerHeadTblBindingNavigator.PerformLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedLedgerTypeToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerTypeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerHeadTblBindingNavigator As BindingNavigator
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
    Friend WithEvents LedgerHeadTblBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents LedgerHeadTblDataGridView As DataGridView
    Friend WithEvents ItemSearchModeComboBox As ComboBox
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents Button29 As Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LedAddressLabel1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LedDescriptionLabel1 As Label
    Friend WithEvents LedEmailLabel1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents LedStateLabel1 As Label
    Friend WithEvents LedStateIDLabel1 As Label
    Friend WithEvents LedAreaLabel1 As Label
    Friend WithEvents LedLedgerTypeLabel1 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents LedDefaultPricelistLabel1 As Label
    Friend WithEvents LedDefaultDiscPerLabel1 As Label
    Friend WithEvents LedCreditLimitAmtLabel1 As Label
    Friend WithEvents LedCreditLimitAmtPermissionLabel1 As Label
    Friend WithEvents LedCreditDaysLimitLabel1 As Label
    Friend WithEvents LedCreditDaysPermissionLabel1 As Label
    Friend WithEvents LedDefaultMOPLabel1 As Label
    Friend WithEvents Balance As Label
    Friend WithEvents OkBtn As Button
    Friend WithEvents DecimalPlaceBtn As Button
    Friend WithEvents ViewPermissoin As TextBox
    Friend WithEvents DeleteTxt As TextBox
    Friend WithEvents ShortKeyTxt As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents LedFixedLineLabel1 As Label
    Friend WithEvents LedDefTaxCalculationLabel1 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents okclicktimer As Timer
    Friend WithEvents Button2 As Button
    Friend WithEvents FillByLedLedgerTypeToolStrip As ToolStrip
    Friend WithEvents LedLedgerTypeToolStripLabel As ToolStripLabel
    Friend WithEvents LedLedgerTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByLedLedgerTypeToolStripButton As ToolStripButton
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DefTAXCatShortNo As DataGridViewTextBoxColumn
    Friend WithEvents LedState As DataGridViewTextBoxColumn
    Friend WithEvents LedStateID As DataGridViewTextBoxColumn
    Friend WithEvents LedLedgerType As DataGridViewTextBoxColumn
    Friend WithEvents LedDisplayName As DataGridViewTextBoxColumn
    Friend WithEvents LedDefaultSalesMan As DataGridViewTextBoxColumn
    Friend WithEvents LedAddress As DataGridViewTextBoxColumn
    Friend WithEvents LedCreditLimitAmt As DataGridViewTextBoxColumn
    Friend WithEvents LedCreditLimitAmtPermission As DataGridViewTextBoxColumn
    Friend WithEvents LedCreditDaysLimit As DataGridViewTextBoxColumn
    Friend WithEvents LedCreditDaysPermission As DataGridViewTextBoxColumn
    Friend WithEvents CRIdentifier As DataGridViewTextBoxColumn
    Friend WithEvents Street As DataGridViewTextBoxColumn
    Friend WithEvents Block As DataGridViewTextBoxColumn
    Friend WithEvents Building As DataGridViewTextBoxColumn
    Friend WithEvents RoomUnit As DataGridViewTextBoxColumn
    Friend WithEvents City As DataGridViewTextBoxColumn
    Friend WithEvents CountryCode As DataGridViewTextBoxColumn
    Friend WithEvents PartyCategory As DataGridViewTextBoxColumn
    Friend WithEvents PartyCountry As DataGridViewTextBoxColumn
End Class
End Namespace
