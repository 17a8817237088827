Partial Class TransactionsDashboard
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeOrdersLayout()
        Me.rntotal.Location = New System.Drawing.Point(905, 161)
        Me.rntotal.Name = "rntotal"
        Me.rntotal.Size = New System.Drawing.Size(195, 65)
        Me.rntotal.TabIndex = 841
        Me.rntotal.Text = "0"
        Me.rntotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rntotal.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.DimGray
        Me.Button79.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button79.FlatAppearance.BorderSize = 0
        Me.Button79.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.Button79.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.Button79.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.ForeColor = System.Drawing.Color.White
        Me.Button79.Location = New System.Drawing.Point(690, 183)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(126, 21)
        Me.Button79.TabIndex = 840
        Me.Button79.Text = "Non Imported Nos"
        Me.Button79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button79.UseVisualStyleBackColor = False
        '
        'nonimprn
        '
        Me.nonimprn.BackColor = System.Drawing.Color.DimGray
        Me.nonimprn.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.nonimprn.FlatAppearance.BorderSize = 0
        Me.nonimprn.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.nonimprn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.nonimprn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.nonimprn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nonimprn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nonimprn.ForeColor = System.Drawing.Color.White
        Me.nonimprn.Location = New System.Drawing.Point(813, 183)
        Me.nonimprn.Name = "nonimprn"
        Me.nonimprn.Size = New System.Drawing.Size(91, 21)
        Me.nonimprn.TabIndex = 839
        Me.nonimprn.Text = "0"
        Me.nonimprn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.nonimprn.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.DimGray
        Me.Button122.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button122.FlatAppearance.BorderSize = 0
        Me.Button122.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.Button122.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.Button122.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Button122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button122.ForeColor = System.Drawing.Color.White
        Me.Button122.Location = New System.Drawing.Point(690, 161)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(126, 21)
        Me.Button122.TabIndex = 838
        Me.Button122.Text = "Imported Nos"
        Me.Button122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button122.UseVisualStyleBackColor = False
        '
        'importedrn
        '
        Me.importedrn.BackColor = System.Drawing.Color.DimGray
        Me.importedrn.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.importedrn.FlatAppearance.BorderSize = 0
        Me.importedrn.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.importedrn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.importedrn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.importedrn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.importedrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.importedrn.ForeColor = System.Drawing.Color.White
        Me.importedrn.Location = New System.Drawing.Point(813, 161)
        Me.importedrn.Name = "importedrn"
        Me.importedrn.Size = New System.Drawing.Size(91, 21)
        Me.importedrn.TabIndex = 837
        Me.importedrn.Text = "0"
        Me.importedrn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.importedrn.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.DimGray
        Me.Button124.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button124.FlatAppearance.BorderSize = 0
        Me.Button124.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.Button124.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.Button124.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Button124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button124.ForeColor = System.Drawing.Color.White
        Me.Button124.Location = New System.Drawing.Point(592, 161)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(97, 65)
        Me.Button124.TabIndex = 836
        Me.Button124.Text = "Receipt Note"
        Me.Button124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button124.UseVisualStyleBackColor = False
        '
        'pototal
        '
        Me.pototal.BackColor = System.Drawing.Color.MediumVioletRed
        Me.pototal.FlatAppearance.BorderColor = System.Drawing.Color.MediumVioletRed
        Me.pototal.FlatAppearance.BorderSize = 0
        Me.pototal.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumVioletRed
        Me.pototal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumVioletRed
        Me.pototal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumVioletRed
        Me.pototal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pototal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.pototal.ForeColor = System.Drawing.Color.White
        Me.pototal.Location = New System.Drawing.Point(905, 236)
        Me.pototal.Name = "pototal"
        Me.pototal.Size = New System.Drawing.Size(195, 65)
        Me.pototal.TabIndex = 850
        Me.pototal.Text = "0"
        Me.pototal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pototal.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Button88.FlatAppearance.BorderColor = System.Drawing.Color.MediumVioletRed
        Me.Button88.FlatAppearance.BorderSize = 0
        Me.Button88.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button88.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button88.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.ForeColor = System.Drawing.Color.White
        Me.Button88.Location = New System.Drawing.Point(690, 258)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(126, 21)
        Me.Button88.TabIndex = 849
        Me.Button88.Text = "Non Imported Nos"
        Me.Button88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button88.UseVisualStyleBackColor = False
        '
        'pononimp
        '
        Me.pononimp.BackColor = System.Drawing.Color.MediumVioletRed
        Me.pononimp.FlatAppearance.BorderColor = System.Drawing.Color.MediumVioletRed
        Me.pononimp.FlatAppearance.BorderSize = 0
        Me.pononimp.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumVioletRed
        Me.pononimp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumVioletRed
        Me.pononimp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumVioletRed
        Me.pononimp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pononimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pononimp.ForeColor = System.Drawing.Color.White
        Me.pononimp.Location = New System.Drawing.Point(813, 258)
        Me.pononimp.Name = "pononimp"
        Me.pononimp.Size = New System.Drawing.Size(91, 21)
        Me.pononimp.TabIndex = 848
        Me.pononimp.Text = "0"
        Me.pononimp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pononimp.UseVisualStyleBackColor = False
        '
        'Button127
        '
        Me.Button127.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Button127.FlatAppearance.BorderColor = System.Drawing.Color.MediumVioletRed
        Me.Button127.FlatAppearance.BorderSize = 0
        Me.Button127.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button127.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button127.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button127.ForeColor = System.Drawing.Color.White
        Me.Button127.Location = New System.Drawing.Point(690, 236)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(126, 21)
        Me.Button127.TabIndex = 847
        Me.Button127.Text = "Imported Nos"
        Me.Button127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button127.UseVisualStyleBackColor = False
        '
        'poimported
        '
        Me.poimported.BackColor = System.Drawing.Color.MediumVioletRed
        Me.poimported.FlatAppearance.BorderColor = System.Drawing.Color.MediumVioletRed
        Me.poimported.FlatAppearance.BorderSize = 0
        Me.poimported.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumVioletRed
        Me.poimported.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumVioletRed
        Me.poimported.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumVioletRed
        Me.poimported.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.poimported.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.poimported.ForeColor = System.Drawing.Color.White
        Me.poimported.Location = New System.Drawing.Point(813, 236)
        Me.poimported.Name = "poimported"
        Me.poimported.Size = New System.Drawing.Size(91, 21)
        Me.poimported.TabIndex = 846
        Me.poimported.Text = "0"
        Me.poimported.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.poimported.UseVisualStyleBackColor = False
        '
        'Button129
        '
        Me.Button129.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Button129.FlatAppearance.BorderColor = System.Drawing.Color.MediumVioletRed
        Me.Button129.FlatAppearance.BorderSize = 0
        Me.Button129.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button129.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button129.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumVioletRed
        Me.Button129.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button129.ForeColor = System.Drawing.Color.White
        Me.Button129.Location = New System.Drawing.Point(592, 236)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(97, 65)
        Me.Button129.TabIndex = 845
        Me.Button129.Text = "Purchase Order"
        Me.Button129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button129.UseVisualStyleBackColor = False
        '
        'sototal
        '
        Me.sototal.BackColor = System.Drawing.Color.Navy
        Me.sototal.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.sototal.FlatAppearance.BorderSize = 0
        Me.sototal.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.sototal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.sototal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Navy
        Me.sototal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sototal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.sototal.ForeColor = System.Drawing.Color.White
        Me.sototal.Location = New System.Drawing.Point(905, 313)
        Me.sototal.Name = "sototal"
        Me.sototal.Size = New System.Drawing.Size(195, 65)
        Me.sototal.TabIndex = 859
        Me.sototal.Text = "0"
        Me.sototal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sototal.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.Navy
        Me.Button95.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button95.FlatAppearance.BorderSize = 0
        Me.Button95.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.Button95.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.Button95.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Navy
        Me.Button95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.ForeColor = System.Drawing.Color.White
        Me.Button95.Location = New System.Drawing.Point(690, 335)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(126, 21)
        Me.Button95.TabIndex = 858
        Me.Button95.Text = "Non Imported Nos"
        Me.Button95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button95.UseVisualStyleBackColor = False
        '
        'sononimp
        '
        Me.sononimp.BackColor = System.Drawing.Color.Navy
        Me.sononimp.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.sononimp.FlatAppearance.BorderSize = 0
        Me.sononimp.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.sononimp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.sononimp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Navy
        Me.sononimp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sononimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sononimp.ForeColor = System.Drawing.Color.White
        Me.sononimp.Location = New System.Drawing.Point(813, 335)
        Me.sononimp.Name = "sononimp"
        Me.sononimp.Size = New System.Drawing.Size(91, 21)
        Me.sononimp.TabIndex = 857
        Me.sononimp.Text = "0"
        Me.sononimp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sononimp.UseVisualStyleBackColor = False
        '
        'Button131
        '
        Me.Button131.BackColor = System.Drawing.Color.Navy
        Me.Button131.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button131.FlatAppearance.BorderSize = 0
        Me.Button131.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.Button131.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.Button131.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Navy
        Me.Button131.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button131.ForeColor = System.Drawing.Color.White
        Me.Button131.Location = New System.Drawing.Point(690, 313)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(126, 21)
        Me.Button131.TabIndex = 856
        Me.Button131.Text = "Imported Nos"
        Me.Button131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button131.UseVisualStyleBackColor = False
        '
        'soimp
        '
        Me.soimp.BackColor = System.Drawing.Color.Navy
        Me.soimp.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.soimp.FlatAppearance.BorderSize = 0
        Me.soimp.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.soimp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.soimp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Navy
        Me.soimp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.soimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soimp.ForeColor = System.Drawing.Color.White
        Me.soimp.Location = New System.Drawing.Point(813, 313)
        Me.soimp.Name = "soimp"
        Me.soimp.Size = New System.Drawing.Size(91, 21)
        Me.soimp.TabIndex = 855
        Me.soimp.Text = "0"
        Me.soimp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.soimp.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.Color.Navy
        Me.Button133.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button133.FlatAppearance.BorderSize = 0
        Me.Button133.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.Button133.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.Button133.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Navy
        Me.Button133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button133.ForeColor = System.Drawing.Color.White
        Me.Button133.Location = New System.Drawing.Point(592, 313)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(97, 65)
        Me.Button133.TabIndex = 854
        Me.Button133.Text = "Sales Order"
        Me.Button133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button133.UseVisualStyleBackColor = False
        '
        'jctotal
        '
        Me.jctotal.BackColor = System.Drawing.Color.SlateGray
        Me.jctotal.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.jctotal.FlatAppearance.BorderSize = 0
        Me.jctotal.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.jctotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.jctotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.jctotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.jctotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.jctotal.ForeColor = System.Drawing.Color.White
        Me.jctotal.Location = New System.Drawing.Point(905, 388)
        Me.jctotal.Name = "jctotal"
        Me.jctotal.Size = New System.Drawing.Size(195, 65)
        Me.jctotal.TabIndex = 868
        Me.jctotal.Text = "0"
        Me.jctotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.jctotal.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.SlateGray
        Me.Button102.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Button102.FlatAppearance.BorderSize = 0
        Me.Button102.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.Button102.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button102.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.Button102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button102.ForeColor = System.Drawing.Color.White
        Me.Button102.Location = New System.Drawing.Point(690, 410)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(126, 21)
        Me.Button102.TabIndex = 867
        Me.Button102.Text = "Non Imported Nos"
        Me.Button102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button102.UseVisualStyleBackColor = False
        '
        'jcnoimp
        '
        Me.jcnoimp.BackColor = System.Drawing.Color.SlateGray
        Me.jcnoimp.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.jcnoimp.FlatAppearance.BorderSize = 0
        Me.jcnoimp.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.jcnoimp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.jcnoimp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.jcnoimp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.jcnoimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jcnoimp.ForeColor = System.Drawing.Color.White
        Me.jcnoimp.Location = New System.Drawing.Point(813, 410)
        Me.jcnoimp.Name = "jcnoimp"
        Me.jcnoimp.Size = New System.Drawing.Size(91, 21)
        Me.jcnoimp.TabIndex = 866
        Me.jcnoimp.Text = "0"
        Me.jcnoimp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.jcnoimp.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.SlateGray
        Me.Button135.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Button135.FlatAppearance.BorderSize = 0
        Me.Button135.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.Button135.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button135.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.Button135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button135.ForeColor = System.Drawing.Color.White
        Me.Button135.Location = New System.Drawing.Point(690, 388)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(126, 21)
        Me.Button135.TabIndex = 865
        Me.Button135.Text = "Imported Nos"
        Me.Button135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button135.UseVisualStyleBackColor = False
        '
        'jcimp
        '
        Me.jcimp.BackColor = System.Drawing.Color.SlateGray
        Me.jcimp.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.jcimp.FlatAppearance.BorderSize = 0
        Me.jcimp.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.jcimp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.jcimp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.jcimp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.jcimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jcimp.ForeColor = System.Drawing.Color.White
        Me.jcimp.Location = New System.Drawing.Point(813, 388)
        Me.jcimp.Name = "jcimp"
        Me.jcimp.Size = New System.Drawing.Size(91, 21)
        Me.jcimp.TabIndex = 864
        Me.jcimp.Text = "0"
        Me.jcimp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.jcimp.UseVisualStyleBackColor = False
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.SlateGray
        Me.Button137.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.Button137.FlatAppearance.BorderSize = 0
        Me.Button137.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateGray
        Me.Button137.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button137.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateGray
        Me.Button137.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button137.ForeColor = System.Drawing.Color.White
        Me.Button137.Location = New System.Drawing.Point(592, 388)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(97, 65)
        Me.Button137.TabIndex = 863
        Me.Button137.Text = "JobCard"
        Me.Button137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Button140
        '
        Me.Button140.BackColor = System.Drawing.Color.ForestGreen
        Me.Button140.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button140.FlatAppearance.BorderSize = 0
        Me.Button140.FlatAppearance.CheckedBackColor = System.Drawing.Color.ForestGreen
        Me.Button140.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button140.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button140.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button140.ForeColor = System.Drawing.Color.White
        Me.Button140.Location = New System.Drawing.Point(905, 622)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(46, 21)
        Me.Button140.TabIndex = 878
        Me.Button140.Text = "Amt"
        Me.Button140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button140.UseVisualStyleBackColor = False
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.Color.ForestGreen
        Me.Button143.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button143.FlatAppearance.BorderSize = 0
        Me.Button143.FlatAppearance.CheckedBackColor = System.Drawing.Color.ForestGreen
        Me.Button143.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button143.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button143.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button143.ForeColor = System.Drawing.Color.White
        Me.Button143.Location = New System.Drawing.Point(690, 622)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(106, 21)
        Me.Button143.TabIndex = 875
        Me.Button143.Text = "Total Nos"
        Me.Button143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button143.UseVisualStyleBackColor = False
        '
        'Button144
        '
        Me.Button144.BackColor = System.Drawing.Color.ForestGreen
        Me.Button144.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button144.FlatAppearance.BorderSize = 0
        Me.Button144.FlatAppearance.CheckedBackColor = System.Drawing.Color.ForestGreen
        Me.Button144.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button144.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button144.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button144.ForeColor = System.Drawing.Color.White
        Me.Button144.Location = New System.Drawing.Point(794, 622)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(110, 21)
        Me.Button144.TabIndex = 874
        Me.Button144.Text = "0"
        Me.Button144.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button144.UseVisualStyleBackColor = False
        '
        'Button145
        '
        Me.Button145.BackColor = System.Drawing.Color.ForestGreen
        Me.Button145.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button145.FlatAppearance.BorderSize = 0
        Me.Button145.FlatAppearance.CheckedBackColor = System.Drawing.Color.ForestGreen
        Me.Button145.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button145.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button145.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button145.ForeColor = System.Drawing.Color.White
        Me.Button145.Location = New System.Drawing.Point(946, 622)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(154, 21)
        Me.Button145.TabIndex = 873
        Me.Button145.Text = "COMING SOON"
        Me.Button145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button145.UseVisualStyleBackColor = False
        '
        'Button146
        '
        Me.Button146.BackColor = System.Drawing.Color.ForestGreen
        Me.Button146.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button146.FlatAppearance.BorderSize = 0
        Me.Button146.FlatAppearance.CheckedBackColor = System.Drawing.Color.ForestGreen
        Me.Button146.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button146.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button146.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button146.ForeColor = System.Drawing.Color.White
        Me.Button146.Location = New System.Drawing.Point(592, 622)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(97, 21)
        Me.Button146.TabIndex = 872
        Me.Button146.Text = "S-Transfer"
        Me.Button146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button146.UseVisualStyleBackColor = False
        '
        'Button139
        '
        Me.Button139.BackColor = System.Drawing.Color.IndianRed
        Me.Button139.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.Button139.FlatAppearance.BorderSize = 0
        Me.Button139.FlatAppearance.CheckedBackColor = System.Drawing.Color.IndianRed
        Me.Button139.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.Button139.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button139.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button139.ForeColor = System.Drawing.Color.White
        Me.Button139.Location = New System.Drawing.Point(690, 591)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(106, 21)
        Me.Button139.TabIndex = 882
        Me.Button139.Text = "Total Nos"
        Me.Button139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button139.UseVisualStyleBackColor = False
        '
        'productioncount
        '
        Me.productioncount.BackColor = System.Drawing.Color.IndianRed
        Me.productioncount.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.productioncount.FlatAppearance.BorderSize = 0
        Me.productioncount.FlatAppearance.CheckedBackColor = System.Drawing.Color.IndianRed
        Me.productioncount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.productioncount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.productioncount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.productioncount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.productioncount.ForeColor = System.Drawing.Color.White
        Me.productioncount.Location = New System.Drawing.Point(794, 591)
        Me.productioncount.Name = "productioncount"
        Me.productioncount.Size = New System.Drawing.Size(110, 21)
        Me.productioncount.TabIndex = 881
        Me.productioncount.Text = "0"
        Me.productioncount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.productioncount.UseVisualStyleBackColor = False
        '
        'Button147
        '
        Me.Button147.BackColor = System.Drawing.Color.IndianRed
        Me.Button147.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.Button147.FlatAppearance.BorderSize = 0
        Me.Button147.FlatAppearance.CheckedBackColor = System.Drawing.Color.IndianRed
        Me.Button147.FlatAppearance.MouseDownBackColor = System.Drawing.Color.IndianRed
        Me.Button147.FlatAppearance.MouseOverBackColor = System.Drawing.Color.IndianRed
        Me.Button147.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button147.ForeColor = System.Drawing.Color.White
        Me.Button147.Location = New System.Drawing.Point(592, 591)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(97, 21)
        Me.Button147.TabIndex = 879
        Me.Button147.Text = "Production"
        Me.Button147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button147.UseVisualStyleBackColor = False
        '
        'Button148
        '
        Me.Button148.BackColor = System.Drawing.Color.ForestGreen
        Me.Button148.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button148.FlatAppearance.BorderSize = 0
        Me.Button148.FlatAppearance.CheckedBackColor = System.Drawing.Color.ForestGreen
        Me.Button148.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button148.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button148.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button148.ForeColor = System.Drawing.Color.White
        Me.Button148.Location = New System.Drawing.Point(905, 644)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(46, 21)
        Me.Button148.TabIndex = 888
        Me.Button148.Text = "Amt"
        Me.Button148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button148.UseVisualStyleBackColor = False
        '
        'Button149
        '
        Me.Button149.BackColor = System.Drawing.Color.ForestGreen
        Me.Button149.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button149.FlatAppearance.BorderSize = 0
        Me.Button149.FlatAppearance.CheckedBackColor = System.Drawing.Color.ForestGreen
        Me.Button149.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button149.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button149.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button149.ForeColor = System.Drawing.Color.White
        Me.Button149.Location = New System.Drawing.Point(690, 644)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(106, 21)
        Me.Button149.TabIndex = 887
        Me.Button149.Text = "Total Nos"
        Me.Button149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button149.UseVisualStyleBackColor = False
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.Color.ForestGreen
        Me.Button150.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button150.FlatAppearance.BorderSize = 0
        Me.Button150.FlatAppearance.CheckedBackColor = System.Drawing.Color.ForestGreen
        Me.Button150.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button150.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button150.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button150.ForeColor = System.Drawing.Color.White
        Me.Button150.Location = New System.Drawing.Point(794, 644)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(110, 21)
        Me.Button150.TabIndex = 886
        Me.Button150.Text = "0"
        Me.Button150.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button150.UseVisualStyleBackColor = False
        '
        'Button151
        '
        Me.Button151.BackColor = System.Drawing.Color.ForestGreen
        Me.Button151.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button151.FlatAppearance.BorderSize = 0
        Me.Button151.FlatAppearance.CheckedBackColor = System.Drawing.Color.ForestGreen
        Me.Button151.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button151.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button151.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button151.ForeColor = System.Drawing.Color.White
        Me.Button151.Location = New System.Drawing.Point(946, 644)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(154, 21)
        Me.Button151.TabIndex = 885
        Me.Button151.Text = "COMING SOON"
        Me.Button151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button151.UseVisualStyleBackColor = False
        '
        'Button152
        '
        Me.Button152.BackColor = System.Drawing.Color.ForestGreen
        Me.Button152.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button152.FlatAppearance.BorderSize = 0
        Me.Button152.FlatAppearance.CheckedBackColor = System.Drawing.Color.ForestGreen
        Me.Button152.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button152.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button152.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button152.ForeColor = System.Drawing.Color.White
        Me.Button152.Location = New System.Drawing.Point(592, 644)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(97, 21)
        Me.Button152.TabIndex = 884
        Me.Button152.Text = "L-Transfer"
        Me.Button152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button152.UseVisualStyleBackColor = False
        '
        'Button153
        '
        Me.Button153.BackColor = System.Drawing.Color.Olive
        Me.Button153.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button153.FlatAppearance.BorderSize = 0
        Me.Button153.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button153.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button153.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button153.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button153.ForeColor = System.Drawing.Color.White
        Me.Button153.Location = New System.Drawing.Point(905, 539)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(46, 20)
        Me.Button153.TabIndex = 897
        Me.Button153.Text = "Amt"
        Me.Button153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button153.UseVisualStyleBackColor = False
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.Color.Olive
        Me.Button154.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button154.FlatAppearance.BorderSize = 0
        Me.Button154.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button154.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button154.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button154.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button154.ForeColor = System.Drawing.Color.White
        Me.Button154.Location = New System.Drawing.Point(946, 539)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(154, 20)
        Me.Button154.TabIndex = 896
        Me.Button154.Text = "COMING SOON"
        Me.Button154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button154.UseVisualStyleBackColor = False
        '
        'Button155
        '
        Me.Button155.BackColor = System.Drawing.Color.Olive
        Me.Button155.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button155.FlatAppearance.BorderSize = 0
        Me.Button155.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button155.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button155.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button155.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button155.ForeColor = System.Drawing.Color.White
        Me.Button155.Location = New System.Drawing.Point(905, 517)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(46, 21)
        Me.Button155.TabIndex = 895
        Me.Button155.Text = "Amt"
        Me.Button155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button155.UseVisualStyleBackColor = False
        '
        'Button156
        '
        Me.Button156.BackColor = System.Drawing.Color.Olive
        Me.Button156.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button156.FlatAppearance.BorderSize = 0
        Me.Button156.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button156.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button156.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button156.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button156.ForeColor = System.Drawing.Color.White
        Me.Button156.Location = New System.Drawing.Point(690, 539)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(106, 20)
        Me.Button156.TabIndex = 894
        Me.Button156.Text = "In Process Nos"
        Me.Button156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button156.UseVisualStyleBackColor = False
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.Color.Olive
        Me.Button157.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button157.FlatAppearance.BorderSize = 0
        Me.Button157.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button157.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button157.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button157.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button157.ForeColor = System.Drawing.Color.White
        Me.Button157.Location = New System.Drawing.Point(794, 539)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(110, 20)
        Me.Button157.TabIndex = 893
        Me.Button157.Text = "0"
        Me.Button157.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button157.UseVisualStyleBackColor = False
        '
        'Button158
        '
        Me.Button158.BackColor = System.Drawing.Color.Olive
        Me.Button158.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button158.FlatAppearance.BorderSize = 0
        Me.Button158.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button158.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button158.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button158.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button158.ForeColor = System.Drawing.Color.White
        Me.Button158.Location = New System.Drawing.Point(690, 517)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(106, 21)
        Me.Button158.TabIndex = 892
        Me.Button158.Text = "Completed Nos"
        Me.Button158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button158.UseVisualStyleBackColor = False
        '
        'Button159
        '
        Me.Button159.BackColor = System.Drawing.Color.Olive
        Me.Button159.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button159.FlatAppearance.BorderSize = 0
        Me.Button159.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button159.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button159.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button159.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button159.ForeColor = System.Drawing.Color.White
        Me.Button159.Location = New System.Drawing.Point(794, 517)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(110, 21)
        Me.Button159.TabIndex = 891
        Me.Button159.Text = "0"
        Me.Button159.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button159.UseVisualStyleBackColor = False
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.Color.Olive
        Me.Button160.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button160.FlatAppearance.BorderSize = 0
        Me.Button160.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button160.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button160.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button160.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button160.ForeColor = System.Drawing.Color.White
        Me.Button160.Location = New System.Drawing.Point(946, 517)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(154, 21)
        Me.Button160.TabIndex = 890
        Me.Button160.Text = "COMING SOON"
        Me.Button160.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button160.UseVisualStyleBackColor = False
        '
        'Button161
        '
        Me.Button161.BackColor = System.Drawing.Color.Olive
        Me.Button161.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button161.FlatAppearance.BorderSize = 0
        Me.Button161.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button161.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button161.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button161.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button161.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button161.ForeColor = System.Drawing.Color.White
        Me.Button161.Location = New System.Drawing.Point(592, 517)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(97, 63)
        Me.Button161.TabIndex = 889
        Me.Button161.Text = "Projects"
        Me.Button161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button161.UseVisualStyleBackColor = False
        '
        'Button162
        '
        Me.Button162.BackColor = System.Drawing.Color.Olive
        Me.Button162.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button162.FlatAppearance.BorderSize = 0
        Me.Button162.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button162.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button162.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button162.ForeColor = System.Drawing.Color.White
        Me.Button162.Location = New System.Drawing.Point(905, 560)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(46, 20)
        Me.Button162.TabIndex = 901
        Me.Button162.Text = "Amt"
        Me.Button162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button162.UseVisualStyleBackColor = False
        '
        'Button163
        '
        Me.Button163.BackColor = System.Drawing.Color.Olive
        Me.Button163.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button163.FlatAppearance.BorderSize = 0
        Me.Button163.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button163.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button163.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button163.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button163.ForeColor = System.Drawing.Color.White
        Me.Button163.Location = New System.Drawing.Point(946, 560)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(154, 20)
        Me.Button163.TabIndex = 900
        Me.Button163.Text = "COMING SOON"
        Me.Button163.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button163.UseVisualStyleBackColor = False
        '
        'Button164
        '
        Me.Button164.BackColor = System.Drawing.Color.Olive
        Me.Button164.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button164.FlatAppearance.BorderSize = 0
        Me.Button164.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button164.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button164.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button164.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button164.ForeColor = System.Drawing.Color.White
        Me.Button164.Location = New System.Drawing.Point(690, 560)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(106, 20)
        Me.Button164.TabIndex = 899
        Me.Button164.Text = "Pending Nos"
        Me.Button164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button164.UseVisualStyleBackColor = False
        '
        'Button165
        '
        Me.Button165.BackColor = System.Drawing.Color.Olive
        Me.Button165.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button165.FlatAppearance.BorderSize = 0
        Me.Button165.FlatAppearance.CheckedBackColor = System.Drawing.Color.Olive
        Me.Button165.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button165.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button165.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button165.ForeColor = System.Drawing.Color.White
        Me.Button165.Location = New System.Drawing.Point(794, 560)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(110, 20)
        Me.Button165.TabIndex = 898
        Me.Button165.Text = "0"
        Me.Button165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button165.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(159, 140)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(205, 43)
        Me.Button6.TabIndex = 902
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button166
        '
        Me.Button166.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button166.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button166.FlatAppearance.BorderSize = 0
        Me.Button166.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button166.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button166.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button166.ForeColor = System.Drawing.Color.White
        Me.Button166.Location = New System.Drawing.Point(159, 206)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(205, 43)
        Me.Button166.TabIndex = 903
        Me.Button166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button166.UseVisualStyleBackColor = False
        '
        'Button167
        '
        Me.Button167.BackColor = System.Drawing.Color.Brown
        Me.Button167.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.Button167.FlatAppearance.BorderSize = 0
        Me.Button167.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.Button167.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.Button167.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.Button167.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button167.ForeColor = System.Drawing.Color.White
        Me.Button167.Location = New System.Drawing.Point(160, 268)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(205, 43)
        Me.Button167.TabIndex = 904
        Me.Button167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button167.UseVisualStyleBackColor = False
        '
        'Button168
        '
        Me.Button168.BackColor = System.Drawing.Color.Brown
        Me.Button168.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.Button168.FlatAppearance.BorderSize = 0
        Me.Button168.FlatAppearance.CheckedBackColor = System.Drawing.Color.Brown
        Me.Button168.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.Button168.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.Button168.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button168.ForeColor = System.Drawing.Color.White
        Me.Button168.Location = New System.Drawing.Point(160, 334)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(205, 43)
        Me.Button168.TabIndex = 905
        Me.Button168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button168.UseVisualStyleBackColor = False
        '
        'Button169
        '
        Me.Button169.BackColor = System.Drawing.Color.Sienna
        Me.Button169.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button169.FlatAppearance.BorderSize = 0
        Me.Button169.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button169.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button169.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button169.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button169.ForeColor = System.Drawing.Color.White
        Me.Button169.Location = New System.Drawing.Point(160, 397)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(205, 43)
        Me.Button169.TabIndex = 906
        Me.Button169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button169.UseVisualStyleBackColor = False
        '
        'Button170
        '
        Me.Button170.BackColor = System.Drawing.Color.Sienna
        Me.Button170.FlatAppearance.BorderColor = System.Drawing.Color.Sienna
        Me.Button170.FlatAppearance.BorderSize = 0
        Me.Button170.FlatAppearance.CheckedBackColor = System.Drawing.Color.Sienna
        Me.Button170.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Sienna
        Me.Button170.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Sienna
        Me.Button170.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button170.ForeColor = System.Drawing.Color.White
        Me.Button170.Location = New System.Drawing.Point(160, 463)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(205, 43)
        Me.Button170.TabIndex = 907
        Me.Button170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button170.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Peru
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(364, 35)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(46, 21)
        Me.Button11.TabIndex = 909
        Me.Button11.Text = "Bank"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'SalesBankValue
        '
        Me.SalesBankValue.BackColor = System.Drawing.Color.Peru
        Me.SalesBankValue.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.SalesBankValue.FlatAppearance.BorderSize = 0
        Me.SalesBankValue.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.SalesBankValue.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
        Me.SalesBankValue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Peru
        Me.SalesBankValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesBankValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesBankValue.ForeColor = System.Drawing.Color.White
        Me.SalesBankValue.Location = New System.Drawing.Point(405, 35)
        Me.SalesBankValue.Name = "SalesBankValue"
        Me.SalesBankValue.Size = New System.Drawing.Size(154, 21)
        Me.SalesBankValue.TabIndex = 908
        Me.SalesBankValue.Text = "0"
        Me.SalesBankValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SalesBankValue.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Peru
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Peru
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Peru
    End Sub
End Class
