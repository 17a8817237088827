<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BatchList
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
        Dim BatchPackingDateLabel As System.Windows.Forms.Label
        Dim BatchExpiryLabel As System.Windows.Forms.Label
        Dim BarcodePICLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BatchList))
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SettingsBtn = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BatchHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter()
        Me.ItemHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ItemHeadTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemNameOthLang = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemBarcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCostRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSaleRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemWholesaleRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMRPRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSection = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByItemBatchStatusToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ItemBatchStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ItemBatchStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByItemBatchStatusToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.BatchHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BatchHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchRetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchWholsale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchMRP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByBatchItemCodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BatchItemCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BatchItemCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBatchItemCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ViewStkBtn = New System.Windows.Forms.Button()
        Me.Balance = New System.Windows.Forms.Label()
        Me.Itemstk = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.BatchPackingDateTextBox = New System.Windows.Forms.TextBox()
        Me.BatchExpiryTextBox = New System.Windows.Forms.TextBox()
        Me.PrintBarcode = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BarcodeImageTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarcodeImageTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BarcodeImageTblTableAdapter()
        Me.BarcodePICPictureBox = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BatchCodeSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        BatchPackingDateLabel = New System.Windows.Forms.Label()
        BatchExpiryLabel = New System.Windows.Forms.Label()
        BarcodePICLabel = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemHeadTblBindingNavigator.SuspendLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByItemBatchStatusToolStrip.SuspendLayout()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByBatchItemCodeToolStrip.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarcodeImageTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarcodePICPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BatchPackingDateLabel
        '
        BatchPackingDateLabel.AutoSize = True
        BatchPackingDateLabel.Location = New System.Drawing.Point(320, 622)
        BatchPackingDateLabel.Name = "BatchPackingDateLabel"
        BatchPackingDateLabel.Size = New System.Drawing.Size(106, 13)
        BatchPackingDateLabel.TabIndex = 0
        BatchPackingDateLabel.Text = "Batch Packing Date:"
        '
        'BatchExpiryLabel
        '
        BatchExpiryLabel.AutoSize = True
        BatchExpiryLabel.Location = New System.Drawing.Point(357, 648)
        BatchExpiryLabel.Name = "BatchExpiryLabel"
        BatchExpiryLabel.Size = New System.Drawing.Size(69, 13)
        BatchExpiryLabel.TabIndex = 2
        BatchExpiryLabel.Text = "Batch Expiry:"
        '
        'BarcodePICLabel
        '
        BarcodePICLabel.AutoSize = True
        BarcodePICLabel.Location = New System.Drawing.Point(1221, 336)
        BarcodePICLabel.Name = "BarcodePICLabel"
        BarcodePICLabel.Size = New System.Drawing.Size(70, 13)
        BarcodePICLabel.TabIndex = 0
        BarcodePICLabel.Text = "Barcode PIC:"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(928, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(83, 33)
        Me.Button4.TabIndex = 415
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1011, 33)
        Me.MoveLbl.TabIndex = 416
        Me.MoveLbl.Text = "  Batch Codes"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1183, 200)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1011, 562)
        Me.ShapeContainer1.TabIndex = 417
        Me.ShapeContainer1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel3.Controls.Add(Me.SettingsBtn)
        Me.Panel3.Controls.Add(Me.DeleteBtn)
        Me.Panel3.Controls.Add(Me.EditBtn)
        Me.Panel3.Controls.Add(Me.NewBtn)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 33)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(72, 529)
        Me.Panel3.TabIndex = 418
        '
        'SettingsBtn
        '
        Me.SettingsBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.SettingsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SettingsBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SettingsBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SettingsBtn.FlatAppearance.BorderSize = 0
        Me.SettingsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SettingsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SettingsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.SettingsBtn.ForeColor = System.Drawing.Color.White
        Me.SettingsBtn.Image = CType(resources.GetObject("SettingsBtn.Image"), System.Drawing.Image)
        Me.SettingsBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SettingsBtn.Location = New System.Drawing.Point(0, 488)
        Me.SettingsBtn.Name = "SettingsBtn"
        Me.SettingsBtn.Size = New System.Drawing.Size(72, 41)
        Me.SettingsBtn.TabIndex = 383
        Me.SettingsBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SettingsBtn.UseVisualStyleBackColor = False
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.DeleteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DeleteBtn.FlatAppearance.BorderSize = 0
        Me.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.DeleteBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteBtn.Image = CType(resources.GetObject("DeleteBtn.Image"), System.Drawing.Image)
        Me.DeleteBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeleteBtn.Location = New System.Drawing.Point(0, 115)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(72, 57)
        Me.DeleteBtn.TabIndex = 330
        Me.DeleteBtn.Text = "Delete"
        Me.DeleteBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'EditBtn
        '
        Me.EditBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.EditBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Image = CType(resources.GetObject("EditBtn.Image"), System.Drawing.Image)
        Me.EditBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EditBtn.Location = New System.Drawing.Point(0, 58)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(72, 57)
        Me.EditBtn.TabIndex = 190
        Me.EditBtn.Text = "Edit"
        Me.EditBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EditBtn.UseVisualStyleBackColor = False
        '
        'NewBtn
        '
        Me.NewBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.NewBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NewBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewBtn.FlatAppearance.BorderSize = 0
        Me.NewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.NewBtn.ForeColor = System.Drawing.Color.White
        Me.NewBtn.Image = CType(resources.GetObject("NewBtn.Image"), System.Drawing.Image)
        Me.NewBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NewBtn.Location = New System.Drawing.Point(0, 1)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(72, 57)
        Me.NewBtn.TabIndex = 189
        Me.NewBtn.Text = "New"
        Me.NewBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NewBtn.UseVisualStyleBackColor = False
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BatchHeadTableAdapter = Me.BatchHeadTableAdapter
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
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Me.ItemHeadTblTableAdapter
        Me.TableAdapterManager.ItemMasterEnableTableAdapter = Nothing
        Me.TableAdapterManager.KOT_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrderSectionHeadTableAdapter = Nothing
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
        'BatchHeadTableAdapter
        '
        Me.BatchHeadTableAdapter.ClearBeforeFill = True
        '
        'ItemHeadTblBindingNavigator
        '
        Me.ItemHeadTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ItemHeadTblBindingNavigator.BindingSource = Me.ItemHeadTblBindingSource
        Me.ItemHeadTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ItemHeadTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ItemHeadTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ItemHeadTblBindingNavigatorSaveItem})
        Me.ItemHeadTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ItemHeadTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ItemHeadTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ItemHeadTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ItemHeadTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ItemHeadTblBindingNavigator.Name = "ItemHeadTblBindingNavigator"
        Me.ItemHeadTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ItemHeadTblBindingNavigator.Size = New System.Drawing.Size(913, 25)
        Me.ItemHeadTblBindingNavigator.TabIndex = 419
        Me.ItemHeadTblBindingNavigator.Text = "BindingNavigator1"
        Me.ItemHeadTblBindingNavigator.Visible = False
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
        'ItemHeadTblBindingNavigatorSaveItem
        '
        Me.ItemHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ItemHeadTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("ItemHeadTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ItemHeadTblBindingNavigatorSaveItem.Name = "ItemHeadTblBindingNavigatorSaveItem"
        Me.ItemHeadTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ItemHeadTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ItemHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ItemHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemHeadTblDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.ItemCode, Me.ItemNameOthLang, Me.ItemBarcode, Me.ItemCostRate, Me.ItemSaleRate, Me.ItemWholesaleRate, Me.ItemMRPRate, Me.ItemSection})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle29
        Me.ItemHeadTblDataGridView.EnableHeadersVisualStyles = False
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(81, 79)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.ReadOnly = True
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.RowTemplate.Height = 26
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(327, 449)
        Me.ItemHeadTblDataGridView.TabIndex = 420
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ItemCode
        '
        Me.ItemCode.DataPropertyName = "ItemCode"
        Me.ItemCode.HeaderText = "Item Code"
        Me.ItemCode.Name = "ItemCode"
        Me.ItemCode.ReadOnly = True
        Me.ItemCode.Width = 120
        '
        'ItemNameOthLang
        '
        Me.ItemNameOthLang.DataPropertyName = "ItemNameOthLang"
        Me.ItemNameOthLang.HeaderText = "ItemNameOthLang"
        Me.ItemNameOthLang.Name = "ItemNameOthLang"
        Me.ItemNameOthLang.ReadOnly = True
        Me.ItemNameOthLang.Visible = False
        '
        'ItemBarcode
        '
        Me.ItemBarcode.DataPropertyName = "ItemBarcode"
        Me.ItemBarcode.HeaderText = "ItemBarcode"
        Me.ItemBarcode.Name = "ItemBarcode"
        Me.ItemBarcode.ReadOnly = True
        Me.ItemBarcode.Visible = False
        '
        'ItemCostRate
        '
        Me.ItemCostRate.DataPropertyName = "ItemCostRate"
        Me.ItemCostRate.HeaderText = "ItemCostRate"
        Me.ItemCostRate.Name = "ItemCostRate"
        Me.ItemCostRate.ReadOnly = True
        Me.ItemCostRate.Visible = False
        '
        'ItemSaleRate
        '
        Me.ItemSaleRate.DataPropertyName = "ItemSaleRate"
        Me.ItemSaleRate.HeaderText = "ItemSaleRate"
        Me.ItemSaleRate.Name = "ItemSaleRate"
        Me.ItemSaleRate.ReadOnly = True
        Me.ItemSaleRate.Visible = False
        '
        'ItemWholesaleRate
        '
        Me.ItemWholesaleRate.DataPropertyName = "ItemWholesaleRate"
        Me.ItemWholesaleRate.HeaderText = "ItemWholesaleRate"
        Me.ItemWholesaleRate.Name = "ItemWholesaleRate"
        Me.ItemWholesaleRate.ReadOnly = True
        Me.ItemWholesaleRate.Visible = False
        '
        'ItemMRPRate
        '
        Me.ItemMRPRate.DataPropertyName = "ItemMRPRate"
        Me.ItemMRPRate.HeaderText = "ItemMRPRate"
        Me.ItemMRPRate.Name = "ItemMRPRate"
        Me.ItemMRPRate.ReadOnly = True
        Me.ItemMRPRate.Visible = False
        '
        'ItemSection
        '
        Me.ItemSection.DataPropertyName = "ItemSection"
        Me.ItemSection.HeaderText = "ItemSection"
        Me.ItemSection.Name = "ItemSection"
        Me.ItemSection.ReadOnly = True
        Me.ItemSection.Visible = False
        '
        'FillByItemBatchStatusToolStrip
        '
        Me.FillByItemBatchStatusToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemBatchStatusToolStripLabel, Me.ItemBatchStatusToolStripTextBox, Me.FillByItemBatchStatusToolStripButton})
        Me.FillByItemBatchStatusToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByItemBatchStatusToolStrip.Name = "FillByItemBatchStatusToolStrip"
        Me.FillByItemBatchStatusToolStrip.Size = New System.Drawing.Size(913, 25)
        Me.FillByItemBatchStatusToolStrip.TabIndex = 421
        Me.FillByItemBatchStatusToolStrip.Text = "FillByItemBatchStatusToolStrip"
        Me.FillByItemBatchStatusToolStrip.Visible = False
        '
        'ItemBatchStatusToolStripLabel
        '
        Me.ItemBatchStatusToolStripLabel.Name = "ItemBatchStatusToolStripLabel"
        Me.ItemBatchStatusToolStripLabel.Size = New System.Drawing.Size(96, 22)
        Me.ItemBatchStatusToolStripLabel.Text = "ItemBatchStatus:"
        '
        'ItemBatchStatusToolStripTextBox
        '
        Me.ItemBatchStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ItemBatchStatusToolStripTextBox.Name = "ItemBatchStatusToolStripTextBox"
        Me.ItemBatchStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByItemBatchStatusToolStripButton
        '
        Me.FillByItemBatchStatusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByItemBatchStatusToolStripButton.Name = "FillByItemBatchStatusToolStripButton"
        Me.FillByItemBatchStatusToolStripButton.Size = New System.Drawing.Size(125, 22)
        Me.FillByItemBatchStatusToolStripButton.Text = "FillByItemBatchStatus"
        '
        'BatchHeadBindingSource
        '
        Me.BatchHeadBindingSource.DataMember = "BatchHead"
        Me.BatchHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BatchHeadDataGridView
        '
        Me.BatchHeadDataGridView.AllowUserToAddRows = False
        Me.BatchHeadDataGridView.AllowUserToDeleteRows = False
        Me.BatchHeadDataGridView.AutoGenerateColumns = False
        Me.BatchHeadDataGridView.BackgroundColor = System.Drawing.Color.Silver
        Me.BatchHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BatchHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.BatchHeadDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.DarkGray
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BatchHeadDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.BatchHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BatchHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn4, Me.BatchItemName, Me.BatchItemCode, Me.BatchCost, Me.BatchRetail, Me.BatchWholsale, Me.BatchMRP})
        Me.BatchHeadDataGridView.DataSource = Me.BatchHeadBindingSource
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BatchHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle31
        Me.BatchHeadDataGridView.EnableHeadersVisualStyles = False
        Me.BatchHeadDataGridView.Location = New System.Drawing.Point(424, 41)
        Me.BatchHeadDataGridView.Name = "BatchHeadDataGridView"
        Me.BatchHeadDataGridView.ReadOnly = True
        Me.BatchHeadDataGridView.RowHeadersVisible = False
        Me.BatchHeadDataGridView.RowTemplate.Height = 26
        Me.BatchHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BatchHeadDataGridView.Size = New System.Drawing.Size(580, 438)
        Me.BatchHeadDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BatchCode"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Batch Code"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BatchExpiry"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Expiry Dt"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 85
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "BatchPackingDate"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Production Dt"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 85
        '
        'BatchItemName
        '
        Me.BatchItemName.DataPropertyName = "BatchItemName"
        Me.BatchItemName.HeaderText = "Item Name"
        Me.BatchItemName.Name = "BatchItemName"
        Me.BatchItemName.ReadOnly = True
        Me.BatchItemName.Visible = False
        '
        'BatchItemCode
        '
        Me.BatchItemCode.DataPropertyName = "BatchItemCode"
        Me.BatchItemCode.HeaderText = "Item Code"
        Me.BatchItemCode.Name = "BatchItemCode"
        Me.BatchItemCode.ReadOnly = True
        Me.BatchItemCode.Visible = False
        Me.BatchItemCode.Width = 80
        '
        'BatchCost
        '
        Me.BatchCost.DataPropertyName = "BatchCost"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "n2"
        Me.BatchCost.DefaultCellStyle = DataGridViewCellStyle32
        Me.BatchCost.HeaderText = "Cost"
        Me.BatchCost.Name = "BatchCost"
        Me.BatchCost.ReadOnly = True
        Me.BatchCost.Width = 75
        '
        'BatchRetail
        '
        Me.BatchRetail.DataPropertyName = "BatchRetail"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "n2"
        Me.BatchRetail.DefaultCellStyle = DataGridViewCellStyle33
        Me.BatchRetail.HeaderText = "Retail"
        Me.BatchRetail.Name = "BatchRetail"
        Me.BatchRetail.ReadOnly = True
        Me.BatchRetail.Width = 75
        '
        'BatchWholsale
        '
        Me.BatchWholsale.DataPropertyName = "BatchWholsale"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "n2"
        Me.BatchWholsale.DefaultCellStyle = DataGridViewCellStyle34
        Me.BatchWholsale.HeaderText = "Wholsale"
        Me.BatchWholsale.Name = "BatchWholsale"
        Me.BatchWholsale.ReadOnly = True
        Me.BatchWholsale.Width = 75
        '
        'BatchMRP
        '
        Me.BatchMRP.DataPropertyName = "BatchMRP"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "n2"
        Me.BatchMRP.DefaultCellStyle = DataGridViewCellStyle35
        Me.BatchMRP.HeaderText = "MRP"
        Me.BatchMRP.Name = "BatchMRP"
        Me.BatchMRP.ReadOnly = True
        Me.BatchMRP.Width = 75
        '
        'FillByBatchItemCodeToolStrip
        '
        Me.FillByBatchItemCodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BatchItemCodeToolStripLabel, Me.BatchItemCodeToolStripTextBox, Me.FillByBatchItemCodeToolStripButton})
        Me.FillByBatchItemCodeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByBatchItemCodeToolStrip.Name = "FillByBatchItemCodeToolStrip"
        Me.FillByBatchItemCodeToolStrip.Size = New System.Drawing.Size(913, 25)
        Me.FillByBatchItemCodeToolStrip.TabIndex = 422
        Me.FillByBatchItemCodeToolStrip.Text = "FillByBatchItemCodeToolStrip"
        Me.FillByBatchItemCodeToolStrip.Visible = False
        '
        'BatchItemCodeToolStripLabel
        '
        Me.BatchItemCodeToolStripLabel.Name = "BatchItemCodeToolStripLabel"
        Me.BatchItemCodeToolStripLabel.Size = New System.Drawing.Size(92, 22)
        Me.BatchItemCodeToolStripLabel.Text = "BatchItemCode:"
        '
        'BatchItemCodeToolStripTextBox
        '
        Me.BatchItemCodeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BatchItemCodeToolStripTextBox.Name = "BatchItemCodeToolStripTextBox"
        Me.BatchItemCodeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByBatchItemCodeToolStripButton
        '
        Me.FillByBatchItemCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByBatchItemCodeToolStripButton.Name = "FillByBatchItemCodeToolStripButton"
        Me.FillByBatchItemCodeToolStripButton.Size = New System.Drawing.Size(121, 22)
        Me.FillByBatchItemCodeToolStripButton.Text = "FillByBatchItemCode"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Item Name Search", "Item Code Search", "Barcode Scan", "Def Language Search", "Batch Code Search"})
        Me.ComboBox1.Location = New System.Drawing.Point(299, 46)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(103, 21)
        Me.ComboBox1.TabIndex = 449
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 18.0!)
        Me.TextBox1.Location = New System.Drawing.Point(118, 43)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(290, 28)
        Me.TextBox1.TabIndex = 448
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Teal
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(79, 41)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(331, 32)
        Me.Button5.TabIndex = 450
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(417, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(598, 529)
        Me.Label1.TabIndex = 451
        '
        'ViewStkBtn
        '
        Me.ViewStkBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ViewStkBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewStkBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewStkBtn.FlatAppearance.BorderSize = 0
        Me.ViewStkBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.ViewStkBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.ViewStkBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewStkBtn.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewStkBtn.ForeColor = System.Drawing.Color.White
        Me.ViewStkBtn.Location = New System.Drawing.Point(887, 486)
        Me.ViewStkBtn.Name = "ViewStkBtn"
        Me.ViewStkBtn.Size = New System.Drawing.Size(118, 20)
        Me.ViewStkBtn.TabIndex = 453
        Me.ViewStkBtn.Text = "Stock On Hand"
        Me.ViewStkBtn.UseVisualStyleBackColor = False
        '
        'Balance
        '
        Me.Balance.BackColor = System.Drawing.Color.Black
        Me.Balance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Balance.ForeColor = System.Drawing.Color.Lime
        Me.Balance.Location = New System.Drawing.Point(887, 506)
        Me.Balance.Name = "Balance"
        Me.Balance.Size = New System.Drawing.Size(118, 50)
        Me.Balance.TabIndex = 452
        Me.Balance.Text = "0"
        Me.Balance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Itemstk
        '
        Me.Itemstk.BackColor = System.Drawing.Color.Black
        Me.Itemstk.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Itemstk.ForeColor = System.Drawing.Color.Lime
        Me.Itemstk.Location = New System.Drawing.Point(304, 535)
        Me.Itemstk.Name = "Itemstk"
        Me.Itemstk.Size = New System.Drawing.Size(104, 21)
        Me.Itemstk.TabIndex = 454
        Me.Itemstk.Text = "0"
        Me.Itemstk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(226, 535)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 21)
        Me.Button1.TabIndex = 455
        Me.Button1.Text = "Stock On Hand"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Silver
        Me.CheckBox1.Location = New System.Drawing.Point(424, 538)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(107, 17)
        Me.CheckBox1.TabIndex = 457
        Me.CheckBox1.Text = "Show Item Name"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'BatchPackingDateTextBox
        '
        Me.BatchPackingDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchHeadBindingSource, "BatchPackingDate", True))
        Me.BatchPackingDateTextBox.Location = New System.Drawing.Point(432, 619)
        Me.BatchPackingDateTextBox.Name = "BatchPackingDateTextBox"
        Me.BatchPackingDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BatchPackingDateTextBox.TabIndex = 1
        '
        'BatchExpiryTextBox
        '
        Me.BatchExpiryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchHeadBindingSource, "BatchExpiry", True))
        Me.BatchExpiryTextBox.Location = New System.Drawing.Point(432, 645)
        Me.BatchExpiryTextBox.Name = "BatchExpiryTextBox"
        Me.BatchExpiryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BatchExpiryTextBox.TabIndex = 3
        '
        'PrintBarcode
        '
        Me.PrintBarcode.AutoSize = True
        Me.PrintBarcode.BackColor = System.Drawing.Color.Silver
        Me.PrintBarcode.Location = New System.Drawing.Point(790, 482)
        Me.PrintBarcode.Name = "PrintBarcode"
        Me.PrintBarcode.Size = New System.Drawing.Size(87, 13)
        Me.PrintBarcode.TabIndex = 497
        Me.PrintBarcode.TabStop = True
        Me.PrintBarcode.Text = "Print Batch Code"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Silver
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(792, 496)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(89, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 496
        Me.PictureBox1.TabStop = False
        '
        'BarcodeImageTblBindingSource
        '
        Me.BarcodeImageTblBindingSource.DataMember = "BarcodeImageTbl"
        Me.BarcodeImageTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BarcodeImageTblTableAdapter
        '
        Me.BarcodeImageTblTableAdapter.ClearBeforeFill = True
        '
        'BarcodePICPictureBox
        '
        Me.BarcodePICPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BarcodeImageTblBindingSource, "BarcodePIC", True))
        Me.BarcodePICPictureBox.Location = New System.Drawing.Point(1224, 352)
        Me.BarcodePICPictureBox.Name = "BarcodePICPictureBox"
        Me.BarcodePICPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BarcodePICPictureBox.TabIndex = 1
        Me.BarcodePICPictureBox.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BatchCodeSettingsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 26)
        '
        'BatchCodeSettingsToolStripMenuItem
        '
        Me.BatchCodeSettingsToolStripMenuItem.Name = "BatchCodeSettingsToolStripMenuItem"
        Me.BatchCodeSettingsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BatchCodeSettingsToolStripMenuItem.Text = "Batch Code Settings"
        '
        'BatchList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1011, 562)
        Me.Controls.Add(BarcodePICLabel)
        Me.Controls.Add(Me.BarcodePICPictureBox)
        Me.Controls.Add(Me.PrintBarcode)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(BatchExpiryLabel)
        Me.Controls.Add(Me.BatchExpiryTextBox)
        Me.Controls.Add(BatchPackingDateLabel)
        Me.Controls.Add(Me.BatchPackingDateTextBox)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Itemstk)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Balance)
        Me.Controls.Add(Me.ViewStkBtn)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.BatchHeadDataGridView)
        Me.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FillByBatchItemCodeToolStrip)
        Me.Controls.Add(Me.FillByItemBatchStatusToolStrip)
        Me.Controls.Add(Me.ItemHeadTblBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "BatchList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BatchList"
        Me.Panel3.ResumeLayout(False)
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemHeadTblBindingNavigator.ResumeLayout(False)
        Me.ItemHeadTblBindingNavigator.PerformLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByItemBatchStatusToolStrip.ResumeLayout(False)
        Me.FillByItemBatchStatusToolStrip.PerformLayout()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByBatchItemCodeToolStrip.ResumeLayout(False)
        Me.FillByBatchItemCodeToolStrip.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarcodeImageTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarcodePICPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents DeleteBtn As System.Windows.Forms.Button
    Friend WithEvents EditBtn As System.Windows.Forms.Button
    Friend WithEvents NewBtn As System.Windows.Forms.Button
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents ItemHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemHeadTblBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ItemHeadTblBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ItemHeadTblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FillByItemBatchStatusToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ItemBatchStatusToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ItemBatchStatusToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByItemBatchStatusToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BatchHeadTableAdapter As DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter
    Friend WithEvents BatchHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BatchHeadDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FillByBatchItemCodeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents BatchItemCodeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BatchItemCodeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByBatchItemCodeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ViewStkBtn As System.Windows.Forms.Button
    Friend WithEvents Balance As System.Windows.Forms.Label
    Friend WithEvents Itemstk As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents BatchPackingDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BatchExpiryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintBarcode As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BarcodeImageTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarcodeImageTblTableAdapter As DordaFenDBDataSetTableAdapters.BarcodeImageTblTableAdapter
    Friend WithEvents BarcodePICPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SettingsBtn As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BatchCodeSettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents BatchItemName As DataGridViewTextBoxColumn
    Friend WithEvents BatchItemCode As DataGridViewTextBoxColumn
    Friend WithEvents BatchCost As DataGridViewTextBoxColumn
    Friend WithEvents BatchRetail As DataGridViewTextBoxColumn
    Friend WithEvents BatchWholsale As DataGridViewTextBoxColumn
    Friend WithEvents BatchMRP As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ItemCode As DataGridViewTextBoxColumn
    Friend WithEvents ItemNameOthLang As DataGridViewTextBoxColumn
    Friend WithEvents ItemBarcode As DataGridViewTextBoxColumn
    Friend WithEvents ItemCostRate As DataGridViewTextBoxColumn
    Friend WithEvents ItemSaleRate As DataGridViewTextBoxColumn
    Friend WithEvents ItemWholesaleRate As DataGridViewTextBoxColumn
    Friend WithEvents ItemMRPRate As DataGridViewTextBoxColumn
    Friend WithEvents ItemSection As DataGridViewTextBoxColumn
End Class
