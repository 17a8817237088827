Partial Class TaxFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeDetailTabsLayout()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource19 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource23 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource24 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Panel8.Controls.Add(Me.RptBranchTextBox)
        Me.Panel8.Controls.Add(Me.reportgeneratedtime)
        Me.Panel8.Controls.Add(Me.generatedatpicker)
        Me.Panel8.Controls.Add(Me.CompanyTBLDataGridView)
        Me.Panel8.Controls.Add(Me.A22)
        Me.Panel8.Controls.Add(Me.A11)
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(38, 50)
        Me.Panel8.TabIndex = 464
        '
        'bt4
        '
        Me.bt4.Location = New System.Drawing.Point(272, 374)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(73, 27)
        Me.bt4.TabIndex = 476
        Me.bt4.Text = "Button52"
        Me.bt4.UseVisualStyleBackColor = True
        '
        'bt3
        '
        Me.bt3.Location = New System.Drawing.Point(193, 374)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(73, 27)
        Me.bt3.TabIndex = 475
        Me.bt3.Text = "Button49"
        Me.bt3.UseVisualStyleBackColor = True
        '
        'selectionshift
        '
        Me.selectionshift.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.selectionshift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selectionshift.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.selectionshift.FlatAppearance.BorderSize = 0
        Me.selectionshift.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.selectionshift.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.selectionshift.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.selectionshift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.selectionshift.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.selectionshift.ForeColor = System.Drawing.Color.White
        Me.selectionshift.Location = New System.Drawing.Point(288, 152)
        Me.selectionshift.Name = "selectionshift"
        Me.selectionshift.Size = New System.Drawing.Size(248, 19)
        Me.selectionshift.TabIndex = 495
        Me.selectionshift.Text = "0"
        Me.selectionshift.UseVisualStyleBackColor = False
        '
        'bt2
        '
        Me.bt2.Location = New System.Drawing.Point(272, 342)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(73, 27)
        Me.bt2.TabIndex = 474
        Me.bt2.Text = "Button39"
        Me.bt2.UseVisualStyleBackColor = True
        '
        'bt1
        '
        Me.bt1.Location = New System.Drawing.Point(193, 341)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(73, 27)
        Me.bt1.TabIndex = 473
        Me.bt1.Text = "Button25"
        Me.bt1.UseVisualStyleBackColor = True
        '
        'ReportGeneratedAtTextBox
        '
        Me.ReportGeneratedAtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "ReportGeneratedAt", True))
        Me.ReportGeneratedAtTextBox.Location = New System.Drawing.Point(170, 292)
        Me.ReportGeneratedAtTextBox.Name = "ReportGeneratedAtTextBox"
        Me.ReportGeneratedAtTextBox.Size = New System.Drawing.Size(229, 20)
        Me.ReportGeneratedAtTextBox.TabIndex = 476
        '
        'RptDateFrmAndToTextBox
        '
        Me.RptDateFrmAndToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptDateFrmAndTo", True))
        Me.RptDateFrmAndToTextBox.Location = New System.Drawing.Point(170, 269)
        Me.RptDateFrmAndToTextBox.Name = "RptDateFrmAndToTextBox"
        Me.RptDateFrmAndToTextBox.Size = New System.Drawing.Size(229, 20)
        Me.RptDateFrmAndToTextBox.TabIndex = 475
        '
        'RptTittleTextBox
        '
        Me.RptTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptTittle", True))
        Me.RptTittleTextBox.Location = New System.Drawing.Point(170, 248)
        Me.RptTittleTextBox.Name = "RptTittleTextBox"
        Me.RptTittleTextBox.Size = New System.Drawing.Size(229, 20)
        Me.RptTittleTextBox.TabIndex = 474
        '
        'RptBranchTextBox
        '
        Me.RptBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptBranch", True))
        Me.RptBranchTextBox.Location = New System.Drawing.Point(170, 227)
        Me.RptBranchTextBox.Name = "RptBranchTextBox"
        Me.RptBranchTextBox.Size = New System.Drawing.Size(229, 20)
        Me.RptBranchTextBox.TabIndex = 473
        '
        'reportgeneratedtime
        '
        Me.reportgeneratedtime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.reportgeneratedtime.Location = New System.Drawing.Point(126, 456)
        Me.reportgeneratedtime.Name = "reportgeneratedtime"
        Me.reportgeneratedtime.Size = New System.Drawing.Size(128, 20)
        Me.reportgeneratedtime.TabIndex = 472
        '
        'generatedatpicker
        '
        Me.generatedatpicker.Location = New System.Drawing.Point(126, 416)
        Me.generatedatpicker.Name = "generatedatpicker"
        Me.generatedatpicker.Size = New System.Drawing.Size(200, 20)
        Me.generatedatpicker.TabIndex = 471
        '
        'CompanyTBLDataGridView
        '
        Me.CompanyTBLDataGridView.AutoGenerateColumns = False
        Me.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompanyTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79})
        Me.CompanyTBLDataGridView.DataSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLDataGridView.Location = New System.Drawing.Point(103, 87)
        Me.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView"
        Me.CompanyTBLDataGridView.Size = New System.Drawing.Size(157, 102)
        Me.CompanyTBLDataGridView.TabIndex = 469
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "ComID"
        Me.DataGridViewTextBoxColumn30.HeaderText = "ComID"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "ComName"
        Me.DataGridViewTextBoxColumn38.HeaderText = "ComName"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "ComTaxNo"
        Me.DataGridViewTextBoxColumn41.HeaderText = "ComTaxNo"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "ComCountry"
        Me.DataGridViewTextBoxColumn63.HeaderText = "ComCountry"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "ComState"
        Me.DataGridViewTextBoxColumn64.HeaderText = "ComState"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "ComAddress"
        Me.DataGridViewTextBoxColumn65.HeaderText = "ComAddress"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ComLogo"
        Me.DataGridViewImageColumn1.HeaderText = "ComLogo"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn66.HeaderText = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "ComMajorCur"
        Me.DataGridViewTextBoxColumn67.HeaderText = "ComMajorCur"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "ComMinorCur"
        Me.DataGridViewTextBoxColumn68.HeaderText = "ComMinorCur"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "ComSymbol"
        Me.DataGridViewTextBoxColumn69.HeaderText = "ComSymbol"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn73.HeaderText = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn74.HeaderText = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn76.HeaderText = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "ComBranch"
        Me.DataGridViewTextBoxColumn77.HeaderText = "ComBranch"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "ComTaxType"
        Me.DataGridViewTextBoxColumn78.HeaderText = "ComTaxType"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn79.HeaderText = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'A22
        '
        Me.A22.Location = New System.Drawing.Point(290, 113)
        Me.A22.Name = "A22"
        Me.A22.Size = New System.Drawing.Size(100, 20)
        Me.A22.TabIndex = 469
        '
        'A11
        '
        Me.A11.Location = New System.Drawing.Point(290, 86)
        Me.A11.Name = "A11"
        Me.A11.Size = New System.Drawing.Size(100, 20)
        Me.A11.TabIndex = 468
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel16)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 460)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(273, 251)
        Me.Panel5.TabIndex = 1
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Button1)
        Me.Panel16.Controls.Add(Me.Button34)
        Me.Panel16.Controls.Add(Me.Button32)
        Me.Panel16.Controls.Add(Me.Button78)
        Me.Panel16.Controls.Add(Me.Button77)
        Me.Panel16.Controls.Add(Me.PaymentCmb)
        Me.Panel16.Controls.Add(Me.SalesRtnCombo)
        Me.Panel16.Controls.Add(Me.PurchaseCombo)
        Me.Panel16.Controls.Add(Me.PurchaseRtnCmb)
        Me.Panel16.Controls.Add(Me.SalesCmbo)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel16.Location = New System.Drawing.Point(0, 81)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(273, 146)
        Me.Panel16.TabIndex = 471
        Me.Panel16.Visible = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(12, 61)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(106, 21)
        Me.Button34.TabIndex = 465
        Me.Button34.Text = "Purchase"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(12, 30)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(106, 21)
        Me.Button32.TabIndex = 463
        Me.Button32.Text = "Sales Return"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button78.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button78.FlatAppearance.BorderSize = 0
        Me.Button78.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button78.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.ForeColor = System.Drawing.Color.White
        Me.Button78.Location = New System.Drawing.Point(12, 117)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(106, 21)
        Me.Button78.TabIndex = 467
        Me.Button78.Text = "Payment"
        Me.Button78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button77.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button77.FlatAppearance.BorderSize = 0
        Me.Button77.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.ForeColor = System.Drawing.Color.White
        Me.Button77.Location = New System.Drawing.Point(12, 85)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(106, 21)
        Me.Button77.TabIndex = 466
        Me.Button77.Text = "Purchase Return"
        Me.Button77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button77.UseVisualStyleBackColor = False
        '
        'PaymentCmb
        '
        Me.PaymentCmb.BackColor = System.Drawing.Color.White
        Me.PaymentCmb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherName", True))
        Me.PaymentCmb.DataSource = Me.VoucherSettingTBLBindingSource5
        Me.PaymentCmb.DisplayMember = "VoucherName"
        Me.PaymentCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaymentCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentCmb.FormattingEnabled = True
        Me.PaymentCmb.Location = New System.Drawing.Point(118, 117)
        Me.PaymentCmb.Name = "PaymentCmb"
        Me.PaymentCmb.Size = New System.Drawing.Size(137, 21)
        Me.PaymentCmb.TabIndex = 397
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'VoucherSettingTBLBindingSource5
        '
        Me.VoucherSettingTBLBindingSource5.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource5.DataSource = Me.DordaFenDBDataSet
        '
        'SalesRtnCombo
        '
        Me.SalesRtnCombo.BackColor = System.Drawing.Color.White
        Me.SalesRtnCombo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherName", True))
        Me.SalesRtnCombo.DataSource = Me.VoucherSettingTBLBindingSource1
        Me.SalesRtnCombo.DisplayMember = "VoucherName"
        Me.SalesRtnCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SalesRtnCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesRtnCombo.FormattingEnabled = True
        Me.SalesRtnCombo.Location = New System.Drawing.Point(118, 30)
        Me.SalesRtnCombo.Name = "SalesRtnCombo"
        Me.SalesRtnCombo.Size = New System.Drawing.Size(137, 21)
        Me.SalesRtnCombo.TabIndex = 387
        '
        'VoucherSettingTBLBindingSource1
        '
        Me.VoucherSettingTBLBindingSource1.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'PurchaseCombo
        '
        Me.PurchaseCombo.BackColor = System.Drawing.Color.White
        Me.PurchaseCombo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherName", True))
        Me.PurchaseCombo.DataSource = Me.VoucherSettingTBLBindingSource3
        Me.PurchaseCombo.DisplayMember = "VoucherName"
        Me.PurchaseCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PurchaseCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchaseCombo.FormattingEnabled = True
        Me.PurchaseCombo.Location = New System.Drawing.Point(118, 61)
        Me.PurchaseCombo.Name = "PurchaseCombo"
        Me.PurchaseCombo.Size = New System.Drawing.Size(137, 21)
        Me.PurchaseCombo.TabIndex = 392
        '
        'VoucherSettingTBLBindingSource3
        '
        Me.VoucherSettingTBLBindingSource3.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource3.DataSource = Me.DordaFenDBDataSet
        '
        'PurchaseRtnCmb
        '
        Me.PurchaseRtnCmb.BackColor = System.Drawing.Color.White
        Me.PurchaseRtnCmb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherName", True))
        Me.PurchaseRtnCmb.DataSource = Me.VoucherSettingTBLBindingSource4
        Me.PurchaseRtnCmb.DisplayMember = "VoucherName"
        Me.PurchaseRtnCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PurchaseRtnCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchaseRtnCmb.FormattingEnabled = True
        Me.PurchaseRtnCmb.Location = New System.Drawing.Point(118, 85)
        Me.PurchaseRtnCmb.Name = "PurchaseRtnCmb"
        Me.PurchaseRtnCmb.Size = New System.Drawing.Size(137, 21)
        Me.PurchaseRtnCmb.TabIndex = 393
        '
        'VoucherSettingTBLBindingSource4
        '
        Me.VoucherSettingTBLBindingSource4.DataSource = Me.VoucherSettingTBLBindingSource2
        '
        'VoucherSettingTBLBindingSource2
        '
        Me.VoucherSettingTBLBindingSource2.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource2.DataSource = Me.DordaFenDBDataSet
        '
        'SalesCmbo
        '
        Me.SalesCmbo.BackColor = System.Drawing.Color.White
        Me.SalesCmbo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherName", True))
        Me.SalesCmbo.DataSource = Me.VoucherSettingTBLBindingSource
        Me.SalesCmbo.DisplayMember = "VoucherName"
        Me.SalesCmbo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SalesCmbo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesCmbo.FormattingEnabled = True
        Me.SalesCmbo.Location = New System.Drawing.Point(118, 5)
        Me.SalesCmbo.Name = "SalesCmbo"
        Me.SalesCmbo.Size = New System.Drawing.Size(137, 21)
        Me.SalesCmbo.TabIndex = 398
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.CheckBox6)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 227)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(273, 24)
        Me.Panel6.TabIndex = 476
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.ForeColor = System.Drawing.Color.Black
        Me.CheckBox6.Location = New System.Drawing.Point(5, 3)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(113, 17)
        Me.CheckBox6.TabIndex = 472
        Me.CheckBox6.Text = "Voucher Selection"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'TaxHeadTblBindingSource
        '
        Me.TaxHeadTblBindingSource.DataMember = "TaxHeadTbl"
        Me.TaxHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        'LedgerVoucherTBLTableAdapter
        '
        Me.LedgerVoucherTBLTableAdapter.ClearBeforeFill = True
        '
        'LedgerVoucherTBLDataGridView
        '
        Me.LedgerVoucherTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerVoucherTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerVoucherTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.LedgerVoucherTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerVoucherTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn11, Me.LedSingChqNo, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn25})
        Me.LedgerVoucherTBLDataGridView.DataSource = Me.LedgerVoucherTBLBindingSource
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerVoucherTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle40
        Me.LedgerVoucherTBLDataGridView.Location = New System.Drawing.Point(304, 42)
        Me.LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView"
        Me.LedgerVoucherTBLDataGridView.ReadOnly = True
        Me.LedgerVoucherTBLDataGridView.RowHeadersVisible = False
        Me.LedgerVoucherTBLDataGridView.RowHeadersWidth = 51
        Me.LedgerVoucherTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerVoucherTBLDataGridView.Size = New System.Drawing.Size(400, 395)
        Me.LedgerVoucherTBLDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn14.HeaderText = "P-Date"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Vc No"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 70
        '
        'LedSingChqNo
        '
        Me.LedSingChqNo.DataPropertyName = "LedSingChqNo"
        Me.LedSingChqNo.HeaderText = "Refer"
        Me.LedSingChqNo.MinimumWidth = 6
        Me.LedSingChqNo.Name = "LedSingChqNo"
        Me.LedSingChqNo.ReadOnly = True
        Me.LedSingChqNo.Width = 125
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "LedSingParty"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn32.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 130
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "LedSingTaxNo"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Tax No"
        Me.DataGridViewTextBoxColumn33.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 80
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "LedSingGrandTotal"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.Format = "N3"
        DataGridViewCellStyle41.NullValue = Nothing
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn34.HeaderText = "GrandTotal"
        Me.DataGridViewTextBoxColumn34.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 80
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "LedSingTaxPer"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "N3"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn35.HeaderText = "TAX %"
        Me.DataGridViewTextBoxColumn35.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 80
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "LedSingTaxAmount"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "N3"
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn36.HeaderText = "TaxAmt"
        Me.DataGridViewTextBoxColumn36.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Width = 70
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "LedSinAmount"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "N3"
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn25.HeaderText = "Net Amt"
        Me.DataGridViewTextBoxColumn25.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 80
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1224, 749)
        Me.TabControl1.TabIndex = 399
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1216, 720)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel12)
        Me.TabPage2.Controls.Add(Me.Panel11)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1216, 720)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.LedgerVoucherTBLDataGridView)
        Me.Panel12.Controls.Add(Me.ReportViewer2)
        Me.Panel12.Controls.Add(Me.Panel19)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(3, 41)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1210, 676)
        Me.Panel12.TabIndex = 9
        '
        'ReportViewer2
        '
        Me.ReportViewer2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer2.DocumentMapWidth = 72
        ReportDataSource19.Name = "Company"
        ReportDataSource19.Value = Me.CompanyTBLBindingSource
        ReportDataSource20.Name = "ReportTittle"
        ReportDataSource20.Value = Me.ReportTittleBindingSource
        ReportDataSource21.Name = "Table"
        ReportDataSource21.Value = Me.LedgerVoucherTBLBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "DordaFen.GCCVatPayment.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(730, 59)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.ServerReport.BearerToken = Nothing
        Me.ReportViewer2.Size = New System.Drawing.Size(355, 410)
        Me.ReportViewer2.TabIndex = 1
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel19.Location = New System.Drawing.Point(0, 640)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1210, 36)
        Me.Panel19.TabIndex = 393
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Button53)
        Me.Panel20.Controls.Add(Me.pvtemplagridbtn)
        Me.Panel20.Controls.Add(Me.pttempsettlink)
        Me.Panel20.Controls.Add(Me.pvtemplatepreviewbtn)
        Me.Panel20.Controls.Add(Me.pvtemplatescmb)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel20.Location = New System.Drawing.Point(738, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(472, 36)
        Me.Panel20.TabIndex = 397
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button53.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(10, 7)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(67, 21)
        Me.Button53.TabIndex = 393
        Me.Button53.Text = "Template"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button53.UseVisualStyleBackColor = False
        '
        'pvtemplagridbtn
        '
        Me.pvtemplagridbtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pvtemplagridbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.pvtemplagridbtn.FlatAppearance.BorderSize = 0
        Me.pvtemplagridbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.pvtemplagridbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.pvtemplagridbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pvtemplagridbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvtemplagridbtn.ForeColor = System.Drawing.Color.White
        Me.pvtemplagridbtn.Location = New System.Drawing.Point(395, 7)
        Me.pvtemplagridbtn.Name = "pvtemplagridbtn"
        Me.pvtemplagridbtn.Size = New System.Drawing.Size(69, 21)
        Me.pvtemplagridbtn.TabIndex = 396
        Me.pvtemplagridbtn.Text = "Grid View"
        Me.pvtemplagridbtn.UseVisualStyleBackColor = False
        '
        'pttempsettlink
        '
        Me.pttempsettlink.AutoSize = True
        Me.pttempsettlink.Location = New System.Drawing.Point(263, 10)
        Me.pttempsettlink.Name = "pttempsettlink"
        Me.pttempsettlink.Size = New System.Drawing.Size(45, 13)
        Me.pttempsettlink.TabIndex = 395
        Me.pttempsettlink.TabStop = True
        Me.pttempsettlink.Text = "Settings"
        '
        'pvtemplatepreviewbtn
        '
        Me.pvtemplatepreviewbtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pvtemplatepreviewbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.pvtemplatepreviewbtn.FlatAppearance.BorderSize = 0
        Me.pvtemplatepreviewbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.pvtemplatepreviewbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.pvtemplatepreviewbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pvtemplatepreviewbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvtemplatepreviewbtn.ForeColor = System.Drawing.Color.White
        Me.pvtemplatepreviewbtn.Location = New System.Drawing.Point(324, 7)
        Me.pvtemplatepreviewbtn.Name = "pvtemplatepreviewbtn"
        Me.pvtemplatepreviewbtn.Size = New System.Drawing.Size(69, 21)
        Me.pvtemplatepreviewbtn.TabIndex = 394
        Me.pvtemplatepreviewbtn.Text = "Print View"
        Me.pvtemplatepreviewbtn.UseVisualStyleBackColor = False
        '
        'pvtemplatescmb
        '
        Me.pvtemplatescmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pvtemplatescmb.FormattingEnabled = True
        Me.pvtemplatescmb.Location = New System.Drawing.Point(77, 7)
        Me.pvtemplatescmb.Name = "pvtemplatescmb"
        Me.pvtemplatescmb.Size = New System.Drawing.Size(247, 21)
        Me.pvtemplatescmb.TabIndex = 392
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel11.Controls.Add(Me.Button44)
        Me.Panel11.Controls.Add(Me.pvrptgenat)
        Me.Panel11.Controls.Add(Me.pvdatebetween)
        Me.Panel11.Controls.Add(Me.pvtittle)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(3, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1210, 38)
        Me.Panel11.TabIndex = 8
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button44.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button44.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(1130, 0)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(80, 38)
        Me.Button44.TabIndex = 392
        Me.Button44.Text = "<< Back"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'pvrptgenat
        '
        Me.pvrptgenat.AutoSize = True
        Me.pvrptgenat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvrptgenat.Location = New System.Drawing.Point(238, 20)
        Me.pvrptgenat.Name = "pvrptgenat"
        Me.pvrptgenat.Size = New System.Drawing.Size(70, 13)
        Me.pvrptgenat.TabIndex = 390
        Me.pvrptgenat.Text = "Generated At"
        '
        'pvdatebetween
        '
        Me.pvdatebetween.AutoSize = True
        Me.pvdatebetween.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvdatebetween.Location = New System.Drawing.Point(7, 20)
        Me.pvdatebetween.Name = "pvdatebetween"
        Me.pvdatebetween.Size = New System.Drawing.Size(75, 13)
        Me.pvdatebetween.TabIndex = 389
        Me.pvdatebetween.Text = "Date Between"
        '
        'pvtittle
        '
        Me.pvtittle.AutoSize = True
        Me.pvtittle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvtittle.Location = New System.Drawing.Point(7, 4)
        Me.pvtittle.Name = "pvtittle"
        Me.pvtittle.Size = New System.Drawing.Size(36, 13)
        Me.pvtittle.TabIndex = 388
        Me.pvtittle.Text = "Tittle"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.Panel10)
        Me.TabPage3.Controls.Add(Me.Panel9)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1216, 720)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.Panel10.Controls.Add(Me.ReportViewer1)
        Me.Panel10.Controls.Add(Me.Panel21)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(3, 41)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1210, 676)
        Me.Panel10.TabIndex = 9
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TransactionsTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle45
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(237, 121)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.ReadOnly = True
        Me.TransactionsTBLDataGridView.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView.RowHeadersWidth = 51
        Me.TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(360, 248)
        Me.TransactionsTBLDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn51.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Width = 80
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn45.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Width = 125
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "MInvNo"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Inv No."
        Me.DataGridViewTextBoxColumn47.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Width = 125
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn48.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Width = 125
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "MTaxNo"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Tax No"
        Me.DataGridViewTextBoxColumn49.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Width = 125
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn50.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Width = 125
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn59.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Width = 125
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "MTaxClass"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Tax Class"
        Me.DataGridViewTextBoxColumn70.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Width = 125
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "MTaxPer"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Tax %"
        Me.DataGridViewTextBoxColumn71.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Width = 125
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "MQty"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn72.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Width = 125
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "MRate"
        Me.DataGridViewTextBoxColumn75.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn75.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        Me.DataGridViewTextBoxColumn75.Width = 125
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "MGrandTotal"
        Me.DataGridViewTextBoxColumn89.HeaderText = "Grand Total"
        Me.DataGridViewTextBoxColumn89.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        Me.DataGridViewTextBoxColumn89.Width = 125
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "MDiscountTotal"
        Me.DataGridViewTextBoxColumn90.HeaderText = "Discount Total"
        Me.DataGridViewTextBoxColumn90.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.ReadOnly = True
        Me.DataGridViewTextBoxColumn90.Width = 125
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "MTaxableTotal"
        Me.DataGridViewTextBoxColumn91.HeaderText = "Taxable Total"
        Me.DataGridViewTextBoxColumn91.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        Me.DataGridViewTextBoxColumn91.Width = 125
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "MTaxTotal"
        Me.DataGridViewTextBoxColumn92.HeaderText = "Tax Total"
        Me.DataGridViewTextBoxColumn92.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.ReadOnly = True
        Me.DataGridViewTextBoxColumn92.Width = 125
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "MNetTotal"
        Me.DataGridViewTextBoxColumn93.HeaderText = "Net Total"
        Me.DataGridViewTextBoxColumn93.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.ReadOnly = True
        Me.DataGridViewTextBoxColumn93.Width = 125
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer1.DocumentMapWidth = 44
        ReportDataSource22.Name = "Company"
        ReportDataSource22.Value = Me.CompanyTBLBindingSource
        ReportDataSource23.Name = "ReportTittle"
        ReportDataSource23.Value = Me.ReportTittleBindingSource
        ReportDataSource24.Name = "Table"
        ReportDataSource24.Value = Me.TransactionsTBLBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource24)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.GCC_Vat.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(619, 121)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(341, 243)
        Me.ReportViewer1.TabIndex = 8
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Panel22)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel21.Location = New System.Drawing.Point(0, 635)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(1210, 41)
        Me.Panel21.TabIndex = 9
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Button40)
        Me.Panel22.Controls.Add(Me.Button41)
        Me.Panel22.Controls.Add(Me.ShoprintBtn)
        Me.Panel22.Controls.Add(Me.LinkLabel1)
        Me.Panel22.Controls.Add(Me.MSTmpCombo)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel22.Location = New System.Drawing.Point(742, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(468, 41)
        Me.Panel22.TabIndex = 0
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button40.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(6, 11)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(67, 21)
        Me.Button40.TabIndex = 384
        Me.Button40.Text = "Template"
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(391, 11)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(69, 21)
        Me.Button41.TabIndex = 391
        Me.Button41.Text = "Grid View"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'ShoprintBtn
        '
        Me.ShoprintBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShoprintBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ShoprintBtn.FlatAppearance.BorderSize = 0
        Me.ShoprintBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ShoprintBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShoprintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShoprintBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoprintBtn.ForeColor = System.Drawing.Color.White
        Me.ShoprintBtn.Location = New System.Drawing.Point(320, 11)
        Me.ShoprintBtn.Name = "ShoprintBtn"
        Me.ShoprintBtn.Size = New System.Drawing.Size(69, 21)
        Me.ShoprintBtn.TabIndex = 386
        Me.ShoprintBtn.Text = "Print View"
        Me.ShoprintBtn.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(259, 14)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(45, 13)
        Me.LinkLabel1.TabIndex = 387
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Settings"
        '
        'MSTmpCombo
        '
        Me.MSTmpCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MSTmpCombo.FormattingEnabled = True
        Me.MSTmpCombo.Location = New System.Drawing.Point(73, 11)
        Me.MSTmpCombo.Name = "MSTmpCombo"
        Me.MSTmpCombo.Size = New System.Drawing.Size(247, 21)
        Me.MSTmpCombo.TabIndex = 383
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel9.Controls.Add(Me.Button43)
        Me.Panel9.Controls.Add(Me.GeneratedATLBL)
        Me.Panel9.Controls.Add(Me.DateBTWLBL)
        Me.Panel9.Controls.Add(Me.TittleLable)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(3, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1210, 38)
        Me.Panel9.TabIndex = 7
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button43.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button43.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(1130, 0)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(80, 38)
        Me.Button43.TabIndex = 392
        Me.Button43.Text = "<< Back"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'GeneratedATLBL
        '
        Me.GeneratedATLBL.AutoSize = True
        Me.GeneratedATLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneratedATLBL.Location = New System.Drawing.Point(239, 20)
        Me.GeneratedATLBL.Name = "GeneratedATLBL"
    End Sub

End Class
