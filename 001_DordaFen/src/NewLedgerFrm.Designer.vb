<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewLedgerFrm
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.DashBoardGroupCmb = New System.Windows.Forms.ComboBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.AccountGroupCmb = New System.Windows.Forms.ComboBox()
        Me.AccountGroupHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DescriptionTxt = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LedIdTxt = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LedNameTxt = New System.Windows.Forms.TextBox()
        Me.AccountGroupHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.GrupUnderTextBox = New System.Windows.Forms.TextBox()
        Me.GroupActTextBox = New System.Windows.Forms.TextBox()
        Me.saveclose = New System.Windows.Forms.Button()
        Me.pernewtxt = New System.Windows.Forms.TextBox()
        Me.permissiontimer = New System.Windows.Forms.Timer(Me.components)
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MopdisplayLBL = New System.Windows.Forms.Button()
        Me.MOPDisplayCmb = New System.Windows.Forms.ComboBox()
        Me.COABtn = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        CType(Me.AccountGroupHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Button4.Location = New System.Drawing.Point(693, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(862, 277)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(776, 484)
        Me.ShapeContainer1.TabIndex = 403
        Me.ShapeContainer1.TabStop = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(18, 391)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(104, 23)
        Me.Button13.TabIndex = 415
        Me.Button13.Text = "Dashboard Group"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'DashBoardGroupCmb
        '
        Me.DashBoardGroupCmb.DisplayMember = "UnitName"
        Me.DashBoardGroupCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DashBoardGroupCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DashBoardGroupCmb.FormattingEnabled = True
        Me.DashBoardGroupCmb.Items.AddRange(New Object() {"NONE", "CASH ON HAND", "CASH ON BANK", "PAYABLES", "RECEIVABLES", "FIXED ASSETS"})
        Me.DashBoardGroupCmb.Location = New System.Drawing.Point(122, 391)
        Me.DashBoardGroupCmb.Name = "DashBoardGroupCmb"
        Me.DashBoardGroupCmb.Size = New System.Drawing.Size(150, 23)
        Me.DashBoardGroupCmb.TabIndex = 6
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(18, 262)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(89, 23)
        Me.Button12.TabIndex = 414
        Me.Button12.Text = "Act"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'AccountGroupCmb
        '
        Me.AccountGroupCmb.DataSource = Me.AccountGroupHeadBindingSource
        Me.AccountGroupCmb.DisplayMember = "GroupName"
        Me.AccountGroupCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountGroupCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountGroupCmb.FormattingEnabled = True
        Me.AccountGroupCmb.Location = New System.Drawing.Point(107, 262)
        Me.AccountGroupCmb.Name = "AccountGroupCmb"
        Me.AccountGroupCmb.Size = New System.Drawing.Size(405, 23)
        Me.AccountGroupCmb.TabIndex = 2
        '
        'AccountGroupHeadBindingSource
        '
        Me.AccountGroupHeadBindingSource.DataMember = "AccountGroupHead"
        Me.AccountGroupHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(18, 330)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(89, 55)
        Me.Button9.TabIndex = 413
        Me.Button9.Text = "Description"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'DescriptionTxt
        '
        Me.DescriptionTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTxt.Location = New System.Drawing.Point(107, 330)
        Me.DescriptionTxt.Multiline = True
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DescriptionTxt.Size = New System.Drawing.Size(405, 55)
        Me.DescriptionTxt.TabIndex = 5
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
        Me.Button2.Location = New System.Drawing.Point(18, 77)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 22)
        Me.Button2.TabIndex = 412
        Me.Button2.Text = "ID"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LedIdTxt
        '
        Me.LedIdTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LedIdTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedIdTxt.Location = New System.Drawing.Point(107, 77)
        Me.LedIdTxt.Name = "LedIdTxt"
        Me.LedIdTxt.Size = New System.Drawing.Size(405, 22)
        Me.LedIdTxt.TabIndex = 1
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
        Me.Button1.Location = New System.Drawing.Point(18, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 22)
        Me.Button1.TabIndex = 411
        Me.Button1.Text = "Name"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LedNameTxt
        '
        Me.LedNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LedNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedNameTxt.Location = New System.Drawing.Point(107, 49)
        Me.LedNameTxt.Name = "LedNameTxt"
        Me.LedNameTxt.Size = New System.Drawing.Size(405, 22)
        Me.LedNameTxt.TabIndex = 0
        '
        'AccountGroupHeadTableAdapter
        '
        Me.AccountGroupHeadTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Me.AccountGroupHeadTableAdapter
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
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'GrupUnderTextBox
        '
        Me.GrupUnderTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GrupUnderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountGroupHeadBindingSource, "GrupUnder", True))
        Me.GrupUnderTextBox.Enabled = False
        Me.GrupUnderTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.GrupUnderTextBox.Location = New System.Drawing.Point(862, 105)
        Me.GrupUnderTextBox.Name = "GrupUnderTextBox"
        Me.GrupUnderTextBox.Size = New System.Drawing.Size(155, 22)
        Me.GrupUnderTextBox.TabIndex = 3
        '
        'GroupActTextBox
        '
        Me.GroupActTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GroupActTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountGroupHeadBindingSource, "GroupAct", True))
        Me.GroupActTextBox.Enabled = False
        Me.GroupActTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.GroupActTextBox.Location = New System.Drawing.Point(1014, 105)
        Me.GroupActTextBox.Name = "GroupActTextBox"
        Me.GroupActTextBox.Size = New System.Drawing.Size(99, 22)
        Me.GroupActTextBox.TabIndex = 4
        '
        'saveclose
        '
        Me.saveclose.BackColor = System.Drawing.Color.Teal
        Me.saveclose.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.saveclose.FlatAppearance.BorderSize = 0
        Me.saveclose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.saveclose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.saveclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveclose.ForeColor = System.Drawing.Color.White
        Me.saveclose.Location = New System.Drawing.Point(152, 440)
        Me.saveclose.Name = "saveclose"
        Me.saveclose.Size = New System.Drawing.Size(219, 32)
        Me.saveclose.TabIndex = 8
        Me.saveclose.Text = "Save"
        Me.saveclose.UseVisualStyleBackColor = False
        '
        'pernewtxt
        '
        Me.pernewtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pernewtxt.Location = New System.Drawing.Point(888, 173)
        Me.pernewtxt.Name = "pernewtxt"
        Me.pernewtxt.Size = New System.Drawing.Size(114, 22)
        Me.pernewtxt.TabIndex = 444
        '
        'permissiontimer
        '
        Me.permissiontimer.Enabled = True
        Me.permissiontimer.Interval = 500
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(776, 33)
        Me.MoveLbl.TabIndex = 445
        Me.MoveLbl.Text = "  Ledgers"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.ColumnHeadersVisible = False
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.LedgID})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(518, 49)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(245, 425)
        Me.LedgerHeadTblDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'LedgID
        '
        Me.LedgID.DataPropertyName = "LedgID"
        Me.LedgID.HeaderText = "LedgID"
        Me.LedgID.Name = "LedgID"
        Me.LedgID.ReadOnly = True
        Me.LedgID.Width = 300
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(48, 416)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(433, 13)
        Me.Label1.TabIndex = 455
        Me.Label1.Text = "_______________________________________________________________________"
        '
        'MopdisplayLBL
        '
        Me.MopdisplayLBL.BackColor = System.Drawing.Color.Teal
        Me.MopdisplayLBL.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.MopdisplayLBL.FlatAppearance.BorderSize = 0
        Me.MopdisplayLBL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.MopdisplayLBL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.MopdisplayLBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MopdisplayLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MopdisplayLBL.ForeColor = System.Drawing.Color.White
        Me.MopdisplayLBL.Location = New System.Drawing.Point(290, 391)
        Me.MopdisplayLBL.Name = "MopdisplayLBL"
        Me.MopdisplayLBL.Size = New System.Drawing.Size(98, 23)
        Me.MopdisplayLBL.TabIndex = 461
        Me.MopdisplayLBL.Text = "MOP Display"
        Me.MopdisplayLBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MopdisplayLBL.UseVisualStyleBackColor = False
        '
        'MOPDisplayCmb
        '
        Me.MOPDisplayCmb.DisplayMember = "UnitName"
        Me.MOPDisplayCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MOPDisplayCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOPDisplayCmb.FormattingEnabled = True
        Me.MOPDisplayCmb.Items.AddRange(New Object() {"Disable", "Enable"})
        Me.MOPDisplayCmb.Location = New System.Drawing.Point(388, 391)
        Me.MOPDisplayCmb.Name = "MOPDisplayCmb"
        Me.MOPDisplayCmb.Size = New System.Drawing.Size(124, 23)
        Me.MOPDisplayCmb.TabIndex = 460
        '
        'COABtn
        '
        Me.COABtn.BackColor = System.Drawing.Color.Teal
        Me.COABtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.COABtn.FlatAppearance.BorderSize = 0
        Me.COABtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.COABtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.COABtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COABtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COABtn.ForeColor = System.Drawing.Color.White
        Me.COABtn.Location = New System.Drawing.Point(447, 145)
        Me.COABtn.Name = "COABtn"
        Me.COABtn.Size = New System.Drawing.Size(65, 24)
        Me.COABtn.TabIndex = 480
        Me.COABtn.Text = "Select"
        Me.COABtn.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(477, 13)
        Me.Label2.TabIndex = 479
        Me.Label2.Text = "_____________________________ CHATR OF ACCOUNTS _____________________________"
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
        Me.Button7.Location = New System.Drawing.Point(18, 232)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(89, 24)
        Me.Button7.TabIndex = 478
        Me.Button7.Text = "Sub Group"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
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
        Me.Button3.Location = New System.Drawing.Point(18, 145)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(89, 24)
        Me.Button3.TabIndex = 475
        Me.Button3.Text = "Tittle"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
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
        Me.Button6.Location = New System.Drawing.Point(18, 203)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(89, 24)
        Me.Button6.TabIndex = 477
        Me.Button6.Text = "Group"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.TextBox2.Location = New System.Drawing.Point(107, 174)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(405, 24)
        Me.TextBox2.TabIndex = 472
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(18, 174)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(89, 24)
        Me.Button5.TabIndex = 476
        Me.Button5.Text = "Main Group"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(107, 145)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(345, 24)
        Me.TextBox1.TabIndex = 471
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.TextBox4.Location = New System.Drawing.Point(107, 232)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(405, 24)
        Me.TextBox4.TabIndex = 474
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.TextBox3.Location = New System.Drawing.Point(107, 203)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(405, 24)
        Me.TextBox3.TabIndex = 473
        '
        'NewLedgerFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(776, 484)
        Me.Controls.Add(Me.COABtn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.MopdisplayLBL)
        Me.Controls.Add(Me.MOPDisplayCmb)
        Me.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.pernewtxt)
        Me.Controls.Add(Me.saveclose)
        Me.Controls.Add(Me.GroupActTextBox)
        Me.Controls.Add(Me.GrupUnderTextBox)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.DashBoardGroupCmb)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.AccountGroupCmb)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.DescriptionTxt)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LedIdTxt)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LedNameTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "NewLedgerFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewLedgerFrm"
        CType(Me.AccountGroupHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents DashBoardGroupCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents AccountGroupCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents DescriptionTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LedIdTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LedNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents AccountGroupHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountGroupHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter
    Friend WithEvents GroupActTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GrupUnderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents saveclose As System.Windows.Forms.Button
    Friend WithEvents pernewtxt As System.Windows.Forms.TextBox
    Friend WithEvents permissiontimer As System.Windows.Forms.Timer
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents LedgerHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents LedgerHeadTblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MopdisplayLBL As System.Windows.Forms.Button
    Friend WithEvents MOPDisplayCmb As System.Windows.Forms.ComboBox
    Friend WithEvents COABtn As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
End Class
