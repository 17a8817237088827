<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmployeeSelection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmployeeSelection))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ShortKeyTxt = New System.Windows.Forms.TextBox()
        Me.DecimalPlaceBtn = New System.Windows.Forms.Button()
        Me.DeleteTxt = New System.Windows.Forms.TextBox()
        Me.ViewPermissoin = New System.Windows.Forms.TextBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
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
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OkBtn = New System.Windows.Forms.Button()
        Me.projectselLBL = New System.Windows.Forms.Label()
        Me.FillByLedLedgerTypeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerTypeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ChoseLBL = New System.Windows.Forms.Label()
        Me.KeyBoardPanel = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NumberPadPanel = New System.Windows.Forms.Panel()
        Me.NumberTxt = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerHeadTblBindingNavigator.SuspendLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedLedgerTypeToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(792, 471)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 53)
        Me.Button1.TabIndex = 492
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.SystemColors.Control
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.Black
        Me.MoveLbl.Location = New System.Drawing.Point(8, 494)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(104, 33)
        Me.MoveLbl.TabIndex = 491
        Me.MoveLbl.Text = "Employee"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1152, 135)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 28)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(893, 536)
        Me.ShapeContainer1.TabIndex = 494
        Me.ShapeContainer1.TabStop = False
        '
        'ShortKeyTxt
        '
        Me.ShortKeyTxt.Location = New System.Drawing.Point(1151, 207)
        Me.ShortKeyTxt.Multiline = True
        Me.ShortKeyTxt.Name = "ShortKeyTxt"
        Me.ShortKeyTxt.Size = New System.Drawing.Size(73, 54)
        Me.ShortKeyTxt.TabIndex = 512
        Me.ShortKeyTxt.Text = "F3 : New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F2 : Edit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl+Del : Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F9 : Tracking" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F8 : Statement" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F12 : Shi" & _
    "ft" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esc : Close"
        Me.ShortKeyTxt.Visible = False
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
        Me.DecimalPlaceBtn.Location = New System.Drawing.Point(1057, 450)
        Me.DecimalPlaceBtn.Name = "DecimalPlaceBtn"
        Me.DecimalPlaceBtn.Size = New System.Drawing.Size(74, 23)
        Me.DecimalPlaceBtn.TabIndex = 513
        Me.DecimalPlaceBtn.Text = "DesimalPlace"
        Me.DecimalPlaceBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DecimalPlaceBtn.UseVisualStyleBackColor = False
        '
        'DeleteTxt
        '
        Me.DeleteTxt.Location = New System.Drawing.Point(1151, 375)
        Me.DeleteTxt.Name = "DeleteTxt"
        Me.DeleteTxt.Size = New System.Drawing.Size(100, 20)
        Me.DeleteTxt.TabIndex = 515
        '
        'ViewPermissoin
        '
        Me.ViewPermissoin.Location = New System.Drawing.Point(1151, 334)
        Me.ViewPermissoin.Name = "ViewPermissoin"
        Me.ViewPermissoin.Size = New System.Drawing.Size(100, 20)
        Me.ViewPermissoin.TabIndex = 514
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.Color.LightGray
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchText2.ForeColor = System.Drawing.Color.Black
        Me.SearchText2.Location = New System.Drawing.Point(627, 13)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(250, 28)
        Me.SearchText2.TabIndex = 0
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
        Me.Button29.Location = New System.Drawing.Point(586, 11)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(294, 32)
        Me.Button29.TabIndex = 518
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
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
        Me.LedgerHeadTblBindingNavigator.Size = New System.Drawing.Size(896, 25)
        Me.LedgerHeadTblBindingNavigator.TabIndex = 519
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
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle10
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(586, 49)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.RowTemplate.Height = 35
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(294, 416)
        Me.LedgerHeadTblDataGridView.TabIndex = 520
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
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
        Me.OkBtn.Location = New System.Drawing.Point(587, 471)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(203, 53)
        Me.OkBtn.TabIndex = 522
        Me.OkBtn.Text = "Select"
        Me.OkBtn.UseVisualStyleBackColor = False
        '
        'projectselLBL
        '
        Me.projectselLBL.AutoSize = True
        Me.projectselLBL.Location = New System.Drawing.Point(1012, 56)
        Me.projectselLBL.Name = "projectselLBL"
        Me.projectselLBL.Size = New System.Drawing.Size(39, 13)
        Me.projectselLBL.TabIndex = 525
        Me.projectselLBL.Text = "Label2"
        '
        'FillByLedLedgerTypeToolStrip
        '
        Me.FillByLedLedgerTypeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerTypeToolStripLabel, Me.LedLedgerTypeToolStripTextBox, Me.FillByLedLedgerTypeToolStripButton})
        Me.FillByLedLedgerTypeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerTypeToolStrip.Name = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Size = New System.Drawing.Size(896, 25)
        Me.FillByLedLedgerTypeToolStrip.TabIndex = 526
        Me.FillByLedLedgerTypeToolStrip.Text = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Visible = False
        '
        'LedLedgerTypeToolStripLabel
        '
        Me.LedLedgerTypeToolStripLabel.Name = "LedLedgerTypeToolStripLabel"
        Me.LedLedgerTypeToolStripLabel.Size = New System.Drawing.Size(89, 22)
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
        Me.FillByLedLedgerTypeToolStripButton.Size = New System.Drawing.Size(118, 22)
        Me.FillByLedLedgerTypeToolStripButton.Text = "FillByLedLedgerType"
        '
        'ChoseLBL
        '
        Me.ChoseLBL.AutoSize = True
        Me.ChoseLBL.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.ChoseLBL.Location = New System.Drawing.Point(95, 505)
        Me.ChoseLBL.Name = "ChoseLBL"
        Me.ChoseLBL.Size = New System.Drawing.Size(13, 13)
        Me.ChoseLBL.TabIndex = 527
        Me.ChoseLBL.Text = "0"
        '
        'KeyBoardPanel
        '
        Me.KeyBoardPanel.Location = New System.Drawing.Point(12, 12)
        Me.KeyBoardPanel.Name = "KeyBoardPanel"
        Me.KeyBoardPanel.Size = New System.Drawing.Size(567, 479)
        Me.KeyBoardPanel.TabIndex = 22426
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.NumberTxt)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.NumberPadPanel)
        Me.Panel1.Location = New System.Drawing.Point(7, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(874, 520)
        Me.Panel1.TabIndex = 22427
        Me.Panel1.Visible = False
        '
        'NumberPadPanel
        '
        Me.NumberPadPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.NumberPadPanel.Location = New System.Drawing.Point(0, 0)
        Me.NumberPadPanel.Name = "NumberPadPanel"
        Me.NumberPadPanel.Size = New System.Drawing.Size(614, 520)
        Me.NumberPadPanel.TabIndex = 22424
        '
        'NumberTxt
        '
        Me.NumberTxt.BackColor = System.Drawing.SystemColors.Control
        Me.NumberTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumberTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberTxt.Location = New System.Drawing.Point(630, 199)
        Me.NumberTxt.Name = "NumberTxt"
        Me.NumberTxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NumberTxt.Size = New System.Drawing.Size(232, 40)
        Me.NumberTxt.TabIndex = 22425
        Me.NumberTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Crimson
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(798, 245)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 53)
        Me.Button2.TabIndex = 22426
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(630, 245)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(166, 53)
        Me.Button3.TabIndex = 22427
        Me.Button3.Text = "Select"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'EmployeeSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(893, 536)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Controls.Add(Me.KeyBoardPanel)
        Me.Controls.Add(Me.ChoseLBL)
        Me.Controls.Add(Me.projectselLBL)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.DeleteTxt)
        Me.Controls.Add(Me.ViewPermissoin)
        Me.Controls.Add(Me.DecimalPlaceBtn)
        Me.Controls.Add(Me.ShortKeyTxt)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.FillByLedLedgerTypeToolStrip)
        Me.Controls.Add(Me.LedgerHeadTblBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "EmployeeSelection"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LedgerHead"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerHeadTblBindingNavigator.ResumeLayout(False)
        Me.LedgerHeadTblBindingNavigator.PerformLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedLedgerTypeToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerTypeToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents ShortKeyTxt As TextBox
    Friend WithEvents DecimalPlaceBtn As Button
    Friend WithEvents DeleteTxt As TextBox
    Friend WithEvents ViewPermissoin As TextBox
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents Button29 As Button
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
    Friend WithEvents OkBtn As Button
    Friend WithEvents projectselLBL As Label
    Friend WithEvents FillByLedLedgerTypeToolStrip As ToolStrip
    Friend WithEvents LedLedgerTypeToolStripLabel As ToolStripLabel
    Friend WithEvents LedLedgerTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByLedLedgerTypeToolStripButton As ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ChoseLBL As Label
    Friend WithEvents KeyBoardPanel As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents NumberPadPanel As Panel
    Friend WithEvents NumberTxt As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
End Class
