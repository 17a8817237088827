Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Wip_Stage_Update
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Wip_Stage_Update))
        Me.WipStageCmb = New System.Windows.Forms.ComboBox()
        Me.WIPStagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFenDBDataSet()
        Me.WIPStagesTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.WIPStagesTableAdapter()
        Me.UpdateBtn = New System.Windows.Forms.Button()
        Me.ProjVcNoTxt = New System.Windows.Forms.TextBox()
        Me.WIPStagesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.WIPStagesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.SaveAndNew = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.FillByWIPCategoryToolStrip = New System.Windows.Forms.ToolStrip()
        Me.WIPCategoryToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.WIPCategoryToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByWIPCategoryToolStripButton = New System.Windows.Forms.ToolStripButton()
        CType(Me.WIPStagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WIPStagesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WIPStagesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByWIPCategoryToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'WipStageCmb
        '
        Me.WipStageCmb.DataSource = Me.WIPStagesBindingSource
        Me.WipStageCmb.DisplayMember = "WIPStage"
        Me.WipStageCmb.Enabled = False
        Me.WipStageCmb.FormattingEnabled = True
        Me.WipStageCmb.Location = New System.Drawing.Point(537, 162)
        Me.WipStageCmb.Name = "WipStageCmb"
        Me.WipStageCmb.Size = New System.Drawing.Size(191, 21)
        Me.WipStageCmb.TabIndex = 0
        '
        'WIPStagesBindingSource
        '
        ' Mono drops a DataMember set before its DataSource (here a BindingSource), so it comes second.
        Me.WIPStagesBindingSource.DataSource = Me.DordaFenDBDataSetBindingSource
        Me.WIPStagesBindingSource.DataMember = "WIPStages"
        '
        'DordaFenDBDataSetBindingSource
        '
        Me.DordaFenDBDataSetBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.DordaFenDBDataSetBindingSource.Position = 0
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WIPStagesTableAdapter
        '
        Me.WIPStagesTableAdapter.ClearBeforeFill = True
        '
        'UpdateBtn
        '
        Me.UpdateBtn.Location = New System.Drawing.Point(634, 323)
        Me.UpdateBtn.Name = "UpdateBtn"
        Me.UpdateBtn.Size = New System.Drawing.Size(75, 23)
        Me.UpdateBtn.TabIndex = 1
        Me.UpdateBtn.Text = "Button1"
        Me.UpdateBtn.UseVisualStyleBackColor = True
        '
        'ProjVcNoTxt
        '
        Me.ProjVcNoTxt.Enabled = False
        Me.ProjVcNoTxt.Location = New System.Drawing.Point(537, 101)
        Me.ProjVcNoTxt.Name = "ProjVcNoTxt"
        Me.ProjVcNoTxt.Size = New System.Drawing.Size(191, 20)
        Me.ProjVcNoTxt.TabIndex = 2
        '
        'WIPStagesBindingSource1
        '
        Me.WIPStagesBindingSource1.DataMember = "WIPStages"
        Me.WIPStagesBindingSource1.DataSource = Me.DordaFenDBDataSet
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
        Me.TableAdapterManager.WIPStagesTableAdapter = Me.WIPStagesTableAdapter
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'WIPStagesDataGridView
        '
        Me.WIPStagesDataGridView.AllowUserToAddRows = False
        Me.WIPStagesDataGridView.AllowUserToDeleteRows = False
        Me.WIPStagesDataGridView.AutoGenerateColumns = False
        Me.WIPStagesDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.WIPStagesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WIPStagesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.WIPStagesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.WIPStagesDataGridView.ColumnHeadersVisible = False
        Me.WIPStagesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.WIPStagesDataGridView.DataSource = Me.WIPStagesBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.WIPStagesDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.WIPStagesDataGridView.Location = New System.Drawing.Point(10, 46)
        Me.WIPStagesDataGridView.Name = "WIPStagesDataGridView"
        Me.WIPStagesDataGridView.RowHeadersVisible = False
        Me.WIPStagesDataGridView.RowHeadersWidth = 35
        Me.WIPStagesDataGridView.RowTemplate.Height = 30
        Me.WIPStagesDataGridView.Size = New System.Drawing.Size(270, 390)
        Me.WIPStagesDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "WIPStage"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Stage"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SortOrder"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Order"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 50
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
        Me.Button4.Location = New System.Drawing.Point(215, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 33)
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
        Me.MoveLbl.Size = New System.Drawing.Size(292, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Update Stage"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SaveAndNew
        '
        Me.SaveAndNew.BackColor = System.Drawing.Color.Teal
        Me.SaveAndNew.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveAndNew.FlatAppearance.BorderSize = 0
        Me.SaveAndNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveAndNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveAndNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveAndNew.ForeColor = System.Drawing.Color.White
        Me.SaveAndNew.Location = New System.Drawing.Point(10, 442)
        Me.SaveAndNew.Name = "SaveAndNew"
        Me.SaveAndNew.Size = New System.Drawing.Size(270, 29)
        Me.SaveAndNew.TabIndex = 415
        Me.SaveAndNew.Text = "Select"
        Me.SaveAndNew.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(498, 237)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(292, 483)
        Me.ShapeContainer1.TabIndex = 416
        Me.ShapeContainer1.TabStop = False
        '
        'FillByWIPCategoryToolStrip
        '
        Me.FillByWIPCategoryToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WIPCategoryToolStripLabel, Me.WIPCategoryToolStripTextBox, Me.FillByWIPCategoryToolStripButton})
        Me.FillByWIPCategoryToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByWIPCategoryToolStrip.Name = "FillByWIPCategoryToolStrip"
        Me.FillByWIPCategoryToolStrip.Size = New System.Drawing.Size(748, 25)
        Me.FillByWIPCategoryToolStrip.TabIndex = 417
        Me.FillByWIPCategoryToolStrip.Text = "FillByWIPCategoryToolStrip"
        Me.FillByWIPCategoryToolStrip.Visible = False
        '
        'WIPCategoryToolStripLabel
        '
        Me.WIPCategoryToolStripLabel.Name = "WIPCategoryToolStripLabel"
        Me.WIPCategoryToolStripLabel.Size = New System.Drawing.Size(79, 22)
        Me.WIPCategoryToolStripLabel.Text = "WIPCategory:"
        '
        'WIPCategoryToolStripTextBox
        '
        Me.WIPCategoryToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.WIPCategoryToolStripTextBox.Name = "WIPCategoryToolStripTextBox"
        Me.WIPCategoryToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByWIPCategoryToolStripButton
        '
        Me.FillByWIPCategoryToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByWIPCategoryToolStripButton.Name = "FillByWIPCategoryToolStripButton"
        Me.FillByWIPCategoryToolStripButton.Size = New System.Drawing.Size(108, 22)
        Me.FillByWIPCategoryToolStripButton.Text = "FillByWIPCategory"
        '
        'Wip_Stage_Update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(292, 483)
        Me.Controls.Add(Me.FillByWIPCategoryToolStrip)
        Me.Controls.Add(Me.SaveAndNew)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.WIPStagesDataGridView)
        Me.Controls.Add(Me.ProjVcNoTxt)
        Me.Controls.Add(Me.UpdateBtn)
        Me.Controls.Add(Me.WipStageCmb)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Wip_Stage_Update"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wip_Stage_Update"
        CType(Me.WIPStagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WIPStagesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WIPStagesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByWIPCategoryToolStrip.ResumeLayout(False)
        Me.FillByWIPCategoryToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WipStageCmb As ComboBox
    Friend WithEvents DordaFenDBDataSetBindingSource As BindingSource
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents WIPStagesBindingSource As BindingSource
    Friend WithEvents WIPStagesTableAdapter As DordaFenDBDataSetTableAdapters.WIPStagesTableAdapter
    Friend WithEvents UpdateBtn As Button
    Friend WithEvents ProjVcNoTxt As TextBox
    Friend WithEvents WIPStagesBindingSource1 As BindingSource
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents WIPStagesDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents SaveAndNew As Button
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents FillByWIPCategoryToolStrip As ToolStrip
    Friend WithEvents WIPCategoryToolStripLabel As ToolStripLabel
    Friend WithEvents WIPCategoryToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByWIPCategoryToolStripButton As ToolStripButton
End Class
End Namespace
