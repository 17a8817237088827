<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditUnitConversion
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
        Me.components = New System.ComponentModel.Container()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.ConvName1 = New System.Windows.Forms.TextBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ConvNameTxt = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ConvBarcode = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BoxTxt = New System.Windows.Forms.TextBox()
        Me.PcsTxt = New System.Windows.Forms.TextBox()
        Me.UnitCombo = New System.Windows.Forms.ComboBox()
        Me.UnitTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.UnitTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UnitTblTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.oldbox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.oldbarcode = New System.Windows.Forms.TextBox()
        Me.precentcost = New System.Windows.Forms.TextBox()
        Me.UnitCostTXT = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.MRPPer = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.WholeSalePer = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.RetailPer = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.MRPTxt = New System.Windows.Forms.TextBox()
        Me.CostTxt = New System.Windows.Forms.TextBox()
        Me.WholesaleTxt = New System.Windows.Forms.TextBox()
        Me.RetailTxt = New System.Windows.Forms.TextBox()
        CType(Me.UnitTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Button4.Location = New System.Drawing.Point(445, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 33)
        Me.Button4.TabIndex = 449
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
        Me.MoveLbl.TabIndex = 450
        Me.MoveLbl.Text = "  Edit Conversion"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(678, 401)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(88, 14)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(539, 409)
        Me.ShapeContainer1.TabIndex = 451
        Me.ShapeContainer1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(28, 351)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(475, 13)
        Me.Label1.TabIndex = 500
        Me.Label1.Text = "______________________________________________________________________________"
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
        Me.SaveBtn.Location = New System.Drawing.Point(180, 369)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(176, 28)
        Me.SaveBtn.TabIndex = 498
        Me.SaveBtn.Text = "Update"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'ConvName1
        '
        Me.ConvName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConvName1.Enabled = False
        Me.ConvName1.Location = New System.Drawing.Point(130, 72)
        Me.ConvName1.Name = "ConvName1"
        Me.ConvName1.Size = New System.Drawing.Size(398, 20)
        Me.ConvName1.TabIndex = 497
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(12, 72)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(119, 20)
        Me.Button17.TabIndex = 496
        Me.Button17.Text = "Item Name"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(194, 120)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(76, 29)
        Me.Button11.TabIndex = 491
        Me.Button11.Text = "Equals"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(12, 120)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(71, 29)
        Me.Button10.TabIndex = 490
        Me.Button10.Text = "ONE"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'ConvNameTxt
        '
        Me.ConvNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConvNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ConvNameTxt.Location = New System.Drawing.Point(130, 316)
        Me.ConvNameTxt.Name = "ConvNameTxt"
        Me.ConvNameTxt.Size = New System.Drawing.Size(398, 29)
        Me.ConvNameTxt.TabIndex = 489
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
        Me.Button9.Location = New System.Drawing.Point(12, 316)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(119, 29)
        Me.Button9.TabIndex = 488
        Me.Button9.Text = "Conversion Name"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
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
        Me.Button8.Location = New System.Drawing.Point(12, 45)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(119, 20)
        Me.Button8.TabIndex = 487
        Me.Button8.Text = "Item Code"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'ItemCodeTextBox
        '
        Me.ItemCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemCodeTextBox.Enabled = False
        Me.ItemCodeTextBox.Location = New System.Drawing.Point(130, 45)
        Me.ItemCodeTextBox.Name = "ItemCodeTextBox"
        Me.ItemCodeTextBox.Size = New System.Drawing.Size(398, 20)
        Me.ItemCodeTextBox.TabIndex = 486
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
        Me.Button2.Location = New System.Drawing.Point(12, 278)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 29)
        Me.Button2.TabIndex = 485
        Me.Button2.Text = "Conversion Barcode"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ConvBarcode
        '
        Me.ConvBarcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConvBarcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ConvBarcode.Location = New System.Drawing.Point(130, 278)
        Me.ConvBarcode.Name = "ConvBarcode"
        Me.ConvBarcode.Size = New System.Drawing.Size(398, 29)
        Me.ConvBarcode.TabIndex = 484
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.ForeColor = System.Drawing.Color.DarkRed
        Me.Label10.Location = New System.Drawing.Point(9, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 13)
        Me.Label10.TabIndex = 483
        Me.Label10.Text = "Eg : One Box Equels 100 PCS"
        '
        'BoxTxt
        '
        Me.BoxTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxTxt.Location = New System.Drawing.Point(83, 120)
        Me.BoxTxt.Name = "BoxTxt"
        Me.BoxTxt.Size = New System.Drawing.Size(111, 29)
        Me.BoxTxt.TabIndex = 476
        '
        'PcsTxt
        '
        Me.PcsTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcsTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcsTxt.Location = New System.Drawing.Point(270, 120)
        Me.PcsTxt.Name = "PcsTxt"
        Me.PcsTxt.Size = New System.Drawing.Size(108, 29)
        Me.PcsTxt.TabIndex = 477
        '
        'UnitCombo
        '
        Me.UnitCombo.DataSource = Me.UnitTblBindingSource
        Me.UnitCombo.DisplayMember = "UnitName"
        Me.UnitCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitCombo.FormattingEnabled = True
        Me.UnitCombo.Location = New System.Drawing.Point(377, 120)
        Me.UnitCombo.Name = "UnitCombo"
        Me.UnitCombo.Size = New System.Drawing.Size(151, 28)
        Me.UnitCombo.TabIndex = 478
        '
        'UnitTblBindingSource
        '
        Me.UnitTblBindingSource.DataMember = "UnitTbl"
        Me.UnitTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UnitTblTableAdapter
        '
        Me.UnitTblTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(671, 180)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(71, 29)
        Me.Button1.TabIndex = 502
        Me.Button1.Text = "ONE"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'oldbox
        '
        Me.oldbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.oldbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oldbox.Location = New System.Drawing.Point(742, 180)
        Me.oldbox.Name = "oldbox"
        Me.oldbox.Size = New System.Drawing.Size(111, 29)
        Me.oldbox.TabIndex = 501
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(623, 96)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(119, 29)
        Me.Button3.TabIndex = 504
        Me.Button3.Text = "Conversion Barcode"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'oldbarcode
        '
        Me.oldbarcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.oldbarcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.oldbarcode.Location = New System.Drawing.Point(741, 96)
        Me.oldbarcode.Name = "oldbarcode"
        Me.oldbarcode.Size = New System.Drawing.Size(112, 29)
        Me.oldbarcode.TabIndex = 503
        '
        'precentcost
        '
        Me.precentcost.Location = New System.Drawing.Point(671, 246)
        Me.precentcost.Name = "precentcost"
        Me.precentcost.Size = New System.Drawing.Size(111, 20)
        Me.precentcost.TabIndex = 506
        '
        'UnitCostTXT
        '
        Me.UnitCostTXT.Location = New System.Drawing.Point(671, 312)
        Me.UnitCostTXT.Name = "UnitCostTXT"
        Me.UnitCostTXT.Size = New System.Drawing.Size(111, 20)
        Me.UnitCostTXT.TabIndex = 505
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(285, 218)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(51, 20)
        Me.Button5.TabIndex = 520
        Me.Button5.Text = "%"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'MRPPer
        '
        Me.MRPPer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPPer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.MRPPer.Location = New System.Drawing.Point(285, 238)
        Me.MRPPer.Name = "MRPPer"
        Me.MRPPer.Size = New System.Drawing.Size(51, 29)
        Me.MRPPer.TabIndex = 519
        Me.MRPPer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Button6.Location = New System.Drawing.Point(12, 218)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(51, 20)
        Me.Button6.TabIndex = 518
        Me.Button6.Text = "%"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'WholeSalePer
        '
        Me.WholeSalePer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholeSalePer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.WholeSalePer.Location = New System.Drawing.Point(12, 238)
        Me.WholeSalePer.Name = "WholeSalePer"
        Me.WholeSalePer.Size = New System.Drawing.Size(51, 29)
        Me.WholeSalePer.TabIndex = 517
        Me.WholeSalePer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Button7.Location = New System.Drawing.Point(285, 159)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(51, 20)
        Me.Button7.TabIndex = 516
        Me.Button7.Text = "%"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'RetailPer
        '
        Me.RetailPer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetailPer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.RetailPer.Location = New System.Drawing.Point(285, 179)
        Me.RetailPer.Name = "RetailPer"
        Me.RetailPer.Size = New System.Drawing.Size(51, 29)
        Me.RetailPer.TabIndex = 515
        Me.RetailPer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(335, 218)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(193, 20)
        Me.Button15.TabIndex = 514
        Me.Button15.Text = "MRP"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(62, 218)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(192, 20)
        Me.Button14.TabIndex = 513
        Me.Button14.Text = "WholeSale Price"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(335, 159)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(193, 20)
        Me.Button13.TabIndex = 512
        Me.Button13.Text = "Retail Price"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(12, 159)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(242, 20)
        Me.Button12.TabIndex = 511
        Me.Button12.Text = "Cost Price"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'MRPTxt
        '
        Me.MRPTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.MRPTxt.Location = New System.Drawing.Point(335, 238)
        Me.MRPTxt.Name = "MRPTxt"
        Me.MRPTxt.Size = New System.Drawing.Size(193, 29)
        Me.MRPTxt.TabIndex = 510
        Me.MRPTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CostTxt
        '
        Me.CostTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CostTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.CostTxt.Location = New System.Drawing.Point(12, 179)
        Me.CostTxt.Name = "CostTxt"
        Me.CostTxt.Size = New System.Drawing.Size(242, 29)
        Me.CostTxt.TabIndex = 507
        Me.CostTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WholesaleTxt
        '
        Me.WholesaleTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholesaleTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.WholesaleTxt.Location = New System.Drawing.Point(62, 238)
        Me.WholesaleTxt.Name = "WholesaleTxt"
        Me.WholesaleTxt.Size = New System.Drawing.Size(192, 29)
        Me.WholesaleTxt.TabIndex = 509
        Me.WholesaleTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RetailTxt
        '
        Me.RetailTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetailTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.RetailTxt.Location = New System.Drawing.Point(335, 179)
        Me.RetailTxt.Name = "RetailTxt"
        Me.RetailTxt.Size = New System.Drawing.Size(193, 29)
        Me.RetailTxt.TabIndex = 508
        Me.RetailTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EditUnitConversion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(539, 409)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.MRPPer)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.WholeSalePer)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.RetailPer)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.MRPTxt)
        Me.Controls.Add(Me.CostTxt)
        Me.Controls.Add(Me.WholesaleTxt)
        Me.Controls.Add(Me.RetailTxt)
        Me.Controls.Add(Me.precentcost)
        Me.Controls.Add(Me.UnitCostTXT)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.oldbarcode)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.oldbox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.ConvName1)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.ConvNameTxt)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.ItemCodeTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ConvBarcode)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.BoxTxt)
        Me.Controls.Add(Me.PcsTxt)
        Me.Controls.Add(Me.UnitCombo)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "EditUnitConversion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EditUnitConversion"
        CType(Me.UnitTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents Label1 As Label
    Friend WithEvents SaveBtn As Button
    Friend WithEvents ConvName1 As TextBox
    Friend WithEvents Button17 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents ConvNameTxt As TextBox
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents ItemCodeTextBox As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents ConvBarcode As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents BoxTxt As TextBox
    Friend WithEvents PcsTxt As TextBox
    Friend WithEvents UnitCombo As ComboBox
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents UnitTblBindingSource As BindingSource
    Friend WithEvents UnitTblTableAdapter As DordaFenDBDataSetTableAdapters.UnitTblTableAdapter
    Friend WithEvents Button1 As Button
    Friend WithEvents oldbox As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents oldbarcode As TextBox
    Friend WithEvents precentcost As TextBox
    Friend WithEvents UnitCostTXT As TextBox
    Friend WithEvents Button5 As Button
    Friend WithEvents MRPPer As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents WholeSalePer As TextBox
    Friend WithEvents Button7 As Button
    Friend WithEvents RetailPer As TextBox
    Friend WithEvents Button15 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents MRPTxt As TextBox
    Friend WithEvents CostTxt As TextBox
    Friend WithEvents WholesaleTxt As TextBox
    Friend WithEvents RetailTxt As TextBox
End Class
