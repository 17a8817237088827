Partial Class MenueFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeSubMenuLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenueFrm))
        Me.ProformaInvBtn.UseVisualStyleBackColor = False
        Me.Button15.BackColor = System.Drawing.Color.Azure
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Turquoise
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Turquoise
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Crimson
        Me.Button15.Location = New System.Drawing.Point(856, 250)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(20, 20)
        Me.Button15.TabIndex = 505
        Me.Button15.Text = "q"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'OpeningSubMenue
        '
        Me.OpeningSubMenue.Controls.Add(Me.opBtn)
        Me.OpeningSubMenue.Controls.Add(Me.opAssetsbtn)
        Me.OpeningSubMenue.Controls.Add(Me.opCashbankbtn)
        Me.OpeningSubMenue.Controls.Add(Me.opReceivablebtn)
        Me.OpeningSubMenue.Controls.Add(Me.oppayablebtn)
        Me.OpeningSubMenue.Location = New System.Drawing.Point(784, 268)
        Me.OpeningSubMenue.Name = "OpeningSubMenue"
        Me.OpeningSubMenue.Size = New System.Drawing.Size(177, 151)
        Me.OpeningSubMenue.TabIndex = 504
        Me.OpeningSubMenue.Visible = False
        '
        'opBtn
        '
        Me.opBtn.BackColor = System.Drawing.Color.SeaGreen
        Me.opBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.opBtn.FlatAppearance.BorderSize = 0
        Me.opBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.opBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.opBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.opBtn.ForeColor = System.Drawing.Color.White
        Me.opBtn.Location = New System.Drawing.Point(0, 115)
        Me.opBtn.Name = "opBtn"
        Me.opBtn.Size = New System.Drawing.Size(178, 27)
        Me.opBtn.TabIndex = 13
        Me.opBtn.Text = "Opening Balance"
        Me.opBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opBtn.UseVisualStyleBackColor = False
        '
        'opAssetsbtn
        '
        Me.opAssetsbtn.BackColor = System.Drawing.Color.DeepPink
        Me.opAssetsbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.opAssetsbtn.FlatAppearance.BorderSize = 0
        Me.opAssetsbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.opAssetsbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.opAssetsbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.opAssetsbtn.ForeColor = System.Drawing.Color.White
        Me.opAssetsbtn.Location = New System.Drawing.Point(0, 87)
        Me.opAssetsbtn.Name = "opAssetsbtn"
        Me.opAssetsbtn.Size = New System.Drawing.Size(177, 27)
        Me.opAssetsbtn.TabIndex = 12
        Me.opAssetsbtn.Text = "Opening Balance (Assets)"
        Me.opAssetsbtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opAssetsbtn.UseVisualStyleBackColor = False
        '
        'opCashbankbtn
        '
        Me.opCashbankbtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.opCashbankbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.opCashbankbtn.FlatAppearance.BorderSize = 0
        Me.opCashbankbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.opCashbankbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.opCashbankbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.opCashbankbtn.ForeColor = System.Drawing.Color.White
        Me.opCashbankbtn.Location = New System.Drawing.Point(0, 59)
        Me.opCashbankbtn.Name = "opCashbankbtn"
        Me.opCashbankbtn.Size = New System.Drawing.Size(177, 27)
        Me.opCashbankbtn.TabIndex = 11
        Me.opCashbankbtn.Text = "Opening Balance (Cash/Bank)"
        Me.opCashbankbtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opCashbankbtn.UseVisualStyleBackColor = False
        '
        'opReceivablebtn
        '
        Me.opReceivablebtn.BackColor = System.Drawing.Color.Purple
        Me.opReceivablebtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.opReceivablebtn.FlatAppearance.BorderSize = 0
        Me.opReceivablebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.opReceivablebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.opReceivablebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.opReceivablebtn.ForeColor = System.Drawing.Color.White
        Me.opReceivablebtn.Location = New System.Drawing.Point(0, 31)
        Me.opReceivablebtn.Name = "opReceivablebtn"
        Me.opReceivablebtn.Size = New System.Drawing.Size(178, 27)
        Me.opReceivablebtn.TabIndex = 10
        Me.opReceivablebtn.Text = "Opening Balance (Receivable)"
        Me.opReceivablebtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opReceivablebtn.UseVisualStyleBackColor = False
        '
        'oppayablebtn
        '
        Me.oppayablebtn.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.oppayablebtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.oppayablebtn.FlatAppearance.BorderSize = 0
        Me.oppayablebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.oppayablebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.oppayablebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.oppayablebtn.ForeColor = System.Drawing.Color.White
        Me.oppayablebtn.Location = New System.Drawing.Point(0, 3)
        Me.oppayablebtn.Name = "oppayablebtn"
        Me.oppayablebtn.Size = New System.Drawing.Size(178, 27)
        Me.oppayablebtn.TabIndex = 9
        Me.oppayablebtn.Text = "Opening Balance (Payable)"
        Me.oppayablebtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.oppayablebtn.UseVisualStyleBackColor = False
        '
        'JournalAdvancedBtn
        '
        Me.JournalAdvancedBtn.BackColor = System.Drawing.Color.Transparent
        Me.JournalAdvancedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.JournalAdvancedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JournalAdvancedBtn.FlatAppearance.BorderSize = 0
        Me.JournalAdvancedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.JournalAdvancedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.JournalAdvancedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.JournalAdvancedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JournalAdvancedBtn.Image = CType(resources.GetObject("JournalAdvancedBtn.Image"), System.Drawing.Image)
        Me.JournalAdvancedBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.JournalAdvancedBtn.Location = New System.Drawing.Point(669, 308)
        Me.JournalAdvancedBtn.Name = "JournalAdvancedBtn"
        Me.JournalAdvancedBtn.Size = New System.Drawing.Size(87, 100)
        Me.JournalAdvancedBtn.TabIndex = 503
        Me.JournalAdvancedBtn.Text = "Journal Advanced"
        Me.JournalAdvancedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.JournalAdvancedBtn.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Azure
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Turquoise
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Turquoise
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.Crimson
        Me.Button23.Location = New System.Drawing.Point(208, 137)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(20, 20)
        Me.Button23.TabIndex = 502
        Me.Button23.Text = "q"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'PurchaseSubMenue
        '
        Me.PurchaseSubMenue.Controls.Add(Me.LocalPurchaseBtn)
        Me.PurchaseSubMenue.Location = New System.Drawing.Point(144, 156)
        Me.PurchaseSubMenue.Name = "PurchaseSubMenue"
        Me.PurchaseSubMenue.Size = New System.Drawing.Size(175, 41)
        Me.PurchaseSubMenue.TabIndex = 501
        Me.PurchaseSubMenue.Visible = False
        '
        'LocalPurchaseBtn
        '
        Me.LocalPurchaseBtn.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.LocalPurchaseBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.LocalPurchaseBtn.FlatAppearance.BorderSize = 0
        Me.LocalPurchaseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.LocalPurchaseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.LocalPurchaseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LocalPurchaseBtn.ForeColor = System.Drawing.Color.White
        Me.LocalPurchaseBtn.Location = New System.Drawing.Point(0, 3)
        Me.LocalPurchaseBtn.Name = "LocalPurchaseBtn"
        Me.LocalPurchaseBtn.Size = New System.Drawing.Size(175, 27)
        Me.LocalPurchaseBtn.TabIndex = 9
        Me.LocalPurchaseBtn.Text = "Local Purchase"
        Me.LocalPurchaseBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LocalPurchaseBtn.UseVisualStyleBackColor = False
        '
        'SalesSubMenue
        '
        Me.SalesSubMenue.Controls.Add(Me.PosBtn)
        Me.SalesSubMenue.Controls.Add(Me.ServiceBtn)
        Me.SalesSubMenue.Controls.Add(Me.CashMemoBtn)
        Me.SalesSubMenue.Location = New System.Drawing.Point(27, 156)
        Me.SalesSubMenue.Name = "SalesSubMenue"
        Me.SalesSubMenue.Size = New System.Drawing.Size(169, 97)
        Me.SalesSubMenue.TabIndex = 500
        Me.SalesSubMenue.Visible = False
        '
        'PosBtn
        '
        Me.PosBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.PosBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PosBtn.FlatAppearance.BorderSize = 0
        Me.PosBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PosBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PosBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PosBtn.ForeColor = System.Drawing.Color.White
        Me.PosBtn.Location = New System.Drawing.Point(0, 59)
        Me.PosBtn.Name = "PosBtn"
        Me.PosBtn.Size = New System.Drawing.Size(169, 27)
        Me.PosBtn.TabIndex = 11
        Me.PosBtn.Text = "POS"
        Me.PosBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PosBtn.UseVisualStyleBackColor = False
        '
        'ServiceBtn
        '
        Me.ServiceBtn.BackColor = System.Drawing.Color.Purple
        Me.ServiceBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ServiceBtn.FlatAppearance.BorderSize = 0
        Me.ServiceBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ServiceBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ServiceBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ServiceBtn.ForeColor = System.Drawing.Color.White
        Me.ServiceBtn.Location = New System.Drawing.Point(0, 31)
        Me.ServiceBtn.Name = "ServiceBtn"
        Me.ServiceBtn.Size = New System.Drawing.Size(169, 27)
        Me.ServiceBtn.TabIndex = 10
        Me.ServiceBtn.Text = "Service Register"
        Me.ServiceBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceBtn.UseVisualStyleBackColor = False
        '
        'CashMemoBtn
        '
        Me.CashMemoBtn.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.CashMemoBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CashMemoBtn.FlatAppearance.BorderSize = 0
        Me.CashMemoBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.CashMemoBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CashMemoBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CashMemoBtn.ForeColor = System.Drawing.Color.White
        Me.CashMemoBtn.Location = New System.Drawing.Point(0, 3)
        Me.CashMemoBtn.Name = "CashMemoBtn"
        Me.CashMemoBtn.Size = New System.Drawing.Size(169, 27)
        Me.CashMemoBtn.TabIndex = 9
        Me.CashMemoBtn.Text = "Cash Memo"
        Me.CashMemoBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CashMemoBtn.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Azure
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Turquoise
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Turquoise
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Crimson
        Me.Button14.Location = New System.Drawing.Point(102, 141)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(20, 20)
        Me.Button14.TabIndex = 499
        Me.Button14.Text = "q"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'LocationTransferBtn
        '
        Me.LocationTransferBtn.BackColor = System.Drawing.Color.Transparent
        Me.LocationTransferBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LocationTransferBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LocationTransferBtn.FlatAppearance.BorderSize = 0
        Me.LocationTransferBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.LocationTransferBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LocationTransferBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.LocationTransferBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LocationTransferBtn.Image = CType(resources.GetObject("LocationTransferBtn.Image"), System.Drawing.Image)
        Me.LocationTransferBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LocationTransferBtn.Location = New System.Drawing.Point(563, 183)
        Me.LocationTransferBtn.Name = "LocationTransferBtn"
        Me.LocationTransferBtn.Size = New System.Drawing.Size(87, 100)
        Me.LocationTransferBtn.TabIndex = 285
        Me.LocationTransferBtn.Text = "Location Stock Transfer"
        Me.LocationTransferBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LocationTransferBtn.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.Location = New System.Drawing.Point(670, 183)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(87, 87)
        Me.Button5.TabIndex = 284
        Me.Button5.Text = "Production"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseVisualStyleBackColor = False
        '
        'StockTransferBtn
        '
        Me.StockTransferBtn.BackColor = System.Drawing.Color.Transparent
        Me.StockTransferBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StockTransferBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StockTransferBtn.FlatAppearance.BorderSize = 0
        Me.StockTransferBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StockTransferBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StockTransferBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StockTransferBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StockTransferBtn.Image = CType(resources.GetObject("StockTransferBtn.Image"), System.Drawing.Image)
        Me.StockTransferBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StockTransferBtn.Location = New System.Drawing.Point(456, 183)
        Me.StockTransferBtn.Name = "StockTransferBtn"
        Me.StockTransferBtn.Size = New System.Drawing.Size(87, 100)
        Me.StockTransferBtn.TabIndex = 283
        Me.StockTransferBtn.Text = "Branch Stock Transfer"
        Me.StockTransferBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StockTransferBtn.UseVisualStyleBackColor = False
        '
        'JournalBtn
        '
        Me.JournalBtn.BackColor = System.Drawing.Color.Transparent
        Me.JournalBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.JournalBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JournalBtn.FlatAppearance.BorderSize = 0
        Me.JournalBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.JournalBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.JournalBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.JournalBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JournalBtn.Image = CType(resources.GetObject("JournalBtn.Image"), System.Drawing.Image)
        Me.JournalBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.JournalBtn.Location = New System.Drawing.Point(562, 308)
        Me.JournalBtn.Name = "JournalBtn"
        Me.JournalBtn.Size = New System.Drawing.Size(87, 87)
        Me.JournalBtn.TabIndex = 282
        Me.JournalBtn.Text = "Journal"
        Me.JournalBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.JournalBtn.UseVisualStyleBackColor = False
        '
        'JobCardBtn
        '
        Me.JobCardBtn.BackColor = System.Drawing.Color.Transparent
        Me.JobCardBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.JobCardBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JobCardBtn.FlatAppearance.BorderSize = 0
        Me.JobCardBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.JobCardBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.JobCardBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.JobCardBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JobCardBtn.Image = CType(resources.GetObject("JobCardBtn.Image"), System.Drawing.Image)
        Me.JobCardBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.JobCardBtn.Location = New System.Drawing.Point(884, 183)
        Me.JobCardBtn.Name = "JobCardBtn"
        Me.JobCardBtn.Size = New System.Drawing.Size(87, 87)
        Me.JobCardBtn.TabIndex = 281
        Me.JobCardBtn.Text = "Job Card"
        Me.JobCardBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.JobCardBtn.UseVisualStyleBackColor = False
        '
        'ContraBtn
        '
        Me.ContraBtn.BackColor = System.Drawing.Color.Transparent
        Me.ContraBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ContraBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContraBtn.FlatAppearance.BorderSize = 0
        Me.ContraBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ContraBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ContraBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ContraBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ContraBtn.Image = CType(resources.GetObject("ContraBtn.Image"), System.Drawing.Image)
        Me.ContraBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ContraBtn.Location = New System.Drawing.Point(455, 308)
        Me.ContraBtn.Name = "ContraBtn"
        Me.ContraBtn.Size = New System.Drawing.Size(87, 87)
        Me.ContraBtn.TabIndex = 280
        Me.ContraBtn.Text = "Contra"
        Me.ContraBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ContraBtn.UseVisualStyleBackColor = False
        '
        'ReciptNoteBtn
        '
        Me.ReciptNoteBtn.BackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReciptNoteBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReciptNoteBtn.FlatAppearance.BorderSize = 0
        Me.ReciptNoteBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ReciptNoteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReciptNoteBtn.Image = CType(resources.GetObject("ReciptNoteBtn.Image"), System.Drawing.Image)
        Me.ReciptNoteBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ReciptNoteBtn.Location = New System.Drawing.Point(562, 73)
        Me.ReciptNoteBtn.Name = "ReciptNoteBtn"
        Me.ReciptNoteBtn.Size = New System.Drawing.Size(87, 87)
        Me.ReciptNoteBtn.TabIndex = 279
        Me.ReciptNoteBtn.Text = "Recipt Note"
        Me.ReciptNoteBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ReciptNoteBtn.UseVisualStyleBackColor = False
        '
        'DeliveryNoteBtn
        '
        Me.DeliveryNoteBtn.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryNoteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DeliveryNoteBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeliveryNoteBtn.FlatAppearance.BorderSize = 0
        Me.DeliveryNoteBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.DeliveryNoteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.DeliveryNoteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.DeliveryNoteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryNoteBtn.Image = CType(resources.GetObject("DeliveryNoteBtn.Image"), System.Drawing.Image)
        Me.DeliveryNoteBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeliveryNoteBtn.Location = New System.Drawing.Point(455, 73)
        Me.DeliveryNoteBtn.Name = "DeliveryNoteBtn"
        Me.DeliveryNoteBtn.Size = New System.Drawing.Size(87, 87)
        Me.DeliveryNoteBtn.TabIndex = 278
        Me.DeliveryNoteBtn.Text = "Delivery Note"
        Me.DeliveryNoteBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DeliveryNoteBtn.UseVisualStyleBackColor = False
        '
        'QuotationBtn
        '
        Me.QuotationBtn.BackColor = System.Drawing.Color.Transparent
        Me.QuotationBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.QuotationBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QuotationBtn.FlatAppearance.BorderSize = 0
        Me.QuotationBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.QuotationBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.QuotationBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.QuotationBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QuotationBtn.Image = CType(resources.GetObject("QuotationBtn.Image"), System.Drawing.Image)
        Me.QuotationBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.QuotationBtn.Location = New System.Drawing.Point(27, 183)
        Me.QuotationBtn.Name = "QuotationBtn"
        Me.QuotationBtn.Size = New System.Drawing.Size(87, 87)
        Me.QuotationBtn.TabIndex = 277
        Me.QuotationBtn.Text = "Quotation"
        Me.QuotationBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.QuotationBtn.UseVisualStyleBackColor = False
        '
        'StkAdjOutBtn
        '
        Me.StkAdjOutBtn.BackColor = System.Drawing.Color.Transparent
        Me.StkAdjOutBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StkAdjOutBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StkAdjOutBtn.FlatAppearance.BorderSize = 0
        Me.StkAdjOutBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StkAdjOutBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StkAdjOutBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StkAdjOutBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StkAdjOutBtn.Image = CType(resources.GetObject("StkAdjOutBtn.Image"), System.Drawing.Image)
        Me.StkAdjOutBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StkAdjOutBtn.Location = New System.Drawing.Point(236, 183)
        Me.StkAdjOutBtn.Name = "StkAdjOutBtn"
        Me.StkAdjOutBtn.Size = New System.Drawing.Size(107, 100)
        Me.StkAdjOutBtn.TabIndex = 276
        Me.StkAdjOutBtn.Text = "Stock Adjustment (Out)"
        Me.StkAdjOutBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StkAdjOutBtn.UseVisualStyleBackColor = False
        '
        'StkAdjInBtn
        '
        Me.StkAdjInBtn.BackColor = System.Drawing.Color.Transparent
        Me.StkAdjInBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StkAdjInBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StkAdjInBtn.FlatAppearance.BorderSize = 0
        Me.StkAdjInBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StkAdjInBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StkAdjInBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StkAdjInBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StkAdjInBtn.Image = CType(resources.GetObject("StkAdjInBtn.Image"), System.Drawing.Image)
        Me.StkAdjInBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StkAdjInBtn.Location = New System.Drawing.Point(139, 183)
        Me.StkAdjInBtn.Name = "StkAdjInBtn"
        Me.StkAdjInBtn.Size = New System.Drawing.Size(87, 100)
        Me.StkAdjInBtn.TabIndex = 275
        Me.StkAdjInBtn.Text = "Stock Adjustment (IN)"
        Me.StkAdjInBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StkAdjInBtn.UseVisualStyleBackColor = False
        '
        'PaymentBtn
        '
        Me.PaymentBtn.BackColor = System.Drawing.Color.Transparent
        Me.PaymentBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PaymentBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentBtn.FlatAppearance.BorderSize = 0
        Me.PaymentBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PaymentBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PaymentBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PaymentBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentBtn.Image = CType(resources.GetObject("PaymentBtn.Image"), System.Drawing.Image)
        Me.PaymentBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PaymentBtn.Location = New System.Drawing.Point(241, 308)
        Me.PaymentBtn.Name = "PaymentBtn"
        Me.PaymentBtn.Size = New System.Drawing.Size(87, 87)
        Me.PaymentBtn.TabIndex = 274
        Me.PaymentBtn.Text = "Receipt"
        Me.PaymentBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PaymentBtn.UseVisualStyleBackColor = False
        '
        'ReciptBtn
        '
        Me.ReciptBtn.BackColor = System.Drawing.Color.Transparent
        Me.ReciptBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReciptBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReciptBtn.FlatAppearance.BorderSize = 0
        Me.ReciptBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ReciptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ReciptBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ReciptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReciptBtn.Image = CType(resources.GetObject("ReciptBtn.Image"), System.Drawing.Image)
        Me.ReciptBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ReciptBtn.Location = New System.Drawing.Point(348, 308)
        Me.ReciptBtn.Name = "ReciptBtn"
        Me.ReciptBtn.Size = New System.Drawing.Size(87, 87)
        Me.ReciptBtn.TabIndex = 273
        Me.ReciptBtn.Text = "Payment"
        Me.ReciptBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ReciptBtn.UseVisualStyleBackColor = False
        '
        'OpeningStockBtn
        '
        Me.OpeningStockBtn.BackColor = System.Drawing.Color.Transparent
        Me.OpeningStockBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OpeningStockBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpeningStockBtn.FlatAppearance.BorderSize = 0
        Me.OpeningStockBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.OpeningStockBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.OpeningStockBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.OpeningStockBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpeningStockBtn.Image = CType(resources.GetObject("OpeningStockBtn.Image"), System.Drawing.Image)
        Me.OpeningStockBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OpeningStockBtn.Location = New System.Drawing.Point(777, 183)
        Me.OpeningStockBtn.Name = "OpeningStockBtn"
        Me.OpeningStockBtn.Size = New System.Drawing.Size(87, 87)
        Me.OpeningStockBtn.TabIndex = 272
        Me.OpeningStockBtn.Text = "Opening Stock"
        Me.OpeningStockBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.OpeningStockBtn.UseVisualStyleBackColor = False
        '
        'PurchaseOrderBtn
        '
        Me.PurchaseOrderBtn.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchaseOrderBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchaseOrderBtn.FlatAppearance.BorderSize = 0
        Me.PurchaseOrderBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchaseOrderBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseOrderBtn.Image = CType(resources.GetObject("PurchaseOrderBtn.Image"), System.Drawing.Image)
        Me.PurchaseOrderBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PurchaseOrderBtn.Location = New System.Drawing.Point(669, 73)
        Me.PurchaseOrderBtn.Name = "PurchaseOrderBtn"
        Me.PurchaseOrderBtn.Size = New System.Drawing.Size(87, 100)
        Me.PurchaseOrderBtn.TabIndex = 271
        Me.PurchaseOrderBtn.Text = "Purchase Order"
        Me.PurchaseOrderBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaseOrderBtn.UseVisualStyleBackColor = False
        '
        'SalesOrderBtn
        '
        Me.SalesOrderBtn.BackColor = System.Drawing.Color.Transparent
        Me.SalesOrderBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SalesOrderBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesOrderBtn.FlatAppearance.BorderSize = 0
        Me.SalesOrderBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesOrderBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesOrderBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesOrderBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesOrderBtn.Image = CType(resources.GetObject("SalesOrderBtn.Image"), System.Drawing.Image)
        Me.SalesOrderBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SalesOrderBtn.Location = New System.Drawing.Point(776, 73)
        Me.SalesOrderBtn.Name = "SalesOrderBtn"
        Me.SalesOrderBtn.Size = New System.Drawing.Size(87, 87)
        Me.SalesOrderBtn.TabIndex = 270
        Me.SalesOrderBtn.Text = "Sales Order"
        Me.SalesOrderBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesOrderBtn.UseVisualStyleBackColor = False
        '
        'PurchaseRtnBtn
        '
        Me.PurchaseRtnBtn.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseRtnBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchaseRtnBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchaseRtnBtn.FlatAppearance.BorderSize = 0
        Me.PurchaseRtnBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchaseRtnBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchaseRtnBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchaseRtnBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseRtnBtn.Image = CType(resources.GetObject("PurchaseRtnBtn.Image"), System.Drawing.Image)
        Me.PurchaseRtnBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PurchaseRtnBtn.Location = New System.Drawing.Point(348, 73)
        Me.PurchaseRtnBtn.Name = "PurchaseRtnBtn"
        Me.PurchaseRtnBtn.Size = New System.Drawing.Size(87, 100)
        Me.PurchaseRtnBtn.TabIndex = 269
        Me.PurchaseRtnBtn.Text = "Purchase Return"
        Me.PurchaseRtnBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaseRtnBtn.UseVisualStyleBackColor = False
        '
        'SalesRtnBtn
        '
        Me.SalesRtnBtn.BackColor = System.Drawing.Color.Transparent
        Me.SalesRtnBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SalesRtnBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesRtnBtn.FlatAppearance.BorderSize = 0
        Me.SalesRtnBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesRtnBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesRtnBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesRtnBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesRtnBtn.Image = CType(resources.GetObject("SalesRtnBtn.Image"), System.Drawing.Image)
        Me.SalesRtnBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SalesRtnBtn.Location = New System.Drawing.Point(241, 73)
        Me.SalesRtnBtn.Name = "SalesRtnBtn"
        Me.SalesRtnBtn.Size = New System.Drawing.Size(87, 87)
        Me.SalesRtnBtn.TabIndex = 268
        Me.SalesRtnBtn.Text = "Sales Return"
        Me.SalesRtnBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesRtnBtn.UseVisualStyleBackColor = False
        '
        'PurchaseBtn
        '
        Me.PurchaseBtn.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchaseBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchaseBtn.FlatAppearance.BorderSize = 0
        Me.PurchaseBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchaseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchaseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchaseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseBtn.Image = CType(resources.GetObject("PurchaseBtn.Image"), System.Drawing.Image)
        Me.PurchaseBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PurchaseBtn.Location = New System.Drawing.Point(134, 73)
        Me.PurchaseBtn.Name = "PurchaseBtn"
        Me.PurchaseBtn.Size = New System.Drawing.Size(87, 87)
        Me.PurchaseBtn.TabIndex = 267
        Me.PurchaseBtn.Text = "Purchase"
        Me.PurchaseBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaseBtn.UseVisualStyleBackColor = False
        '
        'SalesBtn
        '
        Me.SalesBtn.BackColor = System.Drawing.Color.Transparent
        Me.SalesBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.SalesBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesBtn.FlatAppearance.BorderSize = 0
        Me.SalesBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesBtn.Image = CType(resources.GetObject("SalesBtn.Image"), System.Drawing.Image)
        Me.SalesBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SalesBtn.Location = New System.Drawing.Point(27, 73)
        Me.SalesBtn.Name = "SalesBtn"
        Me.SalesBtn.Size = New System.Drawing.Size(87, 87)
        Me.SalesBtn.TabIndex = 266
        Me.SalesBtn.Text = "Sales (Billing)"
        Me.SalesBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesBtn.UseVisualStyleBackColor = False
        '
        'PhysicalStockBTN
        '
        Me.PhysicalStockBTN.BackColor = System.Drawing.Color.Transparent
        Me.PhysicalStockBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PhysicalStockBTN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PhysicalStockBTN.FlatAppearance.BorderSize = 0
        Me.PhysicalStockBTN.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PhysicalStockBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PhysicalStockBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PhysicalStockBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PhysicalStockBTN.Image = CType(resources.GetObject("PhysicalStockBTN.Image"), System.Drawing.Image)
        Me.PhysicalStockBTN.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PhysicalStockBTN.Location = New System.Drawing.Point(350, 183)
        Me.PhysicalStockBTN.Name = "PhysicalStockBTN"
        Me.PhysicalStockBTN.Size = New System.Drawing.Size(87, 87)
        Me.PhysicalStockBTN.TabIndex = 506
        Me.PhysicalStockBTN.Text = "Physical Stock"
        Me.PhysicalStockBTN.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PhysicalStockBTN.UseVisualStyleBackColor = False
        '
        'ReportPnl
        '
        Me.ReportPnl.BackColor = System.Drawing.Color.Azure
        Me.ReportPnl.Controls.Add(Me.StkTransferReport)
        Me.ReportPnl.Controls.Add(Me.JobcardRptBtn)
        Me.ReportPnl.Controls.Add(Me.StockRptBtn)
        Me.ReportPnl.Controls.Add(Me.AccountHeadRptBtn)
        Me.ReportPnl.Controls.Add(Me.ReciptNoteRpt)
        Me.ReportPnl.Controls.Add(Me.DeliveryRpt)
        Me.ReportPnl.Controls.Add(Me.QotRpt)
        Me.ReportPnl.Controls.Add(Me.StockOutRpt)
        Me.ReportPnl.Controls.Add(Me.StkInRpt)
        Me.ReportPnl.Controls.Add(Me.OpeningRpt)
        Me.ReportPnl.Controls.Add(Me.PurchaseOrderRpt)
        Me.ReportPnl.Controls.Add(Me.SalesOrderRpt)
        Me.ReportPnl.Controls.Add(Me.PurchaRetReport)
        Me.ReportPnl.Controls.Add(Me.SalesRtnRpt)
        Me.ReportPnl.Controls.Add(Me.PurchRptBtn)
        Me.ReportPnl.Controls.Add(Me.SalesRptbtn)
        Me.ReportPnl.Location = New System.Drawing.Point(448, 442)
        Me.ReportPnl.Name = "ReportPnl"
        Me.ReportPnl.Size = New System.Drawing.Size(91, 12)
        Me.ReportPnl.TabIndex = 286
        Me.ReportPnl.Visible = False
        '
        'StkTransferReport
        '
        Me.StkTransferReport.BackColor = System.Drawing.Color.Transparent
        Me.StkTransferReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StkTransferReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StkTransferReport.FlatAppearance.BorderSize = 0
        Me.StkTransferReport.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StkTransferReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StkTransferReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StkTransferReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StkTransferReport.Image = CType(resources.GetObject("StkTransferReport.Image"), System.Drawing.Image)
        Me.StkTransferReport.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StkTransferReport.Location = New System.Drawing.Point(734, 192)
        Me.StkTransferReport.Name = "StkTransferReport"
        Me.StkTransferReport.Size = New System.Drawing.Size(87, 100)
        Me.StkTransferReport.TabIndex = 284
        Me.StkTransferReport.Text = "Stock Transfer Report"
        Me.StkTransferReport.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StkTransferReport.UseVisualStyleBackColor = False
        '
        'JobcardRptBtn
        '
        Me.JobcardRptBtn.BackColor = System.Drawing.Color.Transparent
        Me.JobcardRptBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.JobcardRptBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JobcardRptBtn.FlatAppearance.BorderSize = 0
        Me.JobcardRptBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.JobcardRptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.JobcardRptBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.JobcardRptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JobcardRptBtn.Image = CType(resources.GetObject("JobcardRptBtn.Image"), System.Drawing.Image)
        Me.JobcardRptBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.JobcardRptBtn.Location = New System.Drawing.Point(392, 192)
        Me.JobcardRptBtn.Name = "JobcardRptBtn"
        Me.JobcardRptBtn.Size = New System.Drawing.Size(87, 100)
        Me.JobcardRptBtn.TabIndex = 282
        Me.JobcardRptBtn.Text = "Job Card Report"
        Me.JobcardRptBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.JobcardRptBtn.UseVisualStyleBackColor = False
        '
        'StockRptBtn
        '
        Me.StockRptBtn.BackColor = System.Drawing.Color.Transparent
        Me.StockRptBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StockRptBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StockRptBtn.FlatAppearance.BorderSize = 0
        Me.StockRptBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StockRptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StockRptBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StockRptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StockRptBtn.Image = CType(resources.GetObject("StockRptBtn.Image"), System.Drawing.Image)
        Me.StockRptBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StockRptBtn.Location = New System.Drawing.Point(506, 322)
        Me.StockRptBtn.Name = "StockRptBtn"
        Me.StockRptBtn.Size = New System.Drawing.Size(87, 87)
        Me.StockRptBtn.TabIndex = 281
        Me.StockRptBtn.Text = "Stock Report"
        Me.StockRptBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StockRptBtn.UseVisualStyleBackColor = False
        '
        'AccountHeadRptBtn
        '
        Me.AccountHeadRptBtn.BackColor = System.Drawing.Color.Transparent
        Me.AccountHeadRptBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AccountHeadRptBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccountHeadRptBtn.FlatAppearance.BorderSize = 0
        Me.AccountHeadRptBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.AccountHeadRptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.AccountHeadRptBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.AccountHeadRptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccountHeadRptBtn.Image = CType(resources.GetObject("AccountHeadRptBtn.Image"), System.Drawing.Image)
        Me.AccountHeadRptBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AccountHeadRptBtn.Location = New System.Drawing.Point(392, 322)
        Me.AccountHeadRptBtn.Name = "AccountHeadRptBtn"
        Me.AccountHeadRptBtn.Size = New System.Drawing.Size(87, 100)
        Me.AccountHeadRptBtn.TabIndex = 280
        Me.AccountHeadRptBtn.Text = "Statement Of Accounts"
        Me.AccountHeadRptBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.AccountHeadRptBtn.UseVisualStyleBackColor = False
        '
        'ReciptNoteRpt
        '
        Me.ReciptNoteRpt.BackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReciptNoteRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReciptNoteRpt.FlatAppearance.BorderSize = 0
        Me.ReciptNoteRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ReciptNoteRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReciptNoteRpt.Image = CType(resources.GetObject("ReciptNoteRpt.Image"), System.Drawing.Image)
        Me.ReciptNoteRpt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ReciptNoteRpt.Location = New System.Drawing.Point(620, 67)
        Me.ReciptNoteRpt.Name = "ReciptNoteRpt"
        Me.ReciptNoteRpt.Size = New System.Drawing.Size(87, 100)
        Me.ReciptNoteRpt.TabIndex = 279
        Me.ReciptNoteRpt.Text = "Recipt Note Report"
        Me.ReciptNoteRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ReciptNoteRpt.UseVisualStyleBackColor = False
        '
        'DeliveryRpt
        '
        Me.DeliveryRpt.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DeliveryRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeliveryRpt.FlatAppearance.BorderSize = 0
        Me.DeliveryRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.DeliveryRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.DeliveryRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.DeliveryRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryRpt.Image = CType(resources.GetObject("DeliveryRpt.Image"), System.Drawing.Image)
        Me.DeliveryRpt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeliveryRpt.Location = New System.Drawing.Point(506, 67)
        Me.DeliveryRpt.Name = "DeliveryRpt"
        Me.DeliveryRpt.Size = New System.Drawing.Size(87, 100)
        Me.DeliveryRpt.TabIndex = 278
        Me.DeliveryRpt.Text = "Delivery Note Report"
        Me.DeliveryRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DeliveryRpt.UseVisualStyleBackColor = False
        '
        'QotRpt
        '
        Me.QotRpt.BackColor = System.Drawing.Color.Transparent
        Me.QotRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.QotRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QotRpt.FlatAppearance.BorderSize = 0
        Me.QotRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.QotRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.QotRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.QotRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QotRpt.Image = CType(resources.GetObject("QotRpt.Image"), System.Drawing.Image)
        Me.QotRpt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.QotRpt.Location = New System.Drawing.Point(164, 192)
        Me.QotRpt.Name = "QotRpt"
        Me.QotRpt.Size = New System.Drawing.Size(87, 100)
        Me.QotRpt.TabIndex = 277
        Me.QotRpt.Text = "Quotation Report"
        Me.QotRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.QotRpt.UseVisualStyleBackColor = False
        '
        'StockOutRpt
        '
        Me.StockOutRpt.BackColor = System.Drawing.Color.Transparent
        Me.StockOutRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StockOutRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StockOutRpt.FlatAppearance.BorderSize = 0
        Me.StockOutRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StockOutRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StockOutRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StockOutRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StockOutRpt.Image = CType(resources.GetObject("StockOutRpt.Image"), System.Drawing.Image)
        Me.StockOutRpt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StockOutRpt.Location = New System.Drawing.Point(620, 192)
        Me.StockOutRpt.Name = "StockOutRpt"
        Me.StockOutRpt.Size = New System.Drawing.Size(87, 115)
        Me.StockOutRpt.TabIndex = 276
        Me.StockOutRpt.Text = "Stock Adjustment (Out) Report"
        Me.StockOutRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StockOutRpt.UseVisualStyleBackColor = False
        '
        'StkInRpt
        '
        Me.StkInRpt.BackColor = System.Drawing.Color.Transparent
        Me.StkInRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StkInRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StkInRpt.FlatAppearance.BorderSize = 0
        Me.StkInRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StkInRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StkInRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StkInRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StkInRpt.Image = CType(resources.GetObject("StkInRpt.Image"), System.Drawing.Image)
        Me.StkInRpt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StkInRpt.Location = New System.Drawing.Point(506, 192)
        Me.StkInRpt.Name = "StkInRpt"
        Me.StkInRpt.Size = New System.Drawing.Size(87, 114)
        Me.StkInRpt.TabIndex = 275
        Me.StkInRpt.Text = "Stock Adjustment (IN) Report"
        Me.StkInRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StkInRpt.UseVisualStyleBackColor = False
        '
        'OpeningRpt
        '
        Me.OpeningRpt.BackColor = System.Drawing.Color.Transparent
        Me.OpeningRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OpeningRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpeningRpt.FlatAppearance.BorderSize = 0
        Me.OpeningRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.OpeningRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.OpeningRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.OpeningRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpeningRpt.Image = CType(resources.GetObject("OpeningRpt.Image"), System.Drawing.Image)
        Me.OpeningRpt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OpeningRpt.Location = New System.Drawing.Point(278, 192)
        Me.OpeningRpt.Name = "OpeningRpt"
        Me.OpeningRpt.Size = New System.Drawing.Size(87, 100)
        Me.OpeningRpt.TabIndex = 272
        Me.OpeningRpt.Text = "Opening Stock Report"
        Me.OpeningRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.OpeningRpt.UseVisualStyleBackColor = False
        '
        'PurchaseOrderRpt
        '
        Me.PurchaseOrderRpt.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchaseOrderRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchaseOrderRpt.FlatAppearance.BorderSize = 0
        Me.PurchaseOrderRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchaseOrderRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseOrderRpt.Image = CType(resources.GetObject("PurchaseOrderRpt.Image"), System.Drawing.Image)
        Me.PurchaseOrderRpt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PurchaseOrderRpt.Location = New System.Drawing.Point(734, 67)
        Me.PurchaseOrderRpt.Name = "PurchaseOrderRpt"
        Me.PurchaseOrderRpt.Size = New System.Drawing.Size(87, 100)
        Me.PurchaseOrderRpt.TabIndex = 271
        Me.PurchaseOrderRpt.Text = "Purchase Order Report"
        Me.PurchaseOrderRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaseOrderRpt.UseVisualStyleBackColor = False
        '
        'SalesOrderRpt
        '
        Me.SalesOrderRpt.BackColor = System.Drawing.Color.Transparent
        Me.SalesOrderRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SalesOrderRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesOrderRpt.FlatAppearance.BorderSize = 0
        Me.SalesOrderRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesOrderRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesOrderRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesOrderRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesOrderRpt.Image = CType(resources.GetObject("SalesOrderRpt.Image"), System.Drawing.Image)
        Me.SalesOrderRpt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SalesOrderRpt.Location = New System.Drawing.Point(848, 67)
        Me.SalesOrderRpt.Name = "SalesOrderRpt"
        Me.SalesOrderRpt.Size = New System.Drawing.Size(87, 100)
        Me.SalesOrderRpt.TabIndex = 270
        Me.SalesOrderRpt.Text = "Sales Order Report"
        Me.SalesOrderRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesOrderRpt.UseVisualStyleBackColor = False
        '
        'PurchaRetReport
        '
        Me.PurchaRetReport.BackColor = System.Drawing.Color.Transparent
        Me.PurchaRetReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchaRetReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchaRetReport.FlatAppearance.BorderSize = 0
        Me.PurchaRetReport.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchaRetReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchaRetReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchaRetReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaRetReport.Image = CType(resources.GetObject("PurchaRetReport.Image"), System.Drawing.Image)
        Me.PurchaRetReport.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PurchaRetReport.Location = New System.Drawing.Point(392, 67)
        Me.PurchaRetReport.Name = "PurchaRetReport"
        Me.PurchaRetReport.Size = New System.Drawing.Size(87, 100)
        Me.PurchaRetReport.TabIndex = 269
        Me.PurchaRetReport.Text = "Purchase Return Report"
        Me.PurchaRetReport.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaRetReport.UseVisualStyleBackColor = False
        '
        'SalesRtnRpt
        '
        Me.SalesRtnRpt.BackColor = System.Drawing.Color.Transparent
        Me.SalesRtnRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SalesRtnRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesRtnRpt.FlatAppearance.BorderSize = 0
        Me.SalesRtnRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesRtnRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesRtnRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesRtnRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesRtnRpt.Image = CType(resources.GetObject("SalesRtnRpt.Image"), System.Drawing.Image)
        Me.SalesRtnRpt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SalesRtnRpt.Location = New System.Drawing.Point(278, 67)
        Me.SalesRtnRpt.Name = "SalesRtnRpt"
        Me.SalesRtnRpt.Size = New System.Drawing.Size(87, 100)
        Me.SalesRtnRpt.TabIndex = 268
        Me.SalesRtnRpt.Text = "Sales Return Report"
        Me.SalesRtnRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesRtnRpt.UseVisualStyleBackColor = False
        '
        'PurchRptBtn
        '
        Me.PurchRptBtn.BackColor = System.Drawing.Color.Transparent
        Me.PurchRptBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchRptBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchRptBtn.FlatAppearance.BorderSize = 0
        Me.PurchRptBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchRptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchRptBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchRptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchRptBtn.Image = CType(resources.GetObject("PurchRptBtn.Image"), System.Drawing.Image)
        Me.PurchRptBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PurchRptBtn.Location = New System.Drawing.Point(164, 67)
        Me.PurchRptBtn.Name = "PurchRptBtn"
        Me.PurchRptBtn.Size = New System.Drawing.Size(87, 100)
        Me.PurchRptBtn.TabIndex = 267
        Me.PurchRptBtn.Text = "Purchase Report"
        Me.PurchRptBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchRptBtn.UseVisualStyleBackColor = False
        '
        'SalesRptbtn
        '
        Me.SalesRptbtn.BackColor = System.Drawing.Color.Transparent
        Me.SalesRptbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SalesRptbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesRptbtn.FlatAppearance.BorderSize = 0
    End Sub
End Class
