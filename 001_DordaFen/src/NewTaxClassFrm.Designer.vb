<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewTaxClassFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.descriptiontxt = New System.Windows.Forms.TextBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GSTPertxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.CESSper = New System.Windows.Forms.TextBox()
        Me.IGSTper = New System.Windows.Forms.TextBox()
        Me.CGSTper = New System.Windows.Forms.TextBox()
        Me.SGSTper = New System.Windows.Forms.TextBox()
        Me.SvatText = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PvatText = New System.Windows.Forms.TextBox()
        Me.TaxClassID = New System.Windows.Forms.TextBox()
        Me.TaxModeCmb = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(451, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 33)
        Me.Button4.TabIndex = 429
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(539, 33)
        Me.MoveLbl.TabIndex = 430
        Me.MoveLbl.Text = "  New Tax Class / HSN"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(827, 378)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 37)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(539, 340)
        Me.ShapeContainer1.TabIndex = 431
        Me.ShapeContainer1.TabStop = False
        '
        'descriptiontxt
        '
        Me.descriptiontxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.descriptiontxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.descriptiontxt.Location = New System.Drawing.Point(142, 114)
        Me.descriptiontxt.Name = "descriptiontxt"
        Me.descriptiontxt.Size = New System.Drawing.Size(385, 21)
        Me.descriptiontxt.TabIndex = 433
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(12, 114)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(130, 21)
        Me.Button22.TabIndex = 455
        Me.Button22.Text = "Description"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(14, 230)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(128, 21)
        Me.Button11.TabIndex = 454
        Me.Button11.Text = "GST %"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'GSTPertxt
        '
        Me.GSTPertxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GSTPertxt.Enabled = False
        Me.GSTPertxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSTPertxt.Location = New System.Drawing.Point(14, 251)
        Me.GSTPertxt.Name = "GSTPertxt"
        Me.GSTPertxt.Size = New System.Drawing.Size(128, 29)
        Me.GSTPertxt.TabIndex = 436
        Me.GSTPertxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label2.Location = New System.Drawing.Point(9, 201)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(517, 13)
        Me.Label2.TabIndex = 453
        Me.Label2.Text = "_____________________________________________________________________________________"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(9, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(517, 13)
        Me.Label1.TabIndex = 452
        Me.Label1.Text = "_____________________________________________________________________________________"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(351, 258)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(89, 21)
        Me.Button9.TabIndex = 451
        Me.Button9.Text = "CESS %"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(351, 229)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(89, 21)
        Me.Button10.TabIndex = 450
        Me.Button10.Text = "IGST %"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(167, 258)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 21)
        Me.Button7.TabIndex = 449
        Me.Button7.Text = "CGST %"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(167, 230)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 21)
        Me.Button8.TabIndex = 448
        Me.Button8.Text = "SGST %"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(279, 164)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(128, 21)
        Me.Button6.TabIndex = 447
        Me.Button6.Text = "Sales VAT %"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(12, 164)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 21)
        Me.Button3.TabIndex = 446
        Me.Button3.Text = "Purchase VAT %"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(12, 81)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 21)
        Me.Button2.TabIndex = 445
        Me.Button2.Text = "Tax Class / HSN"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(12, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 23)
        Me.Button1.TabIndex = 444
        Me.Button1.Text = "TAX Type"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(178, 302)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(165, 29)
        Me.SaveBtn.TabIndex = 441
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'CESSper
        '
        Me.CESSper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CESSper.Enabled = False
        Me.CESSper.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CESSper.Location = New System.Drawing.Point(440, 258)
        Me.CESSper.Name = "CESSper"
        Me.CESSper.Size = New System.Drawing.Size(87, 21)
        Me.CESSper.TabIndex = 440
        '
        'IGSTper
        '
        Me.IGSTper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IGSTper.Enabled = False
        Me.IGSTper.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IGSTper.Location = New System.Drawing.Point(440, 229)
        Me.IGSTper.Name = "IGSTper"
        Me.IGSTper.Size = New System.Drawing.Size(87, 21)
        Me.IGSTper.TabIndex = 439
        '
        'CGSTper
        '
        Me.CGSTper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CGSTper.Enabled = False
        Me.CGSTper.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CGSTper.Location = New System.Drawing.Point(247, 258)
        Me.CGSTper.Name = "CGSTper"
        Me.CGSTper.Size = New System.Drawing.Size(86, 21)
        Me.CGSTper.TabIndex = 438
        '
        'SGSTper
        '
        Me.SGSTper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SGSTper.Enabled = False
        Me.SGSTper.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SGSTper.Location = New System.Drawing.Point(247, 230)
        Me.SGSTper.Name = "SGSTper"
        Me.SGSTper.Size = New System.Drawing.Size(86, 21)
        Me.SGSTper.TabIndex = 437
        '
        'SvatText
        '
        Me.SvatText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SvatText.Enabled = False
        Me.SvatText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SvatText.Location = New System.Drawing.Point(407, 164)
        Me.SvatText.Name = "SvatText"
        Me.SvatText.Size = New System.Drawing.Size(120, 21)
        Me.SvatText.TabIndex = 435
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(260, 296)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 443
        '
        'PvatText
        '
        Me.PvatText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PvatText.Enabled = False
        Me.PvatText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvatText.Location = New System.Drawing.Point(140, 164)
        Me.PvatText.Name = "PvatText"
        Me.PvatText.Size = New System.Drawing.Size(120, 21)
        Me.PvatText.TabIndex = 434
        '
        'TaxClassID
        '
        Me.TaxClassID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxClassID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxClassID.Location = New System.Drawing.Point(140, 81)
        Me.TaxClassID.Name = "TaxClassID"
        Me.TaxClassID.Size = New System.Drawing.Size(387, 21)
        Me.TaxClassID.TabIndex = 432
        '
        'TaxModeCmb
        '
        Me.TaxModeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TaxModeCmb.Enabled = False
        Me.TaxModeCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxModeCmb.FormattingEnabled = True
        Me.TaxModeCmb.Items.AddRange(New Object() {"VAT", "GST"})
        Me.TaxModeCmb.Location = New System.Drawing.Point(140, 46)
        Me.TaxModeCmb.Name = "TaxModeCmb"
        Me.TaxModeCmb.Size = New System.Drawing.Size(387, 23)
        Me.TaxModeCmb.TabIndex = 442
        '
        'NewTaxClassFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(539, 340)
        Me.Controls.Add(Me.descriptiontxt)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.GSTPertxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.CESSper)
        Me.Controls.Add(Me.IGSTper)
        Me.Controls.Add(Me.CGSTper)
        Me.Controls.Add(Me.SGSTper)
        Me.Controls.Add(Me.SvatText)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PvatText)
        Me.Controls.Add(Me.TaxClassID)
        Me.Controls.Add(Me.TaxModeCmb)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "NewTaxClassFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewTaxClassFrm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents descriptiontxt As TextBox
    Friend WithEvents Button22 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents GSTPertxt As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents SaveBtn As Button
    Friend WithEvents CESSper As TextBox
    Friend WithEvents IGSTper As TextBox
    Friend WithEvents CGSTper As TextBox
    Friend WithEvents SGSTper As TextBox
    Friend WithEvents SvatText As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents PvatText As TextBox
    Friend WithEvents TaxClassID As TextBox
    Friend WithEvents TaxModeCmb As ComboBox
End Class
