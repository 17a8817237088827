<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RepairDordafen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RepairDordafen))
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.BranchHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BranchHeadTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BranchHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportTittleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BranchHeadTblBindingNavigator.SuspendLayout()
        CType(Me.BranchHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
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
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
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
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectItemHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectLabelsTBLTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Me.ReportTittleTableAdapter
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
        'ReportTittleTableAdapter
        '
        Me.ReportTittleTableAdapter.ClearBeforeFill = True
        '
        'BranchHeadTblBindingNavigator
        '
        Me.BranchHeadTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BranchHeadTblBindingNavigator.BindingSource = Me.BranchHeadTblBindingSource
        Me.BranchHeadTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BranchHeadTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BranchHeadTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BranchHeadTblBindingNavigatorSaveItem})
        Me.BranchHeadTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BranchHeadTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BranchHeadTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BranchHeadTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BranchHeadTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BranchHeadTblBindingNavigator.Name = "BranchHeadTblBindingNavigator"
        Me.BranchHeadTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BranchHeadTblBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.BranchHeadTblBindingNavigator.TabIndex = 0
        Me.BranchHeadTblBindingNavigator.Text = "BindingNavigator1"
        Me.BranchHeadTblBindingNavigator.Visible = False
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
        'BranchHeadTblBindingNavigatorSaveItem
        '
        Me.BranchHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BranchHeadTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("BranchHeadTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BranchHeadTblBindingNavigatorSaveItem.Name = "BranchHeadTblBindingNavigatorSaveItem"
        Me.BranchHeadTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BranchHeadTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BranchHeadTblDataGridView
        '
        Me.BranchHeadTblDataGridView.AllowUserToAddRows = False
        Me.BranchHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.BranchHeadTblDataGridView.AutoGenerateColumns = False
        Me.BranchHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BranchHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.BranchHeadTblDataGridView.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchHeadTblDataGridView.Location = New System.Drawing.Point(24, 38)
        Me.BranchHeadTblDataGridView.Name = "BranchHeadTblDataGridView"
        Me.BranchHeadTblDataGridView.ReadOnly = True
        Me.BranchHeadTblDataGridView.Size = New System.Drawing.Size(218, 220)
        Me.BranchHeadTblDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BranchName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "BranchName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'ReportTittleBindingSource
        '
        Me.ReportTittleBindingSource.DataMember = "ReportTittle"
        Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ReportTittleDataGridView
        '
        Me.ReportTittleDataGridView.AllowUserToAddRows = False
        Me.ReportTittleDataGridView.AllowUserToDeleteRows = False
        Me.ReportTittleDataGridView.AutoGenerateColumns = False
        Me.ReportTittleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReportTittleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.ReportTittleDataGridView.DataSource = Me.ReportTittleBindingSource
        Me.ReportTittleDataGridView.Location = New System.Drawing.Point(272, 72)
        Me.ReportTittleDataGridView.Name = "ReportTittleDataGridView"
        Me.ReportTittleDataGridView.ReadOnly = True
        Me.ReportTittleDataGridView.Size = New System.Drawing.Size(300, 186)
        Me.ReportTittleDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "RptBranch"
        Me.DataGridViewTextBoxColumn3.HeaderText = "RptBranch"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(53, 30)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 40)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Repair"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ReportTittleDataGridView)
        Me.GroupBox1.Controls.Add(Me.BranchHeadTblDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(600, 185)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(132, 18)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Report Tittle"
        '
        'RepairDordafen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 97)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BranchHeadTblBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RepairDordafen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Repair DordaFen"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BranchHeadTblBindingNavigator.ResumeLayout(False)
        Me.BranchHeadTblBindingNavigator.PerformLayout()
        CType(Me.BranchHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents BranchHeadTblBindingSource As BindingSource
    Friend WithEvents BranchHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BranchHeadTblBindingNavigator As BindingNavigator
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
    Friend WithEvents BranchHeadTblBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents BranchHeadTblDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ReportTittleTableAdapter As DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter
    Friend WithEvents ReportTittleBindingSource As BindingSource
    Friend WithEvents ReportTittleDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents Button1 As Button
    Friend WithEvents GroupBox1 As GroupBox
End Class
