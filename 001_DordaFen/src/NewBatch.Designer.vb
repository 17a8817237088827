<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewBatch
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
        Dim AutoBatENorDisLabel As System.Windows.Forms.Label
        Dim AutoBatchPrefixLabel As System.Windows.Forms.Label
        Dim AutoBatchStatNoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewBatch))
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ProductPicker = New System.Windows.Forms.DateTimePicker()
        Me.BatchTxt = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ExpiryDatePick = New System.Windows.Forms.DateTimePicker()
        Me.SaveAndClose = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.itemnaetxt = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.itemcodetxt = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.otherlanguagetxt = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.barcodetxt = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.BatchCost = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.BatchRetail = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.BatchMRP = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.BatchWholesale = New System.Windows.Forms.TextBox()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.BatchAutoGenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BatchAutoGenTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BatchAutoGenTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BatchAutoGenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BatchAutoGenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.AutoBatENorDisTextBox = New System.Windows.Forms.TextBox()
        Me.AutoBatchPrefixTextBox = New System.Windows.Forms.TextBox()
        Me.AutoBatchStatNoTextBox = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.SectionTxt = New System.Windows.Forms.TextBox()
        AutoBatENorDisLabel = New System.Windows.Forms.Label()
        AutoBatchPrefixLabel = New System.Windows.Forms.Label()
        AutoBatchStatNoLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchAutoGenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchAutoGenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BatchAutoGenBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'AutoBatENorDisLabel
        '
        AutoBatENorDisLabel.AutoSize = True
        AutoBatENorDisLabel.Location = New System.Drawing.Point(607, 87)
        AutoBatENorDisLabel.Name = "AutoBatENorDisLabel"
        AutoBatENorDisLabel.Size = New System.Drawing.Size(96, 13)
        AutoBatENorDisLabel.TabIndex = 0
        AutoBatENorDisLabel.Text = "Auto Bat ENor Dis:"
        '
        'AutoBatchPrefixLabel
        '
        AutoBatchPrefixLabel.AutoSize = True
        AutoBatchPrefixLabel.Location = New System.Drawing.Point(611, 114)
        AutoBatchPrefixLabel.Name = "AutoBatchPrefixLabel"
        AutoBatchPrefixLabel.Size = New System.Drawing.Size(92, 13)
        AutoBatchPrefixLabel.TabIndex = 2
        AutoBatchPrefixLabel.Text = "Auto Batch Prefix:"
        '
        'AutoBatchStatNoLabel
        '
        AutoBatchStatNoLabel.AutoSize = True
        AutoBatchStatNoLabel.Location = New System.Drawing.Point(601, 140)
        AutoBatchStatNoLabel.Name = "AutoBatchStatNoLabel"
        AutoBatchStatNoLabel.Size = New System.Drawing.Size(102, 13)
        AutoBatchStatNoLabel.TabIndex = 0
        AutoBatchStatNoLabel.Text = "Auto Batch Stat No:"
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
        Me.Button4.Location = New System.Drawing.Point(313, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 33)
        Me.Button4.TabIndex = 413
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
        Me.MoveLbl.Size = New System.Drawing.Size(402, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  New Batch"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(737, 325)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(402, 312)
        Me.ShapeContainer1.TabIndex = 415
        Me.ShapeContainer1.TabStop = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(14, 70)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(119, 20)
        Me.Button7.TabIndex = 419
        Me.Button7.Text = "New Batch Code"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Location = New System.Drawing.Point(14, 116)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(26, 46)
        Me.Panel1.TabIndex = 423
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(6, 15)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 403
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(39, 116)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(94, 20)
        Me.Button9.TabIndex = 422
        Me.Button9.Text = "Production Date"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'ProductPicker
        '
        Me.ProductPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ProductPicker.Location = New System.Drawing.Point(133, 116)
        Me.ProductPicker.Name = "ProductPicker"
        Me.ProductPicker.Size = New System.Drawing.Size(257, 20)
        Me.ProductPicker.TabIndex = 2
        '
        'BatchTxt
        '
        Me.BatchTxt.Location = New System.Drawing.Point(133, 70)
        Me.BatchTxt.Name = "BatchTxt"
        Me.BatchTxt.Size = New System.Drawing.Size(257, 20)
        Me.BatchTxt.TabIndex = 1
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(39, 142)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(94, 20)
        Me.Button8.TabIndex = 420
        Me.Button8.Text = "Expiry Date"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'ExpiryDatePick
        '
        Me.ExpiryDatePick.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ExpiryDatePick.Location = New System.Drawing.Point(133, 142)
        Me.ExpiryDatePick.Name = "ExpiryDatePick"
        Me.ExpiryDatePick.Size = New System.Drawing.Size(257, 20)
        Me.ExpiryDatePick.TabIndex = 3
        '
        'SaveAndClose
        '
        Me.SaveAndClose.BackColor = System.Drawing.Color.Teal
        Me.SaveAndClose.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveAndClose.FlatAppearance.BorderSize = 0
        Me.SaveAndClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveAndClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveAndClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveAndClose.ForeColor = System.Drawing.Color.White
        Me.SaveAndClose.Location = New System.Drawing.Point(251, 271)
        Me.SaveAndClose.Name = "SaveAndClose"
        Me.SaveAndClose.Size = New System.Drawing.Size(139, 28)
        Me.SaveAndClose.TabIndex = 8
        Me.SaveAndClose.Text = "Save"
        Me.SaveAndClose.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(14, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 20)
        Me.Button1.TabIndex = 427
        Me.Button1.Text = "Product"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'itemnaetxt
        '
        Me.itemnaetxt.Enabled = False
        Me.itemnaetxt.Location = New System.Drawing.Point(133, 44)
        Me.itemnaetxt.Name = "itemnaetxt"
        Me.itemnaetxt.Size = New System.Drawing.Size(257, 20)
        Me.itemnaetxt.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.Enabled = False
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(211, 355)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 20)
        Me.Button2.TabIndex = 429
        Me.Button2.Text = "item code"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'itemcodetxt
        '
        Me.itemcodetxt.Enabled = False
        Me.itemcodetxt.Location = New System.Drawing.Point(330, 355)
        Me.itemcodetxt.Name = "itemcodetxt"
        Me.itemcodetxt.Size = New System.Drawing.Size(286, 20)
        Me.itemcodetxt.TabIndex = 428
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.Enabled = False
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(211, 381)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(119, 20)
        Me.Button3.TabIndex = 431
        Me.Button3.Text = "other language"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'otherlanguagetxt
        '
        Me.otherlanguagetxt.Enabled = False
        Me.otherlanguagetxt.Location = New System.Drawing.Point(330, 381)
        Me.otherlanguagetxt.Name = "otherlanguagetxt"
        Me.otherlanguagetxt.Size = New System.Drawing.Size(286, 20)
        Me.otherlanguagetxt.TabIndex = 430
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.Enabled = False
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(211, 407)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(119, 20)
        Me.Button5.TabIndex = 433
        Me.Button5.Text = "barcode"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'barcodetxt
        '
        Me.barcodetxt.Enabled = False
        Me.barcodetxt.Location = New System.Drawing.Point(330, 407)
        Me.barcodetxt.Name = "barcodetxt"
        Me.barcodetxt.Size = New System.Drawing.Size(286, 20)
        Me.barcodetxt.TabIndex = 432
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(14, 192)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(85, 20)
        Me.Button6.TabIndex = 435
        Me.Button6.Text = "Cost Price"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'BatchCost
        '
        Me.BatchCost.Location = New System.Drawing.Point(99, 192)
        Me.BatchCost.Name = "BatchCost"
        Me.BatchCost.Size = New System.Drawing.Size(98, 20)
        Me.BatchCost.TabIndex = 4
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(207, 192)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(85, 20)
        Me.Button10.TabIndex = 437
        Me.Button10.Text = "Retail Price"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'BatchRetail
        '
        Me.BatchRetail.Location = New System.Drawing.Point(292, 192)
        Me.BatchRetail.Name = "BatchRetail"
        Me.BatchRetail.Size = New System.Drawing.Size(98, 20)
        Me.BatchRetail.TabIndex = 5
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(207, 219)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(85, 20)
        Me.Button11.TabIndex = 441
        Me.Button11.Text = "MRP"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'BatchMRP
        '
        Me.BatchMRP.Location = New System.Drawing.Point(292, 219)
        Me.BatchMRP.Name = "BatchMRP"
        Me.BatchMRP.Size = New System.Drawing.Size(98, 20)
        Me.BatchMRP.TabIndex = 7
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(14, 219)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(85, 20)
        Me.Button12.TabIndex = 439
        Me.Button12.Text = "Wholesale P"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'BatchWholesale
        '
        Me.BatchWholesale.Location = New System.Drawing.Point(99, 219)
        Me.BatchWholesale.Name = "BatchWholesale"
        Me.BatchWholesale.Size = New System.Drawing.Size(98, 20)
        Me.BatchWholesale.TabIndex = 6
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BatchAutoGenBindingSource
        '
        Me.BatchAutoGenBindingSource.DataMember = "BatchAutoGen"
        Me.BatchAutoGenBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BatchAutoGenTableAdapter
        '
        Me.BatchAutoGenTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Me.BatchAutoGenTableAdapter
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
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'BatchAutoGenBindingNavigator
        '
        Me.BatchAutoGenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BatchAutoGenBindingNavigator.BindingSource = Me.BatchAutoGenBindingSource
        Me.BatchAutoGenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BatchAutoGenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BatchAutoGenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BatchAutoGenBindingNavigatorSaveItem})
        Me.BatchAutoGenBindingNavigator.Location = New System.Drawing.Point(0, 33)
        Me.BatchAutoGenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BatchAutoGenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BatchAutoGenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BatchAutoGenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BatchAutoGenBindingNavigator.Name = "BatchAutoGenBindingNavigator"
        Me.BatchAutoGenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BatchAutoGenBindingNavigator.Size = New System.Drawing.Size(1062, 25)
        Me.BatchAutoGenBindingNavigator.TabIndex = 442
        Me.BatchAutoGenBindingNavigator.Text = "BindingNavigator1"
        Me.BatchAutoGenBindingNavigator.Visible = False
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
        'BatchAutoGenBindingNavigatorSaveItem
        '
        Me.BatchAutoGenBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BatchAutoGenBindingNavigatorSaveItem.Image = CType(resources.GetObject("BatchAutoGenBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BatchAutoGenBindingNavigatorSaveItem.Name = "BatchAutoGenBindingNavigatorSaveItem"
        Me.BatchAutoGenBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BatchAutoGenBindingNavigatorSaveItem.Text = "Save Data"
        '
        'AutoBatENorDisTextBox
        '
        Me.AutoBatENorDisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchAutoGenBindingSource, "AutoBatENorDis", True))
        Me.AutoBatENorDisTextBox.Enabled = False
        Me.AutoBatENorDisTextBox.Location = New System.Drawing.Point(709, 84)
        Me.AutoBatENorDisTextBox.Name = "AutoBatENorDisTextBox"
        Me.AutoBatENorDisTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AutoBatENorDisTextBox.TabIndex = 1
        '
        'AutoBatchPrefixTextBox
        '
        Me.AutoBatchPrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchAutoGenBindingSource, "AutoBatchPrefix", True))
        Me.AutoBatchPrefixTextBox.Enabled = False
        Me.AutoBatchPrefixTextBox.Location = New System.Drawing.Point(709, 111)
        Me.AutoBatchPrefixTextBox.Name = "AutoBatchPrefixTextBox"
        Me.AutoBatchPrefixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AutoBatchPrefixTextBox.TabIndex = 3
        '
        'AutoBatchStatNoTextBox
        '
        Me.AutoBatchStatNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchAutoGenBindingSource, "AutoBatchStatNo", True))
        Me.AutoBatchStatNoTextBox.Enabled = False
        Me.AutoBatchStatNoTextBox.Location = New System.Drawing.Point(709, 137)
        Me.AutoBatchStatNoTextBox.Name = "AutoBatchStatNoTextBox"
        Me.AutoBatchStatNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AutoBatchStatNoTextBox.TabIndex = 1
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(14, 271)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(85, 20)
        Me.Button13.TabIndex = 444
        Me.Button13.Text = "Section"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'SectionTxt
        '
        Me.SectionTxt.Enabled = False
        Me.SectionTxt.Location = New System.Drawing.Point(99, 271)
        Me.SectionTxt.Name = "SectionTxt"
        Me.SectionTxt.Size = New System.Drawing.Size(98, 20)
        Me.SectionTxt.TabIndex = 443
        '
        'NewBatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 312)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.SectionTxt)
        Me.Controls.Add(AutoBatchStatNoLabel)
        Me.Controls.Add(Me.AutoBatchStatNoTextBox)
        Me.Controls.Add(AutoBatchPrefixLabel)
        Me.Controls.Add(Me.AutoBatchPrefixTextBox)
        Me.Controls.Add(AutoBatENorDisLabel)
        Me.Controls.Add(Me.AutoBatENorDisTextBox)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.BatchMRP)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.BatchWholesale)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.BatchRetail)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.BatchCost)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.barcodetxt)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.otherlanguagetxt)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.itemcodetxt)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.itemnaetxt)
        Me.Controls.Add(Me.SaveAndClose)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.ProductPicker)
        Me.Controls.Add(Me.BatchTxt)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.ExpiryDatePick)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.BatchAutoGenBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NewBatch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewBatch"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchAutoGenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchAutoGenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BatchAutoGenBindingNavigator.ResumeLayout(False)
        Me.BatchAutoGenBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents Button7 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Button9 As Button
    Friend WithEvents ProductPicker As DateTimePicker
    Friend WithEvents BatchTxt As TextBox
    Friend WithEvents Button8 As Button
    Friend WithEvents ExpiryDatePick As DateTimePicker
    Friend WithEvents SaveAndClose As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents itemnaetxt As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents itemcodetxt As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents otherlanguagetxt As TextBox
    Friend WithEvents Button5 As Button
    Friend WithEvents barcodetxt As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents BatchCost As TextBox
    Friend WithEvents Button10 As Button
    Friend WithEvents BatchRetail As TextBox
    Friend WithEvents Button11 As Button
    Friend WithEvents BatchMRP As TextBox
    Friend WithEvents Button12 As Button
    Friend WithEvents BatchWholesale As TextBox
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents BatchAutoGenBindingSource As BindingSource
    Friend WithEvents BatchAutoGenTableAdapter As DordaFenDBDataSetTableAdapters.BatchAutoGenTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BatchAutoGenBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents BatchAutoGenBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents AutoBatENorDisTextBox As TextBox
    Friend WithEvents AutoBatchPrefixTextBox As TextBox
    Friend WithEvents AutoBatchStatNoTextBox As TextBox
    Friend WithEvents Button13 As Button
    Friend WithEvents SectionTxt As TextBox
End Class
