Partial Class TransactionsDashboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TransactionsDashboard))
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DashPayment = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.DashReceipt = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.totalpuramt = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.DashSales = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PaymentCount = New System.Windows.Forms.Button()
        Me.ReceiptCount = New System.Windows.Forms.Button()
        Me.PurchaseCount = New System.Windows.Forms.Button()
        Me.SalesCount = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.DashPaymentBTN = New System.Windows.Forms.Button()
        Me.TodayReceiptsBtn = New System.Windows.Forms.Button()
        Me.TodayPurBtn = New System.Windows.Forms.Button()
        Me.TransactionCalc = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.jobcardbtn = New System.Windows.Forms.Button()
        Me.sobtn = New System.Windows.Forms.Button()
        Me.pobtn = New System.Windows.Forms.Button()
        Me.rnbtn = New System.Windows.Forms.Button()
        Me.dnbtn = New System.Windows.Forms.Button()
        Me.qotbtn = New System.Windows.Forms.Button()
        Me.JournalAdv = New System.Windows.Forms.Button()
        Me.JournalBtn = New System.Windows.Forms.Button()
        Me.ContraBtn = New System.Windows.Forms.Button()
        Me.prtnbtn = New System.Windows.Forms.Button()
        Me.SrtnBtn = New System.Windows.Forms.Button()
        Me.todaypic = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.SalesImportedAmt = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.CreditSalesValTxt = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.MixedSalesValTxt = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.salespartiallyimpcount = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.salesnonimpcount = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.SalesImportedNos = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.mixedpuramt = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.creditpuramt = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.cashpurchamt = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.MixedRtnAmt = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.CreditRtnamt = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.CashRtnAmt = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.TotalRtnNos = New System.Windows.Forms.Button()
        Me.TotalRtnAmt = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.mixedprtn = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.creditprtn = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.cashprtn = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.prtnnos = New System.Windows.Forms.Button()
        Me.totalprtn = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.qotnonimpcount = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.qotimpcout = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.journalnos = New System.Windows.Forms.Button()
        Me.contranos = New System.Windows.Forms.Button()
        Me.journalamt = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.contratotal = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.jadvnos = New System.Windows.Forms.Button()
        Me.jadvamt = New System.Windows.Forms.Button()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.stockoutnos = New System.Windows.Forms.Button()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.stkinnos = New System.Windows.Forms.Button()
        Me.stkinvalue = New System.Windows.Forms.Button()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.stockoutval = New System.Windows.Forms.Button()
        Me.qottotalamt = New System.Windows.Forms.Button()
        Me.dntotal = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.dnnonimported = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.dnimported = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.rntotal = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.nonimprn = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.importedrn = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.pototal = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.pononimp = New System.Windows.Forms.Button()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.poimported = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.sototal = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.sononimp = New System.Windows.Forms.Button()
        Me.Button131 = New System.Windows.Forms.Button()
        Me.soimp = New System.Windows.Forms.Button()
        Me.Button133 = New System.Windows.Forms.Button()
        Me.jctotal = New System.Windows.Forms.Button()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.jcnoimp = New System.Windows.Forms.Button()
        Me.Button135 = New System.Windows.Forms.Button()
        Me.jcimp = New System.Windows.Forms.Button()
        Me.Button137 = New System.Windows.Forms.Button()
        Me.Button140 = New System.Windows.Forms.Button()
        Me.Button143 = New System.Windows.Forms.Button()
        Me.Button144 = New System.Windows.Forms.Button()
        Me.Button145 = New System.Windows.Forms.Button()
        Me.Button146 = New System.Windows.Forms.Button()
        Me.Button139 = New System.Windows.Forms.Button()
        Me.productioncount = New System.Windows.Forms.Button()
        Me.Button147 = New System.Windows.Forms.Button()
        Me.Button148 = New System.Windows.Forms.Button()
        Me.Button149 = New System.Windows.Forms.Button()
        Me.Button150 = New System.Windows.Forms.Button()
        Me.Button151 = New System.Windows.Forms.Button()
        Me.Button152 = New System.Windows.Forms.Button()
        Me.Button153 = New System.Windows.Forms.Button()
        Me.Button154 = New System.Windows.Forms.Button()
        Me.Button155 = New System.Windows.Forms.Button()
        Me.Button156 = New System.Windows.Forms.Button()
        Me.Button157 = New System.Windows.Forms.Button()
        Me.Button158 = New System.Windows.Forms.Button()
        Me.Button159 = New System.Windows.Forms.Button()
        Me.Button160 = New System.Windows.Forms.Button()
        Me.Button161 = New System.Windows.Forms.Button()
        Me.Button162 = New System.Windows.Forms.Button()
        Me.Button163 = New System.Windows.Forms.Button()
        Me.Button164 = New System.Windows.Forms.Button()
        Me.Button165 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button166 = New System.Windows.Forms.Button()
        Me.Button167 = New System.Windows.Forms.Button()
        Me.Button168 = New System.Windows.Forms.Button()
        Me.Button169 = New System.Windows.Forms.Button()
        Me.Button170 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.SalesBankValue = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.BankRtnAmt = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.bankpuramt = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.bankprtn = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.qotpartiallyimpcount = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.dnpartiallyimp = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.partiallyimprn = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.popartial = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.sopartimp = New System.Windows.Forms.Button()
        Me.Button174 = New System.Windows.Forms.Button()
        Me.jcpat = New System.Windows.Forms.Button()
        Me.stkinbt = New System.Windows.Forms.Button()
        Me.productionbtn = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Crimson
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(1132, 393)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(145, 86)
        Me.Button7.TabIndex = 591
        Me.Button7.Text = "CLOSE"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button7.UseVisualStyleBackColor = False
        '
        'DashPayment
        '
        Me.DashPayment.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.DashPayment.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.DashPayment.FlatAppearance.BorderSize = 0
        Me.DashPayment.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DashPayment.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DashPayment.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DashPayment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DashPayment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DashPayment.ForeColor = System.Drawing.Color.White
        Me.DashPayment.Location = New System.Drawing.Point(364, 554)
        Me.DashPayment.Name = "DashPayment"
        Me.DashPayment.Size = New System.Drawing.Size(197, 27)
        Me.DashPayment.TabIndex = 603
        Me.DashPayment.Text = "0.00"
        Me.DashPayment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DashPayment.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(61, 554)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(96, 27)
        Me.Button29.TabIndex = 602
        Me.Button29.Text = "Payments"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'DashReceipt
        '
        Me.DashReceipt.BackColor = System.Drawing.Color.Purple
        Me.DashReceipt.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.DashReceipt.FlatAppearance.BorderSize = 0
        Me.DashReceipt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.DashReceipt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.DashReceipt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.DashReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DashReceipt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DashReceipt.ForeColor = System.Drawing.Color.White
        Me.DashReceipt.Location = New System.Drawing.Point(364, 526)
        Me.DashReceipt.Name = "DashReceipt"
        Me.DashReceipt.Size = New System.Drawing.Size(197, 27)
        Me.DashReceipt.TabIndex = 601
        Me.DashReceipt.Text = "0.00"
        Me.DashReceipt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DashReceipt.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Purple
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(61, 526)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(96, 27)
        Me.Button27.TabIndex = 600
        Me.Button27.Text = "Receipts"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        'totalpuramt
        '
        Me.totalpuramt.BackColor = System.Drawing.Color.Brown
        Me.totalpuramt.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.totalpuramt.FlatAppearance.BorderSize = 0
        Me.totalpuramt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.totalpuramt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.totalpuramt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.totalpuramt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.totalpuramt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.totalpuramt.ForeColor = System.Drawing.Color.White
        Me.totalpuramt.Location = New System.Drawing.Point(407, 356)
        Me.totalpuramt.Name = "totalpuramt"
        Me.totalpuramt.Size = New System.Drawing.Size(154, 21)
        Me.totalpuramt.TabIndex = 599
        Me.totalpuramt.Text = "0.00"
        Me.totalpuramt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.totalpuramt.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Brown
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(61, 268)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(98, 109)
        Me.Button21.TabIndex = 598
        Me.Button21.Text = "Purchase"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.UseVisualStyleBackColor = False
        '
        'DashSales
        '
        Me.DashSales.BackColor = System.Drawing.Color.Peru
        Me.DashSales.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.DashSales.FlatAppearance.BorderSize = 0
        Me.DashSales.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.DashSales.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.DashSales.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.DashSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DashSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DashSales.ForeColor = System.Drawing.Color.White
        Me.DashSales.Location = New System.Drawing.Point(405, 101)
        Me.DashSales.Name = "DashSales"
        Me.DashSales.Size = New System.Drawing.Size(154, 21)
        Me.DashSales.TabIndex = 597
        Me.DashSales.Text = "0.00"
        Me.DashSales.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DashSales.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Peru
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(61, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 109)
        Me.Button1.TabIndex = 596
        Me.Button1.Text = "Sales"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PaymentCount
        '
        Me.PaymentCount.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.PaymentCount.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.PaymentCount.FlatAppearance.BorderSize = 0
        Me.PaymentCount.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PaymentCount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PaymentCount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PaymentCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PaymentCount.ForeColor = System.Drawing.Color.White
        Me.PaymentCount.Location = New System.Drawing.Point(256, 554)
        Me.PaymentCount.Name = "PaymentCount"
        Me.PaymentCount.Size = New System.Drawing.Size(107, 27)
        Me.PaymentCount.TabIndex = 614
        Me.PaymentCount.Text = "0"
        Me.PaymentCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaymentCount.UseVisualStyleBackColor = False
        '
        'ReceiptCount
        '
        Me.ReceiptCount.BackColor = System.Drawing.Color.Purple
        Me.ReceiptCount.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.ReceiptCount.FlatAppearance.BorderSize = 0
        Me.ReceiptCount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.ReceiptCount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.ReceiptCount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.ReceiptCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReceiptCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ReceiptCount.ForeColor = System.Drawing.Color.White
        Me.ReceiptCount.Location = New System.Drawing.Point(257, 526)
        Me.ReceiptCount.Name = "ReceiptCount"
        Me.ReceiptCount.Size = New System.Drawing.Size(106, 27)
        Me.ReceiptCount.TabIndex = 613
        Me.ReceiptCount.Text = "0"
        Me.ReceiptCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReceiptCount.UseVisualStyleBackColor = False
        '
        'PurchaseCount
        '
        Me.PurchaseCount.BackColor = System.Drawing.Color.Brown
        Me.PurchaseCount.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.PurchaseCount.FlatAppearance.BorderSize = 0
        Me.PurchaseCount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.PurchaseCount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.PurchaseCount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.PurchaseCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PurchaseCount.ForeColor = System.Drawing.Color.White
        Me.PurchaseCount.Location = New System.Drawing.Point(258, 312)
        Me.PurchaseCount.Name = "PurchaseCount"
        Me.PurchaseCount.Size = New System.Drawing.Size(107, 21)
        Me.PurchaseCount.TabIndex = 612
        Me.PurchaseCount.Text = "0"
        Me.PurchaseCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PurchaseCount.UseVisualStyleBackColor = False
        '
        'SalesCount
        '
        Me.SalesCount.BackColor = System.Drawing.Color.Peru
        Me.SalesCount.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.SalesCount.FlatAppearance.BorderSize = 0
        Me.SalesCount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.SalesCount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.SalesCount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.SalesCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesCount.ForeColor = System.Drawing.Color.White
        Me.SalesCount.Location = New System.Drawing.Point(278, 90)
        Me.SalesCount.Name = "SalesCount"
        Me.SalesCount.Size = New System.Drawing.Size(85, 21)
        Me.SalesCount.TabIndex = 611
        Me.SalesCount.Text = "0"
        Me.SalesCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SalesCount.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(1132, 353)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(145, 28)
        Me.Button10.TabIndex = 615
        Me.Button10.Text = "Show"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'EndDate
        '
        Me.EndDate.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(1132, 331)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(145, 21)
        Me.EndDate.TabIndex = 616
        '
        'StartDate
        '
        Me.StartDate.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(1132, 311)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(145, 21)
        Me.StartDate.TabIndex = 617
        '
        'DashPaymentBTN
        '
        Me.DashPaymentBTN.Location = New System.Drawing.Point(12, 175)
        Me.DashPaymentBTN.Name = "DashPaymentBTN"
        Me.DashPaymentBTN.Size = New System.Drawing.Size(95, 23)
        Me.DashPaymentBTN.TabIndex = 621
        Me.DashPaymentBTN.Text = "Payment"
        Me.DashPaymentBTN.UseVisualStyleBackColor = True
        '
        'TodayReceiptsBtn
        '
        Me.TodayReceiptsBtn.Location = New System.Drawing.Point(12, 146)
        Me.TodayReceiptsBtn.Name = "TodayReceiptsBtn"
        Me.TodayReceiptsBtn.Size = New System.Drawing.Size(95, 23)
        Me.TodayReceiptsBtn.TabIndex = 620
        Me.TodayReceiptsBtn.Text = "Receipts"
        Me.TodayReceiptsBtn.UseVisualStyleBackColor = True
        '
        'TodayPurBtn
        '
        Me.TodayPurBtn.Location = New System.Drawing.Point(12, 88)
        Me.TodayPurBtn.Name = "TodayPurBtn"
        Me.TodayPurBtn.Size = New System.Drawing.Size(95, 23)
        Me.TodayPurBtn.TabIndex = 619
        Me.TodayPurBtn.Text = "Purchase"
        Me.TodayPurBtn.UseVisualStyleBackColor = True
        '
        'TransactionCalc
        '
        Me.TransactionCalc.Location = New System.Drawing.Point(12, 30)
        Me.TransactionCalc.Name = "TransactionCalc"
        Me.TransactionCalc.Size = New System.Drawing.Size(95, 23)
        Me.TransactionCalc.TabIndex = 618
        Me.TransactionCalc.Text = "SALES"
        Me.TransactionCalc.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.productionbtn)
        Me.Panel1.Controls.Add(Me.stkinbt)
        Me.Panel1.Controls.Add(Me.jobcardbtn)
        Me.Panel1.Controls.Add(Me.sobtn)
        Me.Panel1.Controls.Add(Me.pobtn)
        Me.Panel1.Controls.Add(Me.rnbtn)
        Me.Panel1.Controls.Add(Me.dnbtn)
        Me.Panel1.Controls.Add(Me.qotbtn)
        Me.Panel1.Controls.Add(Me.JournalAdv)
        Me.Panel1.Controls.Add(Me.JournalBtn)
        Me.Panel1.Controls.Add(Me.ContraBtn)
        Me.Panel1.Controls.Add(Me.prtnbtn)
        Me.Panel1.Controls.Add(Me.SrtnBtn)
        Me.Panel1.Controls.Add(Me.todaypic)
        Me.Panel1.Controls.Add(Me.DashPaymentBTN)
        Me.Panel1.Controls.Add(Me.TodayReceiptsBtn)
        Me.Panel1.Controls.Add(Me.TodayPurBtn)
        Me.Panel1.Controls.Add(Me.TransactionCalc)
        Me.Panel1.Location = New System.Drawing.Point(1168, 79)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(53, 21)
        Me.Panel1.TabIndex = 622
        '
        'jobcardbtn
        '
        Me.jobcardbtn.Location = New System.Drawing.Point(12, 486)
        Me.jobcardbtn.Name = "jobcardbtn"
        Me.jobcardbtn.Size = New System.Drawing.Size(95, 23)
        Me.jobcardbtn.TabIndex = 639
        Me.jobcardbtn.Text = "job card"
        Me.jobcardbtn.UseVisualStyleBackColor = True
        '
        'sobtn
        '
        Me.sobtn.Location = New System.Drawing.Point(12, 457)
        Me.sobtn.Name = "sobtn"
        Me.sobtn.Size = New System.Drawing.Size(95, 23)
        Me.sobtn.TabIndex = 638
        Me.sobtn.Text = "so"
        Me.sobtn.UseVisualStyleBackColor = True
        '
        'pobtn
        '
        Me.pobtn.Location = New System.Drawing.Point(12, 428)
        Me.pobtn.Name = "pobtn"
        Me.pobtn.Size = New System.Drawing.Size(95, 23)
        Me.pobtn.TabIndex = 637
        Me.pobtn.Text = "po"
        Me.pobtn.UseVisualStyleBackColor = True
        '
        'rnbtn
        '
        Me.rnbtn.Location = New System.Drawing.Point(12, 395)
        Me.rnbtn.Name = "rnbtn"
        Me.rnbtn.Size = New System.Drawing.Size(95, 23)
        Me.rnbtn.TabIndex = 636
        Me.rnbtn.Text = "r n"
        Me.rnbtn.UseVisualStyleBackColor = True
        '
        'dnbtn
        '
        Me.dnbtn.Location = New System.Drawing.Point(12, 360)
        Me.dnbtn.Name = "dnbtn"
        Me.dnbtn.Size = New System.Drawing.Size(95, 23)
        Me.dnbtn.TabIndex = 635
        Me.dnbtn.Text = "dn"
        Me.dnbtn.UseVisualStyleBackColor = True
        '
        'qotbtn
        '
        Me.qotbtn.Location = New System.Drawing.Point(12, 331)
        Me.qotbtn.Name = "qotbtn"
        Me.qotbtn.Size = New System.Drawing.Size(95, 23)
        Me.qotbtn.TabIndex = 634
        Me.qotbtn.Text = "quotation"
        Me.qotbtn.UseVisualStyleBackColor = True
        '
        'JournalAdv
        '
        Me.JournalAdv.Location = New System.Drawing.Point(12, 267)
        Me.JournalAdv.Name = "JournalAdv"
        Me.JournalAdv.Size = New System.Drawing.Size(95, 23)
        Me.JournalAdv.TabIndex = 633
        Me.JournalAdv.Text = "JournalAdv"
        Me.JournalAdv.UseVisualStyleBackColor = True
        '
        'JournalBtn
        '
        Me.JournalBtn.Location = New System.Drawing.Point(12, 237)
        Me.JournalBtn.Name = "JournalBtn"
        Me.JournalBtn.Size = New System.Drawing.Size(95, 23)
        Me.JournalBtn.TabIndex = 632
        Me.JournalBtn.Text = "Journal"
        Me.JournalBtn.UseVisualStyleBackColor = True
        '
        'ContraBtn
        '
        Me.ContraBtn.Location = New System.Drawing.Point(12, 208)
        Me.ContraBtn.Name = "ContraBtn"
        Me.ContraBtn.Size = New System.Drawing.Size(95, 23)
        Me.ContraBtn.TabIndex = 631
        Me.ContraBtn.Text = "Contra"
        Me.ContraBtn.UseVisualStyleBackColor = True
        '
        'prtnbtn
        '
        Me.prtnbtn.Location = New System.Drawing.Point(12, 117)
        Me.prtnbtn.Name = "prtnbtn"
        Me.prtnbtn.Size = New System.Drawing.Size(95, 23)
        Me.prtnbtn.TabIndex = 630
        Me.prtnbtn.Text = "Purchase Rtn"
        Me.prtnbtn.UseVisualStyleBackColor = True
        '
        'SrtnBtn
        '
        Me.SrtnBtn.Location = New System.Drawing.Point(12, 59)
        Me.SrtnBtn.Name = "SrtnBtn"
        Me.SrtnBtn.Size = New System.Drawing.Size(95, 23)
        Me.SrtnBtn.TabIndex = 629
        Me.SrtnBtn.Text = "SALES rtn"
        Me.SrtnBtn.UseVisualStyleBackColor = True
        '
        'todaypic
        '
        Me.todaypic.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.todaypic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.todaypic.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.todaypic.Location = New System.Drawing.Point(12, 304)
        Me.todaypic.Name = "todaypic"
        Me.todaypic.Size = New System.Drawing.Size(138, 21)
        Me.todaypic.TabIndex = 628
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Purple
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1131, 158)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(146, 35)
        Me.Button2.TabIndex = 623
        Me.Button2.Text = "Today"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkBlue
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(1131, 194)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(146, 35)
        Me.Button3.TabIndex = 624
        Me.Button3.Text = "Last 7 Days"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1131, 230)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(146, 35)
        Me.Button4.TabIndex = 625
        Me.Button4.Text = "Last 30 Days"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Sienna
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(1131, 266)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(146, 35)
        Me.Button5.TabIndex = 626
        Me.Button5.Text = "Last 365 Days"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Peru
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(159, 90)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(119, 21)
        Me.Button8.TabIndex = 628
        Me.Button8.Text = "Total Nos"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Peru
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(364, 13)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(46, 21)
        Me.Button9.TabIndex = 630
        Me.Button9.Text = "Cash"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'SalesImportedAmt
        '
        Me.SalesImportedAmt.BackColor = System.Drawing.Color.Peru
        Me.SalesImportedAmt.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.SalesImportedAmt.FlatAppearance.BorderSize = 0
        Me.SalesImportedAmt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.SalesImportedAmt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.SalesImportedAmt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.SalesImportedAmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesImportedAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesImportedAmt.ForeColor = System.Drawing.Color.White
        Me.SalesImportedAmt.Location = New System.Drawing.Point(405, 13)
        Me.SalesImportedAmt.Name = "SalesImportedAmt"
        Me.SalesImportedAmt.Size = New System.Drawing.Size(154, 21)
        Me.SalesImportedAmt.TabIndex = 629
        Me.SalesImportedAmt.Text = "0"
        Me.SalesImportedAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SalesImportedAmt.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Peru
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(364, 57)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(46, 21)
        Me.Button12.TabIndex = 632
        Me.Button12.Text = "Credit"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'CreditSalesValTxt
        '
        Me.CreditSalesValTxt.BackColor = System.Drawing.Color.Peru
        Me.CreditSalesValTxt.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.CreditSalesValTxt.FlatAppearance.BorderSize = 0
        Me.CreditSalesValTxt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CreditSalesValTxt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.CreditSalesValTxt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.CreditSalesValTxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreditSalesValTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditSalesValTxt.ForeColor = System.Drawing.Color.White
        Me.CreditSalesValTxt.Location = New System.Drawing.Point(405, 57)
        Me.CreditSalesValTxt.Name = "CreditSalesValTxt"
        Me.CreditSalesValTxt.Size = New System.Drawing.Size(154, 21)
        Me.CreditSalesValTxt.TabIndex = 631
        Me.CreditSalesValTxt.Text = "0"
        Me.CreditSalesValTxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CreditSalesValTxt.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Peru
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(364, 79)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(46, 21)
        Me.Button14.TabIndex = 634
        Me.Button14.Text = "Mixed"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'MixedSalesValTxt
        '
        Me.MixedSalesValTxt.BackColor = System.Drawing.Color.Peru
        Me.MixedSalesValTxt.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.MixedSalesValTxt.FlatAppearance.BorderSize = 0
        Me.MixedSalesValTxt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.MixedSalesValTxt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.MixedSalesValTxt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.MixedSalesValTxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MixedSalesValTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MixedSalesValTxt.ForeColor = System.Drawing.Color.White
        Me.MixedSalesValTxt.Location = New System.Drawing.Point(405, 79)
        Me.MixedSalesValTxt.Name = "MixedSalesValTxt"
        Me.MixedSalesValTxt.Size = New System.Drawing.Size(154, 21)
        Me.MixedSalesValTxt.TabIndex = 633
        Me.MixedSalesValTxt.Text = "0"
        Me.MixedSalesValTxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MixedSalesValTxt.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Peru
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(159, 68)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(119, 21)
        Me.Button16.TabIndex = 640
        Me.Button16.Text = "Partially Imported Nos"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'salespartiallyimpcount
        '
        Me.salespartiallyimpcount.BackColor = System.Drawing.Color.Peru
        Me.salespartiallyimpcount.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.salespartiallyimpcount.FlatAppearance.BorderSize = 0
        Me.salespartiallyimpcount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.salespartiallyimpcount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.salespartiallyimpcount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.salespartiallyimpcount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.salespartiallyimpcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salespartiallyimpcount.ForeColor = System.Drawing.Color.White
        Me.salespartiallyimpcount.Location = New System.Drawing.Point(278, 68)
        Me.salespartiallyimpcount.Name = "salespartiallyimpcount"
        Me.salespartiallyimpcount.Size = New System.Drawing.Size(85, 21)
        Me.salespartiallyimpcount.TabIndex = 639
        Me.salespartiallyimpcount.Text = "0"
        Me.salespartiallyimpcount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.salespartiallyimpcount.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Peru
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(159, 46)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(119, 21)
        Me.Button18.TabIndex = 638
        Me.Button18.Text = "Non Imported Nos"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = False
        '
        'salesnonimpcount
        '
        Me.salesnonimpcount.BackColor = System.Drawing.Color.Peru
        Me.salesnonimpcount.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.salesnonimpcount.FlatAppearance.BorderSize = 0
        Me.salesnonimpcount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.salesnonimpcount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.salesnonimpcount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.salesnonimpcount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.salesnonimpcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesnonimpcount.ForeColor = System.Drawing.Color.White
        Me.salesnonimpcount.Location = New System.Drawing.Point(278, 46)
        Me.salesnonimpcount.Name = "salesnonimpcount"
        Me.salesnonimpcount.Size = New System.Drawing.Size(85, 21)
        Me.salesnonimpcount.TabIndex = 637
        Me.salesnonimpcount.Text = "0"
        Me.salesnonimpcount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.salesnonimpcount.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Peru
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(159, 24)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(119, 21)
        Me.Button20.TabIndex = 636
        Me.Button20.Text = "Imported Nos"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
        '
        'SalesImportedNos
        '
        Me.SalesImportedNos.BackColor = System.Drawing.Color.Peru
        Me.SalesImportedNos.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.SalesImportedNos.FlatAppearance.BorderSize = 0
        Me.SalesImportedNos.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.SalesImportedNos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.SalesImportedNos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.SalesImportedNos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesImportedNos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesImportedNos.ForeColor = System.Drawing.Color.White
        Me.SalesImportedNos.Location = New System.Drawing.Point(278, 24)
        Me.SalesImportedNos.Name = "SalesImportedNos"
        Me.SalesImportedNos.Size = New System.Drawing.Size(85, 21)
        Me.SalesImportedNos.TabIndex = 635
        Me.SalesImportedNos.Text = "0"
        Me.SalesImportedNos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SalesImportedNos.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Peru
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(364, 101)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(46, 21)
        Me.Button25.TabIndex = 645
        Me.Button25.Text = "Total"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Brown
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(160, 312)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(98, 21)
        Me.Button35.TabIndex = 648
        Me.Button35.Text = "Total Nos"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Brown
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(366, 334)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(46, 21)
        Me.Button31.TabIndex = 662
        Me.Button31.Text = "Mixed"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.UseVisualStyleBackColor = False
        '
        'mixedpuramt
        '
        Me.mixedpuramt.BackColor = System.Drawing.Color.Brown
        Me.mixedpuramt.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.mixedpuramt.FlatAppearance.BorderSize = 0
        Me.mixedpuramt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.mixedpuramt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.mixedpuramt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.mixedpuramt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mixedpuramt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mixedpuramt.ForeColor = System.Drawing.Color.White
        Me.mixedpuramt.Location = New System.Drawing.Point(407, 334)
        Me.mixedpuramt.Name = "mixedpuramt"
        Me.mixedpuramt.Size = New System.Drawing.Size(154, 21)
        Me.mixedpuramt.TabIndex = 661
        Me.mixedpuramt.Text = "0"
        Me.mixedpuramt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.mixedpuramt.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Brown
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(366, 312)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(46, 21)
        Me.Button33.TabIndex = 660
        Me.Button33.Text = "Credit"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button33.UseVisualStyleBackColor = False
        '
        'creditpuramt
        '
        Me.creditpuramt.BackColor = System.Drawing.Color.Brown
        Me.creditpuramt.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.creditpuramt.FlatAppearance.BorderSize = 0
        Me.creditpuramt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.creditpuramt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.creditpuramt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.creditpuramt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.creditpuramt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.creditpuramt.ForeColor = System.Drawing.Color.White
        Me.creditpuramt.Location = New System.Drawing.Point(407, 312)
        Me.creditpuramt.Name = "creditpuramt"
        Me.creditpuramt.Size = New System.Drawing.Size(154, 21)
        Me.creditpuramt.TabIndex = 659
        Me.creditpuramt.Text = "0"
        Me.creditpuramt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.creditpuramt.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Brown
        Me.Button37.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(366, 268)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(46, 21)
        Me.Button37.TabIndex = 658
        Me.Button37.Text = "Cash"
        Me.Button37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button37.UseVisualStyleBackColor = False
        '
        'cashpurchamt
        '
        Me.cashpurchamt.BackColor = System.Drawing.Color.Brown
        Me.cashpurchamt.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.cashpurchamt.FlatAppearance.BorderSize = 0
        Me.cashpurchamt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.cashpurchamt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.cashpurchamt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.cashpurchamt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cashpurchamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cashpurchamt.ForeColor = System.Drawing.Color.White
        Me.cashpurchamt.Location = New System.Drawing.Point(407, 268)
        Me.cashpurchamt.Name = "cashpurchamt"
        Me.cashpurchamt.Size = New System.Drawing.Size(154, 21)
        Me.cashpurchamt.TabIndex = 657
        Me.cashpurchamt.Text = "0"
        Me.cashpurchamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cashpurchamt.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Brown
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        InitializeReturnsJournalsLayout()
        InitializeOrdersLayout()
        InitializeImportCountsLayout()

    End Sub
End Class
