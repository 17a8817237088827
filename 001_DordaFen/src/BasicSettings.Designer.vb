<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BasicSettings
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
        Dim ComDesimalPlsLabel As System.Windows.Forms.Label
        Dim CompBasicSettingsLabel As System.Windows.Forms.Label
        Dim ConCurrencyModeLabel As System.Windows.Forms.Label
        Dim CurMajorCurrencyLabel As System.Windows.Forms.Label
        Dim CurMinorCurrLabel As System.Windows.Forms.Label
        Dim CurDecimalPlaceLabel As System.Windows.Forms.Label
        Dim CurSymbolLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BasicSettings))
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.CompanyTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CompanyTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ComNameTextBox = New System.Windows.Forms.TextBox()
        Me.ComTaxNoTextBox = New System.Windows.Forms.TextBox()
        Me.ComAddressTextBox = New System.Windows.Forms.TextBox()
        Me.ComLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.adddresspanel = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.CompLocationTextBox = New System.Windows.Forms.TextBox()
        Me.CompEmailTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CompContactNoTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ComTaxTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.currencypnl = New System.Windows.Forms.Panel()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.ComStateComboBox = New System.Windows.Forms.ComboBox()
        Me.StateListTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComCountryComboBox = New System.Windows.Forms.ComboBox()
        Me.CountryListTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.CmbDesimal = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ComMinorCurTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComMajorCurTextBox = New System.Windows.Forms.TextBox()
        Me.ComCurrencyModeComboBox = New System.Windows.Forms.ComboBox()
        Me.ComDesimalPlsTextBox = New System.Windows.Forms.TextBox()
        Me.CompBasicSettingsTextBox = New System.Windows.Forms.TextBox()
        Me.logopnl = New System.Windows.Forms.Panel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.branchtxt = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RestartBtn = New System.Windows.Forms.Button()
        Me.CountryListTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CountryListTBLTableAdapter()
        Me.StateListTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StateListTBLTableAdapter()
        Me.ConCurrencyModeTextBox = New System.Windows.Forms.TextBox()
        Me.CurMajorCurrencyTextBox = New System.Windows.Forms.TextBox()
        Me.CurMinorCurrTextBox = New System.Windows.Forms.TextBox()
        Me.CurDecimalPlaceTextBox = New System.Windows.Forms.TextBox()
        Me.CurSymbolTextBox = New System.Windows.Forms.TextBox()
        ComDesimalPlsLabel = New System.Windows.Forms.Label()
        CompBasicSettingsLabel = New System.Windows.Forms.Label()
        ConCurrencyModeLabel = New System.Windows.Forms.Label()
        CurMajorCurrencyLabel = New System.Windows.Forms.Label()
        CurMinorCurrLabel = New System.Windows.Forms.Label()
        CurDecimalPlaceLabel = New System.Windows.Forms.Label()
        CurSymbolLabel = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CompanyTBLBindingNavigator.SuspendLayout()
        CType(Me.ComLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.adddresspanel.SuspendLayout()
        Me.currencypnl.SuspendLayout()
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryListTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.logopnl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComDesimalPlsLabel
        '
        ComDesimalPlsLabel.AutoSize = True
        ComDesimalPlsLabel.Location = New System.Drawing.Point(1211, 510)
        ComDesimalPlsLabel.Name = "ComDesimalPlsLabel"
        ComDesimalPlsLabel.Size = New System.Drawing.Size(88, 13)
        ComDesimalPlsLabel.TabIndex = 6
        ComDesimalPlsLabel.Text = "Com Desimal Pls:"
        '
        'CompBasicSettingsLabel
        '
        CompBasicSettingsLabel.AutoSize = True
        CompBasicSettingsLabel.Location = New System.Drawing.Point(1192, 484)
        CompBasicSettingsLabel.Name = "CompBasicSettingsLabel"
        CompBasicSettingsLabel.Size = New System.Drawing.Size(107, 13)
        CompBasicSettingsLabel.TabIndex = 11
        CompBasicSettingsLabel.Text = "Comp Basic Settings:"
        '
        'ConCurrencyModeLabel
        '
        ConCurrencyModeLabel.AutoSize = True
        ConCurrencyModeLabel.Location = New System.Drawing.Point(35, 669)
        ConCurrencyModeLabel.Name = "ConCurrencyModeLabel"
        ConCurrencyModeLabel.Size = New System.Drawing.Size(104, 13)
        ConCurrencyModeLabel.TabIndex = 22269
        ConCurrencyModeLabel.Text = "Con Currency Mode:"
        '
        'CurMajorCurrencyLabel
        '
        CurMajorCurrencyLabel.AutoSize = True
        CurMajorCurrencyLabel.Location = New System.Drawing.Point(39, 695)
        CurMajorCurrencyLabel.Name = "CurMajorCurrencyLabel"
        CurMajorCurrencyLabel.Size = New System.Drawing.Size(100, 13)
        CurMajorCurrencyLabel.TabIndex = 22270
        CurMajorCurrencyLabel.Text = "Cur Major Currency:"
        '
        'CurMinorCurrLabel
        '
        CurMinorCurrLabel.AutoSize = True
        CurMinorCurrLabel.Location = New System.Drawing.Point(62, 721)
        CurMinorCurrLabel.Name = "CurMinorCurrLabel"
        CurMinorCurrLabel.Size = New System.Drawing.Size(77, 13)
        CurMinorCurrLabel.TabIndex = 22271
        CurMinorCurrLabel.Text = "Cur Minor Curr:"
        '
        'CurDecimalPlaceLabel
        '
        CurDecimalPlaceLabel.AutoSize = True
        CurDecimalPlaceLabel.Location = New System.Drawing.Point(42, 747)
        CurDecimalPlaceLabel.Name = "CurDecimalPlaceLabel"
        CurDecimalPlaceLabel.Size = New System.Drawing.Size(97, 13)
        CurDecimalPlaceLabel.TabIndex = 22272
        CurDecimalPlaceLabel.Text = "Cur Decimal Place:"
        '
        'CurSymbolLabel
        '
        CurSymbolLabel.AutoSize = True
        CurSymbolLabel.Location = New System.Drawing.Point(76, 773)
        CurSymbolLabel.Name = "CurSymbolLabel"
        CurSymbolLabel.Size = New System.Drawing.Size(63, 13)
        CurSymbolLabel.TabIndex = 22273
        CurSymbolLabel.Text = "Cur Symbol:"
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
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CompanyTBLTableAdapter = Me.CompanyTBLTableAdapter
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
        'CompanyTBLBindingNavigator
        '
        Me.CompanyTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CompanyTBLBindingNavigator.BindingSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CompanyTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CompanyTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CompanyTBLBindingNavigatorSaveItem})
        Me.CompanyTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CompanyTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CompanyTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CompanyTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CompanyTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CompanyTBLBindingNavigator.Name = "CompanyTBLBindingNavigator"
        Me.CompanyTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CompanyTBLBindingNavigator.Size = New System.Drawing.Size(1093, 25)
        Me.CompanyTBLBindingNavigator.TabIndex = 1
        Me.CompanyTBLBindingNavigator.Text = "BindingNavigator1"
        Me.CompanyTBLBindingNavigator.Visible = False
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
        'CompanyTBLBindingNavigatorSaveItem
        '
        Me.CompanyTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CompanyTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("CompanyTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CompanyTBLBindingNavigatorSaveItem.Name = "CompanyTBLBindingNavigatorSaveItem"
        Me.CompanyTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CompanyTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ComNameTextBox
        '
        Me.ComNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComName", True))
        Me.ComNameTextBox.Location = New System.Drawing.Point(206, 90)
        Me.ComNameTextBox.Name = "ComNameTextBox"
        Me.ComNameTextBox.Size = New System.Drawing.Size(388, 20)
        Me.ComNameTextBox.TabIndex = 1
        '
        'ComTaxNoTextBox
        '
        Me.ComTaxNoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComTaxNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComTaxNo", True))
        Me.ComTaxNoTextBox.Location = New System.Drawing.Point(206, 117)
        Me.ComTaxNoTextBox.Name = "ComTaxNoTextBox"
        Me.ComTaxNoTextBox.Size = New System.Drawing.Size(388, 20)
        Me.ComTaxNoTextBox.TabIndex = 3
        '
        'ComAddressTextBox
        '
        Me.ComAddressTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComAddress", True))
        Me.ComAddressTextBox.Location = New System.Drawing.Point(98, 251)
        Me.ComAddressTextBox.Multiline = True
        Me.ComAddressTextBox.Name = "ComAddressTextBox"
        Me.ComAddressTextBox.Size = New System.Drawing.Size(496, 96)
        Me.ComAddressTextBox.TabIndex = 7
        '
        'ComLogoPictureBox
        '
        Me.ComLogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' Mono's Binding constructor drops formattingEnabled; set again so a NULL logo is skipped for this
        ' control instead of stopping the push to every CompanyTBL control.
        Me.ComLogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CompanyTBLBindingSource, "ComLogo", True) With {.FormattingEnabled = True})
        Me.ComLogoPictureBox.Location = New System.Drawing.Point(240, 153)
        Me.ComLogoPictureBox.Name = "ComLogoPictureBox"
        Me.ComLogoPictureBox.Size = New System.Drawing.Size(200, 200)
        Me.ComLogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ComLogoPictureBox.TabIndex = 9
        Me.ComLogoPictureBox.TabStop = False
        '
        'adddresspanel
        '
        Me.adddresspanel.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.adddresspanel.Controls.Add(Me.Button5)
        Me.adddresspanel.Controls.Add(Me.Button34)
        Me.adddresspanel.Controls.Add(Me.Button33)
        Me.adddresspanel.Controls.Add(Me.Button32)
        Me.adddresspanel.Controls.Add(Me.Button6)
        Me.adddresspanel.Controls.Add(Me.Button25)
        Me.adddresspanel.Controls.Add(Me.CompLocationTextBox)
        Me.adddresspanel.Controls.Add(Me.CompEmailTextBox)
        Me.adddresspanel.Controls.Add(Me.Button1)
        Me.adddresspanel.Controls.Add(Me.CompContactNoTextBox)
        Me.adddresspanel.Controls.Add(Me.Button3)
        Me.adddresspanel.Controls.Add(Me.ComTaxTypeComboBox)
        Me.adddresspanel.Controls.Add(Me.ComTaxNoTextBox)
        Me.adddresspanel.Controls.Add(Me.ComNameTextBox)
        Me.adddresspanel.Controls.Add(Me.ComAddressTextBox)
        Me.adddresspanel.Location = New System.Drawing.Point(3, 60)
        Me.adddresspanel.Name = "adddresspanel"
        Me.adddresspanel.Size = New System.Drawing.Size(31, 20)
        Me.adddresspanel.TabIndex = 10
        Me.adddresspanel.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(525, 524)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(146, 29)
        Me.Button5.TabIndex = 523
        Me.Button5.Text = "Next"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Teal
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(98, 405)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(108, 20)
        Me.Button34.TabIndex = 522
        Me.Button34.Text = "Location"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Teal
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(98, 379)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(108, 20)
        Me.Button33.TabIndex = 521
        Me.Button33.Text = "E-Mail"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Teal
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(98, 353)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(108, 20)
        Me.Button32.TabIndex = 520
        Me.Button32.Text = "Contact No."
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(98, 230)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(496, 21)
        Me.Button6.TabIndex = 512
        Me.Button6.Text = "Address"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(98, 149)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(108, 37)
        Me.Button25.TabIndex = 511
        Me.Button25.Text = "TAX Type"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        '
        'CompLocationTextBox
        '
        Me.CompLocationTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompLocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompLocation", True))
        Me.CompLocationTextBox.Location = New System.Drawing.Point(206, 405)
        Me.CompLocationTextBox.Name = "CompLocationTextBox"
        Me.CompLocationTextBox.Size = New System.Drawing.Size(388, 20)
        Me.CompLocationTextBox.TabIndex = 17
        '
        'CompEmailTextBox
        '
        Me.CompEmailTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompEmail", True))
        Me.CompEmailTextBox.Location = New System.Drawing.Point(206, 379)
        Me.CompEmailTextBox.Name = "CompEmailTextBox"
        Me.CompEmailTextBox.Size = New System.Drawing.Size(388, 20)
        Me.CompEmailTextBox.TabIndex = 15
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(98, 90)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 20)
        Me.Button1.TabIndex = 501
        Me.Button1.Text = "Company Name"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CompContactNoTextBox
        '
        Me.CompContactNoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompContactNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompContactNo", True))
        Me.CompContactNoTextBox.Location = New System.Drawing.Point(206, 353)
        Me.CompContactNoTextBox.Name = "CompContactNoTextBox"
        Me.CompContactNoTextBox.Size = New System.Drawing.Size(388, 20)
        Me.CompContactNoTextBox.TabIndex = 13
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(98, 117)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(108, 20)
        Me.Button3.TabIndex = 503
        Me.Button3.Text = "Tax Number"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ComTaxTypeComboBox
        '
        Me.ComTaxTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComTaxType", True))
        Me.ComTaxTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComTaxTypeComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.ComTaxTypeComboBox.FormattingEnabled = True
        Me.ComTaxTypeComboBox.Items.AddRange(New Object() {"VAT", "GST"})
        Me.ComTaxTypeComboBox.Location = New System.Drawing.Point(206, 149)
        Me.ComTaxTypeComboBox.Name = "ComTaxTypeComboBox"
        Me.ComTaxTypeComboBox.Size = New System.Drawing.Size(388, 37)
        Me.ComTaxTypeComboBox.TabIndex = 11
        '
        'currencypnl
        '
        Me.currencypnl.Controls.Add(Me.Button15)
        Me.currencypnl.Controls.Add(Me.ComStateComboBox)
        Me.currencypnl.Controls.Add(Me.ComCountryComboBox)
        Me.currencypnl.Controls.Add(Me.Button10)
        Me.currencypnl.Controls.Add(Me.Button9)
        Me.currencypnl.Controls.Add(Me.Button11)
        Me.currencypnl.Controls.Add(Me.CmbDesimal)
        Me.currencypnl.Controls.Add(Me.Button4)
        Me.currencypnl.Controls.Add(Me.Button7)
        Me.currencypnl.Controls.Add(Me.Button8)
        Me.currencypnl.Controls.Add(Me.ComMinorCurTextBox)
        Me.currencypnl.Controls.Add(Me.Button2)
        Me.currencypnl.Controls.Add(Me.ComMajorCurTextBox)
        Me.currencypnl.Controls.Add(Me.ComCurrencyModeComboBox)
        Me.currencypnl.Location = New System.Drawing.Point(81, 60)
        Me.currencypnl.Name = "currencypnl"
        Me.currencypnl.Size = New System.Drawing.Size(43, 27)
        Me.currencypnl.TabIndex = 11
        Me.currencypnl.Visible = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(111, 185)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(108, 21)
        Me.Button15.TabIndex = 527
        Me.Button15.Text = "State"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'ComStateComboBox
        '
        Me.ComStateComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComStateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComState", True))
        Me.ComStateComboBox.DataSource = Me.StateListTBLBindingSource
        Me.ComStateComboBox.DisplayMember = "StState"
        Me.ComStateComboBox.FormattingEnabled = True
        Me.ComStateComboBox.Location = New System.Drawing.Point(219, 185)
        Me.ComStateComboBox.Name = "ComStateComboBox"
        Me.ComStateComboBox.Size = New System.Drawing.Size(388, 21)
        Me.ComStateComboBox.TabIndex = 22270
        '
        'StateListTBLBindingSource
        '
        Me.StateListTBLBindingSource.DataMember = "StateListTBL"
        Me.StateListTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ComCountryComboBox
        '
        Me.ComCountryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComCountry", True))
        Me.ComCountryComboBox.DataSource = Me.CountryListTBLBindingSource
        Me.ComCountryComboBox.DisplayMember = "ConCountry"
        Me.ComCountryComboBox.FormattingEnabled = True
        Me.ComCountryComboBox.Location = New System.Drawing.Point(219, 157)
        Me.ComCountryComboBox.Name = "ComCountryComboBox"
        Me.ComCountryComboBox.Size = New System.Drawing.Size(388, 21)
        Me.ComCountryComboBox.TabIndex = 22270
        '
        'CountryListTBLBindingSource
        '
        Me.CountryListTBLBindingSource.DataMember = "CountryListTBL"
        Me.CountryListTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(13, 524)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(146, 29)
        Me.Button10.TabIndex = 525
        Me.Button10.Text = "Back"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(525, 524)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(146, 29)
        Me.Button9.TabIndex = 524
        Me.Button9.Text = "Next"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(111, 300)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(108, 21)
        Me.Button11.TabIndex = 509
        Me.Button11.Text = "Decimal Place"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'CmbDesimal
        '
        Me.CmbDesimal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDesimal.FormattingEnabled = True
        Me.CmbDesimal.Items.AddRange(New Object() {"00", "000", "0000", "00000"})
        Me.CmbDesimal.Location = New System.Drawing.Point(219, 300)
        Me.CmbDesimal.Name = "CmbDesimal"
        Me.CmbDesimal.Size = New System.Drawing.Size(388, 21)
        Me.CmbDesimal.TabIndex = 508
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(111, 157)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(108, 21)
        Me.Button4.TabIndex = 504
        Me.Button4.Text = "Country"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(111, 271)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(108, 20)
        Me.Button7.TabIndex = 507
        Me.Button7.Text = "Minor Currency"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(111, 242)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(108, 20)
        Me.Button8.TabIndex = 506
        Me.Button8.Text = "Major Currency"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'ComMinorCurTextBox
        '
        Me.ComMinorCurTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComMinorCurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComMinorCur", True))
        Me.ComMinorCurTextBox.Location = New System.Drawing.Point(219, 271)
        Me.ComMinorCurTextBox.Name = "ComMinorCurTextBox"
        Me.ComMinorCurTextBox.Size = New System.Drawing.Size(388, 20)
        Me.ComMinorCurTextBox.TabIndex = 5
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(111, 212)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(108, 21)
        Me.Button2.TabIndex = 502
        Me.Button2.Text = "Currency Mode"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ComMajorCurTextBox
        '
        Me.ComMajorCurTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComMajorCurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComMajorCur", True))
        Me.ComMajorCurTextBox.Location = New System.Drawing.Point(219, 242)
        Me.ComMajorCurTextBox.Name = "ComMajorCurTextBox"
        Me.ComMajorCurTextBox.Size = New System.Drawing.Size(388, 20)
        Me.ComMajorCurTextBox.TabIndex = 3
        '
        'ComCurrencyModeComboBox
        '
        Me.ComCurrencyModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComCurrencyMode", True))
        Me.ComCurrencyModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComCurrencyModeComboBox.FormattingEnabled = True
        Me.ComCurrencyModeComboBox.Items.AddRange(New Object() {"International", "Asian"})
        Me.ComCurrencyModeComboBox.Location = New System.Drawing.Point(219, 212)
        Me.ComCurrencyModeComboBox.Name = "ComCurrencyModeComboBox"
        Me.ComCurrencyModeComboBox.Size = New System.Drawing.Size(388, 21)
        Me.ComCurrencyModeComboBox.TabIndex = 1
        '
        'ComDesimalPlsTextBox
        '
        Me.ComDesimalPlsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComDesimalPlsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComDesimalPls", True))
        Me.ComDesimalPlsTextBox.Location = New System.Drawing.Point(1305, 507)
        Me.ComDesimalPlsTextBox.Name = "ComDesimalPlsTextBox"
        Me.ComDesimalPlsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ComDesimalPlsTextBox.TabIndex = 7
        '
        'CompBasicSettingsTextBox
        '
        Me.CompBasicSettingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompBasicSettings", True))
        Me.CompBasicSettingsTextBox.Location = New System.Drawing.Point(1305, 481)
        Me.CompBasicSettingsTextBox.Name = "CompBasicSettingsTextBox"
        Me.CompBasicSettingsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CompBasicSettingsTextBox.TabIndex = 12
        '
        'logopnl
        '
        Me.logopnl.Controls.Add(Me.Button12)
        Me.logopnl.Controls.Add(Me.LinkLabel1)
        Me.logopnl.Controls.Add(Me.ViewReport)
        Me.logopnl.Controls.Add(Me.ComLogoPictureBox)
        Me.logopnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.logopnl.Location = New System.Drawing.Point(0, 39)
        Me.logopnl.Name = "logopnl"
        Me.logopnl.Size = New System.Drawing.Size(683, 565)
        Me.logopnl.TabIndex = 510
        Me.logopnl.Visible = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(13, 524)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(146, 29)
        Me.Button12.TabIndex = 526
        Me.Button12.Text = "Back"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(376, 137)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(64, 13)
        Me.LinkLabel1.TabIndex = 228
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Select Logo"
        '
        'ViewReport
        '
        Me.ViewReport.BackColor = System.Drawing.Color.Teal
        Me.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(525, 524)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(146, 29)
        Me.ViewReport.TabIndex = 511
        Me.ViewReport.Text = "Done"
        Me.ViewReport.UseVisualStyleBackColor = False
        '
        'branchtxt
        '
        Me.branchtxt.Location = New System.Drawing.Point(1305, 533)
        Me.branchtxt.Name = "branchtxt"
        Me.branchtxt.Size = New System.Drawing.Size(100, 20)
        Me.branchtxt.TabIndex = 512
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(683, 39)
        Me.Panel1.TabIndex = 22265
        '
        'Button14
        '
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.Location = New System.Drawing.Point(599, 0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(84, 39)
        Me.Button14.TabIndex = 22263
        Me.Button14.Text = "X"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(27, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(276, 39)
        Me.Label5.TabIndex = 22264
        Me.Label5.Text = " Basic Settings"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 271)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(291, 54)
        Me.Label1.TabIndex = 22267
        Me.Label1.Text = "Please fill here your company basic information’s. It will reflect your printouts" &
    ", Such as Invoice, Quotations, Delivery Notes, Receipts Etc.." & vbCrLf
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel4.Controls.Add(Me.logopnl)
        Me.Panel4.Controls.Add(Me.currencypnl)
        Me.Panel4.Controls.Add(Me.adddresspanel)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(317, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(683, 604)
        Me.Panel4.TabIndex = 22268
        '
        'RestartBtn
        '
        Me.RestartBtn.Location = New System.Drawing.Point(264, 664)
        Me.RestartBtn.Name = "RestartBtn"
        Me.RestartBtn.Size = New System.Drawing.Size(75, 23)
        Me.RestartBtn.TabIndex = 22269
        Me.RestartBtn.Text = "RestartBtn"
        Me.RestartBtn.UseVisualStyleBackColor = True
        '
        'CountryListTBLTableAdapter
        '
        Me.CountryListTBLTableAdapter.ClearBeforeFill = True
        '
        'StateListTBLTableAdapter
        '
        Me.StateListTBLTableAdapter.ClearBeforeFill = True
        '
        'ConCurrencyModeTextBox
        '
        Me.ConCurrencyModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "ConCurrencyMode", True))
        Me.ConCurrencyModeTextBox.Location = New System.Drawing.Point(145, 666)
        Me.ConCurrencyModeTextBox.Name = "ConCurrencyModeTextBox"
        Me.ConCurrencyModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ConCurrencyModeTextBox.TabIndex = 22270
        '
        'CurMajorCurrencyTextBox
        '
        Me.CurMajorCurrencyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurMajorCurrency", True))
        Me.CurMajorCurrencyTextBox.Location = New System.Drawing.Point(145, 692)
        Me.CurMajorCurrencyTextBox.Name = "CurMajorCurrencyTextBox"
        Me.CurMajorCurrencyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CurMajorCurrencyTextBox.TabIndex = 22271
        '
        'CurMinorCurrTextBox
        '
        Me.CurMinorCurrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurMinorCurr", True))
        Me.CurMinorCurrTextBox.Location = New System.Drawing.Point(145, 718)
        Me.CurMinorCurrTextBox.Name = "CurMinorCurrTextBox"
        Me.CurMinorCurrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CurMinorCurrTextBox.TabIndex = 22272
        '
        'CurDecimalPlaceTextBox
        '
        Me.CurDecimalPlaceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurDecimalPlace", True))
        Me.CurDecimalPlaceTextBox.Location = New System.Drawing.Point(145, 744)
        Me.CurDecimalPlaceTextBox.Name = "CurDecimalPlaceTextBox"
        Me.CurDecimalPlaceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CurDecimalPlaceTextBox.TabIndex = 22273
        '
        'CurSymbolTextBox
        '
        Me.CurSymbolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurSymbol", True))
        Me.CurSymbolTextBox.Location = New System.Drawing.Point(145, 770)
        Me.CurSymbolTextBox.Name = "CurSymbolTextBox"
        Me.CurSymbolTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CurSymbolTextBox.TabIndex = 22274
        '
        'BasicSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 604)
        Me.Controls.Add(CurSymbolLabel)
        Me.Controls.Add(Me.CurSymbolTextBox)
        Me.Controls.Add(CurDecimalPlaceLabel)
        Me.Controls.Add(Me.CurDecimalPlaceTextBox)
        Me.Controls.Add(CurMinorCurrLabel)
        Me.Controls.Add(Me.CurMinorCurrTextBox)
        Me.Controls.Add(CurMajorCurrencyLabel)
        Me.Controls.Add(Me.CurMajorCurrencyTextBox)
        Me.Controls.Add(ConCurrencyModeLabel)
        Me.Controls.Add(Me.ConCurrencyModeTextBox)
        Me.Controls.Add(Me.RestartBtn)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.branchtxt)
        Me.Controls.Add(ComDesimalPlsLabel)
        Me.Controls.Add(Me.ComDesimalPlsTextBox)
        Me.Controls.Add(CompBasicSettingsLabel)
        Me.Controls.Add(Me.CompBasicSettingsTextBox)
        Me.Controls.Add(Me.CompanyTBLBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "BasicSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BasicSettings"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CompanyTBLBindingNavigator.ResumeLayout(False)
        Me.CompanyTBLBindingNavigator.PerformLayout()
        CType(Me.ComLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.adddresspanel.ResumeLayout(False)
        Me.adddresspanel.PerformLayout()
        Me.currencypnl.ResumeLayout(False)
        Me.currencypnl.PerformLayout()
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryListTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.logopnl.ResumeLayout(False)
        Me.logopnl.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents CompanyTBLBindingSource As BindingSource
    Friend WithEvents CompanyTBLTableAdapter As DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CompanyTBLBindingNavigator As BindingNavigator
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
    Friend WithEvents CompanyTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ComLogoPictureBox As PictureBox
    Friend WithEvents ComAddressTextBox As TextBox
    Friend WithEvents ComTaxNoTextBox As TextBox
    Friend WithEvents ComNameTextBox As TextBox
    Friend WithEvents adddresspanel As Panel
    Friend WithEvents currencypnl As Panel
    Friend WithEvents CompContactNoTextBox As TextBox
    Friend WithEvents ComTaxTypeComboBox As ComboBox
    Friend WithEvents ComDesimalPlsTextBox As TextBox
    Friend WithEvents ComMinorCurTextBox As TextBox
    Friend WithEvents ComMajorCurTextBox As TextBox
    Friend WithEvents ComCurrencyModeComboBox As ComboBox
    Friend WithEvents CompLocationTextBox As TextBox
    Friend WithEvents CompEmailTextBox As TextBox
    Friend WithEvents CompBasicSettingsTextBox As TextBox
    Friend WithEvents Button25 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents logopnl As Panel
    Friend WithEvents Button11 As Button
    Friend WithEvents CmbDesimal As ComboBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents ViewReport As Button
    Friend WithEvents branchtxt As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents Button14 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents RestartBtn As System.Windows.Forms.Button
    Friend WithEvents Button15 As Button
    Friend WithEvents ComCountryComboBox As ComboBox
    Friend WithEvents CountryListTBLBindingSource As BindingSource
    Friend WithEvents CountryListTBLTableAdapter As DordaFenDBDataSetTableAdapters.CountryListTBLTableAdapter
    Friend WithEvents ComStateComboBox As ComboBox
    Friend WithEvents StateListTBLBindingSource As BindingSource
    Friend WithEvents StateListTBLTableAdapter As DordaFenDBDataSetTableAdapters.StateListTBLTableAdapter
    Friend WithEvents ConCurrencyModeTextBox As TextBox
    Friend WithEvents CurMajorCurrencyTextBox As TextBox
    Friend WithEvents CurMinorCurrTextBox As TextBox
    Friend WithEvents CurDecimalPlaceTextBox As TextBox
    Friend WithEvents CurSymbolTextBox As TextBox
End Class
