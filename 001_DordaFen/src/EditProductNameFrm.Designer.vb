<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditProductNameFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditProductNameFrm))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.ItemNameTxt = New System.Windows.Forms.TextBox()
        Me.itemcodelbl = New System.Windows.Forms.Label()
        Me.ItemAddonsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemAddonsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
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
        Me.ItemAddonsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TotalLbl = New System.Windows.Forms.Label()
        Me.FillByAddItemCodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.AddItemCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.AddItemCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByAddItemCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ItemAddonsTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemAddonsTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.titlelbl = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SortChk = New System.Windows.Forms.CheckBox()
        Me.SaveSortOrder = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MRPTXT = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.WHTxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PriceTxt = New System.Windows.Forms.TextBox()
        Me.deletebtn = New System.Windows.Forms.Button()
        Me.addonbtn = New System.Windows.Forms.Button()
        Me.addontxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ItemAddonsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddAddonsPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddAddonsSelection = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AddonsSort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddonsWholesale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddonsMRP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ItemAddonsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemAddonsBindingNavigator.SuspendLayout()
        CType(Me.ItemAddonsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByAddItemCodeToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ItemAddonsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(580, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 413
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(665, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Edit Product Name"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(518, 460)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(126, 42)
        Me.SaveBtn.TabIndex = 415
        Me.SaveBtn.Text = "OK"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'ItemNameTxt
        '
        Me.ItemNameTxt.BackColor = System.Drawing.Color.White
        Me.ItemNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNameTxt.Location = New System.Drawing.Point(12, 71)
        Me.ItemNameTxt.Multiline = True
        Me.ItemNameTxt.Name = "ItemNameTxt"
        Me.ItemNameTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ItemNameTxt.Size = New System.Drawing.Size(638, 88)
        Me.ItemNameTxt.TabIndex = 416
        '
        'itemcodelbl
        '
        Me.itemcodelbl.AutoSize = True
        Me.itemcodelbl.Location = New System.Drawing.Point(14, 159)
        Me.itemcodelbl.Name = "itemcodelbl"
        Me.itemcodelbl.Size = New System.Drawing.Size(13, 13)
        Me.itemcodelbl.TabIndex = 418
        Me.itemcodelbl.Text = "0"
        '
        'ItemAddonsBindingNavigator
        '
        Me.ItemAddonsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ItemAddonsBindingNavigator.BindingSource = Me.ItemAddonsBindingSource
        Me.ItemAddonsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ItemAddonsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ItemAddonsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ItemAddonsBindingNavigatorSaveItem})
        Me.ItemAddonsBindingNavigator.Location = New System.Drawing.Point(0, 33)
        Me.ItemAddonsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ItemAddonsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ItemAddonsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ItemAddonsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ItemAddonsBindingNavigator.Name = "ItemAddonsBindingNavigator"
        Me.ItemAddonsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ItemAddonsBindingNavigator.Size = New System.Drawing.Size(714, 25)
        Me.ItemAddonsBindingNavigator.TabIndex = 419
        Me.ItemAddonsBindingNavigator.Text = "BindingNavigator1"
        Me.ItemAddonsBindingNavigator.Visible = False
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
        'ItemAddonsBindingSource
        '
        Me.ItemAddonsBindingSource.DataMember = "ItemAddons"
        Me.ItemAddonsBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9!)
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
        'ItemAddonsBindingNavigatorSaveItem
        '
        Me.ItemAddonsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ItemAddonsBindingNavigatorSaveItem.Image = CType(resources.GetObject("ItemAddonsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ItemAddonsBindingNavigatorSaveItem.Name = "ItemAddonsBindingNavigatorSaveItem"
        Me.ItemAddonsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ItemAddonsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(12, 489)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox1.TabIndex = 421
        Me.CheckBox1.Text = "Add/Remove"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(17, 43)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(94, 28)
        Me.RadioButton1.TabIndex = 423
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Addons"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(167, 43)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(90, 28)
        Me.RadioButton2.TabIndex = 424
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Manual"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(305, 43)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(49, 28)
        Me.RadioButton3.TabIndex = 425
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "All"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TotalLbl
        '
        Me.TotalLbl.AutoSize = True
        Me.TotalLbl.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TotalLbl.Location = New System.Drawing.Point(273, 159)
        Me.TotalLbl.Name = "TotalLbl"
        Me.TotalLbl.Size = New System.Drawing.Size(13, 13)
        Me.TotalLbl.TabIndex = 426
        Me.TotalLbl.Text = "0"
        Me.TotalLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FillByAddItemCodeToolStrip
        '
        Me.FillByAddItemCodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddItemCodeToolStripLabel, Me.AddItemCodeToolStripTextBox, Me.FillByAddItemCodeToolStripButton})
        Me.FillByAddItemCodeToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByAddItemCodeToolStrip.Name = "FillByAddItemCodeToolStrip"
        Me.FillByAddItemCodeToolStrip.Size = New System.Drawing.Size(683, 25)
        Me.FillByAddItemCodeToolStrip.TabIndex = 427
        Me.FillByAddItemCodeToolStrip.Text = "FillByAddItemCodeToolStrip"
        Me.FillByAddItemCodeToolStrip.Visible = False
        '
        'AddItemCodeToolStripLabel
        '
        Me.AddItemCodeToolStripLabel.Name = "AddItemCodeToolStripLabel"
        Me.AddItemCodeToolStripLabel.Size = New System.Drawing.Size(84, 22)
        Me.AddItemCodeToolStripLabel.Text = "AddItemCode:"
        '
        'AddItemCodeToolStripTextBox
        '
        Me.AddItemCodeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.AddItemCodeToolStripTextBox.Name = "AddItemCodeToolStripTextBox"
        Me.AddItemCodeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByAddItemCodeToolStripButton
        '
        Me.FillByAddItemCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByAddItemCodeToolStripButton.Name = "FillByAddItemCodeToolStripButton"
        Me.FillByAddItemCodeToolStripButton.Size = New System.Drawing.Size(113, 22)
        Me.FillByAddItemCodeToolStripButton.Text = "FillByAddItemCode"
        '
        'ItemAddonsTableAdapter
        '
        Me.ItemAddonsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.FinancialYearTBLTableAdapter = Nothing
        Me.TableAdapterManager.FTP_TblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryListTblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemAddonsTableAdapter = Me.ItemAddonsTableAdapter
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
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'titlelbl
        '
        Me.titlelbl.AutoSize = True
        Me.titlelbl.Location = New System.Drawing.Point(595, 53)
        Me.titlelbl.Name = "titlelbl"
        Me.titlelbl.Size = New System.Drawing.Size(13, 13)
        Me.titlelbl.TabIndex = 428
        Me.titlelbl.Text = "0"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'SortChk
        '
        Me.SortChk.AutoSize = True
        Me.SortChk.Location = New System.Drawing.Point(605, 165)
        Me.SortChk.Name = "SortChk"
        Me.SortChk.Size = New System.Drawing.Size(45, 17)
        Me.SortChk.TabIndex = 429
        Me.SortChk.Text = "Sort"
        Me.SortChk.UseVisualStyleBackColor = True
        '
        'SaveSortOrder
        '
        Me.SaveSortOrder.BackColor = System.Drawing.Color.Teal
        Me.SaveSortOrder.FlatAppearance.BorderSize = 0
        Me.SaveSortOrder.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveSortOrder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveSortOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveSortOrder.ForeColor = System.Drawing.Color.White
        Me.SaveSortOrder.Location = New System.Drawing.Point(515, 162)
        Me.SaveSortOrder.Name = "SaveSortOrder"
        Me.SaveSortOrder.Size = New System.Drawing.Size(84, 23)
        Me.SaveSortOrder.TabIndex = 430
        Me.SaveSortOrder.Text = "Save"
        Me.SaveSortOrder.UseVisualStyleBackColor = False
        Me.SaveSortOrder.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.MRPTXT)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.WHTxt)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PriceTxt)
        Me.Panel1.Controls.Add(Me.deletebtn)
        Me.Panel1.Controls.Add(Me.addonbtn)
        Me.Panel1.Controls.Add(Me.addontxt)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(108, 454)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(542, 52)
        Me.Panel1.TabIndex = 431
        Me.Panel1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(261, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 426
        Me.Label4.Text = "MRP"
        '
        'MRPTXT
        '
        Me.MRPTXT.BackColor = System.Drawing.Color.White
        Me.MRPTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPTXT.Location = New System.Drawing.Point(264, 20)
        Me.MRPTXT.Name = "MRPTXT"
        Me.MRPTXT.Size = New System.Drawing.Size(82, 22)
        Me.MRPTXT.TabIndex = 420
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(179, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 424
        Me.Label3.Text = "WH"
        '
        'WHTxt
        '
        Me.WHTxt.BackColor = System.Drawing.Color.White
        Me.WHTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WHTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WHTxt.Location = New System.Drawing.Point(182, 20)
        Me.WHTxt.Name = "WHTxt"
        Me.WHTxt.Size = New System.Drawing.Size(82, 22)
        Me.WHTxt.TabIndex = 419
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(96, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 422
        Me.Label2.Text = "Rate"
        '
        'PriceTxt
        '
        Me.PriceTxt.BackColor = System.Drawing.Color.White
        Me.PriceTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceTxt.Location = New System.Drawing.Point(99, 20)
        Me.PriceTxt.Name = "PriceTxt"
        Me.PriceTxt.Size = New System.Drawing.Size(82, 22)
        Me.PriceTxt.TabIndex = 418
        '
        'deletebtn
        '
        Me.deletebtn.BackColor = System.Drawing.Color.Teal
        Me.deletebtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.deletebtn.FlatAppearance.BorderSize = 0
        Me.deletebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.deletebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.deletebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deletebtn.ForeColor = System.Drawing.Color.White
        Me.deletebtn.Location = New System.Drawing.Point(469, 20)
        Me.deletebtn.Name = "deletebtn"
        Me.deletebtn.Size = New System.Drawing.Size(67, 22)
        Me.deletebtn.TabIndex = 500
        Me.deletebtn.Text = "Remove"
        Me.deletebtn.UseVisualStyleBackColor = False
        '
        'addonbtn
        '
        Me.addonbtn.BackColor = System.Drawing.Color.Teal
        Me.addonbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.addonbtn.FlatAppearance.BorderSize = 0
        Me.addonbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.addonbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.addonbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addonbtn.ForeColor = System.Drawing.Color.White
        Me.addonbtn.Location = New System.Drawing.Point(351, 20)
        Me.addonbtn.Name = "addonbtn"
        Me.addonbtn.Size = New System.Drawing.Size(86, 22)
        Me.addonbtn.TabIndex = 421
        Me.addonbtn.Text = "Add"
        Me.addonbtn.UseVisualStyleBackColor = False
        '
        'addontxt
        '
        Me.addontxt.BackColor = System.Drawing.Color.White
        Me.addontxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.addontxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addontxt.Location = New System.Drawing.Point(4, 20)
        Me.addontxt.Name = "addontxt"
        Me.addontxt.Size = New System.Drawing.Size(94, 22)
        Me.addontxt.TabIndex = 417
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 420
        Me.Label1.Text = "Sub Tittle"
        '
        'ItemAddonsDataGridView
        '
        Me.ItemAddonsDataGridView.AllowUserToAddRows = False
        Me.ItemAddonsDataGridView.AllowUserToDeleteRows = False
        Me.ItemAddonsDataGridView.AutoGenerateColumns = False
        Me.ItemAddonsDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.ItemAddonsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemAddonsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ItemAddonsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemAddonsDataGridView.ColumnHeadersVisible = False
        Me.ItemAddonsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.AddAddonsPrice, Me.AddAddonsSelection, Me.AddonsSort, Me.AddonsWholesale, Me.AddonsMRP})
        Me.ItemAddonsDataGridView.DataSource = Me.ItemAddonsBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemAddonsDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.ItemAddonsDataGridView.Location = New System.Drawing.Point(15, 188)
        Me.ItemAddonsDataGridView.Name = "ItemAddonsDataGridView"
        Me.ItemAddonsDataGridView.RowHeadersVisible = False
        Me.ItemAddonsDataGridView.RowTemplate.Height = 35
        Me.ItemAddonsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemAddonsDataGridView.Size = New System.Drawing.Size(635, 260)
        Me.ItemAddonsDataGridView.TabIndex = 432
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "AddItemCode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "AddItemCode"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "AddAddons"
        Me.DataGridViewTextBoxColumn3.HeaderText = "AddAddons"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'AddAddonsPrice
        '
        Me.AddAddonsPrice.DataPropertyName = "AddAddonsPrice"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "0.000"
        Me.AddAddonsPrice.DefaultCellStyle = DataGridViewCellStyle5
        Me.AddAddonsPrice.HeaderText = "AddAddonsPrice"
        Me.AddAddonsPrice.Name = "AddAddonsPrice"
        Me.AddAddonsPrice.ReadOnly = True
        '
        'AddAddonsSelection
        '
        Me.AddAddonsSelection.DataPropertyName = "AddAddonsSelection"
        Me.AddAddonsSelection.FalseValue = "No"
        Me.AddAddonsSelection.HeaderText = "AddAddonsSelection"
        Me.AddAddonsSelection.Name = "AddAddonsSelection"
        Me.AddAddonsSelection.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AddAddonsSelection.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AddAddonsSelection.TrueValue = "Yes"
        '
        'AddonsSort
        '
        Me.AddonsSort.DataPropertyName = "AddonsSort"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.AddonsSort.DefaultCellStyle = DataGridViewCellStyle1
        Me.AddonsSort.HeaderText = "Order"
        Me.AddonsSort.Name = "AddonsSort"
        Me.AddonsSort.Visible = False
        '
        'AddonsWholesale
        '
        Me.AddonsWholesale.DataPropertyName = "AddonsWholesale"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N3"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.AddonsWholesale.DefaultCellStyle = DataGridViewCellStyle2
        Me.AddonsWholesale.HeaderText = "WH"
        Me.AddonsWholesale.Name = "AddonsWholesale"
        '
        'AddonsMRP
        '
        Me.AddonsMRP.DataPropertyName = "AddonsMRP"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N3"
        Me.AddonsMRP.DefaultCellStyle = DataGridViewCellStyle3
        Me.AddonsMRP.HeaderText = "MRP"
        Me.AddonsMRP.Name = "AddonsMRP"
        '
        'EditProductNameFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(665, 514)
        Me.Controls.Add(Me.ItemAddonsDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.SaveSortOrder)
        Me.Controls.Add(Me.SortChk)
        Me.Controls.Add(Me.titlelbl)
        Me.Controls.Add(Me.FillByAddItemCodeToolStrip)
        Me.Controls.Add(Me.TotalLbl)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ItemAddonsBindingNavigator)
        Me.Controls.Add(Me.ItemNameTxt)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.itemcodelbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EditProductNameFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EditProductNameFrm"
        CType(Me.ItemAddonsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemAddonsBindingNavigator.ResumeLayout(False)
        Me.ItemAddonsBindingNavigator.PerformLayout()
        CType(Me.ItemAddonsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByAddItemCodeToolStrip.ResumeLayout(False)
        Me.FillByAddItemCodeToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ItemAddonsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents ItemNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents itemcodelbl As System.Windows.Forms.Label
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents ItemAddonsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemAddonsTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ItemAddonsTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemAddonsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ItemAddonsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TotalLbl As System.Windows.Forms.Label
    Friend WithEvents FillByAddItemCodeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents AddItemCodeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents AddItemCodeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByAddItemCodeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents titlelbl As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SortChk As System.Windows.Forms.CheckBox
    Friend WithEvents SaveSortOrder As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MRPTXT As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WHTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PriceTxt As System.Windows.Forms.TextBox
    Friend WithEvents deletebtn As System.Windows.Forms.Button
    Friend WithEvents addonbtn As System.Windows.Forms.Button
    Friend WithEvents addontxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ItemAddonsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddAddonsPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddAddonsSelection As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AddonsSort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddonsWholesale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddonsMRP As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
