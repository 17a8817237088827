Partial Class TaxFrm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeMarginTabsLayout()
        Dim ReportDataSource27 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource28 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource29 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource30 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource31 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource32 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource33 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource34 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GeneratedATLBL.Size = New System.Drawing.Size(70, 13)
        Me.GeneratedATLBL.TabIndex = 390
        Me.GeneratedATLBL.Text = "Generated At"
        '
        'DateBTWLBL
        '
        Me.DateBTWLBL.AutoSize = True
        Me.DateBTWLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateBTWLBL.Location = New System.Drawing.Point(8, 20)
        Me.DateBTWLBL.Name = "DateBTWLBL"
        Me.DateBTWLBL.Size = New System.Drawing.Size(75, 13)
        Me.DateBTWLBL.TabIndex = 389
        Me.DateBTWLBL.Text = "Date Between"
        '
        'TittleLable
        '
        Me.TittleLable.AutoSize = True
        Me.TittleLable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleLable.Location = New System.Drawing.Point(8, 4)
        Me.TittleLable.Name = "TittleLable"
        Me.TittleLable.Size = New System.Drawing.Size(36, 13)
        Me.TittleLable.TabIndex = 388
        Me.TittleLable.Text = "Tittle"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel14)
        Me.TabPage4.Controls.Add(Me.Panel13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1216, 720)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "ProfitMarg"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.ReportViewer3)
        Me.Panel14.Controls.Add(Me.ProfitMarginTBLDataGridView)
        Me.Panel14.Controls.Add(Me.Panel23)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(3, 41)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1210, 676)
        Me.Panel14.TabIndex = 9
        '
        'ReportViewer3
        '
        Me.ReportViewer3.BorderStyle = System.Windows.Forms.BorderStyle.None
        ReportDataSource27.Name = "Company"
        ReportDataSource27.Value = Me.CompanyTBLBindingSource
        ReportDataSource28.Name = "ReportTittle"
        ReportDataSource28.Value = Me.ReportTittleBindingSource
        ReportDataSource29.Name = "Table"
        ReportDataSource29.Value = Me.ProfitMarginTBLBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource27)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource28)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource29)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "DordaFen.GccVat_ProfitMargin.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(656, 78)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.ServerReport.BearerToken = Nothing
        Me.ReportViewer3.Size = New System.Drawing.Size(413, 302)
        Me.ReportViewer3.TabIndex = 1
        '
        'ProfitMarginTBLDataGridView
        '
        Me.ProfitMarginTBLDataGridView.AllowUserToAddRows = False
        Me.ProfitMarginTBLDataGridView.AllowUserToDeleteRows = False
        Me.ProfitMarginTBLDataGridView.AutoGenerateColumns = False
        Me.ProfitMarginTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ProfitMarginTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProfitMarginTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ProfitMarginTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.ProfitMarginTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProfitMarginTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62})
        Me.ProfitMarginTBLDataGridView.DataSource = Me.ProfitMarginTBLBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProfitMarginTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle11
        Me.ProfitMarginTBLDataGridView.Location = New System.Drawing.Point(134, 63)
        Me.ProfitMarginTBLDataGridView.Name = "ProfitMarginTBLDataGridView"
        Me.ProfitMarginTBLDataGridView.ReadOnly = True
        Me.ProfitMarginTBLDataGridView.RowHeadersVisible = False
        Me.ProfitMarginTBLDataGridView.RowHeadersWidth = 51
        Me.ProfitMarginTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProfitMarginTBLDataGridView.Size = New System.Drawing.Size(454, 318)
        Me.ProfitMarginTBLDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "PMDate"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn37.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 125
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "PMVcName"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn39.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 125
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "PMVcNo"
        Me.DataGridViewTextBoxColumn40.HeaderText = "VcNo"
        Me.DataGridViewTextBoxColumn40.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Width = 125
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "PMParty"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn42.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Width = 125
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "PMTaxNo"
        Me.DataGridViewTextBoxColumn43.HeaderText = "TAX No"
        Me.DataGridViewTextBoxColumn43.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 125
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "PMRef"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Ref"
        Me.DataGridViewTextBoxColumn44.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 125
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "PMProductName"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Product"
        Me.DataGridViewTextBoxColumn46.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Width = 125
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "PMProductCode"
        Me.DataGridViewTextBoxColumn52.HeaderText = "ProductCode"
        Me.DataGridViewTextBoxColumn52.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Width = 125
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "PMQty"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn53.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Width = 125
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "PMProductCostRate"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn54.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Width = 125
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "PMProductSalesPrice"
        Me.DataGridViewTextBoxColumn55.HeaderText = "SalesRate"
        Me.DataGridViewTextBoxColumn55.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Width = 125
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "PMProfit"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Profit"
        Me.DataGridViewTextBoxColumn56.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Width = 125
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "PMEXCLVat"
        Me.DataGridViewTextBoxColumn57.HeaderText = "ExclVat"
        Me.DataGridViewTextBoxColumn57.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Width = 125
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "PMVAT"
        Me.DataGridViewTextBoxColumn58.HeaderText = "VAT"
        Me.DataGridViewTextBoxColumn58.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Width = 125
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "PMLineDescription"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn60.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Width = 125
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "PMNarraton"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn61.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Width = 125
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "PMFromula"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Formula"
        Me.DataGridViewTextBoxColumn62.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.Width = 125
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.Panel24)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel23.Location = New System.Drawing.Point(0, 633)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(1210, 43)
        Me.Panel23.TabIndex = 2
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.Button63)
        Me.Panel24.Controls.Add(Me.PMGridBtn)
        Me.Panel24.Controls.Add(Me.PMPrintViewBtn)
        Me.Panel24.Controls.Add(Me.PMSettingLink)
        Me.Panel24.Controls.Add(Me.PMTemplCombo)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel24.Location = New System.Drawing.Point(733, 0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(477, 43)
        Me.Panel24.TabIndex = 0
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button63.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button63.FlatAppearance.BorderSize = 0
        Me.Button63.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button63.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(10, 12)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(67, 21)
        Me.Button63.TabIndex = 384
        Me.Button63.Text = "Template"
        Me.Button63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button63.UseVisualStyleBackColor = False
        '
        'PMGridBtn
        '
        Me.PMGridBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PMGridBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.PMGridBtn.FlatAppearance.BorderSize = 0
        Me.PMGridBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PMGridBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PMGridBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PMGridBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMGridBtn.ForeColor = System.Drawing.Color.White
        Me.PMGridBtn.Location = New System.Drawing.Point(395, 12)
        Me.PMGridBtn.Name = "PMGridBtn"
        Me.PMGridBtn.Size = New System.Drawing.Size(69, 21)
        Me.PMGridBtn.TabIndex = 391
        Me.PMGridBtn.Text = "Grid View"
        Me.PMGridBtn.UseVisualStyleBackColor = False
        '
        'PMPrintViewBtn
        '
        Me.PMPrintViewBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PMPrintViewBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.PMPrintViewBtn.FlatAppearance.BorderSize = 0
        Me.PMPrintViewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PMPrintViewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PMPrintViewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PMPrintViewBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMPrintViewBtn.ForeColor = System.Drawing.Color.White
        Me.PMPrintViewBtn.Location = New System.Drawing.Point(324, 12)
        Me.PMPrintViewBtn.Name = "PMPrintViewBtn"
        Me.PMPrintViewBtn.Size = New System.Drawing.Size(69, 21)
        Me.PMPrintViewBtn.TabIndex = 386
        Me.PMPrintViewBtn.Text = "Print View"
        Me.PMPrintViewBtn.UseVisualStyleBackColor = False
        '
        'PMSettingLink
        '
        Me.PMSettingLink.AutoSize = True
        Me.PMSettingLink.Location = New System.Drawing.Point(263, 15)
        Me.PMSettingLink.Name = "PMSettingLink"
        Me.PMSettingLink.Size = New System.Drawing.Size(45, 13)
        Me.PMSettingLink.TabIndex = 387
        Me.PMSettingLink.TabStop = True
        Me.PMSettingLink.Text = "Settings"
        '
        'PMTemplCombo
        '
        Me.PMTemplCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PMTemplCombo.FormattingEnabled = True
        Me.PMTemplCombo.Location = New System.Drawing.Point(77, 12)
        Me.PMTemplCombo.Name = "PMTemplCombo"
        Me.PMTemplCombo.Size = New System.Drawing.Size(247, 21)
        Me.PMTemplCombo.TabIndex = 383
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel13.Controls.Add(Me.Button54)
        Me.Panel13.Controls.Add(Me.PMGenerateAT)
        Me.Panel13.Controls.Add(Me.PMDateBetween)
        Me.Panel13.Controls.Add(Me.PMTittle)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(3, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1210, 38)
        Me.Panel13.TabIndex = 8
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button54.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button54.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button54.FlatAppearance.BorderSize = 0
        Me.Button54.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.White
        Me.Button54.Location = New System.Drawing.Point(1130, 0)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(80, 38)
        Me.Button54.TabIndex = 392
        Me.Button54.Text = "<< Back"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'PMGenerateAT
        '
        Me.PMGenerateAT.AutoSize = True
        Me.PMGenerateAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMGenerateAT.Location = New System.Drawing.Point(237, 20)
        Me.PMGenerateAT.Name = "PMGenerateAT"
        Me.PMGenerateAT.Size = New System.Drawing.Size(70, 13)
        Me.PMGenerateAT.TabIndex = 390
        Me.PMGenerateAT.Text = "Generated At"
        '
        'PMDateBetween
        '
        Me.PMDateBetween.AutoSize = True
        Me.PMDateBetween.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMDateBetween.Location = New System.Drawing.Point(6, 20)
        Me.PMDateBetween.Name = "PMDateBetween"
        Me.PMDateBetween.Size = New System.Drawing.Size(75, 13)
        Me.PMDateBetween.TabIndex = 389
        Me.PMDateBetween.Text = "Date Between"
        '
        'PMTittle
        '
        Me.PMTittle.AutoSize = True
        Me.PMTittle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMTittle.Location = New System.Drawing.Point(6, 4)
        Me.PMTittle.Name = "PMTittle"
        Me.PMTittle.Size = New System.Drawing.Size(36, 13)
        Me.PMTittle.TabIndex = 388
        Me.PMTittle.Text = "Tittle"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel15)
        Me.TabPage5.Controls.Add(Me.Panel3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1216, 720)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Sumary"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.ReportViewer4)
        Me.Panel15.Controls.Add(Me.Panel25)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(3, 41)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1210, 676)
        Me.Panel15.TabIndex = 10
        '
        'ReportViewer4
        '
        Me.ReportViewer4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer4.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource30.Name = "Company"
        ReportDataSource30.Value = Me.CompanyTBLBindingSource
        ReportDataSource31.Name = "ReportTittle"
        ReportDataSource31.Value = Me.ReportTittleBindingSource
        ReportDataSource32.Name = "OutputTAX_SalesVAT"
        ReportDataSource32.Value = Me.TaxCategoryHeadBindingSource
        ReportDataSource33.Name = "InputVAT_PurchaseVAT"
        ReportDataSource33.Value = Me.TaxCategoryHeadBindingSource1
        ReportDataSource34.Name = "OutputTAX_PaymentVAT"
        ReportDataSource34.Value = Me.TaxCategoryHeadBindingSource2
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource30)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource31)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource32)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource33)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource34)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "DordaFen.GCC_Vat_Summary.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.ServerReport.BearerToken = Nothing
        Me.ReportViewer4.Size = New System.Drawing.Size(1210, 634)
        Me.ReportViewer4.TabIndex = 0
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel25.Location = New System.Drawing.Point(0, 634)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(1210, 42)
        Me.Panel25.TabIndex = 1
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.Button55)
        Me.Panel26.Controls.Add(Me.SMRprv)
        Me.Panel26.Controls.Add(Me.SMRlink)
        Me.Panel26.Controls.Add(Me.SMRtemplatecmb)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel26.Location = New System.Drawing.Point(807, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(403, 42)
        Me.Panel26.TabIndex = 0
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button55.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button55.FlatAppearance.BorderSize = 0
        Me.Button55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.White
        Me.Button55.Location = New System.Drawing.Point(8, 11)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(67, 21)
        Me.Button55.TabIndex = 384
        Me.Button55.Text = "Template"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button55.UseVisualStyleBackColor = False
        '
        'SMRprv
        '
        Me.SMRprv.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SMRprv.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SMRprv.FlatAppearance.BorderSize = 0
        Me.SMRprv.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SMRprv.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SMRprv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SMRprv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMRprv.ForeColor = System.Drawing.Color.White
        Me.SMRprv.Location = New System.Drawing.Point(322, 11)
        Me.SMRprv.Name = "SMRprv"
        Me.SMRprv.Size = New System.Drawing.Size(69, 21)
        Me.SMRprv.TabIndex = 386
        Me.SMRprv.Text = "Preview"
        Me.SMRprv.UseVisualStyleBackColor = False
        '
        'SMRlink
        '
        Me.SMRlink.AutoSize = True
        Me.SMRlink.Location = New System.Drawing.Point(258, 15)
        Me.SMRlink.Name = "SMRlink"
        Me.SMRlink.Size = New System.Drawing.Size(45, 13)
        Me.SMRlink.TabIndex = 387
        Me.SMRlink.TabStop = True
        Me.SMRlink.Text = "Settings"
        '
        'SMRtemplatecmb
        '
        Me.SMRtemplatecmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SMRtemplatecmb.FormattingEnabled = True
        Me.SMRtemplatecmb.Location = New System.Drawing.Point(75, 11)
        Me.SMRtemplatecmb.Name = "SMRtemplatecmb"
        Me.SMRtemplatecmb.Size = New System.Drawing.Size(247, 21)
        Me.SMRtemplatecmb.TabIndex = 383
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3.Controls.Add(Me.SMRback)
        Me.Panel3.Controls.Add(Me.SMRgeneratedat)
        Me.Panel3.Controls.Add(Me.SMRdatebetween)
        Me.Panel3.Controls.Add(Me.SMRtittle)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1210, 38)
        Me.Panel3.TabIndex = 9
        '
        'SMRback
        '
        Me.SMRback.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SMRback.Dock = System.Windows.Forms.DockStyle.Right
        Me.SMRback.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SMRback.FlatAppearance.BorderSize = 0
        Me.SMRback.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SMRback.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SMRback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SMRback.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMRback.ForeColor = System.Drawing.Color.White
        Me.SMRback.Location = New System.Drawing.Point(1130, 0)
        Me.SMRback.Name = "SMRback"
        Me.SMRback.Size = New System.Drawing.Size(80, 38)
        Me.SMRback.TabIndex = 392
        Me.SMRback.Text = "<< Back"
        Me.SMRback.UseVisualStyleBackColor = False
        '
        'SMRgeneratedat
        '
        Me.SMRgeneratedat.AutoSize = True
        Me.SMRgeneratedat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMRgeneratedat.Location = New System.Drawing.Point(236, 20)
        Me.SMRgeneratedat.Name = "SMRgeneratedat"
        Me.SMRgeneratedat.Size = New System.Drawing.Size(70, 13)
        Me.SMRgeneratedat.TabIndex = 390
        Me.SMRgeneratedat.Text = "Generated At"
        '
        'SMRdatebetween
        '
        Me.SMRdatebetween.AutoSize = True
        Me.SMRdatebetween.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMRdatebetween.Location = New System.Drawing.Point(5, 20)
        Me.SMRdatebetween.Name = "SMRdatebetween"
        Me.SMRdatebetween.Size = New System.Drawing.Size(75, 13)
        Me.SMRdatebetween.TabIndex = 389
        Me.SMRdatebetween.Text = "Date Between"
        '
        'SMRtittle
        '
        Me.SMRtittle.AutoSize = True
        Me.SMRtittle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMRtittle.Location = New System.Drawing.Point(5, 4)
        Me.SMRtittle.Name = "SMRtittle"
        Me.SMRtittle.Size = New System.Drawing.Size(36, 13)
        Me.SMRtittle.TabIndex = 388
        Me.SMRtittle.Text = "Tittle"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.TabPage6.Controls.Add(Me.Panel27)
        Me.TabPage6.Controls.Add(Me.Panel17)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1216, 720)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Import"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn19, Me.MSParyt, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionSingleTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle12
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(157, 170)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.RowHeadersVisible = False
        Me.TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(777, 220)
        Me.TransactionSingleTBLDataGridView.TabIndex = 0
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Panel28)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel27.Location = New System.Drawing.Point(3, 674)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(1210, 43)
        Me.Panel27.TabIndex = 11
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Button6)
        Me.Panel28.Controls.Add(Me.Button7)
        Me.Panel28.Controls.Add(Me.Button9)
        Me.Panel28.Controls.Add(Me.LinkLabel2)
        Me.Panel28.Controls.Add(Me.ImportTemplateCmb)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel28.Location = New System.Drawing.Point(733, 0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(477, 43)
        Me.Panel28.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(10, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(67, 21)
        Me.Button6.TabIndex = 384
        Me.Button6.Text = "Template"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(395, 12)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(69, 21)
        Me.Button7.TabIndex = 391
        Me.Button7.Text = "Grid View"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(324, 12)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(69, 21)
        Me.Button9.TabIndex = 386
        Me.Button9.Text = "Print View"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(263, 15)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(45, 13)
        Me.LinkLabel2.TabIndex = 387
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Settings"
        '
        'ImportTemplateCmb
        '
        Me.ImportTemplateCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ImportTemplateCmb.FormattingEnabled = True
        Me.ImportTemplateCmb.Location = New System.Drawing.Point(77, 12)
        Me.ImportTemplateCmb.Name = "ImportTemplateCmb"
        Me.ImportTemplateCmb.Size = New System.Drawing.Size(247, 21)
        Me.ImportTemplateCmb.TabIndex = 383
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel17.Controls.Add(Me.ImportBack)
        Me.Panel17.Controls.Add(Me.ImportGenerateAt)
        Me.Panel17.Controls.Add(Me.ImportDateBetween)
        Me.Panel17.Controls.Add(Me.ImportTittle)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(3, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1210, 38)
        Me.Panel17.TabIndex = 10
        '
        'ImportBack
        '
        Me.ImportBack.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ImportBack.Dock = System.Windows.Forms.DockStyle.Right
        Me.ImportBack.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ImportBack.FlatAppearance.BorderSize = 0
        Me.ImportBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ImportBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ImportBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportBack.ForeColor = System.Drawing.Color.White
        Me.ImportBack.Location = New System.Drawing.Point(1130, 0)
        Me.ImportBack.Name = "ImportBack"
        Me.ImportBack.Size = New System.Drawing.Size(80, 38)
        Me.ImportBack.TabIndex = 392
        Me.ImportBack.Text = "<< Back"
        Me.ImportBack.UseVisualStyleBackColor = False
        '
        'ImportGenerateAt
        '
        Me.ImportGenerateAt.AutoSize = True
        Me.ImportGenerateAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportGenerateAt.Location = New System.Drawing.Point(237, 20)
        Me.ImportGenerateAt.Name = "ImportGenerateAt"
        Me.ImportGenerateAt.Size = New System.Drawing.Size(70, 13)
        Me.ImportGenerateAt.TabIndex = 390
        Me.ImportGenerateAt.Text = "Generated At"
        '
        'ImportDateBetween
        '
        Me.ImportDateBetween.AutoSize = True
        Me.ImportDateBetween.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportDateBetween.Location = New System.Drawing.Point(6, 20)
        Me.ImportDateBetween.Name = "ImportDateBetween"
        Me.ImportDateBetween.Size = New System.Drawing.Size(75, 13)
        Me.ImportDateBetween.TabIndex = 389
        Me.ImportDateBetween.Text = "Date Between"
        '
        'ImportTittle
        '
        Me.ImportTittle.AutoSize = True
        Me.ImportTittle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportTittle.Location = New System.Drawing.Point(6, 4)
        Me.ImportTittle.Name = "ImportTittle"
        Me.ImportTittle.Size = New System.Drawing.Size(36, 13)
        Me.ImportTittle.TabIndex = 388
        Me.ImportTittle.Text = "Tittle"
        '
        'TaxHeadTblTableAdapter
        '
        Me.TaxHeadTblTableAdapter.ClearBeforeFill = True
        '
        'TaxCategoryHeadTableAdapter
        '
        Me.TaxCategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'ProfitMarginTBLTableAdapter
        '
        Me.ProfitMarginTBLTableAdapter.ClearBeforeFill = True
        '
        'FillByMDateRangeToolStrip
        '
        Me.FillByMDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MDateToolStripLabel, Me.MDateToolStripTextBox, Me.MDate2ToolStripLabel, Me.MDate2ToolStripTextBox, Me.FillByMDateRangeToolStripButton})
        Me.FillByMDateRangeToolStrip.Location = New System.Drawing.Point(0, 80)
        Me.FillByMDateRangeToolStrip.Name = "FillByMDateRangeToolStrip"
        Me.FillByMDateRangeToolStrip.Size = New System.Drawing.Size(1359, 25)
        Me.FillByMDateRangeToolStrip.TabIndex = 400
        Me.FillByMDateRangeToolStrip.Text = "FillByMDateRangeToolStrip"
        Me.FillByMDateRangeToolStrip.Visible = False
        '
        'MDateToolStripLabel
        '
        Me.MDateToolStripLabel.Name = "MDateToolStripLabel"
        Me.MDateToolStripLabel.Size = New System.Drawing.Size(45, 22)
        Me.MDateToolStripLabel.Text = "MDate:"
        '
        'MDateToolStripTextBox
        '
        Me.MDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MDateToolStripTextBox.Name = "MDateToolStripTextBox"
        Me.MDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MDate2ToolStripLabel
        '
        Me.MDate2ToolStripLabel.Name = "MDate2ToolStripLabel"
        Me.MDate2ToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.MDate2ToolStripLabel.Text = "MDate2:"
        '
        'MDate2ToolStripTextBox
        '
        Me.MDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MDate2ToolStripTextBox.Name = "MDate2ToolStripTextBox"
        Me.MDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMDateRangeToolStripButton
        '
        Me.FillByMDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMDateRangeToolStripButton.Name = "FillByMDateRangeToolStripButton"
        Me.FillByMDateRangeToolStripButton.Size = New System.Drawing.Size(107, 22)
        Me.FillByMDateRangeToolStripButton.Text = "FillByMDateRange"
        '
        'FillByDateRangeToolStrip
        '
        Me.FillByDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinVoucherDateToolStripLabel, Me.LedSinVoucherDateToolStripTextBox, Me.LedSinVoucherDate2ToolStripLabel, Me.LedSinVoucherDate2ToolStripTextBox, Me.FillByDateRangeToolStripButton})
        Me.FillByDateRangeToolStrip.Location = New System.Drawing.Point(0, 55)
        Me.FillByDateRangeToolStrip.Name = "FillByDateRangeToolStrip"
        Me.FillByDateRangeToolStrip.Size = New System.Drawing.Size(1359, 25)
        Me.FillByDateRangeToolStrip.TabIndex = 401
        Me.FillByDateRangeToolStrip.Text = "FillByDateRangeToolStrip"
        Me.FillByDateRangeToolStrip.Visible = False
        '
        'LedSinVoucherDateToolStripLabel
        '
        Me.LedSinVoucherDateToolStripLabel.Name = "LedSinVoucherDateToolStripLabel"
        Me.LedSinVoucherDateToolStripLabel.Size = New System.Drawing.Size(112, 22)
        Me.LedSinVoucherDateToolStripLabel.Text = "LedSinVoucherDate:"
        '
        'LedSinVoucherDateToolStripTextBox
        '
        Me.LedSinVoucherDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSinVoucherDateToolStripTextBox.Name = "LedSinVoucherDateToolStripTextBox"
        Me.LedSinVoucherDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinVoucherDate2ToolStripLabel
        '
        Me.LedSinVoucherDate2ToolStripLabel.Name = "LedSinVoucherDate2ToolStripLabel"
        Me.LedSinVoucherDate2ToolStripLabel.Size = New System.Drawing.Size(118, 22)
        Me.LedSinVoucherDate2ToolStripLabel.Text = "LedSinVoucherDate2:"
        '
        'LedSinVoucherDate2ToolStripTextBox
        '
        Me.LedSinVoucherDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSinVoucherDate2ToolStripTextBox.Name = "LedSinVoucherDate2ToolStripTextBox"
        Me.LedSinVoucherDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByDateRangeToolStripButton
        '
        Me.FillByDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByDateRangeToolStripButton.Name = "FillByDateRangeToolStripButton"
        Me.FillByDateRangeToolStripButton.Size = New System.Drawing.Size(96, 22)
        Me.FillByDateRangeToolStripButton.Text = "FillByDateRange"
        '
        'FillByDateRangeToolStrip1
        '
        Me.FillByDateRangeToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PMDateToolStripLabel, Me.PMDateToolStripTextBox, Me.PMDate2ToolStripLabel, Me.PMDate2ToolStripTextBox, Me.FillByDateRangeToolStripButton1})
        Me.FillByDateRangeToolStrip1.Location = New System.Drawing.Point(0, 30)
        Me.FillByDateRangeToolStrip1.Name = "FillByDateRangeToolStrip1"
        Me.FillByDateRangeToolStrip1.Size = New System.Drawing.Size(1359, 25)
        Me.FillByDateRangeToolStrip1.TabIndex = 402
        Me.FillByDateRangeToolStrip1.Text = "FillByDateRangeToolStrip1"
        Me.FillByDateRangeToolStrip1.Visible = False
        '
        'PMDateToolStripLabel
        '
        Me.PMDateToolStripLabel.Name = "PMDateToolStripLabel"
        Me.PMDateToolStripLabel.Size = New System.Drawing.Size(52, 22)
        Me.PMDateToolStripLabel.Text = "PMDate:"
        '
        'PMDateToolStripTextBox
        '
        Me.PMDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PMDateToolStripTextBox.Name = "PMDateToolStripTextBox"
        Me.PMDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'PMDate2ToolStripLabel
        '
        Me.PMDate2ToolStripLabel.Name = "PMDate2ToolStripLabel"
        Me.PMDate2ToolStripLabel.Size = New System.Drawing.Size(58, 22)
        Me.PMDate2ToolStripLabel.Text = "PMDate2:"
        '
        'PMDate2ToolStripTextBox
        '
        Me.PMDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PMDate2ToolStripTextBox.Name = "PMDate2ToolStripTextBox"
        Me.PMDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByDateRangeToolStripButton1
        '
        Me.FillByDateRangeToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByDateRangeToolStripButton1.Name = "FillByDateRangeToolStripButton1"
        Me.FillByDateRangeToolStripButton1.Size = New System.Drawing.Size(96, 22)
        Me.FillByDateRangeToolStripButton1.Text = "FillByDateRange"
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'ReportTittleTableAdapter
        '
        Me.ReportTittleTableAdapter.ClearBeforeFill = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReDesignTemplateToolStripMenuItem, Me.ImportNewTemplatesFromStoreToolStripMenuItem, Me.ImportTemplatesFromFileToolStripMenuItem, Me.CopyTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(255, 136)
        '
        'ReDesignTemplateToolStripMenuItem
        '
        Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
        Me.ReDesignTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template"
        '
        'ImportNewTemplatesFromStoreToolStripMenuItem
        '
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Name = "ImportNewTemplatesFromStoreToolStripMenuItem"
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store"
        '
        'ImportTemplatesFromFileToolStripMenuItem
        '
        Me.ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem"
        Me.ImportTemplatesFromFileToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File"
        '
        'CopyTemplateToolStripMenuItem
        '
        Me.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem"
        Me.CopyTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.CopyTemplateToolStripMenuItem.Text = "Copy Template"
        '
        'DeleteTemplateToolStripMenuItem
        '
        Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.DeleteTemplateToolStripMenuItem.Text = "Delete Template"
        '
        'RefreshTemplateToolStripMenuItem
        '
        Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.RefreshTemplateToolStripMenuItem.Text = "Refresh Template"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(255, 136)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem1.Text = "Re-Design Template"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem2.Text = "Import New Templates From Store"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem3.Text = "Import Templates From File"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem4.Text = "Copy Template"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem5.Text = "Delete Template"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem6.Text = "Refresh Template"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(255, 136)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem7.Text = "Re-Design Template"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem8.Text = "Import New Templates From Store"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem9.Text = "Import Templates From File"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem10.Text = "Copy Template"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem11.Text = "Delete Template"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem12.Text = "Refresh Template"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(255, 136)
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem13.Text = "Re-Design Template"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem14.Text = "Import New Templates From Store"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem15.Text = "Import Templates From File"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem16.Text = "Copy Template"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem17.Text = "Delete Template"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(254, 22)
    End Sub

End Class
