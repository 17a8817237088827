Partial Class TransactionsDashboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeReturnsJournalsLayout()
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(366, 356)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(46, 21)
        Me.Button30.TabIndex = 663
        Me.Button30.Text = "Total"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(365, 228)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(46, 21)
        Me.Button36.TabIndex = 682
        Me.Button36.Text = "Total"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button46.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(365, 206)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(46, 21)
        Me.Button46.TabIndex = 674
        Me.Button46.Text = "Mixed"
        Me.Button46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button46.UseVisualStyleBackColor = False
        '
        'MixedRtnAmt
        '
        Me.MixedRtnAmt.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.MixedRtnAmt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MixedRtnAmt.FlatAppearance.BorderSize = 0
        Me.MixedRtnAmt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.MixedRtnAmt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.MixedRtnAmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MixedRtnAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MixedRtnAmt.ForeColor = System.Drawing.Color.White
        Me.MixedRtnAmt.Location = New System.Drawing.Point(406, 206)
        Me.MixedRtnAmt.Name = "MixedRtnAmt"
        Me.MixedRtnAmt.Size = New System.Drawing.Size(154, 21)
        Me.MixedRtnAmt.TabIndex = 673
        Me.MixedRtnAmt.Text = "0"
        Me.MixedRtnAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MixedRtnAmt.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button48.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(365, 184)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(46, 21)
        Me.Button48.TabIndex = 672
        Me.Button48.Text = "Credit"
        Me.Button48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button48.UseVisualStyleBackColor = False
        '
        'CreditRtnamt
        '
        Me.CreditRtnamt.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.CreditRtnamt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CreditRtnamt.FlatAppearance.BorderSize = 0
        Me.CreditRtnamt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.CreditRtnamt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.CreditRtnamt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreditRtnamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditRtnamt.ForeColor = System.Drawing.Color.White
        Me.CreditRtnamt.Location = New System.Drawing.Point(406, 184)
        Me.CreditRtnamt.Name = "CreditRtnamt"
        Me.CreditRtnamt.Size = New System.Drawing.Size(154, 21)
        Me.CreditRtnamt.TabIndex = 671
        Me.CreditRtnamt.Text = "0"
        Me.CreditRtnamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CreditRtnamt.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button50.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(365, 140)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(46, 21)
        Me.Button50.TabIndex = 670
        Me.Button50.Text = "Cash"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button50.UseVisualStyleBackColor = False
        '
        'CashRtnAmt
        '
        Me.CashRtnAmt.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.CashRtnAmt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CashRtnAmt.FlatAppearance.BorderSize = 0
        Me.CashRtnAmt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.CashRtnAmt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.CashRtnAmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CashRtnAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashRtnAmt.ForeColor = System.Drawing.Color.White
        Me.CashRtnAmt.Location = New System.Drawing.Point(406, 140)
        Me.CashRtnAmt.Name = "CashRtnAmt"
        Me.CashRtnAmt.Size = New System.Drawing.Size(154, 21)
        Me.CashRtnAmt.TabIndex = 669
        Me.CashRtnAmt.Text = "0"
        Me.CashRtnAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CashRtnAmt.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button52.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button52.FlatAppearance.BorderSize = 0
        Me.Button52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.White
        Me.Button52.Location = New System.Drawing.Point(159, 184)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(98, 21)
        Me.Button52.TabIndex = 668
        Me.Button52.Text = "Total Nos"
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button52.UseVisualStyleBackColor = False
        '
        'TotalRtnNos
        '
        Me.TotalRtnNos.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.TotalRtnNos.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TotalRtnNos.FlatAppearance.BorderSize = 0
        Me.TotalRtnNos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.TotalRtnNos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.TotalRtnNos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalRtnNos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalRtnNos.ForeColor = System.Drawing.Color.White
        Me.TotalRtnNos.Location = New System.Drawing.Point(257, 184)
        Me.TotalRtnNos.Name = "TotalRtnNos"
        Me.TotalRtnNos.Size = New System.Drawing.Size(107, 21)
        Me.TotalRtnNos.TabIndex = 667
        Me.TotalRtnNos.Text = "0"
        Me.TotalRtnNos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalRtnNos.UseVisualStyleBackColor = False
        '
        'TotalRtnAmt
        '
        Me.TotalRtnAmt.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.TotalRtnAmt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TotalRtnAmt.FlatAppearance.BorderSize = 0
        Me.TotalRtnAmt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.TotalRtnAmt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.TotalRtnAmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalRtnAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TotalRtnAmt.ForeColor = System.Drawing.Color.White
        Me.TotalRtnAmt.Location = New System.Drawing.Point(406, 228)
        Me.TotalRtnAmt.Name = "TotalRtnAmt"
        Me.TotalRtnAmt.Size = New System.Drawing.Size(154, 21)
        Me.TotalRtnAmt.TabIndex = 666
        Me.TotalRtnAmt.Text = "0.00"
        Me.TotalRtnAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalRtnAmt.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button55.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button55.FlatAppearance.BorderSize = 0
        Me.Button55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.White
        Me.Button55.Location = New System.Drawing.Point(61, 140)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(97, 109)
        Me.Button55.TabIndex = 665
        Me.Button55.Text = "Sales Return"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Sienna
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(366, 485)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(45, 21)
        Me.Button41.TabIndex = 694
        Me.Button41.Text = "Total"
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Sienna
        Me.Button42.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(366, 463)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(45, 21)
        Me.Button42.TabIndex = 693
        Me.Button42.Text = "Mixed"
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button42.UseVisualStyleBackColor = False
        '
        'mixedprtn
        '
        Me.mixedprtn.BackColor = System.Drawing.Color.Sienna
        Me.mixedprtn.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.mixedprtn.FlatAppearance.BorderSize = 0
        Me.mixedprtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.mixedprtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.mixedprtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.mixedprtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mixedprtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mixedprtn.ForeColor = System.Drawing.Color.White
        Me.mixedprtn.Location = New System.Drawing.Point(407, 463)
        Me.mixedprtn.Name = "mixedprtn"
        Me.mixedprtn.Size = New System.Drawing.Size(154, 21)
        Me.mixedprtn.TabIndex = 692
        Me.mixedprtn.Text = "0"
        Me.mixedprtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.mixedprtn.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Sienna
        Me.Button44.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(366, 441)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(45, 21)
        Me.Button44.TabIndex = 691
        Me.Button44.Text = "Credit"
        Me.Button44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button44.UseVisualStyleBackColor = False
        '
        'creditprtn
        '
        Me.creditprtn.BackColor = System.Drawing.Color.Sienna
        Me.creditprtn.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.creditprtn.FlatAppearance.BorderSize = 0
        Me.creditprtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.creditprtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.creditprtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.creditprtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.creditprtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.creditprtn.ForeColor = System.Drawing.Color.White
        Me.creditprtn.Location = New System.Drawing.Point(407, 441)
        Me.creditprtn.Name = "creditprtn"
        Me.creditprtn.Size = New System.Drawing.Size(154, 21)
        Me.creditprtn.TabIndex = 690
        Me.creditprtn.Text = "0"
        Me.creditprtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.creditprtn.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.Sienna
        Me.Button56.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button56.FlatAppearance.BorderSize = 0
        Me.Button56.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.White
        Me.Button56.Location = New System.Drawing.Point(366, 397)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(45, 21)
        Me.Button56.TabIndex = 689
        Me.Button56.Text = "Cash"
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button56.UseVisualStyleBackColor = False
        '
        'cashprtn
        '
        Me.cashprtn.BackColor = System.Drawing.Color.Sienna
        Me.cashprtn.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.cashprtn.FlatAppearance.BorderSize = 0
        Me.cashprtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.cashprtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.cashprtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.cashprtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cashprtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cashprtn.ForeColor = System.Drawing.Color.White
        Me.cashprtn.Location = New System.Drawing.Point(407, 397)
        Me.cashprtn.Name = "cashprtn"
        Me.cashprtn.Size = New System.Drawing.Size(154, 21)
        Me.cashprtn.TabIndex = 688
        Me.cashprtn.Text = "0"
        Me.cashprtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cashprtn.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.Sienna
        Me.Button58.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button58.FlatAppearance.BorderSize = 0
        Me.Button58.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button58.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.White
        Me.Button58.Location = New System.Drawing.Point(160, 441)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(98, 21)
        Me.Button58.TabIndex = 687
        Me.Button58.Text = "Total Nos"
        Me.Button58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button58.UseVisualStyleBackColor = False
        '
        'prtnnos
        '
        Me.prtnnos.BackColor = System.Drawing.Color.Sienna
        Me.prtnnos.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.prtnnos.FlatAppearance.BorderSize = 0
        Me.prtnnos.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.prtnnos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.prtnnos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.prtnnos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.prtnnos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.prtnnos.ForeColor = System.Drawing.Color.White
        Me.prtnnos.Location = New System.Drawing.Point(258, 441)
        Me.prtnnos.Name = "prtnnos"
        Me.prtnnos.Size = New System.Drawing.Size(107, 21)
        Me.prtnnos.TabIndex = 686
        Me.prtnnos.Text = "0"
        Me.prtnnos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.prtnnos.UseVisualStyleBackColor = False
        '
        'totalprtn
        '
        Me.totalprtn.BackColor = System.Drawing.Color.Sienna
        Me.totalprtn.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.totalprtn.FlatAppearance.BorderSize = 0
        Me.totalprtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.totalprtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.totalprtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.totalprtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.totalprtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.totalprtn.ForeColor = System.Drawing.Color.White
        Me.totalprtn.Location = New System.Drawing.Point(407, 485)
        Me.totalprtn.Name = "totalprtn"
        Me.totalprtn.Size = New System.Drawing.Size(154, 21)
        Me.totalprtn.TabIndex = 685
        Me.totalprtn.Text = "0.00"
        Me.totalprtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.totalprtn.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Sienna
        Me.Button61.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button61.FlatAppearance.BorderSize = 0
        Me.Button61.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button61.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.White
        Me.Button61.Location = New System.Drawing.Point(61, 397)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(98, 109)
        Me.Button61.TabIndex = 684
        Me.Button61.Text = "Purchase Return"
        Me.Button61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.Purple
        Me.Button62.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.Button62.FlatAppearance.BorderSize = 0
        Me.Button62.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button62.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.Button62.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(158, 526)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(99, 27)
        Me.Button62.TabIndex = 696
        Me.Button62.Text = "Total Nos"
        Me.Button62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button65.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Button65.FlatAppearance.BorderSize = 0
        Me.Button65.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(158, 554)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(98, 27)
        Me.Button65.TabIndex = 698
        Me.Button65.Text = "Total Nos"
        Me.Button65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.DarkGreen
        Me.Button71.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.Button71.FlatAppearance.BorderSize = 0
        Me.Button71.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.Button71.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.Button71.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ForeColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(690, 35)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(126, 21)
        Me.Button71.TabIndex = 713
        Me.Button71.Text = "Non Imported Nos"
        Me.Button71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button71.UseVisualStyleBackColor = False
        '
        'qotnonimpcount
        '
        Me.qotnonimpcount.BackColor = System.Drawing.Color.DarkGreen
        Me.qotnonimpcount.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.qotnonimpcount.FlatAppearance.BorderSize = 0
        Me.qotnonimpcount.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.qotnonimpcount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.qotnonimpcount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.qotnonimpcount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.qotnonimpcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qotnonimpcount.ForeColor = System.Drawing.Color.White
        Me.qotnonimpcount.Location = New System.Drawing.Point(813, 35)
        Me.qotnonimpcount.Name = "qotnonimpcount"
        Me.qotnonimpcount.Size = New System.Drawing.Size(91, 21)
        Me.qotnonimpcount.TabIndex = 712
        Me.qotnonimpcount.Text = "0"
        Me.qotnonimpcount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qotnonimpcount.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.DarkGreen
        Me.Button73.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.Button73.FlatAppearance.BorderSize = 0
        Me.Button73.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.Button73.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.Button73.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.ForeColor = System.Drawing.Color.White
        Me.Button73.Location = New System.Drawing.Point(690, 13)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(126, 21)
        Me.Button73.TabIndex = 711
        Me.Button73.Text = "Imported Nos"
        Me.Button73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button73.UseVisualStyleBackColor = False
        '
        'qotimpcout
        '
        Me.qotimpcout.BackColor = System.Drawing.Color.DarkGreen
        Me.qotimpcout.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.qotimpcout.FlatAppearance.BorderSize = 0
        Me.qotimpcout.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.qotimpcout.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.qotimpcout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.qotimpcout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.qotimpcout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qotimpcout.ForeColor = System.Drawing.Color.White
        Me.qotimpcout.Location = New System.Drawing.Point(813, 13)
        Me.qotimpcout.Name = "qotimpcout"
        Me.qotimpcout.Size = New System.Drawing.Size(91, 21)
        Me.qotimpcout.TabIndex = 710
        Me.qotimpcout.Text = "0"
        Me.qotimpcout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qotimpcout.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.DarkGreen
        Me.Button84.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.Button84.FlatAppearance.BorderSize = 0
        Me.Button84.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.Button84.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.Button84.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.Button84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button84.ForeColor = System.Drawing.Color.White
        Me.Button84.Location = New System.Drawing.Point(592, 13)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(97, 65)
        Me.Button84.TabIndex = 700
        Me.Button84.Text = "Quotation"
        Me.Button84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.SlateGray
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(158, 610)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(98, 27)
        Me.Button24.TabIndex = 807
        Me.Button24.Text = "Total Nos"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.SteelBlue
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.CheckedBackColor = System.Drawing.Color.SteelBlue
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(158, 582)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(99, 27)
        Me.Button28.TabIndex = 805
        Me.Button28.Text = "Total Nos"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.UseVisualStyleBackColor = False
        '
        'journalnos
        '
        Me.journalnos.BackColor = System.Drawing.Color.SlateGray
        Me.journalnos.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.journalnos.FlatAppearance.BorderSize = 0
        Me.journalnos.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.journalnos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.journalnos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.journalnos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.journalnos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.journalnos.ForeColor = System.Drawing.Color.White
        Me.journalnos.Location = New System.Drawing.Point(256, 610)
        Me.journalnos.Name = "journalnos"
        Me.journalnos.Size = New System.Drawing.Size(107, 27)
        Me.journalnos.TabIndex = 804
        Me.journalnos.Text = "0"
        Me.journalnos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.journalnos.UseVisualStyleBackColor = False
        '
        'contranos
        '
        Me.contranos.BackColor = System.Drawing.Color.SteelBlue
        Me.contranos.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.contranos.FlatAppearance.BorderSize = 0
        Me.contranos.FlatAppearance.CheckedBackColor = System.Drawing.Color.SteelBlue
        Me.contranos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.contranos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.contranos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.contranos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.contranos.ForeColor = System.Drawing.Color.White
        Me.contranos.Location = New System.Drawing.Point(257, 582)
        Me.contranos.Name = "contranos"
        Me.contranos.Size = New System.Drawing.Size(106, 27)
        Me.contranos.TabIndex = 803
        Me.contranos.Text = "0"
        Me.contranos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.contranos.UseVisualStyleBackColor = False
        '
        'journalamt
        '
        Me.journalamt.BackColor = System.Drawing.Color.SlateGray
        Me.journalamt.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.journalamt.FlatAppearance.BorderSize = 0
        Me.journalamt.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.journalamt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.journalamt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.journalamt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.journalamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.journalamt.ForeColor = System.Drawing.Color.White
        Me.journalamt.Location = New System.Drawing.Point(364, 610)
        Me.journalamt.Name = "journalamt"
        Me.journalamt.Size = New System.Drawing.Size(197, 27)
        Me.journalamt.TabIndex = 802
        Me.journalamt.Text = "0.00"
        Me.journalamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.journalamt.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.SlateGray
        Me.Button104.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Button104.FlatAppearance.BorderSize = 0
        Me.Button104.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.Button104.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button104.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.Button104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button104.ForeColor = System.Drawing.Color.White
        Me.Button104.Location = New System.Drawing.Point(61, 610)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(96, 27)
        Me.Button104.TabIndex = 801
        Me.Button104.Text = "Journal"
        Me.Button104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button104.UseVisualStyleBackColor = False
        '
        'contratotal
        '
        Me.contratotal.BackColor = System.Drawing.Color.SteelBlue
        Me.contratotal.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.contratotal.FlatAppearance.BorderSize = 0
        Me.contratotal.FlatAppearance.CheckedBackColor = System.Drawing.Color.SteelBlue
        Me.contratotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.contratotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.contratotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.contratotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.contratotal.ForeColor = System.Drawing.Color.White
        Me.contratotal.Location = New System.Drawing.Point(364, 582)
        Me.contratotal.Name = "contratotal"
        Me.contratotal.Size = New System.Drawing.Size(197, 27)
        Me.contratotal.TabIndex = 800
        Me.contratotal.Text = "0.00"
        Me.contratotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.contratotal.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.SteelBlue
        Me.Button106.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button106.FlatAppearance.BorderSize = 0
        Me.Button106.FlatAppearance.CheckedBackColor = System.Drawing.Color.SteelBlue
        Me.Button106.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button106.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.Button106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button106.ForeColor = System.Drawing.Color.White
        Me.Button106.Location = New System.Drawing.Point(61, 582)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(96, 27)
        Me.Button106.TabIndex = 799
        Me.Button106.Text = "Contra"
        Me.Button106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.Coral
        Me.Button108.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.Button108.FlatAppearance.BorderSize = 0
        Me.Button108.FlatAppearance.CheckedBackColor = System.Drawing.Color.Coral
        Me.Button108.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.Button108.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Coral
        Me.Button108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button108.ForeColor = System.Drawing.Color.White
        Me.Button108.Location = New System.Drawing.Point(158, 638)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(99, 27)
        Me.Button108.TabIndex = 812
        Me.Button108.Text = "Total Nos"
        Me.Button108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button108.UseVisualStyleBackColor = False
        '
        'jadvnos
        '
        Me.jadvnos.BackColor = System.Drawing.Color.Coral
        Me.jadvnos.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.jadvnos.FlatAppearance.BorderSize = 0
        Me.jadvnos.FlatAppearance.CheckedBackColor = System.Drawing.Color.Coral
        Me.jadvnos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.jadvnos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Coral
        Me.jadvnos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.jadvnos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.jadvnos.ForeColor = System.Drawing.Color.White
        Me.jadvnos.Location = New System.Drawing.Point(257, 638)
        Me.jadvnos.Name = "jadvnos"
        Me.jadvnos.Size = New System.Drawing.Size(106, 27)
        Me.jadvnos.TabIndex = 811
        Me.jadvnos.Text = "0"
        Me.jadvnos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.jadvnos.UseVisualStyleBackColor = False
        '
        'jadvamt
        '
        Me.jadvamt.BackColor = System.Drawing.Color.Coral
        Me.jadvamt.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.jadvamt.FlatAppearance.BorderSize = 0
        Me.jadvamt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Coral
        Me.jadvamt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.jadvamt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Coral
        Me.jadvamt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.jadvamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.jadvamt.ForeColor = System.Drawing.Color.White
        Me.jadvamt.Location = New System.Drawing.Point(364, 638)
        Me.jadvamt.Name = "jadvamt"
        Me.jadvamt.Size = New System.Drawing.Size(197, 27)
        Me.jadvamt.TabIndex = 810
        Me.jadvamt.Text = "0.00"
        Me.jadvamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.jadvamt.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.Coral
        Me.Button111.FlatAppearance.BorderColor = System.Drawing.Color.Coral
        Me.Button111.FlatAppearance.BorderSize = 0
        Me.Button111.FlatAppearance.CheckedBackColor = System.Drawing.Color.Coral
        Me.Button111.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Coral
        Me.Button111.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Coral
        Me.Button111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button111.ForeColor = System.Drawing.Color.White
        Me.Button111.Location = New System.Drawing.Point(61, 638)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(96, 27)
        Me.Button111.TabIndex = 809
        Me.Button111.Text = "Journal Adv"
        Me.Button111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.CadetBlue
        Me.Button112.FlatAppearance.BorderColor = System.Drawing.Color.CadetBlue
        Me.Button112.FlatAppearance.BorderSize = 0
        Me.Button112.FlatAppearance.CheckedBackColor = System.Drawing.Color.CadetBlue
        Me.Button112.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CadetBlue
        Me.Button112.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CadetBlue
        Me.Button112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button112.ForeColor = System.Drawing.Color.White
        Me.Button112.Location = New System.Drawing.Point(905, 464)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(46, 21)
        Me.Button112.TabIndex = 820
        Me.Button112.Text = "Amt"
        Me.Button112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.CadetBlue
        Me.Button113.FlatAppearance.BorderColor = System.Drawing.Color.CadetBlue
        Me.Button113.FlatAppearance.BorderSize = 0
        Me.Button113.FlatAppearance.CheckedBackColor = System.Drawing.Color.CadetBlue
        Me.Button113.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CadetBlue
        Me.Button113.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CadetBlue
        Me.Button113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button113.ForeColor = System.Drawing.Color.White
        Me.Button113.Location = New System.Drawing.Point(690, 486)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(106, 20)
        Me.Button113.TabIndex = 819
        Me.Button113.Text = "OUT Nos"
        Me.Button113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button113.UseVisualStyleBackColor = False
        '
        'stockoutnos
        '
        Me.stockoutnos.BackColor = System.Drawing.Color.CadetBlue
        Me.stockoutnos.FlatAppearance.BorderColor = System.Drawing.Color.CadetBlue
        Me.stockoutnos.FlatAppearance.BorderSize = 0
        Me.stockoutnos.FlatAppearance.CheckedBackColor = System.Drawing.Color.CadetBlue
        Me.stockoutnos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CadetBlue
        Me.stockoutnos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CadetBlue
        Me.stockoutnos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stockoutnos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stockoutnos.ForeColor = System.Drawing.Color.White
        Me.stockoutnos.Location = New System.Drawing.Point(794, 486)
        Me.stockoutnos.Name = "stockoutnos"
        Me.stockoutnos.Size = New System.Drawing.Size(110, 20)
        Me.stockoutnos.TabIndex = 818
        Me.stockoutnos.Text = "0"
        Me.stockoutnos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stockoutnos.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.CadetBlue
        Me.Button115.FlatAppearance.BorderColor = System.Drawing.Color.CadetBlue
        Me.Button115.FlatAppearance.BorderSize = 0
        Me.Button115.FlatAppearance.CheckedBackColor = System.Drawing.Color.CadetBlue
        Me.Button115.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CadetBlue
        Me.Button115.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CadetBlue
        Me.Button115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button115.ForeColor = System.Drawing.Color.White
        Me.Button115.Location = New System.Drawing.Point(690, 464)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(106, 21)
        Me.Button115.TabIndex = 817
        Me.Button115.Text = "IN Nos"
        Me.Button115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button115.UseVisualStyleBackColor = False
        '
        'stkinnos
        '
        Me.stkinnos.BackColor = System.Drawing.Color.CadetBlue
        Me.stkinnos.FlatAppearance.BorderColor = System.Drawing.Color.CadetBlue
        Me.stkinnos.FlatAppearance.BorderSize = 0
        Me.stkinnos.FlatAppearance.CheckedBackColor = System.Drawing.Color.CadetBlue
        Me.stkinnos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CadetBlue
        Me.stkinnos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CadetBlue
        Me.stkinnos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stkinnos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stkinnos.ForeColor = System.Drawing.Color.White
        Me.stkinnos.Location = New System.Drawing.Point(794, 464)
        Me.stkinnos.Name = "stkinnos"
        Me.stkinnos.Size = New System.Drawing.Size(110, 21)
        Me.stkinnos.TabIndex = 816
        Me.stkinnos.Text = "0"
        Me.stkinnos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stkinnos.UseVisualStyleBackColor = False
        '
        'stkinvalue
        '
        Me.stkinvalue.BackColor = System.Drawing.Color.CadetBlue
        Me.stkinvalue.FlatAppearance.BorderColor = System.Drawing.Color.CadetBlue
        Me.stkinvalue.FlatAppearance.BorderSize = 0
        Me.stkinvalue.FlatAppearance.CheckedBackColor = System.Drawing.Color.CadetBlue
        Me.stkinvalue.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CadetBlue
        Me.stkinvalue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CadetBlue
        Me.stkinvalue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stkinvalue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.stkinvalue.ForeColor = System.Drawing.Color.White
        Me.stkinvalue.Location = New System.Drawing.Point(946, 464)
        Me.stkinvalue.Name = "stkinvalue"
        Me.stkinvalue.Size = New System.Drawing.Size(154, 21)
        Me.stkinvalue.TabIndex = 815
        Me.stkinvalue.Text = "0"
        Me.stkinvalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stkinvalue.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.CadetBlue
        Me.Button118.FlatAppearance.BorderColor = System.Drawing.Color.CadetBlue
        Me.Button118.FlatAppearance.BorderSize = 0
        Me.Button118.FlatAppearance.CheckedBackColor = System.Drawing.Color.CadetBlue
        Me.Button118.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CadetBlue
        Me.Button118.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CadetBlue
        Me.Button118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button118.ForeColor = System.Drawing.Color.White
        Me.Button118.Location = New System.Drawing.Point(592, 464)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(97, 42)
        Me.Button118.TabIndex = 814
        Me.Button118.Text = "Stock Adjustment"
        Me.Button118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.CadetBlue
        Me.Button119.FlatAppearance.BorderColor = System.Drawing.Color.CadetBlue
        Me.Button119.FlatAppearance.BorderSize = 0
        Me.Button119.FlatAppearance.CheckedBackColor = System.Drawing.Color.CadetBlue
        Me.Button119.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CadetBlue
        Me.Button119.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CadetBlue
        Me.Button119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button119.ForeColor = System.Drawing.Color.White
        Me.Button119.Location = New System.Drawing.Point(905, 486)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(46, 20)
        Me.Button119.TabIndex = 822
        Me.Button119.Text = "Amt"
        Me.Button119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button119.UseVisualStyleBackColor = False
        '
        'stockoutval
        '
        Me.stockoutval.BackColor = System.Drawing.Color.CadetBlue
        Me.stockoutval.FlatAppearance.BorderColor = System.Drawing.Color.CadetBlue
        Me.stockoutval.FlatAppearance.BorderSize = 0
        Me.stockoutval.FlatAppearance.CheckedBackColor = System.Drawing.Color.CadetBlue
        Me.stockoutval.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CadetBlue
        Me.stockoutval.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CadetBlue
        Me.stockoutval.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stockoutval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.stockoutval.ForeColor = System.Drawing.Color.White
        Me.stockoutval.Location = New System.Drawing.Point(946, 486)
        Me.stockoutval.Name = "stockoutval"
        Me.stockoutval.Size = New System.Drawing.Size(154, 20)
        Me.stockoutval.TabIndex = 821
        Me.stockoutval.Text = "0"
        Me.stockoutval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stockoutval.UseVisualStyleBackColor = False
        '
        'qottotalamt
        '
        Me.qottotalamt.BackColor = System.Drawing.Color.DarkGreen
        Me.qottotalamt.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.qottotalamt.FlatAppearance.BorderSize = 0
        Me.qottotalamt.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.qottotalamt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.qottotalamt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.qottotalamt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.qottotalamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.qottotalamt.ForeColor = System.Drawing.Color.White
        Me.qottotalamt.Location = New System.Drawing.Point(905, 13)
        Me.qottotalamt.Name = "qottotalamt"
        Me.qottotalamt.Size = New System.Drawing.Size(195, 65)
        Me.qottotalamt.TabIndex = 823
        Me.qottotalamt.Text = "0"
        Me.qottotalamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qottotalamt.UseVisualStyleBackColor = False
        '
        'dntotal
        '
        Me.dntotal.BackColor = System.Drawing.Color.IndianRed
        Me.dntotal.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.dntotal.FlatAppearance.BorderSize = 0
        Me.dntotal.FlatAppearance.CheckedBackColor = System.Drawing.Color.IndianRed
        Me.dntotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.dntotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.dntotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dntotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dntotal.ForeColor = System.Drawing.Color.White
        Me.dntotal.Location = New System.Drawing.Point(905, 87)
        Me.dntotal.Name = "dntotal"
        Me.dntotal.Size = New System.Drawing.Size(195, 65)
        Me.dntotal.TabIndex = 832
        Me.dntotal.Text = "0"
        Me.dntotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.dntotal.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.IndianRed
        Me.Button89.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.Button89.FlatAppearance.BorderSize = 0
        Me.Button89.FlatAppearance.CheckedBackColor = System.Drawing.Color.IndianRed
        Me.Button89.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.Button89.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.ForeColor = System.Drawing.Color.White
        Me.Button89.Location = New System.Drawing.Point(690, 109)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(126, 21)
        Me.Button89.TabIndex = 831
        Me.Button89.Text = "Non Imported Nos"
        Me.Button89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button89.UseVisualStyleBackColor = False
        '
        'dnnonimported
        '
        Me.dnnonimported.BackColor = System.Drawing.Color.IndianRed
        Me.dnnonimported.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.dnnonimported.FlatAppearance.BorderSize = 0
        Me.dnnonimported.FlatAppearance.CheckedBackColor = System.Drawing.Color.IndianRed
        Me.dnnonimported.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.dnnonimported.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.dnnonimported.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dnnonimported.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dnnonimported.ForeColor = System.Drawing.Color.White
        Me.dnnonimported.Location = New System.Drawing.Point(813, 109)
        Me.dnnonimported.Name = "dnnonimported"
        Me.dnnonimported.Size = New System.Drawing.Size(91, 21)
        Me.dnnonimported.TabIndex = 830
        Me.dnnonimported.Text = "0"
        Me.dnnonimported.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.dnnonimported.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.IndianRed
        Me.Button96.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.Button96.FlatAppearance.BorderSize = 0
        Me.Button96.FlatAppearance.CheckedBackColor = System.Drawing.Color.IndianRed
        Me.Button96.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.Button96.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.ForeColor = System.Drawing.Color.White
        Me.Button96.Location = New System.Drawing.Point(690, 87)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(126, 21)
        Me.Button96.TabIndex = 829
        Me.Button96.Text = "Imported Nos"
        Me.Button96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button96.UseVisualStyleBackColor = False
        '
        'dnimported
        '
        Me.dnimported.BackColor = System.Drawing.Color.IndianRed
        Me.dnimported.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.dnimported.FlatAppearance.BorderSize = 0
        Me.dnimported.FlatAppearance.CheckedBackColor = System.Drawing.Color.IndianRed
        Me.dnimported.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.dnimported.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.dnimported.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dnimported.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dnimported.ForeColor = System.Drawing.Color.White
        Me.dnimported.Location = New System.Drawing.Point(813, 87)
        Me.dnimported.Name = "dnimported"
        Me.dnimported.Size = New System.Drawing.Size(91, 21)
        Me.dnimported.TabIndex = 828
        Me.dnimported.Text = "0"
        Me.dnimported.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.dnimported.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.IndianRed
        Me.Button120.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.Button120.FlatAppearance.BorderSize = 0
        Me.Button120.FlatAppearance.CheckedBackColor = System.Drawing.Color.IndianRed
        Me.Button120.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.Button120.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button120.ForeColor = System.Drawing.Color.White
        Me.Button120.Location = New System.Drawing.Point(592, 87)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(97, 65)
        Me.Button120.TabIndex = 827
        Me.Button120.Text = "Delivery Note"
        Me.Button120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button120.UseVisualStyleBackColor = False
        '
        'rntotal
        '
        Me.rntotal.BackColor = System.Drawing.Color.DimGray
        Me.rntotal.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.rntotal.FlatAppearance.BorderSize = 0
        Me.rntotal.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.rntotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.rntotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.rntotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rntotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rntotal.ForeColor = System.Drawing.Color.White
    End Sub
End Class
