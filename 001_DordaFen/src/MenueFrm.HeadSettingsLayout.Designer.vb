Partial Class MenueFrm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeHeadSettingsLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenueFrm))
        Me.SalesRptbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesRptbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesRptbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesRptbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesRptbtn.Image = CType(resources.GetObject("SalesRptbtn.Image"), System.Drawing.Image)
        Me.SalesRptbtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SalesRptbtn.Location = New System.Drawing.Point(50, 67)
        Me.SalesRptbtn.Name = "SalesRptbtn"
        Me.SalesRptbtn.Size = New System.Drawing.Size(87, 87)
        Me.SalesRptbtn.TabIndex = 266
        Me.SalesRptbtn.Text = "Sales Report"
        Me.SalesRptbtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesRptbtn.UseVisualStyleBackColor = False
        '
        'HeadPnl
        '
        Me.HeadPnl.BackColor = System.Drawing.Color.Azure
        Me.HeadPnl.Controls.Add(Me.WalkinCustBtn)
        Me.HeadPnl.Controls.Add(Me.areabtn)
        Me.HeadPnl.Controls.Add(Me.BatchBtn)
        Me.HeadPnl.Controls.Add(Me.TaxClassBtn)
        Me.HeadPnl.Controls.Add(Me.RackBtn)
        Me.HeadPnl.Controls.Add(Me.UnitConvBtn)
        Me.HeadPnl.Controls.Add(Me.Manufacturerbtn)
        Me.HeadPnl.Controls.Add(Me.LedgersBtn)
        Me.HeadPnl.Controls.Add(Me.UnitBtn)
        Me.HeadPnl.Controls.Add(Me.CustomerHddBtn)
        Me.HeadPnl.Controls.Add(Me.SupplierHddBtn)
        Me.HeadPnl.Controls.Add(Me.CategoryHedBtn)
        Me.HeadPnl.Controls.Add(Me.ItemHedBtn)
        Me.HeadPnl.Location = New System.Drawing.Point(236, 444)
        Me.HeadPnl.Name = "HeadPnl"
        Me.HeadPnl.Size = New System.Drawing.Size(48, 12)
        Me.HeadPnl.TabIndex = 285
        Me.HeadPnl.Visible = False
        '
        'WalkinCustBtn
        '
        Me.WalkinCustBtn.BackColor = System.Drawing.Color.Transparent
        Me.WalkinCustBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WalkinCustBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WalkinCustBtn.FlatAppearance.BorderSize = 0
        Me.WalkinCustBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.WalkinCustBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.WalkinCustBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.WalkinCustBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WalkinCustBtn.Image = CType(resources.GetObject("WalkinCustBtn.Image"), System.Drawing.Image)
        Me.WalkinCustBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WalkinCustBtn.Location = New System.Drawing.Point(536, 273)
        Me.WalkinCustBtn.Name = "WalkinCustBtn"
        Me.WalkinCustBtn.Size = New System.Drawing.Size(98, 100)
        Me.WalkinCustBtn.TabIndex = 285
        Me.WalkinCustBtn.Text = "Walking Customers"
        Me.WalkinCustBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.WalkinCustBtn.UseVisualStyleBackColor = False
        '
        'areabtn
        '
        Me.areabtn.BackColor = System.Drawing.Color.Transparent
        Me.areabtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.areabtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.areabtn.FlatAppearance.BorderSize = 0
        Me.areabtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.areabtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.areabtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.areabtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.areabtn.Image = CType(resources.GetObject("areabtn.Image"), System.Drawing.Image)
        Me.areabtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.areabtn.Location = New System.Drawing.Point(898, 145)
        Me.areabtn.Name = "areabtn"
        Me.areabtn.Size = New System.Drawing.Size(87, 87)
        Me.areabtn.TabIndex = 284
        Me.areabtn.Text = "Area Of Party"
        Me.areabtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.areabtn.UseVisualStyleBackColor = False
        '
        'BatchBtn
        '
        Me.BatchBtn.BackColor = System.Drawing.Color.Transparent
        Me.BatchBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BatchBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BatchBtn.FlatAppearance.BorderSize = 0
        Me.BatchBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.BatchBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BatchBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.BatchBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BatchBtn.Image = CType(resources.GetObject("BatchBtn.Image"), System.Drawing.Image)
        Me.BatchBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BatchBtn.Location = New System.Drawing.Point(788, 145)
        Me.BatchBtn.Name = "BatchBtn"
        Me.BatchBtn.Size = New System.Drawing.Size(87, 100)
        Me.BatchBtn.TabIndex = 283
        Me.BatchBtn.Text = "Batch/Expiry Of Products"
        Me.BatchBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BatchBtn.UseVisualStyleBackColor = False
        '
        'TaxClassBtn
        '
        Me.TaxClassBtn.BackColor = System.Drawing.Color.Transparent
        Me.TaxClassBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TaxClassBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TaxClassBtn.FlatAppearance.BorderSize = 0
        Me.TaxClassBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.TaxClassBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.TaxClassBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.TaxClassBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaxClassBtn.Image = CType(resources.GetObject("TaxClassBtn.Image"), System.Drawing.Image)
        Me.TaxClassBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TaxClassBtn.Location = New System.Drawing.Point(458, 145)
        Me.TaxClassBtn.Name = "TaxClassBtn"
        Me.TaxClassBtn.Size = New System.Drawing.Size(87, 100)
        Me.TaxClassBtn.TabIndex = 282
        Me.TaxClassBtn.Text = "Tax Classifications"
        Me.TaxClassBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TaxClassBtn.UseVisualStyleBackColor = False
        '
        'RackBtn
        '
        Me.RackBtn.BackColor = System.Drawing.Color.Transparent
        Me.RackBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RackBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RackBtn.FlatAppearance.BorderSize = 0
        Me.RackBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.RackBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.RackBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.RackBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RackBtn.Image = CType(resources.GetObject("RackBtn.Image"), System.Drawing.Image)
        Me.RackBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RackBtn.Location = New System.Drawing.Point(562, 145)
        Me.RackBtn.Name = "RackBtn"
        Me.RackBtn.Size = New System.Drawing.Size(100, 100)
        Me.RackBtn.TabIndex = 281
        Me.RackBtn.Text = "Rack / Product Location"
        Me.RackBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RackBtn.UseVisualStyleBackColor = False
        '
        'UnitConvBtn
        '
        Me.UnitConvBtn.BackColor = System.Drawing.Color.Transparent
        Me.UnitConvBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.UnitConvBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UnitConvBtn.FlatAppearance.BorderSize = 0
        Me.UnitConvBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.UnitConvBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.UnitConvBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.UnitConvBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnitConvBtn.Image = CType(resources.GetObject("UnitConvBtn.Image"), System.Drawing.Image)
        Me.UnitConvBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.UnitConvBtn.Location = New System.Drawing.Point(348, 145)
        Me.UnitConvBtn.Name = "UnitConvBtn"
        Me.UnitConvBtn.Size = New System.Drawing.Size(87, 100)
        Me.UnitConvBtn.TabIndex = 280
        Me.UnitConvBtn.Text = "Unit Convertion"
        Me.UnitConvBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UnitConvBtn.UseVisualStyleBackColor = False
        '
        'Manufacturerbtn
        '
        Me.Manufacturerbtn.BackColor = System.Drawing.Color.Transparent
        Me.Manufacturerbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Manufacturerbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Manufacturerbtn.FlatAppearance.BorderSize = 0
        Me.Manufacturerbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Manufacturerbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Manufacturerbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.Manufacturerbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Manufacturerbtn.Image = CType(resources.GetObject("Manufacturerbtn.Image"), System.Drawing.Image)
        Me.Manufacturerbtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Manufacturerbtn.Location = New System.Drawing.Point(678, 145)
        Me.Manufacturerbtn.Name = "Manufacturerbtn"
        Me.Manufacturerbtn.Size = New System.Drawing.Size(87, 100)
        Me.Manufacturerbtn.TabIndex = 279
        Me.Manufacturerbtn.Text = "Manufacturers Of Products"
        Me.Manufacturerbtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Manufacturerbtn.UseVisualStyleBackColor = False
        '
        'LedgersBtn
        '
        Me.LedgersBtn.BackColor = System.Drawing.Color.Transparent
        Me.LedgersBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LedgersBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LedgersBtn.FlatAppearance.BorderSize = 0
        Me.LedgersBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.LedgersBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LedgersBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.LedgersBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LedgersBtn.Image = CType(resources.GetObject("LedgersBtn.Image"), System.Drawing.Image)
        Me.LedgersBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LedgersBtn.Location = New System.Drawing.Point(650, 275)
        Me.LedgersBtn.Name = "LedgersBtn"
        Me.LedgersBtn.Size = New System.Drawing.Size(87, 87)
        Me.LedgersBtn.TabIndex = 278
        Me.LedgersBtn.Text = "Ledgers"
        Me.LedgersBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LedgersBtn.UseVisualStyleBackColor = False
        '
        'UnitBtn
        '
        Me.UnitBtn.BackColor = System.Drawing.Color.Transparent
        Me.UnitBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.UnitBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UnitBtn.FlatAppearance.BorderSize = 0
        Me.UnitBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.UnitBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.UnitBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.UnitBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnitBtn.Image = CType(resources.GetObject("UnitBtn.Image"), System.Drawing.Image)
        Me.UnitBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.UnitBtn.Location = New System.Drawing.Point(238, 145)
        Me.UnitBtn.Name = "UnitBtn"
        Me.UnitBtn.Size = New System.Drawing.Size(87, 100)
        Me.UnitBtn.TabIndex = 276
        Me.UnitBtn.Text = "Unit of Measurement"
        Me.UnitBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UnitBtn.UseVisualStyleBackColor = False
        '
        'CustomerHddBtn
        '
        Me.CustomerHddBtn.BackColor = System.Drawing.Color.Transparent
        Me.CustomerHddBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CustomerHddBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomerHddBtn.FlatAppearance.BorderSize = 0
        Me.CustomerHddBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CustomerHddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CustomerHddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.CustomerHddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerHddBtn.Image = CType(resources.GetObject("CustomerHddBtn.Image"), System.Drawing.Image)
        Me.CustomerHddBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CustomerHddBtn.Location = New System.Drawing.Point(430, 273)
        Me.CustomerHddBtn.Name = "CustomerHddBtn"
        Me.CustomerHddBtn.Size = New System.Drawing.Size(87, 87)
        Me.CustomerHddBtn.TabIndex = 270
        Me.CustomerHddBtn.Text = "Customers"
        Me.CustomerHddBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CustomerHddBtn.UseVisualStyleBackColor = False
        '
        'SupplierHddBtn
        '
        Me.SupplierHddBtn.BackColor = System.Drawing.Color.Transparent
        Me.SupplierHddBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SupplierHddBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SupplierHddBtn.FlatAppearance.BorderSize = 0
        Me.SupplierHddBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SupplierHddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SupplierHddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SupplierHddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SupplierHddBtn.Image = CType(resources.GetObject("SupplierHddBtn.Image"), System.Drawing.Image)
        Me.SupplierHddBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupplierHddBtn.Location = New System.Drawing.Point(320, 273)
        Me.SupplierHddBtn.Name = "SupplierHddBtn"
        Me.SupplierHddBtn.Size = New System.Drawing.Size(87, 87)
        Me.SupplierHddBtn.TabIndex = 269
        Me.SupplierHddBtn.Text = "Suppliers"
        Me.SupplierHddBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SupplierHddBtn.UseVisualStyleBackColor = False
        '
        'CategoryHedBtn
        '
        Me.CategoryHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.CategoryHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CategoryHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CategoryHedBtn.FlatAppearance.BorderSize = 0
        Me.CategoryHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CategoryHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CategoryHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.CategoryHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CategoryHedBtn.Image = CType(resources.GetObject("CategoryHedBtn.Image"), System.Drawing.Image)
        Me.CategoryHedBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CategoryHedBtn.Location = New System.Drawing.Point(129, 145)
        Me.CategoryHedBtn.Name = "CategoryHedBtn"
        Me.CategoryHedBtn.Size = New System.Drawing.Size(87, 100)
        Me.CategoryHedBtn.TabIndex = 268
        Me.CategoryHedBtn.Text = "Category Of Items"
        Me.CategoryHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CategoryHedBtn.UseVisualStyleBackColor = False
        '
        'ItemHedBtn
        '
        Me.ItemHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.ItemHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ItemHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ItemHedBtn.FlatAppearance.BorderSize = 0
        Me.ItemHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ItemHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ItemHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ItemHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemHedBtn.Image = CType(resources.GetObject("ItemHedBtn.Image"), System.Drawing.Image)
        Me.ItemHedBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ItemHedBtn.Location = New System.Drawing.Point(20, 145)
        Me.ItemHedBtn.Name = "ItemHedBtn"
        Me.ItemHedBtn.Size = New System.Drawing.Size(87, 100)
        Me.ItemHedBtn.TabIndex = 267
        Me.ItemHedBtn.Text = "Items / Products"
        Me.ItemHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ItemHedBtn.UseVisualStyleBackColor = False
        '
        'VoucherHeasBtn
        '
        Me.VoucherHeasBtn.BackColor = System.Drawing.Color.Transparent
        Me.VoucherHeasBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.VoucherHeasBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VoucherHeasBtn.FlatAppearance.BorderSize = 0
        Me.VoucherHeasBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.VoucherHeasBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.VoucherHeasBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.VoucherHeasBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VoucherHeasBtn.Image = CType(resources.GetObject("VoucherHeasBtn.Image"), System.Drawing.Image)
        Me.VoucherHeasBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.VoucherHeasBtn.Location = New System.Drawing.Point(55, 115)
        Me.VoucherHeasBtn.Name = "VoucherHeasBtn"
        Me.VoucherHeasBtn.Size = New System.Drawing.Size(87, 100)
        Me.VoucherHeasBtn.TabIndex = 289
        Me.VoucherHeasBtn.Text = "Additional Vouchers"
        Me.VoucherHeasBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.VoucherHeasBtn.UseVisualStyleBackColor = False
        '
        'StockLocHead
        '
        Me.StockLocHead.BackColor = System.Drawing.Color.Transparent
        Me.StockLocHead.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StockLocHead.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StockLocHead.FlatAppearance.BorderSize = 0
        Me.StockLocHead.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StockLocHead.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StockLocHead.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StockLocHead.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StockLocHead.Image = CType(resources.GetObject("StockLocHead.Image"), System.Drawing.Image)
        Me.StockLocHead.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StockLocHead.Location = New System.Drawing.Point(283, 115)
        Me.StockLocHead.Name = "StockLocHead"
        Me.StockLocHead.Size = New System.Drawing.Size(87, 112)
        Me.StockLocHead.TabIndex = 288
        Me.StockLocHead.Text = "Stock Locations / Stores"
        Me.StockLocHead.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StockLocHead.UseVisualStyleBackColor = False
        '
        'BranchBtn
        '
        Me.BranchBtn.BackColor = System.Drawing.Color.Transparent
        Me.BranchBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BranchBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BranchBtn.FlatAppearance.BorderSize = 0
        Me.BranchBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.BranchBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BranchBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.BranchBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BranchBtn.Image = CType(resources.GetObject("BranchBtn.Image"), System.Drawing.Image)
        Me.BranchBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BranchBtn.Location = New System.Drawing.Point(169, 115)
        Me.BranchBtn.Name = "BranchBtn"
        Me.BranchBtn.Size = New System.Drawing.Size(87, 87)
        Me.BranchBtn.TabIndex = 285
        Me.BranchBtn.Text = "Branches"
        Me.BranchBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BranchBtn.UseVisualStyleBackColor = False
        '
        'AccgrpBtn
        '
        Me.AccgrpBtn.BackColor = System.Drawing.Color.Transparent
        Me.AccgrpBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AccgrpBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccgrpBtn.FlatAppearance.BorderSize = 0
        Me.AccgrpBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.AccgrpBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.AccgrpBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.AccgrpBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccgrpBtn.Image = CType(resources.GetObject("AccgrpBtn.Image"), System.Drawing.Image)
        Me.AccgrpBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AccgrpBtn.Location = New System.Drawing.Point(457, 314)
        Me.AccgrpBtn.Name = "AccgrpBtn"
        Me.AccgrpBtn.Size = New System.Drawing.Size(87, 100)
        Me.AccgrpBtn.TabIndex = 284
        Me.AccgrpBtn.Text = "Accounts Groups"
        Me.AccgrpBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.AccgrpBtn.UseVisualStyleBackColor = False
        '
        'AnalysisPnl
        '
        Me.AnalysisPnl.BackColor = System.Drawing.Color.Azure
        Me.AnalysisPnl.Controls.Add(Me.ZrtpBtn)
        Me.AnalysisPnl.Controls.Add(Me.gstanalysbtn)
        Me.AnalysisPnl.Controls.Add(Me.BugetBtn)
        Me.AnalysisPnl.Controls.Add(Me.ActivityMonitorBtn)
        Me.AnalysisPnl.Controls.Add(Me.PaymentVerifyBtn)
        Me.AnalysisPnl.Controls.Add(Me.VatBtn)
        Me.AnalysisPnl.Controls.Add(Me.NetProfitBtn)
        Me.AnalysisPnl.Controls.Add(Me.ProfitAnBtn)
        Me.AnalysisPnl.Location = New System.Drawing.Point(655, 443)
        Me.AnalysisPnl.Name = "AnalysisPnl"
        Me.AnalysisPnl.Size = New System.Drawing.Size(61, 10)
        Me.AnalysisPnl.TabIndex = 287
        Me.AnalysisPnl.Visible = False
        '
        'ZrtpBtn
        '
        Me.ZrtpBtn.BackColor = System.Drawing.Color.Transparent
        Me.ZrtpBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ZrtpBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ZrtpBtn.FlatAppearance.BorderSize = 0
        Me.ZrtpBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ZrtpBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ZrtpBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ZrtpBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ZrtpBtn.Image = CType(resources.GetObject("ZrtpBtn.Image"), System.Drawing.Image)
        Me.ZrtpBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ZrtpBtn.Location = New System.Drawing.Point(452, 276)
        Me.ZrtpBtn.Name = "ZrtpBtn"
        Me.ZrtpBtn.Size = New System.Drawing.Size(87, 98)
        Me.ZrtpBtn.TabIndex = 290
        Me.ZrtpBtn.Text = "Tenders and Z-Report"
        Me.ZrtpBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ZrtpBtn.UseVisualStyleBackColor = False
        '
        'gstanalysbtn
        '
        Me.gstanalysbtn.BackColor = System.Drawing.Color.Transparent
        Me.gstanalysbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.gstanalysbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gstanalysbtn.FlatAppearance.BorderSize = 0
        Me.gstanalysbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.gstanalysbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.gstanalysbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.gstanalysbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gstanalysbtn.Image = CType(resources.GetObject("gstanalysbtn.Image"), System.Drawing.Image)
        Me.gstanalysbtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gstanalysbtn.Location = New System.Drawing.Point(451, 168)
        Me.gstanalysbtn.Name = "gstanalysbtn"
        Me.gstanalysbtn.Size = New System.Drawing.Size(87, 87)
        Me.gstanalysbtn.TabIndex = 289
        Me.gstanalysbtn.Text = "GST Analysis"
        Me.gstanalysbtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.gstanalysbtn.UseVisualStyleBackColor = False
        '
        'BugetBtn
        '
        Me.BugetBtn.BackColor = System.Drawing.Color.Transparent
        Me.BugetBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BugetBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BugetBtn.FlatAppearance.BorderSize = 0
        Me.BugetBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.BugetBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BugetBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.BugetBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BugetBtn.Image = CType(resources.GetObject("BugetBtn.Image"), System.Drawing.Image)
        Me.BugetBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BugetBtn.Location = New System.Drawing.Point(793, 168)
        Me.BugetBtn.Name = "BugetBtn"
        Me.BugetBtn.Size = New System.Drawing.Size(87, 100)
        Me.BugetBtn.TabIndex = 288
        Me.BugetBtn.Text = "Budget And Controlling"
        Me.BugetBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BugetBtn.UseVisualStyleBackColor = False
        '
        'ActivityMonitorBtn
        '
        Me.ActivityMonitorBtn.BackColor = System.Drawing.Color.Transparent
        Me.ActivityMonitorBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ActivityMonitorBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActivityMonitorBtn.FlatAppearance.BorderSize = 0
        Me.ActivityMonitorBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ActivityMonitorBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ActivityMonitorBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ActivityMonitorBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivityMonitorBtn.Image = CType(resources.GetObject("ActivityMonitorBtn.Image"), System.Drawing.Image)
        Me.ActivityMonitorBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ActivityMonitorBtn.Location = New System.Drawing.Point(679, 168)
        Me.ActivityMonitorBtn.Name = "ActivityMonitorBtn"
        Me.ActivityMonitorBtn.Size = New System.Drawing.Size(87, 87)
        Me.ActivityMonitorBtn.TabIndex = 287
        Me.ActivityMonitorBtn.Text = "Activity Monitor"
        Me.ActivityMonitorBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ActivityMonitorBtn.UseVisualStyleBackColor = False
        '
        'PaymentVerifyBtn
        '
        Me.PaymentVerifyBtn.BackColor = System.Drawing.Color.Transparent
        Me.PaymentVerifyBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PaymentVerifyBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentVerifyBtn.FlatAppearance.BorderSize = 0
        Me.PaymentVerifyBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PaymentVerifyBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PaymentVerifyBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PaymentVerifyBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentVerifyBtn.Image = CType(resources.GetObject("PaymentVerifyBtn.Image"), System.Drawing.Image)
        Me.PaymentVerifyBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PaymentVerifyBtn.Location = New System.Drawing.Point(565, 168)
        Me.PaymentVerifyBtn.Name = "PaymentVerifyBtn"
        Me.PaymentVerifyBtn.Size = New System.Drawing.Size(87, 100)
        Me.PaymentVerifyBtn.TabIndex = 286
        Me.PaymentVerifyBtn.Text = "Payment Verification"
        Me.PaymentVerifyBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PaymentVerifyBtn.UseVisualStyleBackColor = False
        '
        'VatBtn
        '
        Me.VatBtn.BackColor = System.Drawing.Color.Transparent
        Me.VatBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.VatBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VatBtn.FlatAppearance.BorderSize = 0
        Me.VatBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.VatBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.VatBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.VatBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VatBtn.Image = CType(resources.GetObject("VatBtn.Image"), System.Drawing.Image)
        Me.VatBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.VatBtn.Location = New System.Drawing.Point(337, 168)
        Me.VatBtn.Name = "VatBtn"
        Me.VatBtn.Size = New System.Drawing.Size(87, 87)
        Me.VatBtn.TabIndex = 285
        Me.VatBtn.Text = "VAT Analysis"
        Me.VatBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.VatBtn.UseVisualStyleBackColor = False
        '
        'NetProfitBtn
        '
        Me.NetProfitBtn.BackColor = System.Drawing.Color.Transparent
        Me.NetProfitBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NetProfitBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NetProfitBtn.FlatAppearance.BorderSize = 0
        Me.NetProfitBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.NetProfitBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.NetProfitBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.NetProfitBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NetProfitBtn.Image = CType(resources.GetObject("NetProfitBtn.Image"), System.Drawing.Image)
        Me.NetProfitBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NetProfitBtn.Location = New System.Drawing.Point(109, 168)
        Me.NetProfitBtn.Name = "NetProfitBtn"
        Me.NetProfitBtn.Size = New System.Drawing.Size(87, 100)
        Me.NetProfitBtn.TabIndex = 284
        Me.NetProfitBtn.Text = "Net Profit Analysis"
        Me.NetProfitBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NetProfitBtn.UseVisualStyleBackColor = False
        '
        'ProfitAnBtn
        '
        Me.ProfitAnBtn.BackColor = System.Drawing.Color.Transparent
        Me.ProfitAnBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ProfitAnBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProfitAnBtn.FlatAppearance.BorderSize = 0
        Me.ProfitAnBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ProfitAnBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ProfitAnBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ProfitAnBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProfitAnBtn.Image = CType(resources.GetObject("ProfitAnBtn.Image"), System.Drawing.Image)
        Me.ProfitAnBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProfitAnBtn.Location = New System.Drawing.Point(223, 168)
        Me.ProfitAnBtn.Name = "ProfitAnBtn"
        Me.ProfitAnBtn.Size = New System.Drawing.Size(87, 100)
        Me.ProfitAnBtn.TabIndex = 281
        Me.ProfitAnBtn.Text = "Sales Profit Analysis"
        Me.ProfitAnBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ProfitAnBtn.UseVisualStyleBackColor = False
        '
        'SettingPnl
        '
        Me.SettingPnl.BackColor = System.Drawing.Color.Azure
        Me.SettingPnl.Controls.Add(Me.VoucherHeasBtn)
        Me.SettingPnl.Controls.Add(Me.StockLocHead)
        Me.SettingPnl.Controls.Add(Me.StatementLockBtn)
        Me.SettingPnl.Controls.Add(Me.Button16)
        Me.SettingPnl.Controls.Add(Me.BranchBtn)
        Me.SettingPnl.Controls.Add(Me.Bmanagebtn)
        Me.SettingPnl.Controls.Add(Me.Button17)
        Me.SettingPnl.Controls.Add(Me.SMSSettings)
        Me.SettingPnl.Controls.Add(Me.BkpRstrBtn)
        Me.SettingPnl.Controls.Add(Me.PriceUpdatorBtn)
        Me.SettingPnl.Controls.Add(Me.UserAccounts)
        Me.SettingPnl.Controls.Add(Me.ApplicationSetBtn)
        Me.SettingPnl.Location = New System.Drawing.Point(843, 444)
        Me.SettingPnl.Name = "SettingPnl"
        Me.SettingPnl.Size = New System.Drawing.Size(106, 10)
        Me.SettingPnl.TabIndex = 288
        Me.SettingPnl.Visible = False
        '
        'StatementLockBtn
        '
        Me.StatementLockBtn.BackColor = System.Drawing.Color.Transparent
        Me.StatementLockBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StatementLockBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StatementLockBtn.FlatAppearance.BorderSize = 0
        Me.StatementLockBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StatementLockBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StatementLockBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StatementLockBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatementLockBtn.Image = CType(resources.GetObject("StatementLockBtn.Image"), System.Drawing.Image)
        Me.StatementLockBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StatementLockBtn.Location = New System.Drawing.Point(625, 115)
        Me.StatementLockBtn.Name = "StatementLockBtn"
        Me.StatementLockBtn.Size = New System.Drawing.Size(87, 100)
        Me.StatementLockBtn.TabIndex = 294
        Me.StatementLockBtn.Text = "Statement Lock"
        Me.StatementLockBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StatementLockBtn.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button16.Location = New System.Drawing.Point(739, 115)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(87, 100)
        Me.Button16.TabIndex = 293
        Me.Button16.Text = "Quick Voucher Search"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Bmanagebtn
        '
        Me.Bmanagebtn.BackColor = System.Drawing.Color.Transparent
        Me.Bmanagebtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Bmanagebtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bmanagebtn.FlatAppearance.BorderSize = 0
        Me.Bmanagebtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Bmanagebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Bmanagebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.Bmanagebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bmanagebtn.Image = CType(resources.GetObject("Bmanagebtn.Image"), System.Drawing.Image)
        Me.Bmanagebtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Bmanagebtn.Location = New System.Drawing.Point(625, 250)
        Me.Bmanagebtn.Name = "Bmanagebtn"
        Me.Bmanagebtn.Size = New System.Drawing.Size(87, 100)
        Me.Bmanagebtn.TabIndex = 292
        Me.Bmanagebtn.Text = "Barcode Manager"
        Me.Bmanagebtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Bmanagebtn.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button17.Location = New System.Drawing.Point(511, 115)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(87, 87)
        Me.Button17.TabIndex = 291
        Me.Button17.Text = "Reminders"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button17.UseVisualStyleBackColor = False
        '
        'SMSSettings
        '
        Me.SMSSettings.BackColor = System.Drawing.Color.Transparent
        Me.SMSSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SMSSettings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SMSSettings.FlatAppearance.BorderSize = 0
        Me.SMSSettings.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SMSSettings.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SMSSettings.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SMSSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SMSSettings.Image = CType(resources.GetObject("SMSSettings.Image"), System.Drawing.Image)
        Me.SMSSettings.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SMSSettings.Location = New System.Drawing.Point(397, 250)
        Me.SMSSettings.Name = "SMSSettings"
        Me.SMSSettings.Size = New System.Drawing.Size(87, 100)
        Me.SMSSettings.TabIndex = 290
        Me.SMSSettings.Text = "SMS And Settings"
        Me.SMSSettings.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SMSSettings.UseVisualStyleBackColor = False
        '
        'BkpRstrBtn
        '
        Me.BkpRstrBtn.BackColor = System.Drawing.Color.Transparent
        Me.BkpRstrBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BkpRstrBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BkpRstrBtn.FlatAppearance.BorderSize = 0
        Me.BkpRstrBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.BkpRstrBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BkpRstrBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.BkpRstrBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BkpRstrBtn.Image = CType(resources.GetObject("BkpRstrBtn.Image"), System.Drawing.Image)
        Me.BkpRstrBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BkpRstrBtn.Location = New System.Drawing.Point(511, 250)
        Me.BkpRstrBtn.Name = "BkpRstrBtn"
        Me.BkpRstrBtn.Size = New System.Drawing.Size(87, 113)
        Me.BkpRstrBtn.TabIndex = 288
        Me.BkpRstrBtn.Text = "Data Backup/Restore"
        Me.BkpRstrBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BkpRstrBtn.UseVisualStyleBackColor = False
        '
        'PriceUpdatorBtn
        '
        Me.PriceUpdatorBtn.BackColor = System.Drawing.Color.Transparent
        Me.PriceUpdatorBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PriceUpdatorBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PriceUpdatorBtn.FlatAppearance.BorderSize = 0
        Me.PriceUpdatorBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PriceUpdatorBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PriceUpdatorBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PriceUpdatorBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PriceUpdatorBtn.Image = CType(resources.GetObject("PriceUpdatorBtn.Image"), System.Drawing.Image)
        Me.PriceUpdatorBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PriceUpdatorBtn.Location = New System.Drawing.Point(853, 115)
        Me.PriceUpdatorBtn.Name = "PriceUpdatorBtn"
        Me.PriceUpdatorBtn.Size = New System.Drawing.Size(87, 87)
        Me.PriceUpdatorBtn.TabIndex = 283
        Me.PriceUpdatorBtn.Text = "Price Updator"
        Me.PriceUpdatorBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PriceUpdatorBtn.UseVisualStyleBackColor = False
        '
        'UserAccounts
        '
        Me.UserAccounts.BackColor = System.Drawing.Color.Transparent
        Me.UserAccounts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.UserAccounts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UserAccounts.FlatAppearance.BorderSize = 0
        Me.UserAccounts.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.UserAccounts.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.UserAccounts.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.UserAccounts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserAccounts.Image = CType(resources.GetObject("UserAccounts.Image"), System.Drawing.Image)
        Me.UserAccounts.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.UserAccounts.Location = New System.Drawing.Point(397, 115)
        Me.UserAccounts.Name = "UserAccounts"
        Me.UserAccounts.Size = New System.Drawing.Size(87, 87)
        Me.UserAccounts.TabIndex = 282
        Me.UserAccounts.Text = "User Accounts"
        Me.UserAccounts.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UserAccounts.UseVisualStyleBackColor = False
        '
        'ApplicationSetBtn
        '
        Me.ApplicationSetBtn.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationSetBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ApplicationSetBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ApplicationSetBtn.FlatAppearance.BorderSize = 0
        Me.ApplicationSetBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ApplicationSetBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ApplicationSetBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ApplicationSetBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ApplicationSetBtn.Image = CType(resources.GetObject("ApplicationSetBtn.Image"), System.Drawing.Image)
        Me.ApplicationSetBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ApplicationSetBtn.Location = New System.Drawing.Point(283, 250)
        Me.ApplicationSetBtn.Name = "ApplicationSetBtn"
        Me.ApplicationSetBtn.Size = New System.Drawing.Size(87, 100)
        Me.ApplicationSetBtn.TabIndex = 281
        Me.ApplicationSetBtn.Text = "Application Settings"
        Me.ApplicationSetBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ApplicationSetBtn.UseVisualStyleBackColor = False
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Me.VoucherSettingTBLTableAdapter
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'VoucherSettingTBLBindingNavigator
        '
        Me.VoucherSettingTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.VoucherSettingTBLBindingNavigator.BindingSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VoucherSettingTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.VoucherSettingTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.VoucherSettingTBLBindingNavigatorSaveItem})
        Me.VoucherSettingTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VoucherSettingTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VoucherSettingTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VoucherSettingTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VoucherSettingTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VoucherSettingTBLBindingNavigator.Name = "VoucherSettingTBLBindingNavigator"
        Me.VoucherSettingTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VoucherSettingTBLBindingNavigator.Size = New System.Drawing.Size(1223, 25)
        Me.VoucherSettingTBLBindingNavigator.TabIndex = 289
        Me.VoucherSettingTBLBindingNavigator.Text = "BindingNavigator1"
        Me.VoucherSettingTBLBindingNavigator.Visible = False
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
        'VoucherSettingTBLBindingNavigatorSaveItem
        '
        Me.VoucherSettingTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("VoucherSettingTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Name = "VoucherSettingTBLBindingNavigatorSaveItem"
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'VCTempOpenBtn
        '
        Me.VCTempOpenBtn.BackColor = System.Drawing.Color.Teal
        Me.VCTempOpenBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.VCTempOpenBtn.FlatAppearance.BorderSize = 0
        Me.VCTempOpenBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.VCTempOpenBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.VCTempOpenBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VCTempOpenBtn.ForeColor = System.Drawing.Color.White
        Me.VCTempOpenBtn.Location = New System.Drawing.Point(1308, 275)
        Me.VCTempOpenBtn.Name = "VCTempOpenBtn"
        Me.VCTempOpenBtn.Size = New System.Drawing.Size(39, 22)
        Me.VCTempOpenBtn.TabIndex = 512
        Me.VCTempOpenBtn.Text = "<<"
        Me.VCTempOpenBtn.UseVisualStyleBackColor = False
        '
        'VouvhrTemp
        '
        Me.VouvhrTemp.BackColor = System.Drawing.Color.Azure
        Me.VouvhrTemp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VouvhrTemp.Location = New System.Drawing.Point(1347, 275)
        Me.VouvhrTemp.Name = "VouvhrTemp"
        Me.VouvhrTemp.Size = New System.Drawing.Size(161, 22)
        Me.VouvhrTemp.TabIndex = 511
        '
        'VCTypeTemp
        '
        Me.VCTypeTemp.BackColor = System.Drawing.Color.Azure
    End Sub

End Class
