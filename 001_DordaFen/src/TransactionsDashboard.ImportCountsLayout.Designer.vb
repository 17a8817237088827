Partial Class TransactionsDashboard
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeImportCountsLayout()
        '
        'Button13
        '
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(159, 13)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(204, 10)
        Me.Button13.TabIndex = 910
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Peru
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(159, 112)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(204, 10)
        Me.Button15.TabIndex = 911
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(365, 162)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(46, 21)
        Me.Button17.TabIndex = 913
        Me.Button17.Text = "Bank"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'BankRtnAmt
        '
        Me.BankRtnAmt.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BankRtnAmt.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.BankRtnAmt.FlatAppearance.BorderSize = 0
        Me.BankRtnAmt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.BankRtnAmt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.BankRtnAmt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.BankRtnAmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BankRtnAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankRtnAmt.ForeColor = System.Drawing.Color.White
        Me.BankRtnAmt.Location = New System.Drawing.Point(406, 162)
        Me.BankRtnAmt.Name = "BankRtnAmt"
        Me.BankRtnAmt.Size = New System.Drawing.Size(154, 21)
        Me.BankRtnAmt.TabIndex = 912
        Me.BankRtnAmt.Text = "0"
        Me.BankRtnAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BankRtnAmt.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Brown
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(366, 290)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(46, 21)
        Me.Button19.TabIndex = 915
        Me.Button19.Text = "Bank"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'bankpuramt
        '
        Me.bankpuramt.BackColor = System.Drawing.Color.Brown
        Me.bankpuramt.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.bankpuramt.FlatAppearance.BorderSize = 0
        Me.bankpuramt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.bankpuramt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.bankpuramt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.bankpuramt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bankpuramt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bankpuramt.ForeColor = System.Drawing.Color.White
        Me.bankpuramt.Location = New System.Drawing.Point(407, 290)
        Me.bankpuramt.Name = "bankpuramt"
        Me.bankpuramt.Size = New System.Drawing.Size(154, 21)
        Me.bankpuramt.TabIndex = 914
        Me.bankpuramt.Text = "0"
        Me.bankpuramt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bankpuramt.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Sienna
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(366, 419)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(46, 21)
        Me.Button22.TabIndex = 917
        Me.Button22.Text = "Bank"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.UseVisualStyleBackColor = False
        '
        'bankprtn
        '
        Me.bankprtn.BackColor = System.Drawing.Color.Sienna
        Me.bankprtn.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.bankprtn.FlatAppearance.BorderSize = 0
        Me.bankprtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.bankprtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.bankprtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.bankprtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bankprtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bankprtn.ForeColor = System.Drawing.Color.White
        Me.bankprtn.Location = New System.Drawing.Point(407, 419)
        Me.bankprtn.Name = "bankprtn"
        Me.bankprtn.Size = New System.Drawing.Size(154, 21)
        Me.bankprtn.TabIndex = 916
        Me.bankprtn.Text = "0"
        Me.bankprtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bankprtn.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.DarkGreen
        Me.Button38.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(690, 57)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(126, 21)
        Me.Button38.TabIndex = 919
        Me.Button38.Text = "Partially Imported Nos"
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.UseVisualStyleBackColor = False
        '
        'qotpartiallyimpcount
        '
        Me.qotpartiallyimpcount.BackColor = System.Drawing.Color.DarkGreen
        Me.qotpartiallyimpcount.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.qotpartiallyimpcount.FlatAppearance.BorderSize = 0
        Me.qotpartiallyimpcount.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkGreen
        Me.qotpartiallyimpcount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.qotpartiallyimpcount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.qotpartiallyimpcount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.qotpartiallyimpcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qotpartiallyimpcount.ForeColor = System.Drawing.Color.White
        Me.qotpartiallyimpcount.Location = New System.Drawing.Point(813, 57)
        Me.qotpartiallyimpcount.Name = "qotpartiallyimpcount"
        Me.qotpartiallyimpcount.Size = New System.Drawing.Size(91, 21)
        Me.qotpartiallyimpcount.TabIndex = 918
        Me.qotpartiallyimpcount.Text = "0"
        Me.qotpartiallyimpcount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qotpartiallyimpcount.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.IndianRed
        Me.Button45.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatAppearance.CheckedBackColor = System.Drawing.Color.IndianRed
        Me.Button45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(690, 131)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(126, 21)
        Me.Button45.TabIndex = 923
        Me.Button45.Text = "Partially Imported Nos"
        Me.Button45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button45.UseVisualStyleBackColor = False
        '
        'dnpartiallyimp
        '
        Me.dnpartiallyimp.BackColor = System.Drawing.Color.IndianRed
        Me.dnpartiallyimp.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.dnpartiallyimp.FlatAppearance.BorderSize = 0
        Me.dnpartiallyimp.FlatAppearance.CheckedBackColor = System.Drawing.Color.IndianRed
        Me.dnpartiallyimp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.dnpartiallyimp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.dnpartiallyimp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dnpartiallyimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dnpartiallyimp.ForeColor = System.Drawing.Color.White
        Me.dnpartiallyimp.Location = New System.Drawing.Point(813, 131)
        Me.dnpartiallyimp.Name = "dnpartiallyimp"
        Me.dnpartiallyimp.Size = New System.Drawing.Size(91, 21)
        Me.dnpartiallyimp.TabIndex = 922
        Me.dnpartiallyimp.Text = "0"
        Me.dnpartiallyimp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.dnpartiallyimp.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.DimGray
        Me.Button53.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(690, 205)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(126, 21)
        Me.Button53.TabIndex = 927
        Me.Button53.Text = "Partially Imported Nos"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button53.UseVisualStyleBackColor = False
        '
        'partiallyimprn
        '
        Me.partiallyimprn.BackColor = System.Drawing.Color.DimGray
        Me.partiallyimprn.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.partiallyimprn.FlatAppearance.BorderSize = 0
        Me.partiallyimprn.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.partiallyimprn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.partiallyimprn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.partiallyimprn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.partiallyimprn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partiallyimprn.ForeColor = System.Drawing.Color.White
        Me.partiallyimprn.Location = New System.Drawing.Point(813, 205)
        Me.partiallyimprn.Name = "partiallyimprn"
        Me.partiallyimprn.Size = New System.Drawing.Size(91, 21)
        Me.partiallyimprn.TabIndex = 926
        Me.partiallyimprn.Text = "0"
        Me.partiallyimprn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.partiallyimprn.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Button60.FlatAppearance.BorderColor = System.Drawing.Color.MediumVioletRed
        Me.Button60.FlatAppearance.BorderSize = 0
        Me.Button60.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button60.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button60.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(690, 280)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(126, 21)
        Me.Button60.TabIndex = 931
        Me.Button60.Text = "Partially Imported Nos"
        Me.Button60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button60.UseVisualStyleBackColor = False
        '
        'popartial
        '
        Me.popartial.BackColor = System.Drawing.Color.MediumVioletRed
        Me.popartial.FlatAppearance.BorderColor = System.Drawing.Color.MediumVioletRed
        Me.popartial.FlatAppearance.BorderSize = 0
        Me.popartial.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumVioletRed
        Me.popartial.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumVioletRed
        Me.popartial.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumVioletRed
        Me.popartial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.popartial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popartial.ForeColor = System.Drawing.Color.White
        Me.popartial.Location = New System.Drawing.Point(813, 280)
        Me.popartial.Name = "popartial"
        Me.popartial.Size = New System.Drawing.Size(91, 21)
        Me.popartial.TabIndex = 930
        Me.popartial.Text = "0"
        Me.popartial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.popartial.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.Navy
        Me.Button110.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button110.FlatAppearance.BorderSize = 0
        Me.Button110.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.Button110.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.Button110.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Navy
        Me.Button110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button110.ForeColor = System.Drawing.Color.White
        Me.Button110.Location = New System.Drawing.Point(690, 357)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(126, 21)
        Me.Button110.TabIndex = 935
        Me.Button110.Text = "Partially Imported Nos"
        Me.Button110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button110.UseVisualStyleBackColor = False
        '
        'sopartimp
        '
        Me.sopartimp.BackColor = System.Drawing.Color.Navy
        Me.sopartimp.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.sopartimp.FlatAppearance.BorderSize = 0
        Me.sopartimp.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.sopartimp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.sopartimp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Navy
        Me.sopartimp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sopartimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sopartimp.ForeColor = System.Drawing.Color.White
        Me.sopartimp.Location = New System.Drawing.Point(813, 357)
        Me.sopartimp.Name = "sopartimp"
        Me.sopartimp.Size = New System.Drawing.Size(91, 21)
        Me.sopartimp.TabIndex = 934
        Me.sopartimp.Text = "0"
        Me.sopartimp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sopartimp.UseVisualStyleBackColor = False
        '
        'Button174
        '
        Me.Button174.BackColor = System.Drawing.Color.SlateGray
        Me.Button174.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Button174.FlatAppearance.BorderSize = 0
        Me.Button174.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.Button174.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button174.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.Button174.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button174.ForeColor = System.Drawing.Color.White
        Me.Button174.Location = New System.Drawing.Point(690, 432)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(126, 21)
        Me.Button174.TabIndex = 939
        Me.Button174.Text = "Partially Imported Nos"
        Me.Button174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button174.UseVisualStyleBackColor = False
        '
        'jcpat
        '
        Me.jcpat.BackColor = System.Drawing.Color.SlateGray
        Me.jcpat.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.jcpat.FlatAppearance.BorderSize = 0
        Me.jcpat.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.jcpat.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.jcpat.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.jcpat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.jcpat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jcpat.ForeColor = System.Drawing.Color.White
        Me.jcpat.Location = New System.Drawing.Point(813, 432)
        Me.jcpat.Name = "jcpat"
        Me.jcpat.Size = New System.Drawing.Size(91, 21)
        Me.jcpat.TabIndex = 938
        Me.jcpat.Text = "0"
        Me.jcpat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.jcpat.UseVisualStyleBackColor = False
        '
        'stkinbt
        '
        Me.stkinbt.Location = New System.Drawing.Point(12, 515)
        Me.stkinbt.Name = "stkinbt"
        Me.stkinbt.Size = New System.Drawing.Size(95, 23)
        Me.stkinbt.TabIndex = 640
        Me.stkinbt.Text = "stkin"
        Me.stkinbt.UseVisualStyleBackColor = True
        '
        'productionbtn
        '
        Me.productionbtn.Location = New System.Drawing.Point(12, 544)
        Me.productionbtn.Name = "productionbtn"
        Me.productionbtn.Size = New System.Drawing.Size(95, 23)
        Me.productionbtn.TabIndex = 641
        Me.productionbtn.Text = "production"
        Me.productionbtn.UseVisualStyleBackColor = True
        '
        'TransactionsDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1295, 681)
        Me.Controls.Add(Me.Button174)
        Me.Controls.Add(Me.jcpat)
        Me.Controls.Add(Me.Button110)
        Me.Controls.Add(Me.sopartimp)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.popartial)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.partiallyimprn)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.dnpartiallyimp)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.qotpartiallyimpcount)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.bankprtn)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.bankpuramt)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.BankRtnAmt)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.SalesBankValue)
        Me.Controls.Add(Me.Button170)
        Me.Controls.Add(Me.Button169)
        Me.Controls.Add(Me.Button168)
        Me.Controls.Add(Me.Button167)
        Me.Controls.Add(Me.Button166)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button162)
        Me.Controls.Add(Me.Button163)
        Me.Controls.Add(Me.Button164)
        Me.Controls.Add(Me.Button165)
        Me.Controls.Add(Me.Button153)
        Me.Controls.Add(Me.Button154)
        Me.Controls.Add(Me.Button155)
        Me.Controls.Add(Me.Button156)
        Me.Controls.Add(Me.Button157)
        Me.Controls.Add(Me.Button158)
        Me.Controls.Add(Me.Button159)
        Me.Controls.Add(Me.Button160)
        Me.Controls.Add(Me.Button161)
        Me.Controls.Add(Me.Button148)
        Me.Controls.Add(Me.Button149)
        Me.Controls.Add(Me.Button150)
        Me.Controls.Add(Me.Button151)
        Me.Controls.Add(Me.Button152)
        Me.Controls.Add(Me.Button139)
        Me.Controls.Add(Me.productioncount)
        Me.Controls.Add(Me.Button147)
        Me.Controls.Add(Me.Button140)
        Me.Controls.Add(Me.Button143)
        Me.Controls.Add(Me.Button144)
        Me.Controls.Add(Me.Button145)
        Me.Controls.Add(Me.Button146)
        Me.Controls.Add(Me.jctotal)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.jcnoimp)
        Me.Controls.Add(Me.Button135)
        Me.Controls.Add(Me.jcimp)
        Me.Controls.Add(Me.Button137)
        Me.Controls.Add(Me.sototal)
        Me.Controls.Add(Me.Button95)
        Me.Controls.Add(Me.sononimp)
        Me.Controls.Add(Me.Button131)
        Me.Controls.Add(Me.soimp)
        Me.Controls.Add(Me.Button133)
        Me.Controls.Add(Me.pototal)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.pononimp)
        Me.Controls.Add(Me.Button127)
        Me.Controls.Add(Me.poimported)
        Me.Controls.Add(Me.Button129)
        Me.Controls.Add(Me.rntotal)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.nonimprn)
        Me.Controls.Add(Me.Button122)
        Me.Controls.Add(Me.importedrn)
        Me.Controls.Add(Me.Button124)
        Me.Controls.Add(Me.dntotal)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.dnnonimported)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.dnimported)
        Me.Controls.Add(Me.Button120)
        Me.Controls.Add(Me.qottotalamt)
        Me.Controls.Add(Me.Button119)
        Me.Controls.Add(Me.stockoutval)
        Me.Controls.Add(Me.Button112)
        Me.Controls.Add(Me.Button113)
        Me.Controls.Add(Me.stockoutnos)
        Me.Controls.Add(Me.Button115)
        Me.Controls.Add(Me.stkinnos)
        Me.Controls.Add(Me.stkinvalue)
        Me.Controls.Add(Me.Button118)
        Me.Controls.Add(Me.Button108)
        Me.Controls.Add(Me.jadvnos)
        Me.Controls.Add(Me.jadvamt)
        Me.Controls.Add(Me.Button111)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.journalnos)
        Me.Controls.Add(Me.contranos)
        Me.Controls.Add(Me.journalamt)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.contratotal)
        Me.Controls.Add(Me.Button106)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.qotnonimpcount)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.qotimpcout)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.mixedprtn)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.creditprtn)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.cashprtn)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.prtnnos)
        Me.Controls.Add(Me.totalprtn)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.MixedRtnAmt)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.CreditRtnamt)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.CashRtnAmt)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.TotalRtnNos)
        Me.Controls.Add(Me.TotalRtnAmt)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.mixedpuramt)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.creditpuramt)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.cashpurchamt)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.salespartiallyimpcount)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.salesnonimpcount)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.SalesImportedNos)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.MixedSalesValTxt)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.CreditSalesValTxt)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.SalesImportedAmt)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.StartDate)
        Me.Controls.Add(Me.EndDate)
        Me.Controls.Add(Me.PaymentCount)
        Me.Controls.Add(Me.ReceiptCount)
        Me.Controls.Add(Me.PurchaseCount)
        Me.Controls.Add(Me.SalesCount)
        Me.Controls.Add(Me.DashPayment)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.DashReceipt)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.totalpuramt)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.DashSales)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TransactionsDashboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
