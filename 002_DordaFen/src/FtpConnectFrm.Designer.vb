Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FtpConnectFrm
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
        Dim FTPHostLabel As System.Windows.Forms.Label
        Dim FTPPortLabel As System.Windows.Forms.Label
        Dim FTPUsernameLabel As System.Windows.Forms.Label
        Dim FTPPasswordLabel As System.Windows.Forms.Label
        Dim BaseFolderLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FtpConnectFrm))
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.FTP_TblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FTP_TblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.FTP_TblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.FTP_TblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.FTP_TblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FTPHostTextBox = New System.Windows.Forms.TextBox()
        Me.FTPPortTextBox = New System.Windows.Forms.TextBox()
        Me.FTPUsernameTextBox = New System.Windows.Forms.TextBox()
        Me.FTPPasswordTextBox = New System.Windows.Forms.TextBox()
        Me.BaseFolderTextBox = New System.Windows.Forms.TextBox()
        Me.Save_Btn = New System.Windows.Forms.Button()
        FTPHostLabel = New System.Windows.Forms.Label()
        FTPPortLabel = New System.Windows.Forms.Label()
        FTPUsernameLabel = New System.Windows.Forms.Label()
        FTPPasswordLabel = New System.Windows.Forms.Label()
        BaseFolderLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FTP_TblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FTP_TblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FTP_TblBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'FTPHostLabel
        '
        FTPHostLabel.AutoSize = True
        FTPHostLabel.Location = New System.Drawing.Point(21, 44)
        FTPHostLabel.Name = "FTPHostLabel"
        FTPHostLabel.Size = New System.Drawing.Size(61, 13)
        FTPHostLabel.TabIndex = 1
        FTPHostLabel.Text = "FTP Server"
        '
        'FTPPortLabel
        '
        FTPPortLabel.AutoSize = True
        FTPPortLabel.Location = New System.Drawing.Point(437, 453)
        FTPPortLabel.Name = "FTPPortLabel"
        FTPPortLabel.Size = New System.Drawing.Size(49, 13)
        FTPPortLabel.TabIndex = 3
        FTPPortLabel.Text = "FTPPort:"
        '
        'FTPUsernameLabel
        '
        FTPUsernameLabel.AutoSize = True
        FTPUsernameLabel.Location = New System.Drawing.Point(9, 70)
        FTPUsernameLabel.Name = "FTPUsernameLabel"
        FTPUsernameLabel.Size = New System.Drawing.Size(78, 13)
        FTPUsernameLabel.TabIndex = 5
        FTPUsernameLabel.Text = "FTPUsername:"
        '
        'FTPPasswordLabel
        '
        FTPPasswordLabel.AutoSize = True
        FTPPasswordLabel.Location = New System.Drawing.Point(11, 96)
        FTPPasswordLabel.Name = "FTPPasswordLabel"
        FTPPasswordLabel.Size = New System.Drawing.Size(76, 13)
        FTPPasswordLabel.TabIndex = 7
        FTPPasswordLabel.Text = "FTPPassword:"
        '
        'BaseFolderLabel
        '
        BaseFolderLabel.AutoSize = True
        BaseFolderLabel.Location = New System.Drawing.Point(21, 148)
        BaseFolderLabel.Name = "BaseFolderLabel"
        BaseFolderLabel.Size = New System.Drawing.Size(66, 13)
        BaseFolderLabel.TabIndex = 9
        BaseFolderLabel.Text = "Base Folder:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label1.Location = New System.Drawing.Point(90, 25)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(109, 13)
        Label1.TabIndex = 19
        Label1.Text = "ftp://ftp.domain.com/"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label2.Location = New System.Drawing.Point(90, 129)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(386, 13)
        Label2.TabIndex = 20
        Label2.Text = "https://domain.com/Data/    -  Create a folder public_html, generate that flder f" &
    "tp"
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FTP_TblBindingSource
        '
        Me.FTP_TblBindingSource.DataMember = "FTP_Tbl"
        Me.FTP_TblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'FTP_TblTableAdapter
        '
        Me.FTP_TblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.FTP_TblTableAdapter = Me.FTP_TblTableAdapter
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
        Me.TableAdapterManager.OrderTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.ShiftsTableAdapter = Nothing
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
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'FTP_TblBindingNavigator
        '
        Me.FTP_TblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FTP_TblBindingNavigator.BindingSource = Me.FTP_TblBindingSource
        Me.FTP_TblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FTP_TblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FTP_TblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FTP_TblBindingNavigatorSaveItem})
        Me.FTP_TblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FTP_TblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FTP_TblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FTP_TblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FTP_TblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FTP_TblBindingNavigator.Name = "FTP_TblBindingNavigator"
        Me.FTP_TblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FTP_TblBindingNavigator.Size = New System.Drawing.Size(457, 25)
        Me.FTP_TblBindingNavigator.TabIndex = 0
        Me.FTP_TblBindingNavigator.Text = "BindingNavigator1"
        Me.FTP_TblBindingNavigator.Visible = False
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
        'FTP_TblBindingNavigatorSaveItem
        '
        Me.FTP_TblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FTP_TblBindingNavigatorSaveItem.Image = CType(resources.GetObject("FTP_TblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FTP_TblBindingNavigatorSaveItem.Name = "FTP_TblBindingNavigatorSaveItem"
        Me.FTP_TblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.FTP_TblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FTPHostTextBox
        '
        Me.FTPHostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FTP_TblBindingSource, "FTPHost", True))
        Me.FTPHostTextBox.Location = New System.Drawing.Point(93, 41)
        Me.FTPHostTextBox.Name = "FTPHostTextBox"
        Me.FTPHostTextBox.Size = New System.Drawing.Size(375, 20)
        Me.FTPHostTextBox.TabIndex = 2
        '
        'FTPPortTextBox
        '
        Me.FTPPortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FTP_TblBindingSource, "FTPPort", True))
        Me.FTPPortTextBox.Location = New System.Drawing.Point(492, 450)
        Me.FTPPortTextBox.Name = "FTPPortTextBox"
        Me.FTPPortTextBox.Size = New System.Drawing.Size(208, 20)
        Me.FTPPortTextBox.TabIndex = 4
        '
        'FTPUsernameTextBox
        '
        Me.FTPUsernameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FTP_TblBindingSource, "FTPUsername", True))
        Me.FTPUsernameTextBox.Location = New System.Drawing.Point(93, 67)
        Me.FTPUsernameTextBox.Name = "FTPUsernameTextBox"
        Me.FTPUsernameTextBox.Size = New System.Drawing.Size(375, 20)
        Me.FTPUsernameTextBox.TabIndex = 6
        '
        'FTPPasswordTextBox
        '
        Me.FTPPasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FTP_TblBindingSource, "FTPPassword", True))
        Me.FTPPasswordTextBox.Location = New System.Drawing.Point(93, 93)
        Me.FTPPasswordTextBox.Name = "FTPPasswordTextBox"
        Me.FTPPasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.FTPPasswordTextBox.Size = New System.Drawing.Size(375, 20)
        Me.FTPPasswordTextBox.TabIndex = 8
        '
        'BaseFolderTextBox
        '
        Me.BaseFolderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FTP_TblBindingSource, "BaseFolder", True))
        Me.BaseFolderTextBox.Location = New System.Drawing.Point(93, 145)
        Me.BaseFolderTextBox.Name = "BaseFolderTextBox"
        Me.BaseFolderTextBox.Size = New System.Drawing.Size(375, 20)
        Me.BaseFolderTextBox.TabIndex = 10
        '
        'Save_Btn
        '
        Me.Save_Btn.Location = New System.Drawing.Point(346, 182)
        Me.Save_Btn.Name = "Save_Btn"
        Me.Save_Btn.Size = New System.Drawing.Size(122, 30)
        Me.Save_Btn.TabIndex = 11
        Me.Save_Btn.Text = "Save"
        Me.Save_Btn.UseVisualStyleBackColor = True
        '
        'FtpConnectFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(497, 241)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.Save_Btn)
        Me.Controls.Add(BaseFolderLabel)
        Me.Controls.Add(Me.BaseFolderTextBox)
        Me.Controls.Add(FTPPasswordLabel)
        Me.Controls.Add(Me.FTPPasswordTextBox)
        Me.Controls.Add(FTPUsernameLabel)
        Me.Controls.Add(Me.FTPUsernameTextBox)
        Me.Controls.Add(FTPPortLabel)
        Me.Controls.Add(Me.FTPPortTextBox)
        Me.Controls.Add(FTPHostLabel)
        Me.Controls.Add(Me.FTPHostTextBox)
        Me.Controls.Add(Me.FTP_TblBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FtpConnectFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FTP Connect"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FTP_TblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FTP_TblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FTP_TblBindingNavigator.ResumeLayout(False)
        Me.FTP_TblBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents FTP_TblBindingSource As BindingSource
    Friend WithEvents FTP_TblTableAdapter As DordaFenDBDataSetTableAdapters.FTP_TblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FTP_TblBindingNavigator As BindingNavigator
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
    Friend WithEvents FTP_TblBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents FTPHostTextBox As TextBox
    Friend WithEvents FTPPortTextBox As TextBox
    Friend WithEvents FTPUsernameTextBox As TextBox
    Friend WithEvents FTPPasswordTextBox As TextBox
    Friend WithEvents BaseFolderTextBox As TextBox
    Friend WithEvents Save_Btn As Button
End Class
End Namespace
