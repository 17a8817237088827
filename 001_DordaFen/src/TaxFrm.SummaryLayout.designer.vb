Partial Class TaxFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeSummaryLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TaxFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim RptBranchLabel As System.Windows.Forms.Label
        Dim RptTittleLabel As System.Windows.Forms.Label
        Dim RptDateFrmAndToLabel As System.Windows.Forms.Label
        Dim ReportGeneratedAtLabel As System.Windows.Forms.Label
        RptBranchLabel = New System.Windows.Forms.Label()
        RptTittleLabel = New System.Windows.Forms.Label()
        RptDateFrmAndToLabel = New System.Windows.Forms.Label()
        ReportGeneratedAtLabel = New System.Windows.Forms.Label()
        '
        'RptBranchLabel
        '
        RptBranchLabel.AutoSize = True
        RptBranchLabel.Location = New System.Drawing.Point(100, 230)
        RptBranchLabel.Name = "RptBranchLabel"
        RptBranchLabel.Size = New System.Drawing.Size(64, 13)
        RptBranchLabel.TabIndex = 472
        RptBranchLabel.Text = "Rpt Branch:"
        '
        'RptTittleLabel
        '
        RptTittleLabel.AutoSize = True
        RptTittleLabel.Location = New System.Drawing.Point(111, 251)
        RptTittleLabel.Name = "RptTittleLabel"
        RptTittleLabel.Size = New System.Drawing.Size(53, 13)
        RptTittleLabel.TabIndex = 473
        RptTittleLabel.Text = "Rpt Tittle:"
        '
        'RptDateFrmAndToLabel
        '
        RptDateFrmAndToLabel.AutoSize = True
        RptDateFrmAndToLabel.Location = New System.Drawing.Point(53, 272)
        RptDateFrmAndToLabel.Name = "RptDateFrmAndToLabel"
        RptDateFrmAndToLabel.Size = New System.Drawing.Size(111, 13)
        RptDateFrmAndToLabel.TabIndex = 474
        RptDateFrmAndToLabel.Text = "Rpt Date Frm And To:"
        '
        'ReportGeneratedAtLabel
        '
        ReportGeneratedAtLabel.AutoSize = True
        ReportGeneratedAtLabel.Location = New System.Drawing.Point(56, 295)
        ReportGeneratedAtLabel.Name = "ReportGeneratedAtLabel"
        ReportGeneratedAtLabel.Size = New System.Drawing.Size(108, 13)
        ReportGeneratedAtLabel.TabIndex = 475
        ReportGeneratedAtLabel.Text = "Report Generated At:"
        '
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "cccc"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportTittleBindingSource
        '
        Me.ReportTittleBindingSource.DataMember = "ReportTittle"
        Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerVoucherTBLBindingSource
        '
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ProfitMarginTBLBindingSource
        '
        Me.ProfitMarginTBLBindingSource.DataMember = "ProfitMarginTBL"
        Me.ProfitMarginTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TaxCategoryHeadBindingSource
        '
        Me.TaxCategoryHeadBindingSource.DataMember = "TaxCategoryHead"
        Me.TaxCategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TaxCategoryHeadBindingSource1
        '
        Me.TaxCategoryHeadBindingSource1.DataMember = "TaxCategoryHead"
        Me.TaxCategoryHeadBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'TaxCategoryHeadBindingSource2
        '
        Me.TaxCategoryHeadBindingSource2.DataMember = "TaxCategoryHead"
        Me.TaxCategoryHeadBindingSource2.DataSource = Me.DordaFenDBDataSet
        '
        'OutputTax
        '
        Me.OutputTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutputTax.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutputTax.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutputTax.FlatAppearance.BorderSize = 0
        Me.OutputTax.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.OutputTax.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutputTax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutputTax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutputTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OutputTax.ForeColor = System.Drawing.Color.White
        Me.OutputTax.Location = New System.Drawing.Point(97, 61)
        Me.OutputTax.Name = "OutputTax"
        Me.OutputTax.Size = New System.Drawing.Size(123, 35)
        Me.OutputTax.TabIndex = 347
        Me.OutputTax.Text = "0"
        Me.OutputTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OutputTax.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(12, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 21)
        Me.Button1.TabIndex = 337
        Me.Button1.Text = "Sales"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'InputTaxTot
        '
        Me.InputTaxTot.BackColor = System.Drawing.Color.Sienna
        Me.InputTaxTot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InputTaxTot.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.InputTaxTot.FlatAppearance.BorderSize = 0
        Me.InputTaxTot.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.InputTaxTot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.InputTaxTot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.InputTaxTot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InputTaxTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.InputTaxTot.ForeColor = System.Drawing.Color.White
        Me.InputTaxTot.Location = New System.Drawing.Point(301, 61)
        Me.InputTaxTot.Name = "InputTaxTot"
        Me.InputTaxTot.Size = New System.Drawing.Size(123, 35)
        Me.InputTaxTot.TabIndex = 366
        Me.InputTaxTot.Text = "0"
        Me.InputTaxTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InputTaxTot.UseVisualStyleBackColor = False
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
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'BranchCmb
        '
        Me.BranchCmb.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCmb.DisplayMember = "BranchName"
        Me.BranchCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCmb.FormattingEnabled = True
        Me.BranchCmb.Location = New System.Drawing.Point(91, 59)
        Me.BranchCmb.Name = "BranchCmb"
        Me.BranchCmb.Size = New System.Drawing.Size(168, 21)
        Me.BranchCmb.TabIndex = 381
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(91, 82)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(168, 20)
        Me.DateTimePicker1.TabIndex = 376
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(91, 103)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(168, 20)
        Me.DateTimePicker2.TabIndex = 377
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Black
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.LimeGreen
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(427, 61)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(78, 35)
        Me.Button8.TabIndex = 382
        Me.Button8.Text = "TAX Payable"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'TaxPayabletxt
        '
        Me.TaxPayabletxt.BackColor = System.Drawing.Color.Black
        Me.TaxPayabletxt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TaxPayabletxt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TaxPayabletxt.FlatAppearance.BorderSize = 0
        Me.TaxPayabletxt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.TaxPayabletxt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.TaxPayabletxt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.TaxPayabletxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaxPayabletxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TaxPayabletxt.ForeColor = System.Drawing.Color.LimeGreen
        Me.TaxPayabletxt.Location = New System.Drawing.Point(505, 61)
        Me.TaxPayabletxt.Name = "TaxPayabletxt"
        Me.TaxPayabletxt.Size = New System.Drawing.Size(123, 35)
        Me.TaxPayabletxt.TabIndex = 384
        Me.TaxPayabletxt.Text = "0"
        Me.TaxPayabletxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TaxPayabletxt.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1210, 714)
        Me.Panel1.TabIndex = 386
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.PictureBox1)
        Me.Panel7.Controls.Add(Me.Panel18)
        Me.Panel7.Controls.Add(Me.Button4)
        Me.Panel7.Controls.Add(Me.Button3)
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Controls.Add(Me.Button38)
        Me.Panel7.Controls.Add(Me.Button37)
        Me.Panel7.Controls.Add(Me.Button35)
        Me.Panel7.Controls.Add(Me.TPyA2)
        Me.Panel7.Controls.Add(Me.TpyA1)
        Me.Panel7.Controls.Add(Me.Button50)
        Me.Panel7.Controls.Add(Me.TPa3)
        Me.Panel7.Controls.Add(Me.TPa2)
        Me.Panel7.Controls.Add(Me.TPa1)
        Me.Panel7.Controls.Add(Me.Button42)
        Me.Panel7.Controls.Add(Me.TSa3)
        Me.Panel7.Controls.Add(Me.TSa2)
        Me.Panel7.Controls.Add(Me.TSA1)
        Me.Panel7.Controls.Add(Me.Button28)
        Me.Panel7.Controls.Add(Me.DataGridView2)
        Me.Panel7.Controls.Add(Me.DataGridView1)
        Me.Panel7.Controls.Add(Me.TaxCategoryHeadDataGridView)
        Me.Panel7.Controls.Add(Me.Button11)
        Me.Panel7.Controls.Add(Me.Button17)
        Me.Panel7.Controls.Add(Me.TaxPayabletxt)
        Me.Panel7.Controls.Add(Me.Button8)
        Me.Panel7.Controls.Add(Me.OutputTax)
        Me.Panel7.Controls.Add(Me.InputTaxTot)
        Me.Panel7.Controls.Add(Me.PrintSummaryBTN)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.ForeColor = System.Drawing.Color.White
        Me.Panel7.Location = New System.Drawing.Point(279, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(931, 714)
        Me.Panel7.TabIndex = 468
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 49)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(931, 665)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 398
        Me.PictureBox1.TabStop = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.SystemColors.Control
        Me.Panel18.Controls.Add(Me.Label2)
        Me.Panel18.Controls.Add(Me.Button5)
        Me.Panel18.Controls.Add(Me.CloseBtn)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(931, 49)
        Me.Panel18.TabIndex = 504
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(22, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(172, 24)
        Me.Label2.TabIndex = 396
        Me.Label2.Text = "Vat Analysis Report"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(805, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 49)
        Me.Button5.TabIndex = 395
        Me.Button5.Text = "_"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CloseBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseBtn.ForeColor = System.Drawing.Color.Black
        Me.CloseBtn.Location = New System.Drawing.Point(847, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 49)
        Me.CloseBtn.TabIndex = 394
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DarkGreen
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(720, 663)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(55, 25)
        Me.Button4.TabIndex = 503
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Sienna
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(720, 502)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(55, 25)
        Me.Button3.TabIndex = 502
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(720, 290)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(55, 25)
        Me.Button2.TabIndex = 501
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(102, 329)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(568, 13)
        Me.Label4.TabIndex = 500
        Me.Label4.Text = "__________________________________________INPUT TAX__________________________________________"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(102, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(580, 13)
        Me.Label3.TabIndex = 499
        Me.Label3.Text = "__________________________________________OUTPUT TAX__________________________________________"
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.DarkGreen
        Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button38.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(449, 663)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(37, 25)
        Me.Button38.TabIndex = 485
        Me.Button38.Text = "D"
        Me.Button38.UseVisualStyleBackColor = False
        Me.Button38.Visible = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Sienna
        Me.Button37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button37.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.Black
        Me.Button37.Location = New System.Drawing.Point(325, 502)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(37, 25)
        Me.Button37.TabIndex = 484
        Me.Button37.Text = "D"
        Me.Button37.UseVisualStyleBackColor = False
        Me.Button37.Visible = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(324, 290)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(37, 25)
        Me.Button35.TabIndex = 483
        Me.Button35.Text = "D"
        Me.Button35.UseVisualStyleBackColor = False
        Me.Button35.Visible = False
        '
        'TPyA2
        '
        Me.TPyA2.BackColor = System.Drawing.Color.DarkGreen
        Me.TPyA2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TPyA2.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.TPyA2.FlatAppearance.BorderSize = 0
        Me.TPyA2.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.TPyA2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.TPyA2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.TPyA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TPyA2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPyA2.ForeColor = System.Drawing.Color.White
        Me.TPyA2.Location = New System.Drawing.Point(599, 663)
        Me.TPyA2.Name = "TPyA2"
        Me.TPyA2.Size = New System.Drawing.Size(123, 25)
        Me.TPyA2.TabIndex = 482
        Me.TPyA2.Text = "0"
        Me.TPyA2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TPyA2.UseVisualStyleBackColor = False
        '
        'TpyA1
        '
        Me.TpyA1.BackColor = System.Drawing.Color.DarkGreen
        Me.TpyA1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TpyA1.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.TpyA1.FlatAppearance.BorderSize = 0
        Me.TpyA1.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.TpyA1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.TpyA1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.TpyA1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TpyA1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TpyA1.ForeColor = System.Drawing.Color.White
        Me.TpyA1.Location = New System.Drawing.Point(474, 663)
        Me.TpyA1.Name = "TpyA1"
        Me.TpyA1.Size = New System.Drawing.Size(125, 25)
        Me.TpyA1.TabIndex = 480
        Me.TpyA1.Text = "0"
        Me.TpyA1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TpyA1.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.DarkGreen
        Me.Button50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button50.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(19, 663)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(467, 25)
        Me.Button50.TabIndex = 479
        Me.Button50.Text = "Total (Payments)"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button50.UseVisualStyleBackColor = False
        '
        'TPa3
        '
        Me.TPa3.BackColor = System.Drawing.Color.Sienna
        Me.TPa3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TPa3.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.TPa3.FlatAppearance.BorderSize = 0
        Me.TPa3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.TPa3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.TPa3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.TPa3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TPa3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPa3.ForeColor = System.Drawing.Color.Black
        Me.TPa3.Location = New System.Drawing.Point(603, 502)
        Me.TPa3.Name = "TPa3"
        Me.TPa3.Size = New System.Drawing.Size(117, 25)
        Me.TPa3.TabIndex = 478
        Me.TPa3.Text = "0"
        Me.TPa3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TPa3.UseVisualStyleBackColor = False
        '
        'TPa2
        '
        Me.TPa2.BackColor = System.Drawing.Color.Sienna
        Me.TPa2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TPa2.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.TPa2.FlatAppearance.BorderSize = 0
        Me.TPa2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.TPa2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.TPa2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.TPa2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TPa2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPa2.ForeColor = System.Drawing.Color.Black
        Me.TPa2.Location = New System.Drawing.Point(486, 502)
        Me.TPa2.Name = "TPa2"
        Me.TPa2.Size = New System.Drawing.Size(117, 25)
        Me.TPa2.TabIndex = 477
        Me.TPa2.Text = "0"
        Me.TPa2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TPa2.UseVisualStyleBackColor = False
        '
        'TPa1
        '
        Me.TPa1.BackColor = System.Drawing.Color.Sienna
        Me.TPa1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TPa1.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.TPa1.FlatAppearance.BorderSize = 0
        Me.TPa1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.TPa1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.TPa1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.TPa1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TPa1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPa1.ForeColor = System.Drawing.Color.Black
        Me.TPa1.Location = New System.Drawing.Point(362, 502)
        Me.TPa1.Name = "TPa1"
        Me.TPa1.Size = New System.Drawing.Size(125, 25)
        Me.TPa1.TabIndex = 476
        Me.TPa1.Text = "0"
        Me.TPa1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TPa1.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Sienna
        Me.Button42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button42.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.Black
        Me.Button42.Location = New System.Drawing.Point(19, 502)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(343, 25)
        Me.Button42.TabIndex = 475
        Me.Button42.Text = "Total (Purchases)"
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button42.UseVisualStyleBackColor = False
        '
        'TSa3
        '
        Me.TSa3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSa3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TSa3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSa3.FlatAppearance.BorderSize = 0
        Me.TSa3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSa3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSa3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSa3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TSa3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSa3.ForeColor = System.Drawing.Color.White
        Me.TSa3.Location = New System.Drawing.Point(603, 290)
        Me.TSa3.Name = "TSa3"
        Me.TSa3.Size = New System.Drawing.Size(117, 25)
        Me.TSa3.TabIndex = 474
        Me.TSa3.Text = "0"
        Me.TSa3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TSa3.UseVisualStyleBackColor = False
        '
        'TSa2
        '
        Me.TSa2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSa2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TSa2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSa2.FlatAppearance.BorderSize = 0
        Me.TSa2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSa2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSa2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSa2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TSa2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSa2.ForeColor = System.Drawing.Color.White
        Me.TSa2.Location = New System.Drawing.Point(486, 290)
        Me.TSa2.Name = "TSa2"
        Me.TSa2.Size = New System.Drawing.Size(117, 25)
        Me.TSa2.TabIndex = 473
        Me.TSa2.Text = "0"
        Me.TSa2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TSa2.UseVisualStyleBackColor = False
        '
        'TSA1
        '
        Me.TSA1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSA1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TSA1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSA1.FlatAppearance.BorderSize = 0
        Me.TSA1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSA1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSA1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TSA1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TSA1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSA1.ForeColor = System.Drawing.Color.White
        Me.TSA1.Location = New System.Drawing.Point(362, 290)
        Me.TSA1.Name = "TSA1"
        Me.TSA1.Size = New System.Drawing.Size(125, 25)
        Me.TSA1.TabIndex = 472
        Me.TSA1.Text = "0"
        Me.TSA1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TSA1.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(19, 290)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(343, 25)
        Me.Button28.TabIndex = 471
        Me.Button28.Text = "Total (Sales)"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.UseVisualStyleBackColor = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.DarkOliveGreen
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn31, Me.ViewPY})
        Me.DataGridView2.DataSource = Me.TaxCategoryHeadBindingSource2
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.DarkOliveGreen
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.SlateGray
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.Location = New System.Drawing.Point(19, 532)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 51
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(756, 132)
        Me.DataGridView2.TabIndex = 470
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "TAXCatShorName"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn28.HeaderText = ""
        Me.DataGridViewTextBoxColumn28.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 445
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "TAXCATAmount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N3"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn29.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn29.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 125
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "TAXCATVatAmt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N3"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn31.HeaderText = "VatAmt"
        Me.DataGridViewTextBoxColumn31.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 125
        '
        'ViewPY
        '
        Me.ViewPY.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.DarkGreen
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.NullValue = "View"
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.DarkGreen
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        Me.ViewPY.DefaultCellStyle = DataGridViewCellStyle5
        Me.ViewPY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewPY.HeaderText = "View"
        Me.ViewPY.Name = "ViewPY"
        Me.ViewPY.ReadOnly = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.RosyBrown
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn27, Me.ViewP})
        Me.DataGridView1.DataSource = Me.TaxCategoryHeadBindingSource1
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.RosyBrown
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.SlateGray
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.Location = New System.Drawing.Point(19, 346)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 51
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(756, 157)
        Me.DataGridView1.TabIndex = 467
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TAXCatShorName"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 350
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "TAXCATAmount"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N3"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn10.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 115
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "TAXCATAdjustment"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N3"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn15.HeaderText = "Adjustment"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 115
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "TAXCATVatAmt"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N3"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn16.HeaderText = "VatAmt"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 115
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "TAXCatSorting"
        Me.DataGridViewTextBoxColumn27.HeaderText = "TAXCatSorting"
        Me.DataGridViewTextBoxColumn27.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        Me.DataGridViewTextBoxColumn27.Width = 125
        '
        'ViewP
        '
        Me.ViewP.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Sienna
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.NullValue = "View"
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Sienna
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
        Me.ViewP.DefaultCellStyle = DataGridViewCellStyle12
        Me.ViewP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewP.HeaderText = "ViewP"
        Me.ViewP.Name = "ViewP"
        Me.ViewP.ReadOnly = True
        Me.ViewP.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ViewP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ViewP.Text = "View"
        '
        'TaxCategoryHeadDataGridView
        '
        Me.TaxCategoryHeadDataGridView.AllowUserToAddRows = False
        Me.TaxCategoryHeadDataGridView.AllowUserToDeleteRows = False
        Me.TaxCategoryHeadDataGridView.AutoGenerateColumns = False
        Me.TaxCategoryHeadDataGridView.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.TaxCategoryHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TaxCategoryHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TaxCategoryHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaxCategoryHeadDataGridView.ColumnHeadersVisible = False
        Me.TaxCategoryHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn26, Me.View})
        Me.TaxCategoryHeadDataGridView.DataSource = Me.TaxCategoryHeadBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.DarkSlateGray
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.DarkGoldenrod
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TaxCategoryHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle13
        Me.TaxCategoryHeadDataGridView.Location = New System.Drawing.Point(19, 123)
        Me.TaxCategoryHeadDataGridView.Name = "TaxCategoryHeadDataGridView"
        Me.TaxCategoryHeadDataGridView.ReadOnly = True
        Me.TaxCategoryHeadDataGridView.RowHeadersVisible = False
        Me.TaxCategoryHeadDataGridView.RowHeadersWidth = 51
        Me.TaxCategoryHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TaxCategoryHeadDataGridView.Size = New System.Drawing.Size(756, 168)
        Me.TaxCategoryHeadDataGridView.TabIndex = 466
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "TAXCatShorName"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn9.HeaderText = ""
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 350
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "TAXCATAmount"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N3"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn17.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 115
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "TAXCATAdjustment"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N3"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn18.HeaderText = "Adjustment"
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 115
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "TAXCATVatAmt"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N3"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn24.HeaderText = "VatAmt"
        Me.DataGridViewTextBoxColumn24.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 115
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "TAXCatSorting"
        Me.DataGridViewTextBoxColumn26.HeaderText = "TAXCatSorting"
        Me.DataGridViewTextBoxColumn26.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 125
        '
        'View
        '
        Me.View.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.NullValue = "View"
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.White
        Me.View.DefaultCellStyle = DataGridViewCellStyle18
        Me.View.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.View.HeaderText = "View"
        Me.View.Name = "View"
        Me.View.ReadOnly = True
        Me.View.Text = "View"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Sienna
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(223, 61)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(78, 35)
        Me.Button11.TabIndex = 458
        Me.Button11.Text = "Input TAX (Purchases)"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(19, 61)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(78, 35)
        Me.Button17.TabIndex = 457
        Me.Button17.Text = "Output TAX (Sales)"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'PrintSummaryBTN
        '
        Me.PrintSummaryBTN.BackColor = System.Drawing.Color.Crimson
        Me.PrintSummaryBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PrintSummaryBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PrintSummaryBTN.FlatAppearance.BorderSize = 0
        Me.PrintSummaryBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PrintSummaryBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintSummaryBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintSummaryBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PrintSummaryBTN.ForeColor = System.Drawing.Color.White
        Me.PrintSummaryBTN.Image = CType(resources.GetObject("PrintSummaryBTN.Image"), System.Drawing.Image)
        Me.PrintSummaryBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrintSummaryBTN.Location = New System.Drawing.Point(634, 61)
        Me.PrintSummaryBTN.Name = "PrintSummaryBTN"
        Me.PrintSummaryBTN.Size = New System.Drawing.Size(141, 35)
        Me.PrintSummaryBTN.TabIndex = 497
        Me.PrintSummaryBTN.Text = "          Print Summary"
        Me.PrintSummaryBTN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrintSummaryBTN.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(279, 714)
        Me.Panel2.TabIndex = 476
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(279, 714)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ProfitMarginCmb)
        Me.Panel4.Controls.Add(Me.profitmarginchk)
        Me.Panel4.Controls.Add(Me.ViewReport)
        Me.Panel4.Controls.Add(Me.Button30)
        Me.Panel4.Controls.Add(Me.Button26)
        Me.Panel4.Controls.Add(Me.Button19)
        Me.Panel4.Controls.Add(Me.DateTimePicker1)
        Me.Panel4.Controls.Add(Me.DateTimePicker2)
        Me.Panel4.Controls.Add(Me.BranchCmb)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 260)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(273, 194)
        Me.Panel4.TabIndex = 0
        '
        'ProfitMarginCmb
        '
        Me.ProfitMarginCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfitMarginCmb.FormattingEnabled = True
        Me.ProfitMarginCmb.Items.AddRange(New Object() {"PROFIT MARGIN 21", "PROFIT MARGIN 10%"})
        Me.ProfitMarginCmb.Location = New System.Drawing.Point(16, 13)
        Me.ProfitMarginCmb.Name = "ProfitMarginCmb"
        Me.ProfitMarginCmb.Size = New System.Drawing.Size(243, 21)
        Me.ProfitMarginCmb.TabIndex = 473
        Me.ProfitMarginCmb.Visible = False
        '
        'profitmarginchk
        '
        Me.profitmarginchk.AutoSize = True
        Me.profitmarginchk.ForeColor = System.Drawing.Color.Black
        Me.profitmarginchk.Location = New System.Drawing.Point(16, 36)
        Me.profitmarginchk.Name = "profitmarginchk"
        Me.profitmarginchk.Size = New System.Drawing.Size(163, 17)
        Me.profitmarginchk.TabIndex = 475
        Me.profitmarginchk.Text = "Enable Profit Margin Scheme"
        Me.profitmarginchk.UseVisualStyleBackColor = True
        '
        'ViewReport
        '
        Me.ViewReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(16, 129)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(243, 43)
        Me.ViewReport.TabIndex = 208
        Me.ViewReport.Text = "Show >>"
        Me.ViewReport.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(16, 59)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(75, 21)
        Me.Button30.TabIndex = 211
        Me.Button30.Text = "Branch"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(16, 82)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 19)
        Me.Button26.TabIndex = 223
        Me.Button26.Text = "From Date"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(16, 103)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 20)
        Me.Button19.TabIndex = 380
        Me.Button19.Text = "To Date"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.bt4)
        Me.Panel8.Controls.Add(ReportGeneratedAtLabel)
        Me.Panel8.Controls.Add(Me.bt3)
        Me.Panel8.Controls.Add(Me.selectionshift)
        Me.Panel8.Controls.Add(Me.bt2)
        Me.Panel8.Controls.Add(Me.bt1)
        Me.Panel8.Controls.Add(Me.ReportGeneratedAtTextBox)
        Me.Panel8.Controls.Add(RptDateFrmAndToLabel)
        Me.Panel8.Controls.Add(Me.RptDateFrmAndToTextBox)
        Me.Panel8.Controls.Add(RptTittleLabel)
        Me.Panel8.Controls.Add(Me.RptTittleTextBox)
        Me.Panel8.Controls.Add(RptBranchLabel)
    End Sub

End Class
