Partial Class MenueFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeLedgerLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenueFrm))
        Me.VCTypeTemp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCTypeTemp.Location = New System.Drawing.Point(1347, 303)
        Me.VCTypeTemp.Name = "VCTypeTemp"
        Me.VCTypeTemp.Size = New System.Drawing.Size(161, 22)
        Me.VCTypeTemp.TabIndex = 513
        Me.LedgerPanel.Controls.Add(Me.LoanPayableBtn2)
        Me.LedgerPanel.Controls.Add(Me.LoanReceivableBtn2)
        Me.LedgerPanel.Controls.Add(Me.FixedAssetBt2)
        Me.LedgerPanel.Controls.Add(Me.CapitalBt2)
        Me.LedgerPanel.Controls.Add(Me.LedgersBtn2)
        Me.LedgerPanel.Controls.Add(Me.CustomerBtn2)
        Me.LedgerPanel.Controls.Add(Me.SupplierBtn2)
        Me.LedgerPanel.Controls.Add(Me.BankHedBtn)
        Me.LedgerPanel.Controls.Add(Me.CashHedBtn)
        Me.LedgerPanel.Controls.Add(Me.ExpenseHedBtn)
        Me.LedgerPanel.Controls.Add(Me.IncomeHedBtn)
        Me.LedgerPanel.Controls.Add(Me.AccgrpBtn)
        Me.LedgerPanel.Controls.Add(Me.EmployeeHedBtn)
        Me.LedgerPanel.Location = New System.Drawing.Point(308, 444)
        Me.LedgerPanel.Name = "LedgerPanel"
        Me.LedgerPanel.Size = New System.Drawing.Size(42, 10)
        Me.LedgerPanel.TabIndex = 514
        '
        'LoanPayableBtn2
        '
        Me.LoanPayableBtn2.BackColor = System.Drawing.Color.Transparent
        Me.LoanPayableBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LoanPayableBtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoanPayableBtn2.FlatAppearance.BorderSize = 0
        Me.LoanPayableBtn2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.LoanPayableBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LoanPayableBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.LoanPayableBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoanPayableBtn2.Image = CType(resources.GetObject("LoanPayableBtn2.Image"), System.Drawing.Image)
        Me.LoanPayableBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LoanPayableBtn2.Location = New System.Drawing.Point(895, 88)
        Me.LoanPayableBtn2.Name = "LoanPayableBtn2"
        Me.LoanPayableBtn2.Size = New System.Drawing.Size(87, 87)
        Me.LoanPayableBtn2.TabIndex = 291
        Me.LoanPayableBtn2.Text = "Loan Payables"
        Me.LoanPayableBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LoanPayableBtn2.UseVisualStyleBackColor = False
        '
        'LoanReceivableBtn2
        '
        Me.LoanReceivableBtn2.BackColor = System.Drawing.Color.Transparent
        Me.LoanReceivableBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LoanReceivableBtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoanReceivableBtn2.FlatAppearance.BorderSize = 0
        Me.LoanReceivableBtn2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.LoanReceivableBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LoanReceivableBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.LoanReceivableBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoanReceivableBtn2.Image = CType(resources.GetObject("LoanReceivableBtn2.Image"), System.Drawing.Image)
        Me.LoanReceivableBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LoanReceivableBtn2.Location = New System.Drawing.Point(785, 88)
        Me.LoanReceivableBtn2.Name = "LoanReceivableBtn2"
        Me.LoanReceivableBtn2.Size = New System.Drawing.Size(87, 100)
        Me.LoanReceivableBtn2.TabIndex = 290
        Me.LoanReceivableBtn2.Text = "Loan Receivables"
        Me.LoanReceivableBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LoanReceivableBtn2.UseVisualStyleBackColor = False
        '
        'FixedAssetBt2
        '
        Me.FixedAssetBt2.BackColor = System.Drawing.Color.Transparent
        Me.FixedAssetBt2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FixedAssetBt2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FixedAssetBt2.FlatAppearance.BorderSize = 0
        Me.FixedAssetBt2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.FixedAssetBt2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.FixedAssetBt2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.FixedAssetBt2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FixedAssetBt2.Image = CType(resources.GetObject("FixedAssetBt2.Image"), System.Drawing.Image)
        Me.FixedAssetBt2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FixedAssetBt2.Location = New System.Drawing.Point(566, 88)
        Me.FixedAssetBt2.Name = "FixedAssetBt2"
        Me.FixedAssetBt2.Size = New System.Drawing.Size(87, 87)
        Me.FixedAssetBt2.TabIndex = 289
        Me.FixedAssetBt2.Text = "Fixed Assets"
        Me.FixedAssetBt2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.FixedAssetBt2.UseVisualStyleBackColor = False
        '
        'CapitalBt2
        '
        Me.CapitalBt2.BackColor = System.Drawing.Color.Transparent
        Me.CapitalBt2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CapitalBt2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CapitalBt2.FlatAppearance.BorderSize = 0
        Me.CapitalBt2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CapitalBt2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CapitalBt2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.CapitalBt2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CapitalBt2.Image = CType(resources.GetObject("CapitalBt2.Image"), System.Drawing.Image)
        Me.CapitalBt2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CapitalBt2.Location = New System.Drawing.Point(675, 88)
        Me.CapitalBt2.Name = "CapitalBt2"
        Me.CapitalBt2.Size = New System.Drawing.Size(87, 87)
        Me.CapitalBt2.TabIndex = 288
        Me.CapitalBt2.Text = "Capital"
        Me.CapitalBt2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CapitalBt2.UseVisualStyleBackColor = False
        '
        'LedgersBtn2
        '
        Me.LedgersBtn2.BackColor = System.Drawing.Color.Transparent
        Me.LedgersBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LedgersBtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LedgersBtn2.FlatAppearance.BorderSize = 0
        Me.LedgersBtn2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.LedgersBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LedgersBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.LedgersBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LedgersBtn2.Image = CType(resources.GetObject("LedgersBtn2.Image"), System.Drawing.Image)
        Me.LedgersBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LedgersBtn2.Location = New System.Drawing.Point(566, 206)
        Me.LedgersBtn2.Name = "LedgersBtn2"
        Me.LedgersBtn2.Size = New System.Drawing.Size(87, 87)
        Me.LedgersBtn2.TabIndex = 287
        Me.LedgersBtn2.Text = "Other Ledgers"
        Me.LedgersBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LedgersBtn2.UseVisualStyleBackColor = False
        '
        'CustomerBtn2
        '
        Me.CustomerBtn2.BackColor = System.Drawing.Color.Transparent
        Me.CustomerBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CustomerBtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomerBtn2.FlatAppearance.BorderSize = 0
        Me.CustomerBtn2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CustomerBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CustomerBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.CustomerBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerBtn2.Image = CType(resources.GetObject("CustomerBtn2.Image"), System.Drawing.Image)
        Me.CustomerBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CustomerBtn2.Location = New System.Drawing.Point(457, 206)
        Me.CustomerBtn2.Name = "CustomerBtn2"
        Me.CustomerBtn2.Size = New System.Drawing.Size(87, 87)
        Me.CustomerBtn2.TabIndex = 286
        Me.CustomerBtn2.Text = "Customers"
        Me.CustomerBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CustomerBtn2.UseVisualStyleBackColor = False
        '
        'SupplierBtn2
        '
        Me.SupplierBtn2.BackColor = System.Drawing.Color.Transparent
        Me.SupplierBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SupplierBtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SupplierBtn2.FlatAppearance.BorderSize = 0
        Me.SupplierBtn2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SupplierBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SupplierBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SupplierBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SupplierBtn2.Image = CType(resources.GetObject("SupplierBtn2.Image"), System.Drawing.Image)
        Me.SupplierBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierBtn2.Location = New System.Drawing.Point(347, 206)
        Me.SupplierBtn2.Name = "SupplierBtn2"
        Me.SupplierBtn2.Size = New System.Drawing.Size(87, 87)
        Me.SupplierBtn2.TabIndex = 285
        Me.SupplierBtn2.Text = "Suppliers"
        Me.SupplierBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SupplierBtn2.UseVisualStyleBackColor = False
        '
        'BankHedBtn
        '
        Me.BankHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.BankHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BankHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BankHedBtn.FlatAppearance.BorderSize = 0
        Me.BankHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.BankHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BankHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.BankHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BankHedBtn.Image = CType(resources.GetObject("BankHedBtn.Image"), System.Drawing.Image)
        Me.BankHedBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BankHedBtn.Location = New System.Drawing.Point(457, 88)
        Me.BankHedBtn.Name = "BankHedBtn"
        Me.BankHedBtn.Size = New System.Drawing.Size(87, 100)
        Me.BankHedBtn.TabIndex = 280
        Me.BankHedBtn.Text = "Bank Accounts"
        Me.BankHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BankHedBtn.UseVisualStyleBackColor = False
        '
        'CashHedBtn
        '
        Me.CashHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.CashHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CashHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CashHedBtn.FlatAppearance.BorderSize = 0
        Me.CashHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CashHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CashHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.CashHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CashHedBtn.Image = CType(resources.GetObject("CashHedBtn.Image"), System.Drawing.Image)
        Me.CashHedBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CashHedBtn.Location = New System.Drawing.Point(347, 88)
        Me.CashHedBtn.Name = "CashHedBtn"
        Me.CashHedBtn.Size = New System.Drawing.Size(87, 87)
        Me.CashHedBtn.TabIndex = 279
        Me.CashHedBtn.Text = "Cash Accounts"
        Me.CashHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CashHedBtn.UseVisualStyleBackColor = False
        '
        'ExpenseHedBtn
        '
        Me.ExpenseHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.ExpenseHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ExpenseHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExpenseHedBtn.FlatAppearance.BorderSize = 0
        Me.ExpenseHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ExpenseHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ExpenseHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ExpenseHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpenseHedBtn.Image = CType(resources.GetObject("ExpenseHedBtn.Image"), System.Drawing.Image)
        Me.ExpenseHedBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ExpenseHedBtn.Location = New System.Drawing.Point(17, 88)
        Me.ExpenseHedBtn.Name = "ExpenseHedBtn"
        Me.ExpenseHedBtn.Size = New System.Drawing.Size(87, 87)
        Me.ExpenseHedBtn.TabIndex = 278
        Me.ExpenseHedBtn.Text = "Expenses"
        Me.ExpenseHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ExpenseHedBtn.UseVisualStyleBackColor = False
        '
        'IncomeHedBtn
        '
        Me.IncomeHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.IncomeHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.IncomeHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IncomeHedBtn.FlatAppearance.BorderSize = 0
        Me.IncomeHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.IncomeHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.IncomeHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.IncomeHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IncomeHedBtn.Image = CType(resources.GetObject("IncomeHedBtn.Image"), System.Drawing.Image)
        Me.IncomeHedBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.IncomeHedBtn.Location = New System.Drawing.Point(237, 88)
        Me.IncomeHedBtn.Name = "IncomeHedBtn"
        Me.IncomeHedBtn.Size = New System.Drawing.Size(87, 87)
        Me.IncomeHedBtn.TabIndex = 277
        Me.IncomeHedBtn.Text = "Incomes"
        Me.IncomeHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.IncomeHedBtn.UseVisualStyleBackColor = False
        '
        'EmployeeHedBtn
        '
        Me.EmployeeHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.EmployeeHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.EmployeeHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EmployeeHedBtn.FlatAppearance.BorderSize = 0
        Me.EmployeeHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.EmployeeHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.EmployeeHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.EmployeeHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EmployeeHedBtn.Image = CType(resources.GetObject("EmployeeHedBtn.Image"), System.Drawing.Image)
        Me.EmployeeHedBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EmployeeHedBtn.Location = New System.Drawing.Point(127, 88)
        Me.EmployeeHedBtn.Name = "EmployeeHedBtn"
        Me.EmployeeHedBtn.Size = New System.Drawing.Size(87, 87)
        Me.EmployeeHedBtn.TabIndex = 276
        Me.EmployeeHedBtn.Text = "Employees"
        Me.EmployeeHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EmployeeHedBtn.UseVisualStyleBackColor = False
        '
        'belltimer
        '
        Me.belltimer.Interval = 500
        '
        'ReceiptMenu
        '
        Me.ReceiptMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiptToolStripMenuItem, Me.ReceiptFromCustomersToolStripMenuItem, Me.DiscountAllowedToCustomersToolStripMenuItem, Me.WriteOffUncollectableBillsToolStripMenuItem})
        Me.ReceiptMenu.Name = "ReceiptMenu"
        Me.ReceiptMenu.Size = New System.Drawing.Size(243, 92)
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.AutoSize = False
        Me.ReceiptToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.ReceiptToolStripMenuItem.Image = CType(resources.GetObject("ReceiptToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ReceiptToolStripMenuItem.Text = "Receipt"
        Me.ReceiptToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReceiptFromCustomersToolStripMenuItem
        '
        Me.ReceiptFromCustomersToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.ReceiptFromCustomersToolStripMenuItem.Image = CType(resources.GetObject("ReceiptFromCustomersToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReceiptFromCustomersToolStripMenuItem.Name = "ReceiptFromCustomersToolStripMenuItem"
        Me.ReceiptFromCustomersToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.ReceiptFromCustomersToolStripMenuItem.Text = "Receipt From Customers"
        '
        'DiscountAllowedToCustomersToolStripMenuItem
        '
        Me.DiscountAllowedToCustomersToolStripMenuItem.Image = CType(resources.GetObject("DiscountAllowedToCustomersToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DiscountAllowedToCustomersToolStripMenuItem.Name = "DiscountAllowedToCustomersToolStripMenuItem"
        Me.DiscountAllowedToCustomersToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.DiscountAllowedToCustomersToolStripMenuItem.Text = "Discount Allowed To Customers"
        '
        'WriteOffUncollectableBillsToolStripMenuItem
        '
        Me.WriteOffUncollectableBillsToolStripMenuItem.Image = CType(resources.GetObject("WriteOffUncollectableBillsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WriteOffUncollectableBillsToolStripMenuItem.Name = "WriteOffUncollectableBillsToolStripMenuItem"
        Me.WriteOffUncollectableBillsToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.WriteOffUncollectableBillsToolStripMenuItem.Text = "Write Off Uncollectable Bills"
        '
        'PaymentMenu
        '
        Me.PaymentMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaymentToolStripMenuItem, Me.PaymentToSuppliersToolStripMenuItem, Me.DiscountReceivedFromSuppliersToolStripMenuItem})
        Me.PaymentMenu.Name = "PaymentMenu"
        Me.PaymentMenu.Size = New System.Drawing.Size(254, 70)
        '
        'PaymentToolStripMenuItem
        '
        Me.PaymentToolStripMenuItem.Image = CType(resources.GetObject("PaymentToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PaymentToolStripMenuItem.Name = "PaymentToolStripMenuItem"
        Me.PaymentToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.PaymentToolStripMenuItem.Text = "Payment"
        '
        'PaymentToSuppliersToolStripMenuItem
        '
        Me.PaymentToSuppliersToolStripMenuItem.Image = CType(resources.GetObject("PaymentToSuppliersToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PaymentToSuppliersToolStripMenuItem.Name = "PaymentToSuppliersToolStripMenuItem"
        Me.PaymentToSuppliersToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.PaymentToSuppliersToolStripMenuItem.Text = "Payment To Suppliers"
        '
        'DiscountReceivedFromSuppliersToolStripMenuItem
        '
        Me.DiscountReceivedFromSuppliersToolStripMenuItem.Image = CType(resources.GetObject("DiscountReceivedFromSuppliersToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DiscountReceivedFromSuppliersToolStripMenuItem.Name = "DiscountReceivedFromSuppliersToolStripMenuItem"
        Me.DiscountReceivedFromSuppliersToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.DiscountReceivedFromSuppliersToolStripMenuItem.Text = "Discount Received From Suppliers"
        '
        'NorranixBtn
        '
        Me.NorranixBtn.BackColor = System.Drawing.Color.Transparent
        Me.NorranixBtn.BackgroundImage = CType(resources.GetObject("NorranixBtn.BackgroundImage"), System.Drawing.Image)
        Me.NorranixBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NorranixBtn.FlatAppearance.BorderColor = System.Drawing.Color.Crimson
        Me.NorranixBtn.FlatAppearance.BorderSize = 2
        Me.NorranixBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PowderBlue
        Me.NorranixBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.NorranixBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NorranixBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorranixBtn.ForeColor = System.Drawing.Color.Black
        Me.NorranixBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NorranixBtn.Location = New System.Drawing.Point(8, 188)
        Me.NorranixBtn.Name = "NorranixBtn"
        Me.NorranixBtn.Size = New System.Drawing.Size(106, 56)
        Me.NorranixBtn.TabIndex = 749
        Me.NorranixBtn.Text = "         Norranix"
        Me.NorranixBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NorranixBtn.UseVisualStyleBackColor = False
        '
        'MenueFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(998, 564)
        Me.Controls.Add(Me.VCTypeTemp)
        Me.Controls.Add(Me.VCTempOpenBtn)
        Me.Controls.Add(Me.VouvhrTemp)
        Me.Controls.Add(Me.DeleteBtn)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.AnalysisBtn)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.bellPic)
        Me.Controls.Add(Me.LogoPnl)
        Me.Controls.Add(Me.TransactionPNL)
        Me.Controls.Add(Me.LedgerPanel)
        Me.Controls.Add(Me.HeadPnl)
        Me.Controls.Add(Me.ReportPnl)
        Me.Controls.Add(Me.AnalysisPnl)
        Me.Controls.Add(Me.SettingPnl)
        Me.Controls.Add(Me.VoucherSettingTBLBindingNavigator)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MenueFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MenueFrm"
        Me.LogoPnl.ResumeLayout(False)
        Me.LogoPnl.PerformLayout()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.nhraframe.ResumeLayout(False)
        Me.nhraframe.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.CohPnl.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.dashpnl.ResumeLayout(False)
        CType(Me.bellPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionPNL.ResumeLayout(False)
        Me.OpeningSubMenue.ResumeLayout(False)
        Me.PurchaseSubMenue.ResumeLayout(False)
        Me.SalesSubMenue.ResumeLayout(False)
        Me.ReportPnl.ResumeLayout(False)
        Me.HeadPnl.ResumeLayout(False)
        Me.AnalysisPnl.ResumeLayout(False)
        Me.SettingPnl.ResumeLayout(False)
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VoucherSettingTBLBindingNavigator.ResumeLayout(False)
        Me.VoucherSettingTBLBindingNavigator.PerformLayout()
        Me.LedgerPanel.ResumeLayout(False)
        Me.ReceiptMenu.ResumeLayout(False)
        Me.PaymentMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
